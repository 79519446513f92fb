''' <summary>
''' Hides the nineteen form controls for the narrow-axis properties, deflections, stresses and
''' combined labels, plus the tall-axis property, deflection and stress headings. ShowNarrow makes
''' exactly the same list visible again.
''' </summary>
Module NarrowHide
    Sub HideNarrow()
        ' Only Visible changes, so any values already in these controls are kept and reappear when
        ' ShowNarrow runs.
        DeflectionCalc.TSProp.Visible = False
        DeflectionCalc.NSProp.Visible = False
        DeflectionCalc.NS_MOI_mm.Visible = False
        DeflectionCalc.NS_MOI_in.Visible = False
        DeflectionCalc.NSPropm.Visible = False
        DeflectionCalc.NSPropi.Visible = False
        DeflectionCalc.NSPropm2.Visible = False
        DeflectionCalc.NSPropi2.Visible = False
        DeflectionCalc.TSDef.Visible = False
        DeflectionCalc.NSDef.Visible = False
        DeflectionCalc.TSStress.Visible = False
        DeflectionCalc.NSStress.Visible = False
        DeflectionCalc.TSNS.Visible = False
        DeflectionCalc.CombineNS.Visible = False
        DeflectionCalc.CombineNF.Visible = False
        DeflectionCalc.CombineNFB.Visible = False
        DeflectionCalc.CombineStrNF.Visible = False
        DeflectionCalc.CombineStrNS.Visible = False
        DeflectionCalc.CombineStrNFB.Visible = False
    End Sub
End Module
