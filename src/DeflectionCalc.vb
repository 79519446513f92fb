''' <summary>
''' Recalculates a structural profile's weight, deflection and stress on this form each time the
''' profile, unit, length or load inputs change. Every handler reads its inputs from the form
''' controls' Text and writes its results back to them. Numeric fields are multiplied as strings, so
''' VB's implicit conversion to Double applies and those fields must hold numeric text. Each handler
''' brings the weight and load values up to date first, then calls the deflection routines, then the
''' stress routines, then StressColor, so the later routines read values the earlier steps have just
''' written. A MaxLength routine is also chosen by whether ExtLength reads 6000, 4000 or 3000.
''' </summary>
Public Class DeflectionCalc

    ''' <summary>
    ''' A new part number unlocks the length input, then resets and reloads the profile's data
    ''' before anything is recalculated from it.
    ''' </summary>
    Private Sub ProfilePartNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfilePartNo.SelectedIndexChanged
        ProfileLength.Enabled = True
        ProfileReset.ResetPro()
        ProfileInfo.InfoProfile()
        ' VB's And does not short-circuit, so both sides are evaluated, but the weight is only
        ' written when a unit and a length are both present.
        If ProUOM.Text <> "" And LengthProm.Text <> "" Then
            ' Worked example: ProWeightmm 1500 and LengthProm 2 give 1500 * 0.001 * 2 * 9.81 =
            ' 29.43; TotalWeightStr drops the length factor and gives 14.715.
            TotalWeight.Text = ProWeightmm.Text * 0.001 * LengthProm.Text * 9.81
            TotalWeightStr.Text = ProWeightmm.Text * 0.001 * 9.81
        End If
        ' And binds tighter than Or, so this runs when either the concentrated-load pair or the
        ' uniform-load pair is filled in.
        If CLoad.Text <> "" And CLoadUOM.Text <> "" Or ULoad.Text <> "" And ULoadUOM.Text <> "" Then
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect()
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
        ' The three checks are exclusive, so at most one MaxLength routine runs, and only once
        ' some load unit has been chosen.
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
    End Sub

    ''' <summary>
    ''' Choosing a unit unlocks the load inputs and re-derives LengthProm through
    ''' ProfileUnitofMeasure before the weight below uses it.
    ''' </summary>
    Private Sub ProUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProUOM.SelectedIndexChanged
        Load.Enabled = True
        ProfileCalcs.ProfileUnitofMeasure()
        If LengthProm.Text <> "" Then
            TotalWeight.Text = ProWeightmm.Text * 0.001 * LengthProm.Text * 9.81
            TotalWeightStr.Text = ProWeightmm.Text * 0.001 * 9.81
        End If
        ' The total uniform load is the per-length value times the length, for example 5 * 2 = 10,
        ' refreshed here because LengthProm may have changed.
        If ULoad.Text <> "" And ULoadUOM.Text <> "" Then
            ULoadNm.Text = ULoadtoN.Text * LengthProm.Text
        End If
        ' Only a concentrated load triggers the deflection and stress pass here; with only a
        ' uniform load, just ULoadNm is updated.
        If CLoad.Text <> "" And CLoadUOM.Text <> "" Then
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
    End Sub

    ''' <summary>
    ''' Editing the length re-derives LengthProm first, because every weight, load and max-length
    ''' step below depends on it.
    ''' </summary>
    Private Sub ProLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProLength.TextChanged
        ProfileCalcs.ProfileUnitofMeasure()
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        If (CLoadUOM.Text <> "" Or ULoadUOM.Text <> "") AndAlso ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
        ' Without a chosen unit, LengthProm may not be valid yet, so all weight and load work is
        ' skipped and only the max-length step has run.
        If ProUOM.Text <> "" Then
            If ProUOM.Text <> "" Then
                TotalWeight.Text = ProWeightmm.Text * 0.001 * LengthProm.Text * 9.81 'Profile Weight to Newtons
                TotalWeightStr.Text = ProWeightmm.Text * 0.001 * 9.81
            End If
            If ULoad.Text <> "" And ULoadUOM.Text <> "" Then
                ULoadNm.Text = ULoadtoN.Text * LengthProm.Text
            End If
            If CLoad.Text <> "" And CLoadUOM.Text <> "" Then
                DeflectionSupported.SupportLoadDeflect()
                DeflectionFixed.FixedLoadDeflect()
                StressSupported.SupportStress()
                StressFixed.FixedStress()
                DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
                StressFixedBoth.FixedBothStress()
                StressColor.ColorStress()
                StressColor.StressGBU()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Worked example: 2 in ProWeightmm gives 2 * 0.6719702 = 1.3439404, which is shown to three
    ''' decimals as 1.344.
    ''' </summary>
    Private Sub ProWeightmm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProWeightmm.TextChanged
        ProWeightin.Text = FormatNumber(ProWeightmm.Text * 0.6719702, 3)
    End Sub

    ''' <summary>
    ''' Both section properties use the same factor: 1000 gives 24.025, shown as 24.025.
    ''' </summary>
    Private Sub TS_MOI_mm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_MOI_mm.TextChanged
        TS_MOI_in.Text = FormatNumber(TS_MOI_mm.Text * 0.024025, 3)
    End Sub

    Private Sub NS_MOI_mm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NS_MOI_mm.TextChanged
        NS_MOI_in.Text = FormatNumber(NS_MOI_mm.Text * 0.024025, 3)
    End Sub

    ''' <summary>
    ''' LoadsToN.ConLoadN runs before the checks below so the deflection and stress routines see the
    ''' newly converted concentrated load.
    ''' </summary>
    Private Sub CLoad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLoad.TextChanged
        If ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
        If ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        LoadsToN.ConLoadN()
        If CLoad.Text <> "" And CLoadUOM.Text <> "" Then
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
    End Sub

    ''' <summary>
    ''' Picking a load unit is the first point at which a reset can do anything, so it enables the
    ''' reset button.
    ''' </summary>
    Private Sub CLoadUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLoadUOM.SelectedIndexChanged
        ResetButton.Enabled = True
        If ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
        If ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        LoadsToN.ConLoadN()
        If CLoad.Text <> "" And CLoadUOM.Text <> "" Then
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
    End Sub

    ''' <summary>
    ''' LoadsToN.UniLoadNm converts the per-length load first, then ULoadNm is rebuilt from it and
    ''' LengthProm before the deflection and stress pass.
    ''' </summary>
    Private Sub ULoad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ULoad.TextChanged
        If ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
        If ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        LoadsToN.UniLoadNm()
        If ULoad.Text <> "" And ULoadUOM.Text <> "" Then
            ULoadNm.Text = ULoadtoN.Text * LengthProm.Text
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
        ' An empty concentrated load is filled with 0 in lb so the routines that read it get
        ' numeric input. Changing CLoad.Text raises CLoad_TextChanged, which starts its own
        ' recalculation.
        If CLoad.Text = "" Then
            CLoad.Text = "0"
            CLoadUOM.Text = "lb"
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ULoad_TextChanged, except that the concentrated load is not defaulted here.
    ''' </summary>
    Private Sub ULoadUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ULoadUOM.SelectedIndexChanged
        ResetButton.Enabled = True
        If ExtLength.Text = 6000 Then
            MaxLength.LengthMax6()
        End If
        If ExtLength.Text = 3000 Then
            MaxLength.LengthMax3()
        End If
        If ExtLength.Text = 4000 Then
            MaxLength.LengthMax4()
        End If
        LoadsToN.UniLoadNm()
        If ULoad.Text <> "" And ULoadUOM.Text <> "" Then
            ULoadNm.Text = ULoadtoN.Text * LengthProm.Text
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
    End Sub

    ''' <summary>
    ''' A change to the converted concentrated load only starts a recalculation when a uniform load
    ''' is also set. The concentrated-only case is already handled by CLoad_TextChanged and
    ''' CLoadUOM_SelectedIndexChanged.
    ''' </summary>
    Private Sub CLoadN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLoadN.TextChanged
        If ULoad.Text <> "" And ULoadUOM.Text <> "" Then
            ULoadNm.Text = ULoadtoN.Text * LengthProm.Text
            DeflectionSupported.SupportLoadDeflect()
            DeflectionFixed.FixedLoadDeflect()
            StressSupported.SupportStress()
            StressFixed.FixedStress()
            DeflectionFixedBothEnds.FixedBothLoadDeflect() 'Fixed Both Ends Deflection
            StressFixedBoth.FixedBothStress()
            StressColor.ColorStress()
            StressColor.StressGBU()
        End If
    End Sub

    ''' <summary>
    ''' The link is marked visited before the shell opens the target, so its colour changes even if
    ''' the launch fails.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.company.example/products/structural-aluminum.html")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("mailto:ipsquote@company.example")
    End Sub

    ''' <summary>
    ''' The length and load inputs stay locked until a part number and a unit are chosen, which
    ''' enforces the order profile, unit, then loads.
    ''' </summary>
    Private Sub DeflectionCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProfileLength.Enabled = False
        Load.Enabled = False
        ResetButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Each assignment raises that control's TextChanged or selection handler where one exists, so
    ''' the recalculation routines run while the fields are being cleared.
    ''' </summary>
    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        ProfilePartNo.Text = ""
        ProLength.Text = "0"
        ProUOM.Text = ""
        LengthProm.Text = "0"
        CLoad.Text = "0"
        CLoadUOM.Text = ""
        CLoadN.Text = "0"
        ULoad.Text = "0"
        ULoadUOM.Text = ""
        ULoadtoN.Text = "0"
        ULoadNm.Text = "0"
        ExtLength.Text = ""
        TotalWeightStr.Text = ""
        ' ProWeightmm_TextChanged first writes 0.000 into ProWeightin, and the next line
        ' overwrites it with 0. The MOI fields below follow the same pattern.
        ProWeightmm.Text = "0"
        ProWeightin.Text = "0"
        TS_MOI_mm.Text = "0"
        NS_MOI_mm.Text = "0"
        TS_MOI_in.Text = "0"
        NS_MOI_in.Text = "0"
        ' Locking the inputs again restores the start-up order, so a new part number must be
        ' chosen before lengths or loads can be entered.
        ProfileLength.Enabled = False
        Load.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows the help form without blocking, so the calculator stays usable while help is open.
    ''' </summary>
    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        DCHelp.Show()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

End Class
