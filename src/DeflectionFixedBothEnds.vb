''' <summary>
''' Computes beam deflection for two sections, TS and NS, from the DeflectionCalc form's text boxes,
''' writing each load term, a millimetre total, an inch value and a combined "mm [in]" string back
''' to the form. Each term is a load times length cubed, divided by a constant times inertia times
''' 10000. The concentrated load uses 13440000, while self-weight and uniform load share 26880000.
''' TS is always computed. NS is computed only when its inertia and length are filled. A skipped
''' term keeps its earlier text and still enters the total.
''' </summary>
Module DeflectionFixedBothEnds
    Sub FixedBothLoadDeflect()

        'LOAD

        If (DeflectionCalc.CLoadN.Text <> "") Then
            ' Text operands convert implicitly to numbers and the result is left unrounded; e.g.
            ' load 1000, length 2000, inertia 1 gives 8e12 / 1.344e11 ≈ 59.52.
            DeflectionCalc.TSFixedBConDefm.Text = (DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (13440000 * DeflectionCalc.TS_MOI_mm.Text * 10000)

        End If

        'BEAM SELF-WEIGHT

        DeflectionCalc.TSBeamFixBDefm.Text = (DeflectionCalc.TotalWeight.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (26880000 * DeflectionCalc.TS_MOI_mm.Text * 10000)



        'UNIFORMLY LOADED

        If (DeflectionCalc.ULoadNm.Text <> "") Then
            ' TriState.False turns off digit grouping, so a value such as 1234.56 carries no comma
            ' and Val can read it back in full.
            DeflectionCalc.TSFixedBUniDefm.Text = FormatNumber((DeflectionCalc.ULoadNm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (26880000 * DeflectionCalc.TS_MOI_mm.Text * 10000), 2, , , TriState.False)

        End If

        ' Val turns a blank term into 0, so a missing concentrated load does not stop the sum.
        DeflectionCalc.TSDefFBm.Text = FormatNumber(Val(DeflectionCalc.TSFixedBConDefm.Text) + Val(DeflectionCalc.TSBeamFixBDefm.Text) + Val(DeflectionCalc.TSFixedBUniDefm.Text), 2)

        'DEFLECTION (INCH)

        DeflectionCalc.TSDefFBi.Text = FormatNumber(DeflectionCalc.TSDefFBm.Text * 0.03936996, 3)

        'SUM AND COMBINE 'DEFLECTION (mm) + DEFLECTION (In)'

        DeflectionCalc.CombineTFB.Text = DeflectionCalc.TSDefFBm.Text & " [" & DeflectionCalc.TSDefFBi.Text & "]"

        ' NS results are recalculated only when its inertia and the length are both filled.
        ' Otherwise its boxes keep their earlier values.
        If (DeflectionCalc.NS_MOI_mm.Text <> "") And (DeflectionCalc.LengthProm.Text <> "") Then

            'LOAD

            If (DeflectionCalc.CLoadN.Text <> "") Then
                DeflectionCalc.NSFixedBConDefm.Text = (DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (13440000 * DeflectionCalc.NS_MOI_mm.Text * 10000)

            End If

            'BEAM SELF-WEIGHT

            DeflectionCalc.NSBeamFixBDefm.Text = (DeflectionCalc.TotalWeight.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (26880000 * DeflectionCalc.NS_MOI_mm.Text * 10000)


            If (DeflectionCalc.ULoadNm.Text <> "") Then
                DeflectionCalc.NSFixedBUniDefm.Text = FormatNumber((DeflectionCalc.ULoadNm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (26880000 * DeflectionCalc.NS_MOI_mm.Text * 10000), 2, , , TriState.False)
            End If

            ' Same sum as TS, so any NS term that was not recomputed enters with its earlier
            ' value.
            DeflectionCalc.NSDefFBm.Text = FormatNumber(Val(DeflectionCalc.NSFixedBConDefm.Text) + Val(DeflectionCalc.NSBeamFixBDefm.Text) + Val(DeflectionCalc.NSFixedBUniDefm.Text), 2)

            'DEFLECTION (INCH)

            DeflectionCalc.NSDefFBi.Text = FormatNumber(DeflectionCalc.NSDefFBm.Text * 0.03936996, 3)

            'SUM AND COMBINE 'DEFLECTION (mm) + DEFLECTION (In)'

            DeflectionCalc.CombineNFB.Text = DeflectionCalc.NSDefFBm.Text & " [" & DeflectionCalc.NSDefFBi.Text & "]"
        End If


    End Sub
End Module
