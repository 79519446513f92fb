<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>
    ''' A fresh main window on this thread, shown so that its Load handler runs, as the start shows it.
    ''' </summary>
    Friend Shared Function OpenMain() As Deflection_Calculator.DeflectionCalc
        Global.Deflection_Calculator.My.MyProject.Forms.DeflectionCalc = Nothing
        Dim form = Global.Deflection_Calculator.My.MyProject.Forms.DeflectionCalc
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainFormOpensWithLengthLoadAndResetLocked()
        Dim form = OpenMain()
        Assert.Equal("Deflection Calculator v3.3", form.Text)
        Assert.False(form.ProfileLength.Enabled)
        Assert.False(form.Load.Enabled)
        Assert.False(form.ResetButton.Enabled)
    End Sub

End Class
