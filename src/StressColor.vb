''' <summary>
''' Turns the six computed stress readings on the DeflectionCalc form into pass/fail cues against a
''' fixed limit of 240. StressGBU switches between the GoodStr and BadStr indicators for the whole
''' set, while ColorStress colours each combined readout on its own. Both read the metric text
''' fields that the stress routines fill, so they show current results only when run after those
''' calculations.
''' </summary>
Module StressColor
    Sub StressGBU()

        ' Each Text is converted to a number implicitly for the comparison, and GoodStr shows only
        ' when all six values are below 240.
        If DeflectionCalc.TSStrSm.Text < 240 And DeflectionCalc.NSStrSm.Text < 240 And DeflectionCalc.TSStrFm.Text < 240 And _
            DeflectionCalc.NSStrFm.Text < 240 And DeflectionCalc.TSStrFBm.Text < 240 And DeflectionCalc.NSStrFBm.Text < 240 Then
            DeflectionCalc.GoodStr.Visible = True
            DeflectionCalc.BadStr.Visible = False
        End If
        ' One value above 240 is enough to show BadStr. If no value is above 240 but one is
        ' exactly 240, neither test passes and the indicators keep their previous state.
        If DeflectionCalc.TSStrSm.Text > 240 Or DeflectionCalc.NSStrSm.Text > 240 Or DeflectionCalc.TSStrFm.Text > 240 Or _
            DeflectionCalc.NSStrFm.Text > 240 Or DeflectionCalc.TSStrFBm.Text > 240 Or DeflectionCalc.NSStrFBm.Text > 240 Then
            DeflectionCalc.GoodStr.Visible = False
            DeflectionCalc.BadStr.Visible = True
        End If

    End Sub

    Sub ColorStress()

        ' Each readout takes its colour from its own metric value: red above 240 and blue below.
        ' At exactly 240 neither branch runs, so the earlier colour stays; for example, 250.3
        ' turns CombineStrTS red and 180.0 turns it blue.
        If DeflectionCalc.TSStrSm.Text > 240 Then
            DeflectionCalc.CombineStrTS.ForeColor = System.Drawing.Color.Red
        End If
        If DeflectionCalc.TSStrSm.Text < 240 Then
            DeflectionCalc.CombineStrTS.ForeColor = System.Drawing.Color.Blue
        End If

        If DeflectionCalc.NSStrSm.Text > 240 Then
            DeflectionCalc.CombineStrNS.ForeColor = System.Drawing.Color.Red
        End If
        If DeflectionCalc.NSStrSm.Text < 240 Then
            DeflectionCalc.CombineStrNS.ForeColor = System.Drawing.Color.Blue
        End If

        ' The TF and TFB pairs read the values written by FixedStress and FixedBothStress.
        If DeflectionCalc.TSStrFm.Text > 240 Then
            DeflectionCalc.CombineStrTF.ForeColor = System.Drawing.Color.Red
        End If
        If DeflectionCalc.TSStrFm.Text < 240 Then
            DeflectionCalc.CombineStrTF.ForeColor = System.Drawing.Color.Blue
        End If

        If DeflectionCalc.NSStrFm.Text > 240 Then
            DeflectionCalc.CombineStrNF.ForeColor = System.Drawing.Color.Red
        End If
        If DeflectionCalc.NSStrFm.Text < 240 Then
            DeflectionCalc.CombineStrNF.ForeColor = System.Drawing.Color.Blue
        End If

        If DeflectionCalc.TSStrFBm.Text > 240 Then
            DeflectionCalc.CombineStrTFB.ForeColor = System.Drawing.Color.Red
        End If
        If DeflectionCalc.TSStrFBm.Text < 240 Then
            DeflectionCalc.CombineStrTFB.ForeColor = System.Drawing.Color.Blue
        End If

        If DeflectionCalc.NSStrFBm.Text > 240 Then
            DeflectionCalc.CombineStrNFB.ForeColor = System.Drawing.Color.Red
        End If
        If DeflectionCalc.NSStrFBm.Text < 240 Then
            DeflectionCalc.CombineStrNFB.ForeColor = System.Drawing.Color.Blue
        End If

    End Sub
End Module
