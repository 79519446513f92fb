''' <summary>
''' Converts the profile length typed in ProLength to millimetres in LengthProm, using the unit text
''' selected in ProUOM.
''' </summary>
Module ProfileCalcs
    Sub ProfileUnitofMeasure()
        ' A blank length, or a unit other than the four matched below, leaves LengthProm holding
        ' its previous value.
        If DeflectionCalc.ProLength.Text = "" Then
        Else
            If DeflectionCalc.ProUOM.Text = "mm" Then
                DeflectionCalc.LengthProm.Text = DeflectionCalc.ProLength.Text
            End If
            If DeflectionCalc.ProUOM.Text = "meter" Then
                DeflectionCalc.LengthProm.Text = DeflectionCalc.ProLength.Text / 0.001
            End If
            If DeflectionCalc.ProUOM.Text = "inch" Then
                DeflectionCalc.LengthProm.Text = DeflectionCalc.ProLength.Text * 25.4
            End If
            If DeflectionCalc.ProUOM.Text = "foot" Then
                ' Example: 2 foot gives 2 × 304.8 = 609.6.
                DeflectionCalc.LengthProm.Text = DeflectionCalc.ProLength.Text * 304.8
            End If
        End If
    End Sub
End Module
