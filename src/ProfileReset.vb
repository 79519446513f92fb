''' <summary>
''' Sets the tall and narrow MOI, the mass and both profile dimensions to zero.
''' </summary>
Module ProfileReset
    Sub ResetPro()
        DeflectionCalc.TS_MOI_mm.Text = 0
        DeflectionCalc.NS_MOI_mm.Text = 0
        DeflectionCalc.Pro_Mass_mm.Text = 0
        DeflectionCalc.Tall.Text = 0
        DeflectionCalc.Narrow.Text = 0
    End Sub
End Module
