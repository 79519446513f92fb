Public Class StartTests

    <Fact>
    Public Sub MainFormOpensWithLengthLoadAndResetLocked()
        Dim form = OpenMain()
        Assert.Equal("Deflection Calculator v3.3", form.Text)
        Assert.False(form.ProfileLength.Enabled)
        Assert.False(form.Load.Enabled)
        Assert.False(form.ResetButton.Enabled)
    End Sub

End Class
