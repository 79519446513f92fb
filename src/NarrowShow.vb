''' <summary>
''' Makes visible the same nineteen controls that HideNarrow hides, in the same order, so calling
''' one after the other returns these controls to their earlier layout.
''' </summary>
Module NarrowShow
    Public Sub ShowNarrow()
        ' Nothing is recalculated here; each control shows whatever text was last written to it.
        DeflectionCalc.TSProp.Visible = True
        DeflectionCalc.NSProp.Visible = True
        DeflectionCalc.NS_MOI_mm.Visible = True
        DeflectionCalc.NS_MOI_in.Visible = True
        DeflectionCalc.NSPropm.Visible = True
        DeflectionCalc.NSPropi.Visible = True
        DeflectionCalc.NSPropm2.Visible = True
        DeflectionCalc.NSPropi2.Visible = True
        DeflectionCalc.TSDef.Visible = True
        DeflectionCalc.NSDef.Visible = True
        DeflectionCalc.TSStress.Visible = True
        DeflectionCalc.NSStress.Visible = True
        DeflectionCalc.TSNS.Visible = True
        DeflectionCalc.CombineNS.Visible = True
        DeflectionCalc.CombineNF.Visible = True
        DeflectionCalc.CombineNFB.Visible = True
        DeflectionCalc.CombineStrNF.Visible = True
        DeflectionCalc.CombineStrNS.Visible = True
        DeflectionCalc.CombineStrNFB.Visible = True
    End Sub
End Module
