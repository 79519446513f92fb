''' <summary>
''' Does the same work as FixedStress for the case with both ends fixed, in the Tall/TS_MOI_mm
''' orientation and, when NS_MOI_mm and the length are filled in, the Narrow/NS_MOI_mm one. Only the
''' moment terms differ: the concentrated load uses P·L/8, and the weight and uniform load use
''' w·L²/12. Each term is then multiplied by half the section depth and divided by the inertia times
''' 10000. The results fill the TFB and NFB readouts that ColorStress and StressGBU check.
''' </summary>
Module StressFixedBoth
    Sub FixedBothStress()

        If DeflectionCalc.CLoadN.Text <> "" Then
            ' With CLoadN 100, length 1000, Tall 50 and TS_MOI_mm 10, this gives
            ' 100·1000/8·25/100000 = 3.125, an eighth of the FixedStress result for the same
            ' inputs.
            DeflectionCalc.TSFixedBConStrm.Text = DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text / 8 * (DeflectionCalc.Tall.Text / 2) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If
        DeflectionCalc.TSBeamFixedBStrm.Text = DeflectionCalc.TotalWeightStr.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 12 * (DeflectionCalc.Tall.Text / 2) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        If DeflectionCalc.ULoadNm.Text <> "" Then
            DeflectionCalc.TSFixedBUniStrm.Text = DeflectionCalc.ULoadtoN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 12 * (DeflectionCalc.Tall.Text / 2) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If

        ' The sum is rounded to one decimal first, so the bracketed figure below comes from the
        ' rounded text.
        DeflectionCalc.TSStrFBm.Text = FormatNumber(Val(DeflectionCalc.TSFixedBConStrm.Text) + Val(DeflectionCalc.TSBeamFixedBStrm.Text) + Val(DeflectionCalc.TSFixedBUniStrm.Text), 1)
        DeflectionCalc.TSStrFBi.Text = FormatNumber(DeflectionCalc.TSStrFBm.Text / 0.006894757293, 0)
        DeflectionCalc.CombineStrTFB.Text = DeflectionCalc.TSStrFBm.Text & " [" & DeflectionCalc.TSStrFBi.Text & "]"


        ' A blank inertia or length skips the Narrow block, leaving its previous values displayed.
        If DeflectionCalc.NS_MOI_mm.Text <> "" And DeflectionCalc.LengthProm.Text <> "" Then
            If DeflectionCalc.CLoadN.Text <> "" Then
                DeflectionCalc.NSFixedBConStrm.Text = DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text / 8 * (DeflectionCalc.Narrow.Text / 2) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            End If

            DeflectionCalc.NSBeamFixedBStrm.Text = DeflectionCalc.TotalWeightStr.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 12 * (DeflectionCalc.Narrow.Text / 2) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            If DeflectionCalc.ULoadNm.Text <> "" Then
                DeflectionCalc.NSFixedBUniStrm.Text = DeflectionCalc.ULoadtoN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 12 * (DeflectionCalc.Narrow.Text / 2) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            End If

            DeflectionCalc.NSStrFBm.Text = FormatNumber(Val(DeflectionCalc.NSFixedBConStrm.Text) + Val(DeflectionCalc.NSBeamFixedBStrm.Text) + Val(DeflectionCalc.NSFixedBUniStrm.Text), 1)
            DeflectionCalc.NSStrFBi.Text = FormatNumber(DeflectionCalc.NSStrFBm.Text / 0.006894757293, 0)
            DeflectionCalc.CombineStrNFB.Text = DeflectionCalc.NSStrFBm.Text & " [" & DeflectionCalc.NSStrFBi.Text & "]"
        End If

    End Sub
End Module
