Module DeflectionSupported

    ''' <summary>
    ''' Fills the TS results, then the NS results only when NS_MOI_mm and LengthProm are both
    ''' filled; otherwise the NS boxes keep earlier values. LengthProm, TotalWeight and TS_MOI_mm
    ''' must hold numbers or the conversion throws.
    ''' </summary>
    Public Sub SupportLoadDeflect()
        '####### This section performs the calculation for the support load: PL^3/48EI. Unit conversion already completed##### 
        If DeflectionCalc.CLoadN.Text <> "" Then
        ' 3360000 is 48 × 70000, the 70000 being E in the other formulas, and the moment of
        ' inertia is scaled by 10000. With 1000 N, a length of 1000 and a moment of inertia of 10,
        ' this gives about 2.98.
        DeflectionCalc.TSSupportConDefm.Text = DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / (3360000 * DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If

        '####### This section performs the calculation for the beam load: 5wL^4/384EI. Unit conversion already completed###### 
        DeflectionCalc.TSBeamDefm.Text = 5 / 384 * (DeflectionCalc.TotalWeight.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (70000 * DeflectionCalc.TS_MOI_mm.Text * 10000)

        '####### This section performs the calculation for the uniform load: 5wL^4/384EI.Unit conversion already completed##################### 
        If DeflectionCalc.ULoadNm.Text <> "" Then
            DeflectionCalc.TSSupportUniDefm.Text = 5 / 384 * (DeflectionCalc.ULoadNm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (70000 * DeflectionCalc.TS_MOI_mm.Text * 10000)
        End If

        '####### Calculator for final deflection in millimeters
        DeflectionCalc.TSDefSm.Text = FormatNumber((Val(DeflectionCalc.TSSupportConDefm.Text) + Val(DeflectionCalc.TSBeamDefm.Text) + Val(DeflectionCalc.TSSupportUniDefm.Text)), 2)
        '###### Calculator for final number in inches
        DeflectionCalc.TSDefSi.Text = FormatNumber(DeflectionCalc.TSDefSm.Text * 0.03936996, 3)
        ' Val counts an empty part as 0. The result reads as millimetres, then inches in brackets,
        ' e.g. 2.54 [0.100].
        DeflectionCalc.CombineTS.Text = DeflectionCalc.TSDefSm.Text & " " & "[" & DeflectionCalc.TSDefSi.Text & "]"

        '####### if statements to calculate either one of these three loads ##############################################################
        If DeflectionCalc.NS_MOI_mm.Text <> "" AndAlso DeflectionCalc.LengthProm.Text <> "" Then

            '####### This section performs the calculation for the support load: PL^3/48EI
            If DeflectionCalc.CLoadN.Text <> "" Then
                ' Here each part is rounded to 2 places before summing, so the NS total may differ
                ' in the last place from the TS one.
                DeflectionCalc.NSSupportConDefm.Text = FormatNumber((DeflectionCalc.CLoadN.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text / (3360000 * DeflectionCalc.NS_MOI_mm.Text * 10000)), 2, , , TriState.False)
            End If

            '####### This section performs the calculation for the beam load: 5wL^4/384EI
            DeflectionCalc.NSBeamDefm.Text = FormatNumber(5 / 384 * (DeflectionCalc.TotalWeight.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (70000 * DeflectionCalc.NS_MOI_mm.Text * 10000), 2, , , TriState.False)

            '####### This section performs the calculation for the uniform load: 5wL^4/384EI
            If DeflectionCalc.ULoadNm.Text <> "" Then
                DeflectionCalc.NSSupportUniDefm.Text = FormatNumber(5 / 384 * (DeflectionCalc.ULoadNm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text * DeflectionCalc.LengthProm.Text) / (70000 * DeflectionCalc.NS_MOI_mm.Text * 10000), 2, , , TriState.False)
            End If

            '####### Calculator for final deflection in millimeters########
            DeflectionCalc.NSDefSm.Text = FormatNumber((Val(DeflectionCalc.NSSupportConDefm.Text) + Val(DeflectionCalc.NSBeamDefm.Text) + Val(DeflectionCalc.NSSupportUniDefm.Text)), 2)

            '####### Calculator for final number in inches #####
            DeflectionCalc.NSDefSi.Text = FormatNumber(DeflectionCalc.NSDefSm.Text * 0.03936996, 3)
            DeflectionCalc.CombineNS.Text = DeflectionCalc.NSDefSm.Text & " " & "[" & DeflectionCalc.NSDefSi.Text & "]"

        End If

    End Sub

End Module
