''' <summary>
''' Computes bending stress for the fixed-end case in two orientations, as moment times half the
''' section depth over the second moment of area. A concentrated load, the member's own weight and a
''' uniform load each go to their own field and are then summed. The sum is formatted to one
''' decimal, converted by a constant into a bracketed second figure and joined into a combined
''' readout. The Tall orientation uses TS_MOI_mm, and the Narrow one uses NS_MOI_mm and runs only
''' when that inertia and the length are filled in.
''' </summary>
Module StressFixed
    Sub FixedStress()

        If DeflectionCalc.CLoadN.Text <> "" Then
            ' With CLoadN 100, length 1000, Tall 50 and TS_MOI_mm 10, this gives
            ' 100·1000·25/(10·10000) = 25.
            DeflectionCalc.TSFixedConStrm.Text = DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * (DeflectionCalc.Tall.Text / 2) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If
        DeflectionCalc.TSBeamFixedStrm.Text = DeflectionCalc.TotalWeightStr.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 2 * (DeflectionCalc.Tall.Text / 2) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        If DeflectionCalc.ULoadNm.Text <> "" Then
            DeflectionCalc.TSFixedUniStrm.Text = DeflectionCalc.ULoadtoN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 2 * (DeflectionCalc.Tall.Text / 2) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If

        ' Val reads an empty part as 0, so a part whose field was never filled adds nothing.
        DeflectionCalc.TSStrFm.Text = FormatNumber(Val(DeflectionCalc.TSFixedConStrm.Text) + Val(DeflectionCalc.TSBeamFixedStrm.Text) + Val(DeflectionCalc.TSFixedUniStrm.Text), 1)
        ' The bracketed figure divides the one-decimal text, not the raw sum, by 0.006894757293
        ' and rounds to whole numbers.
        DeflectionCalc.TSStrFi.Text = FormatNumber(DeflectionCalc.TSStrFm.Text / 0.006894757293, 0)
        DeflectionCalc.CombineStrTF.Text = DeflectionCalc.TSStrFm.Text & " [" & DeflectionCalc.TSStrFi.Text & "]"

        ' When either field is blank, the whole Narrow block is skipped and its earlier results
        ' stay on the form.
        If DeflectionCalc.NS_MOI_mm.Text <> "" And DeflectionCalc.LengthProm.Text <> "" Then
            If DeflectionCalc.CLoadN.Text <> "" Then
                DeflectionCalc.NSFixedConStrm.Text = DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * (DeflectionCalc.Narrow.Text / 2) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            End If

            DeflectionCalc.NSBeamFixedStrm.Text = DeflectionCalc.TotalWeightStr.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 2 * (DeflectionCalc.Narrow.Text / 2) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            If DeflectionCalc.ULoadNm.Text <> "" Then
                DeflectionCalc.NSFixedUniStrm.Text = DeflectionCalc.ULoadtoN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 2 * (DeflectionCalc.Narrow.Text / 2) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            End If

            DeflectionCalc.NSStrFm.Text = FormatNumber(Val(DeflectionCalc.NSFixedConStrm.Text) + Val(DeflectionCalc.NSBeamFixedStrm.Text) + Val(DeflectionCalc.NSFixedUniStrm.Text), 1)
            DeflectionCalc.NSStrFi.Text = FormatNumber(DeflectionCalc.NSStrFm.Text / 0.006894757293, 0)
            DeflectionCalc.CombineStrNF.Text = DeflectionCalc.NSStrFm.Text & " [" & DeflectionCalc.NSStrFi.Text & "]"
        End If

    End Sub

    
End Module
