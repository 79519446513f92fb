''' <summary>
''' Lookup table from part number to catalogue data, written straight into the controls on
''' DeflectionCalc. Nothing here is held in a separate store, so a new profile means one more If
''' block below.
''' </summary>
Module ProfileInfo


    ''' <summary>
    ''' Compares ProfilePartNo.Text with each part number by plain string equality, so the text must
    ''' match exactly: "10-16" or a trailing space finds nothing. With no match, no control is
    ''' touched and the previous profile's values stay on screen. Every block is a separate If
    ''' rather than ElseIf, so all are tested on each call. If a part number ever appeared twice,
    ''' the later block's values would win. Numbers go into .Text by implicit conversion, which
    ''' needs Option Strict Off; with it on, every numeric line here stops compiling.
    ''' </summary>
    Public Sub InfoProfile()

        'Generic profile informantion below
        'Call ShowNarrow Function for Profiles with narrow and tall values and MOI. 
        'Call HideNarrow Function for Profiles that with only tall values and MOI. 

        If DeflectionCalc.ProfilePartNo.Text = "10-016" Then
            ' Every block writes the callout, TS_MOI_mm, ProWeightmm, Tall and ExtLength. Blocks
            ' calling ShowNarrow also write NS_MOI_mm and Narrow. Keep that field set complete
            ' when adding a profile, or the missing field shows the last profile's value.
            DeflectionCalc.ProfileCallout.Text = "Profile 16x40"
            ' A plain number converts to text with the current culture and without trailing zeros.
            ' So 7.19 shows "7.19" (or "7,19" where the decimal separator is a comma), and 1.1
            ' would show only "1.1".
            DeflectionCalc.TS_MOI_mm.Text = 7.19
            ' FormatNumber with 2 pads to two decimals, so 1.1 shows "1.10". The blocks below use
            ' it where the value has fewer than two decimals, e.g. 2.2 to "2.20", 1 to "1.00", 13
            ' to "13.00".
            DeflectionCalc.NS_MOI_mm.Text = FormatNumber(1.1, 2)
            ' Weights take the same plain conversion, so 1.17 shows "1.17". Every weight in the
            ' table ends up with exactly two decimals. The values stored with fewer (2.2, 1.7,
            ' 5.8, 2.1, 0.9, 1 and 2.4) are the ones wrapped in FormatNumber further down, so a
            ' new one-decimal weight needs the same wrapping to match its neighbours.
            DeflectionCalc.ProWeightmm.Text = 1.17
            ' Tall and Narrow are integer literals, so they become bare whole numbers such as "40"
            ' and "16", with no decimal part whatever the culture.
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.Narrow.Text = 16
            ' Stock length differs per profile (6000, 4000 or 3000 in this table), so each block
            ' sets it rather than relying on a shared default.
            DeflectionCalc.ExtLength.Text = 6000
            ' Each block ends with exactly one call, ShowNarrow or HideNarrow, after all its
            ' writes. Across the table the choice follows the callout. Each HideNarrow profile
            ' names equal first two figures (36x36, 1x1, 80x80x40), and each ShowNarrow profile
            ' names unequal ones. The exception is 10-045, whose callout names no size; it takes
            ' ShowNarrow with Tall 72 and Narrow 40.
            ShowNarrow()
        End If

        ' Besides the leading zeros, the dash must be the plain hyphen used in these literals. A
        ' look-alike dash character is a different character, so it gives no match, and the form
        ' keeps showing the previous profile.
        If DeflectionCalc.ProfilePartNo.Text = "10-036" Then
            ' The callout is display text only. Nothing in this module reads a size from it, so
            ' Tall (36 here) must be kept in step with it by hand whenever either changes.
            DeflectionCalc.ProfileCallout.Text = "Profile 36x36 Post"
            DeflectionCalc.TS_MOI_mm.Text = 8.55
            DeflectionCalc.ProWeightmm.Text = 1.94
            DeflectionCalc.Tall.Text = 36
            ' Six profiles use 3000: this one, 10-045, 11-084, 12-020, 12-120 and 12-124. Every
            ' other block except 12-040 writes 6000.
            DeflectionCalc.ExtLength.Text = 3000
            ' Profiles that call HideNarrow carry one side value and one inertia. NS_MOI_mm and
            ' Narrow are not written in these blocks, so the controls still hold whatever the last
            ' ShowNarrow profile left in them.
            HideNarrow()

        End If

        ' Within each prefix, blocks run in ordinal string order of the part number. So 10-140
        ' precedes 10-1515 and 10-1594 precedes 10-160, because "14" sorts before "15" and "159"
        ' before "160". No part number appears twice, so the order has no effect on the result.
        ' Adding new blocks in that order makes a duplicate easy to spot.
        If DeflectionCalc.ProfilePartNo.Text = "10-040" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 9.46
            DeflectionCalc.ProWeightmm.Text = 1.72
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        ' 10-043 and 10-1543 both describe quarter-round shapes but are separate keys with
        ' separate values (6.95 against 6.16). Nothing maps a metric part number to an inch one,
        ' so each must be entered and kept on its own.
        If DeflectionCalc.ProfilePartNo.Text = "10-043" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Quater Round"
            DeflectionCalc.TS_MOI_mm.Text = 6.95
            DeflectionCalc.ProWeightmm.Text = 1.59
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-044" Then
            ' The "-45 Degrees" in this callout is not a dimension and is not stored; Tall takes
            ' only the 40. 12-044 follows the same pattern, taking 28 from "28x28-45 Degrees".
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40-45 Degrees"
            DeflectionCalc.TS_MOI_mm.Text = 6.79
            DeflectionCalc.ProWeightmm.Text = 1.53
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-045" Then
            ' The callout names no section size for this profile; Tall 72 and Narrow 40 are
            ' recorded only in this block.
            DeflectionCalc.ProfileCallout.Text = "Profile 40-45 Degrees"
            DeflectionCalc.TS_MOI_mm.Text = 34.51
            DeflectionCalc.NS_MOI_mm.Text = 16.25
            DeflectionCalc.ProWeightmm.Text = 2.76
            DeflectionCalc.Tall.Text = 72
            DeflectionCalc.Narrow.Text = 40
            ' Like 10-036, this block writes a 3000 stock length instead of the 6000 most blocks
            ' use. ExtLength must be stated per profile even when it matches the common value.
            DeflectionCalc.ExtLength.Text = 3000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-080" Then
            ' In every ShowNarrow block, Tall is the larger side and TS_MOI_mm the larger inertia,
            ' whatever order the callout lists the sides in. Here "40x80" gives Tall 80 and Narrow
            ' 40, with 71.56 against 17.23.
            DeflectionCalc.ProfileCallout.Text = "Profile 40x80 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 71.56
            DeflectionCalc.NS_MOI_mm.Text = 17.23
            DeflectionCalc.ProWeightmm.Text = 3.18
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-081" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 16x80 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 50.72
            DeflectionCalc.NS_MOI_mm.Text = 2.22
            DeflectionCalc.ProWeightmm.Text = FormatNumber(2.2, 2)
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.Narrow.Text = 16
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-088" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 80x80 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 136.85
            DeflectionCalc.ProWeightmm.Text = 5.45
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-120" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x120 Standard"
            ' Tall 120 and Narrow 40 come straight from "40x120". The larger inertia, 225.56, goes
            ' to TS_MOI_mm and the smaller, 25.04, to NS_MOI_mm, so the two pairs stay matched
            ' axis for axis.
            DeflectionCalc.TS_MOI_mm.Text = 225.56
            DeflectionCalc.NS_MOI_mm.Text = 25.04
            DeflectionCalc.ProWeightmm.Text = 4.35
            DeflectionCalc.Tall.Text = 120
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-140" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Corner"
            DeflectionCalc.TS_MOI_mm.Text = 9.29
            DeflectionCalc.ProWeightmm.Text = 1.81
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-1515" Then
            ' For inch-named profiles, Tall holds the callout figure times 25.4, rounded to a
            ' whole number, matching the scale of the metric callouts. For example, 1.5 gives
            ' 38.1, stored as 38. The same rule gives 76 for 3.0, 152 for 6.0, 25 for 1 and 51 for
            ' 2.0.
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 8.49
            DeflectionCalc.ProWeightmm.Text = FormatNumber(1.7, 2)
            ' 38 is the Tall of every 1.5x1.5 profile: 10-1515, 10-1543, 10-1591 to 10-1594,
            ' 11-1515 and 12-1515. It is also the Narrow of every 1.5x3.0 and 1.5x6.0 profile. Any
            ' change to how inch sizes are rounded would have to be repeated in each of those
            ' blocks.
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        ' In this table, four digits after the dash mark an inch-named callout (10-1515, 11-3030,
        ' 12-1010), and three digits mark a metric one. Here 1.5x3.0 becomes Tall 76 and Narrow
        ' 38, and the larger inertia, 61.85, again goes to TS_MOI_mm.
        If DeflectionCalc.ProfilePartNo.Text = "10-1530" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x3.0 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 61.85
            DeflectionCalc.NS_MOI_mm.Text = 15.15
            DeflectionCalc.ProWeightmm.Text = 2.81
            DeflectionCalc.Tall.Text = 76
            DeflectionCalc.Narrow.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-1543" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Quarter Round"
            DeflectionCalc.TS_MOI_mm.Text = 6.16
            DeflectionCalc.ProWeightmm.Text = 1.47
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-1560" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x6.0 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 420.89
            DeflectionCalc.NS_MOI_mm.Text = 27.97
            DeflectionCalc.ProWeightmm.Text = 6.98
            DeflectionCalc.Tall.Text = 152
            DeflectionCalc.Narrow.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        ' 10-1591 to 10-1594 are four separate blocks with the same Tall 38 and stock length and
        ' near-identical values: inertias from 8.45 to 8.62, weights 1.68 or 1.69. Only the
        ' callout word and these figures tell them apart. When copying one as a template, change
        ' every written value as well as the part number.
        If DeflectionCalc.ProfilePartNo.Text = "10-1591" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Mono-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 8.53
            DeflectionCalc.ProWeightmm.Text = 1.68
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-1592" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Corner"
            DeflectionCalc.TS_MOI_mm.Text = 8.62
            DeflectionCalc.ProWeightmm.Text = 1.68
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-1593" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Tri-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 8.49
            DeflectionCalc.ProWeightmm.Text = 1.69
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-1594" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Bi-Slot Mid-Frame"
            DeflectionCalc.TS_MOI_mm.Text = 8.45
            DeflectionCalc.ProWeightmm.Text = 1.68
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        ' "80x160" gives Narrow 80. Narrow is not limited to 40 or less; 11-122 and 11-160 also
        ' write 80.
        If DeflectionCalc.ProfilePartNo.Text = "10-160" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 80x160 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 913.56
            DeflectionCalc.NS_MOI_mm.Text = 268.68
            DeflectionCalc.ProWeightmm.Text = 10.29
            DeflectionCalc.Tall.Text = 160
            DeflectionCalc.Narrow.Text = 80
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-161" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 16x160"
            ' FormatNumber keeps two decimals here, so this shows "289.10" rather than "289.1".
            DeflectionCalc.TS_MOI_mm.Text = FormatNumber(289.1, 2)
            DeflectionCalc.NS_MOI_mm.Text = 3.73
            DeflectionCalc.ProWeightmm.Text = 3.45
            DeflectionCalc.Tall.Text = 160
            DeflectionCalc.Narrow.Text = 16
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-164" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x160 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 368.96
            DeflectionCalc.NS_MOI_mm.Text = 32.84
            DeflectionCalc.ProWeightmm.Text = FormatNumber(5.8, 2)
            DeflectionCalc.Tall.Text = 160
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-180" Then
            ' The 40x80 variants show how far the numbers differ for one callout size. TS_MOI_mm
            ' is 71.56 for Standard (10-080), 68.92 here, 69.2 for Quad-Slot, 58.78 for Light and
            ' 102.65 for Heavy. Tall 80 and Narrow 40 are identical in all five, so the callout
            ' word is the only text that distinguishes them on screen.
            DeflectionCalc.ProfileCallout.Text = "Profile 40x80 Tri-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 68.92
            DeflectionCalc.NS_MOI_mm.Text = 16.61
            DeflectionCalc.ProWeightmm.Text = 2.83
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-240" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Bi-Slot Mid-Frame"
            DeflectionCalc.TS_MOI_mm.Text = 9.13
            DeflectionCalc.ProWeightmm.Text = 1.82
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-3030" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 3.0x3.0 Standard"
            DeflectionCalc.TS_MOI_mm.Text = 113.38
            DeflectionCalc.ProWeightmm.Text = 4.76
            DeflectionCalc.Tall.Text = 76
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-340" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Tri-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 9.33
            DeflectionCalc.ProWeightmm.Text = 1.82
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-380" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x80 Quad-Slot"
            ' Without FormatNumber this shows one decimal, "69.2".
            DeflectionCalc.TS_MOI_mm.Text = 69.2
            DeflectionCalc.NS_MOI_mm.Text = 16.77
            DeflectionCalc.ProWeightmm.Text = 3.06
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-440" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Mono-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 8.47
            DeflectionCalc.ProWeightmm.Text = 1.56
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-540" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Light"
            DeflectionCalc.TS_MOI_mm.Text = 8.27
            DeflectionCalc.ProWeightmm.Text = 1.41
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "10-680" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x80 Light"
            DeflectionCalc.TS_MOI_mm.Text = 58.78
            DeflectionCalc.NS_MOI_mm.Text = FormatNumber(15.3, 2)
            DeflectionCalc.ProWeightmm.Text = 2.46
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        ' Every 11- profile carries "Heavy" in its callout except 11-056 Post and 11-084 Corner.
        ' The prefix is still only part of the string key; no code here branches on it.
        If DeflectionCalc.ProfilePartNo.Text = "11-040" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 14.26
            DeflectionCalc.ProWeightmm.Text = 2.53
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        ' 11-056 and 12-056 both name a 56x56 section with Tall 56, yet their TS_MOI_mm values are
        ' 15.78 and 30.44. The prefix, not the callout size, selects which numbers reach the form.
        If DeflectionCalc.ProfilePartNo.Text = "11-056" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 56x56 Post"
            DeflectionCalc.TS_MOI_mm.Text = 15.78
            DeflectionCalc.ProWeightmm.Text = 2.16
            DeflectionCalc.Tall.Text = 56
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-080" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x80 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 102.65
            DeflectionCalc.NS_MOI_mm.Text = 26.97
            DeflectionCalc.ProWeightmm.Text = 4.58
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-084" Then
            ' The third figure in this callout is not stored in any field; only Tall 80 reaches
            ' the form, and the narrow fields are hidden.
            DeflectionCalc.ProfileCallout.Text = "Profile 80x80x40 Corner"
            DeflectionCalc.TS_MOI_mm.Text = 127.47
            DeflectionCalc.ProWeightmm.Text = 6.27
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.ExtLength.Text = 3000
            HideNarrow()

        End If

        ' 10-088 Standard, 11-088 Heavy and 11-089 Extra Heavy all write Tall 80 and call
        ' HideNarrow. Their TS_MOI_mm values (136.85, 186.37, 223.9) and weights (5.45, 7.02,
        ' 9.83) are what differ.
        If DeflectionCalc.ProfilePartNo.Text = "11-088" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 80x80 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 186.37
            DeflectionCalc.ProWeightmm.Text = 7.02
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-089" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 80x80 Extra Heavy"
            ' 223.9 is written plain, so like 69.2 it shows one decimal: "223.9". These two are
            ' the only one-decimal results in the table, and both are in TS_MOI_mm. NS_MOI_mm and
            ' the weights always come out with two decimals.
            DeflectionCalc.TS_MOI_mm.Text = 223.9
            DeflectionCalc.ProWeightmm.Text = 9.83
            DeflectionCalc.Tall.Text = 80
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-100" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x100 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 193.34
            DeflectionCalc.NS_MOI_mm.Text = 31.22
            DeflectionCalc.ProWeightmm.Text = 4.94
            DeflectionCalc.Tall.Text = 100
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-122" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 80x120 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 556.69
            DeflectionCalc.NS_MOI_mm.Text = 269.71
            DeflectionCalc.ProWeightmm.Text = 10.28
            DeflectionCalc.Tall.Text = 120
            DeflectionCalc.Narrow.Text = 80
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-128" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x160 Heavy"
            ' 11-128 and 11-140 have almost the same TS_MOI_mm (737.99 and 738.07) and the same
            ' Tall 160. Their NS_MOI_mm values (20.62 against 53.10) and Narrow values (28 against
            ' 40) are what set them apart.
            DeflectionCalc.TS_MOI_mm.Text = 737.99
            DeflectionCalc.NS_MOI_mm.Text = 20.62
            DeflectionCalc.ProWeightmm.Text = 8.46
            DeflectionCalc.Tall.Text = 160
            DeflectionCalc.Narrow.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-140" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x160 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 738.07
            DeflectionCalc.NS_MOI_mm.Text = FormatNumber(53.1, 2)
            DeflectionCalc.ProWeightmm.Text = 8.72
            DeflectionCalc.Tall.Text = 160
            DeflectionCalc.Narrow.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        ' FormatNumber turns 2.1 into "2.10", so this weight matches the two-decimal weights of
        ' the other 1.5x1.5 profiles, such as 1.70 for 10-1515 and 1.31 for 12-1515.
        If DeflectionCalc.ProfilePartNo.Text = "11-1515" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 11.24
            DeflectionCalc.ProWeightmm.Text = FormatNumber(2.1, 2)
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-1530" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x3.0 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 78.79
            DeflectionCalc.NS_MOI_mm.Text = FormatNumber(21.1, 2)
            DeflectionCalc.ProWeightmm.Text = 3.72
            DeflectionCalc.Tall.Text = 76
            DeflectionCalc.Narrow.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-160" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 80x160 Heavy"
            ' This is the only value above 1000. Plain conversion shows "1176.22" with no group
            ' separator. FormatNumber would insert one under regional settings that group digits
            ' ("1,176.22"), so check whatever reads this field before wrapping it.
            DeflectionCalc.TS_MOI_mm.Text = 1176.22
            DeflectionCalc.NS_MOI_mm.Text = 351.77
            DeflectionCalc.ProWeightmm.Text = 12.67
            DeflectionCalc.Tall.Text = 160
            DeflectionCalc.Narrow.Text = 80
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        ' This is an inch profile like 10-3030. 3.0 is 76.2 exactly, stored as Tall 76, and the
        ' callout word "Heavy" is again the only text separating it from the Standard block.
        If DeflectionCalc.ProfilePartNo.Text = "11-3030" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 3.0x3.0 Heavy"
            DeflectionCalc.TS_MOI_mm.Text = 146.43
            DeflectionCalc.ProWeightmm.Text = 6.04
            DeflectionCalc.Tall.Text = 76
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "11-540" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 Heavy Square"
            DeflectionCalc.TS_MOI_mm.Text = 15.78
            DeflectionCalc.ProWeightmm.Text = 2.16
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        ' Apart from Tall and the stock length, 12-020's values are all below one. Plain
        ' conversion writes them with their leading zero, as "0.73" and "0.52".
        If DeflectionCalc.ProfilePartNo.Text = "12-020" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 20x20"
            DeflectionCalc.TS_MOI_mm.Text = 0.73
            DeflectionCalc.ProWeightmm.Text = 0.52
            DeflectionCalc.Tall.Text = 20
            DeflectionCalc.ExtLength.Text = 3000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-028" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x28"
            DeflectionCalc.TS_MOI_mm.Text = 2.37
            DeflectionCalc.ProWeightmm.Text = 0.81
            DeflectionCalc.Tall.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-030" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 30x30"
            DeflectionCalc.TS_MOI_mm.Text = 3.15
            DeflectionCalc.ProWeightmm.Text = FormatNumber(0.9, 2)
            DeflectionCalc.Tall.Text = 30
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-033" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 30x30 Quarter Round"
            DeflectionCalc.TS_MOI_mm.Text = 2.48
            DeflectionCalc.ProWeightmm.Text = 0.85
            DeflectionCalc.Tall.Text = 30
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-034" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 30x30 Corner"
            DeflectionCalc.TS_MOI_mm.Text = 3.51
            DeflectionCalc.ProWeightmm.Text = FormatNumber(1, 2)
            DeflectionCalc.Tall.Text = 30
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-040" Then
            ' "(20 Series)" is not a size. Tall takes 40 from "40x40", the same as the other 40x40
            ' squares, so only the values, the callout and the stock length below differ.
            DeflectionCalc.ProfileCallout.Text = "Profile 40x40 (20 Series)"
            DeflectionCalc.TS_MOI_mm.Text = 8.74
            DeflectionCalc.ProWeightmm.Text = 1.32
            DeflectionCalc.Tall.Text = 40
            ' This is the only profile with a 4000 stock length; the rest use 6000 or 3000.
            DeflectionCalc.ExtLength.Text = 4000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-044" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x28-45 Degrees"
            DeflectionCalc.TS_MOI_mm.Text = 1.97
            DeflectionCalc.ProWeightmm.Text = 0.78
            DeflectionCalc.Tall.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-056" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 56x56"
            DeflectionCalc.TS_MOI_mm.Text = 30.44
            DeflectionCalc.ProWeightmm.Text = FormatNumber(2.4, 2)
            DeflectionCalc.Tall.Text = 56
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-060" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 30x60"
            DeflectionCalc.TS_MOI_mm.Text = FormatNumber(21.2, 2)
            DeflectionCalc.NS_MOI_mm.Text = 6.12
            DeflectionCalc.ProWeightmm.Text = 1.68
            DeflectionCalc.Tall.Text = 60
            DeflectionCalc.Narrow.Text = 30
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-1010" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1x1"
            DeflectionCalc.TS_MOI_mm.Text = 1.92
            DeflectionCalc.ProWeightmm.Text = 0.77
            ' For "1x1" the exact size is 25.4, so Tall 25 sits 0.4 below it.
            DeflectionCalc.Tall.Text = 25
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-1020" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1x2"
            ' A whole number needs FormatNumber to show decimals at all: 13 alone would show "13",
            ' and this gives "13.00".
            DeflectionCalc.TS_MOI_mm.Text = FormatNumber(13, 2)
            DeflectionCalc.NS_MOI_mm.Text = 3.62
            DeflectionCalc.ProWeightmm.Text = 1.41
            ' Rounding goes to the nearest whole number, not down. The 2-inch side, 50.8, is
            ' stored as Tall 51, while the 1-inch side, 25.4, is stored as Narrow 25.
            DeflectionCalc.Tall.Text = 51
            DeflectionCalc.Narrow.Text = 25
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        ' 12-120 is the smallest ShowNarrow section, with Tall 20 and Narrow 10. Its inertias,
        ' 0.53 and 0.12, are the smallest in the table, and both convert plain with a leading
        ' zero.
        If DeflectionCalc.ProfilePartNo.Text = "12-120" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 10x20"
            DeflectionCalc.TS_MOI_mm.Text = 0.53
            DeflectionCalc.NS_MOI_mm.Text = 0.12
            DeflectionCalc.ProWeightmm.Text = 0.35
            DeflectionCalc.Tall.Text = 20
            DeflectionCalc.Narrow.Text = 10
            DeflectionCalc.ExtLength.Text = 3000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-124" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 20x40"
            DeflectionCalc.TS_MOI_mm.Text = 5.03
            DeflectionCalc.NS_MOI_mm.Text = 1.33
            DeflectionCalc.ProWeightmm.Text = 0.86
            DeflectionCalc.Tall.Text = 40
            DeflectionCalc.Narrow.Text = 20
            DeflectionCalc.ExtLength.Text = 3000
            ShowNarrow()

        End If

        ' The 28x28 family (12-028, 12-044, 12-128, 12-228, 12-328) all write Tall 28, use 6000
        ' and call HideNarrow. Their inertias run from 1.97 to 2.69, and 12-228 and 12-328 share
        ' the FormatNumber weight "0.90".
        If DeflectionCalc.ProfilePartNo.Text = "12-128" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x28 Tri-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 2.35
            DeflectionCalc.ProWeightmm.Text = 0.84
            DeflectionCalc.Tall.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-1515" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x1.5 Light"
            DeflectionCalc.TS_MOI_mm.Text = 7.08
            DeflectionCalc.ProWeightmm.Text = 1.31
            DeflectionCalc.Tall.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-1530" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 1.5x3.0 Light"
            DeflectionCalc.TS_MOI_mm.Text = 49.63
            DeflectionCalc.NS_MOI_mm.Text = FormatNumber(13.1, 2)
            DeflectionCalc.ProWeightmm.Text = 2.28
            DeflectionCalc.Tall.Text = 76
            DeflectionCalc.Narrow.Text = 38
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        ' "2.0x2.0" carries no variant word. Tall 51 follows the same 25.4 rounding as the tall
        ' side of 12-1020.
        If DeflectionCalc.ProfilePartNo.Text = "12-2020" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 2.0x2.0"
            DeflectionCalc.TS_MOI_mm.Text = 23.68
            DeflectionCalc.ProWeightmm.Text = 2.21
            DeflectionCalc.Tall.Text = 51
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-228" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x28 Corner"
            DeflectionCalc.TS_MOI_mm.Text = 2.69
            DeflectionCalc.ProWeightmm.Text = FormatNumber(0.9, 2)
            DeflectionCalc.Tall.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-328" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x28 Bi-Slot Mid-Frame"
            DeflectionCalc.TS_MOI_mm.Text = 2.41
            DeflectionCalc.ProWeightmm.Text = FormatNumber(0.9, 2)
            DeflectionCalc.Tall.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            HideNarrow()

        End If

        ' 12-428, 12-628 and 12-728 are a run of 28x56 variants with identical Tall 56, Narrow 28
        ' and stock length. Besides the callout, only their TS_MOI_mm (16.42, 18.01, 17.10),
        ' NS_MOI_mm (4.65, 5.92, 5.23) and weights (1.51, 1.72, 1.62) differ.
        If DeflectionCalc.ProfilePartNo.Text = "12-428" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x56"
            DeflectionCalc.TS_MOI_mm.Text = 16.42
            DeflectionCalc.NS_MOI_mm.Text = 4.65
            DeflectionCalc.ProWeightmm.Text = 1.51
            DeflectionCalc.Tall.Text = 56
            DeflectionCalc.Narrow.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-628" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x56 Bi-Slot"
            DeflectionCalc.TS_MOI_mm.Text = 18.01
            DeflectionCalc.NS_MOI_mm.Text = 5.92
            DeflectionCalc.ProWeightmm.Text = 1.72
            DeflectionCalc.Tall.Text = 56
            DeflectionCalc.Narrow.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

        If DeflectionCalc.ProfilePartNo.Text = "12-728" Then
            DeflectionCalc.ProfileCallout.Text = "Profile 28x56 Quad-Slot"
            ' FormatNumber pads 17.1 to "17.10". This is one of four TS_MOI_mm values written that
            ' way, with 289.1, 21.2 and 13.
            DeflectionCalc.TS_MOI_mm.Text = FormatNumber(17.1, 2)
            DeflectionCalc.NS_MOI_mm.Text = 5.23
            DeflectionCalc.ProWeightmm.Text = 1.62
            DeflectionCalc.Tall.Text = 56
            DeflectionCalc.Narrow.Text = 28
            DeflectionCalc.ExtLength.Text = 6000
            ShowNarrow()

        End If

    End Sub

End Module
