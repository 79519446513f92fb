''' <summary>
''' Checks the entered length against 6000, 3000 or 4000 mm, shows a message and zeroes ProLength
''' when it is exceeded.
''' </summary>
Module MaxLength

    Sub LengthMax6()
        ' The comparison turns the text into a number, and the message's limit matches it.
        If (DeflectionCalc.LengthProm.Text > 6000) Then
            MsgBox("Length exceeds maximum. 6000mm, 6m, 236in, 19.6ft Maximum")
            DeflectionCalc.ProLength.Text = 0

        End If
    End Sub

    Sub LengthMax3()
        If (DeflectionCalc.LengthProm.Text > 3000) Then
            MsgBox("Length exceeds maximum. 3000mm, 3m, 118in, 9.8ft Maximum")
            DeflectionCalc.ProLength.Text = 0

        End If
    End Sub

    Sub LengthMax4()
        If (DeflectionCalc.LengthProm.Text > 4000) Then
            MsgBox("Length exceeds maximum. 4000mm, 4m, 157.5in, 13.1ft Maximum")
            DeflectionCalc.ProLength.Text = 0

        End If
    End Sub
End Module
