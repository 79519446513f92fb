''' <summary>
''' Converts the entered concentrated and uniform loads into newtons and newtons per millimetre, and
''' writes the results as text into CLoadN and ULoadtoN on DeflectionCalc. Each unit box is compared
''' with exact strings, so an unmatched unit or an empty load skips the write and the target keeps
''' its earlier value.
''' </summary>
Module LoadsToN

    Public Sub ConLoadN()
        '############ This coding changes every avaliable unit to Newtons (N)################
        If DeflectionCalc.CLoadUOM.Text = "N" Then
            If DeflectionCalc.CLoad.Text <> "" Then
                DeflectionCalc.CLoadN.Text = DeflectionCalc.CLoad.Text

            End If
        End If

        If DeflectionCalc.CLoadUOM.Text = "kg" Then
            If DeflectionCalc.CLoad.Text <> "" Then
                DeflectionCalc.CLoadN.Text = DeflectionCalc.CLoad.Text * 9.80665

            End If
        End If

        If DeflectionCalc.CLoadUOM.Text = "lb" Then
            If DeflectionCalc.CLoad.Text <> "" Then
                DeflectionCalc.CLoadN.Text = DeflectionCalc.CLoad.Text * 4.448222

            End If
        End If
    End Sub

    Public Sub UniLoadNm()
        '############ This coding changes every avaliable unit to Newtons per millimeter (N/mm)################
        If DeflectionCalc.ULoadUOM.Text = "N/m" Then
            If DeflectionCalc.ULoad.Text <> "" Then
                DeflectionCalc.ULoadtoN.Text = DeflectionCalc.ULoad.Text / 1000

            End If
        End If

        If DeflectionCalc.ULoadUOM.Text = "kg/m" Then
            If DeflectionCalc.ULoad.Text <> "" Then
                ' Multiplying by gravity gives N/m, then dividing by 1000 gives N/mm: 2 kg/m gives
                ' 0.0196133.
                DeflectionCalc.ULoadtoN.Text = DeflectionCalc.ULoad.Text * 9.80665 / 1000

            End If
        End If

        If DeflectionCalc.ULoadUOM.Text = "lb/ft" Then
            If DeflectionCalc.ULoad.Text <> "" Then
                ' One foot is 304.8 mm, so 1 lb/ft gives about 0.0146 N/mm.
                DeflectionCalc.ULoadtoN.Text = DeflectionCalc.ULoad.Text * 4.448222 / 304.8

            End If
        End If
    End Sub
End Module
