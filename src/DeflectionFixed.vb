Module DeflectionFixed
    ''' <summary>
    ''' Fills the one-end-fixed results for the TS section every time, and for the NS section only
    ''' when its inputs are filled. Text boxes are multiplied directly, so each box used must hold a
    ''' number. An empty or non-numeric box raises a conversion error.
    ''' </summary>
    Sub FixedLoadDeflect()

        'LOAD

        If (DeflectionCalc.CLoadN.Text <> "") Then
            ' Example: load 1000, length 2000 and inertia 100 give 1000 × 2000³ / (210000 × 100 ×
            ' 10000) ≈ 38.1. This term is left unrounded.
            DeflectionCalc.TSFixedConDefm.Text = (DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (210000 * DeflectionCalc.TS_MOI_mm.Text * 10000)

        End If

        'BEAM SELF-WEIGHT

        DeflectionCalc.TSBeamFixDefm.Text = (DeflectionCalc.TotalWeight.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (560000 * DeflectionCalc.TS_MOI_mm.Text * 10000)



        'UNIFORMLY LOADED

        If (DeflectionCalc.ULoadNm.Text <> "") Then
            ' ULoadNm is the whole uniform load, so like self-weight it takes the cube of the
            ' length. Both share the 560000 divisor. The result is rounded to 2 places.
            DeflectionCalc.TSFixedUniDefm.Text = FormatNumber((DeflectionCalc.ULoadNm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (560000 * DeflectionCalc.TS_MOI_mm.Text * 10000), 2, , , TriState.False)

        End If

        ' Val reads an empty box as 0. A result box skipped above keeps its earlier value and is
        ' still added in.
        DeflectionCalc.TSDefFm.Text = FormatNumber(Val(DeflectionCalc.TSFixedConDefm.Text) + Val(DeflectionCalc.TSBeamFixDefm.Text) + Val(DeflectionCalc.TSFixedUniDefm.Text), 2)

        'DEFLECTION (INCH)

        DeflectionCalc.TSDefFi.Text = FormatNumber(DeflectionCalc.TSDefFm.Text * 0.03936996, 3)

        'SUM AND COMBINE 'DEFLECTION (mm) + DEFLECTION (In)'

        DeflectionCalc.CombineTF.Text = DeflectionCalc.TSDefFm.Text & " [" & DeflectionCalc.TSDefFi.Text & "]"

        ' NS results are recalculated only when its inertia and the length are both filled.
        ' Otherwise its boxes keep their earlier values.
        If (DeflectionCalc.NS_MOI_mm.Text <> "") And (DeflectionCalc.LengthProm.Text <> "") Then

            'LOAD

            If (DeflectionCalc.CLoadN.Text <> "") Then
                DeflectionCalc.NSFixedConDefm.Text = (DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (210000 * DeflectionCalc.NS_MOI_mm.Text * 10000)

            End If

            'BEAM SELF-WEIGHT

            DeflectionCalc.NSBeamFixDefm.Text = (DeflectionCalc.TotalWeight.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (560000 * DeflectionCalc.NS_MOI_mm.Text * 10000)


            If (DeflectionCalc.ULoadNm.Text <> "") Then
                DeflectionCalc.NSFixedUniDefm.Text = FormatNumber((DeflectionCalc.ULoadNm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (560000 * DeflectionCalc.NS_MOI_mm.Text * 10000), 2, , , TriState.False)
            End If

            DeflectionCalc.NSDefFm.Text = FormatNumber(Val(DeflectionCalc.NSFixedConDefm.Text) + Val(DeflectionCalc.NSBeamFixDefm.Text) + Val(DeflectionCalc.NSFixedUniDefm.Text), 2)

            'DEFLECTION (INCH)

            DeflectionCalc.NSDefFi.Text = FormatNumber(DeflectionCalc.NSDefFm.Text * 0.03936996, 3)

            'SUM AND COMBINE 'DEFLECTION (mm) + DEFLECTION (In)'

            DeflectionCalc.CombineNF.Text = DeflectionCalc.NSDefFm.Text & " [" & DeflectionCalc.NSDefFi.Text & "]"
        End If


    End Sub
End Module
