''' <summary>
''' Computes bending stress M·c/I for a simply supported beam about the tall and narrow axes. It
''' adds three parts: a midspan point load (PL/4), the TotalWeightStr term (wL²/8) and a uniform
''' load (wL²/8). For each axis it writes the three parts, their one-decimal sum, a converted
''' whole-number figure and a combined "sum [converted]" label. LengthProm must already hold the
''' length in millimetres, as ProfileUnitofMeasure writes it.
''' </summary>
Module StressSupported
    Sub SupportStress()

        If DeflectionCalc.CLoadN.Text = "" Then
        Else
            ' The distance to the extreme fibre is half of Tall. Example: CLoadN 1000, length
            ' 2000, Tall 100 and TS_MOI_mm 50 give 1000×2000/4×50 / 500000 = 50.
            DeflectionCalc.TSSupportConStrm.Text = (DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text / 4 * (DeflectionCalc.Tall.Text / 2)) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If


        ' This term has no blank check, unlike the two load terms around it.
        DeflectionCalc.TSBeamStrm.Text = (DeflectionCalc.TotalWeightStr.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 8 * (DeflectionCalc.Tall.Text / 2)) / (DeflectionCalc.TS_MOI_mm.Text * 10000)

        If DeflectionCalc.ULoadNm.Text = "" Then
        Else
            DeflectionCalc.TSSupportUniStrm.Text = (DeflectionCalc.ULoadtoN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 8 * (DeflectionCalc.Tall.Text / 2)) / (DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If

        ' Val turns a blank part into 0, but a part skipped above keeps its earlier text and is
        ' still added.
        DeflectionCalc.TSStrSm.Text = FormatNumber(Val(DeflectionCalc.TSSupportConStrm.Text) + Val(DeflectionCalc.TSBeamStrm.Text) + Val(DeflectionCalc.TSSupportUniStrm.Text), 1)
        DeflectionCalc.TSStrSi.Text = FormatNumber(DeflectionCalc.TSStrSm.Text / 0.006894757293, 0)

        DeflectionCalc.CombineStrTS.Text = DeflectionCalc.TSStrSm.Text & " [" & DeflectionCalc.TSStrSi.Text & "]"

        ' All narrow-axis results keep their old text when the narrow MOI or the length is blank.
        If DeflectionCalc.NS_MOI_mm.Text = "" OrElse DeflectionCalc.LengthProm.Text = "" Then
        Else
            If DeflectionCalc.CLoadN.Text = "" Then
            Else
                ' Same formulas, with Narrow as the section height and NS_MOI_mm as the inertia.
                DeflectionCalc.NSSupportConStrm.Text = (DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text / 4 * (DeflectionCalc.Narrow.Text / 2)) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            End If

            DeflectionCalc.NSBeamStrm.Text = (DeflectionCalc.TotalWeightStr.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 8 * (DeflectionCalc.Narrow.Text / 2)) / (DeflectionCalc.NS_MOI_mm.Text * 10000)

            If DeflectionCalc.ULoadNm.Text = "" Then
            Else
                DeflectionCalc.NSSupportUniStrm.Text = (DeflectionCalc.ULoadtoN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / 8 * (DeflectionCalc.Narrow.Text / 2)) / (DeflectionCalc.NS_MOI_mm.Text * 10000)
            End If

            DeflectionCalc.NSStrSm.Text = FormatNumber(Val(DeflectionCalc.NSSupportConStrm.Text) + Val(DeflectionCalc.NSBeamStrm.Text) + Val(DeflectionCalc.NSSupportUniStrm.Text), 1)
            DeflectionCalc.NSStrSi.Text = FormatNumber(DeflectionCalc.NSStrSm.Text / 0.006894757293, 0)

            DeflectionCalc.CombineStrNS.Text = DeflectionCalc.NSStrSm.Text & " [" & DeflectionCalc.NSStrSi.Text & "]"
        End If
    End Sub
End Module
