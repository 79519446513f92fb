<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main window as a user does: each control is set on the form that the modules use
''' (this thread's default instance), and its own change handler does the rest.
''' </summary>
Friend Module Driver

    ''' <summary>
    ''' A fresh main window, shown so that its Load handler runs, as the start shows it.
    ''' </summary>
    Function OpenMain() As Deflection_Calculator.DeflectionCalc
        Global.Deflection_Calculator.My.MyProject.Forms.DeflectionCalc = Nothing
        Dim form = Global.Deflection_Calculator.My.MyProject.Forms.DeflectionCalc
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Picks the profile, types the length and then picks its unit, in the order the groups unlock.
    ''' </summary>
    Function Enter(part As String, length As String, unit As String) As Deflection_Calculator.DeflectionCalc
        Dim form = OpenMain()
        form.ProfilePartNo.Text = part
        form.ProLength.Text = length
        form.ProUOM.Text = unit
        Return form
    End Function

    ''' <summary>
    ''' The two figures of a result box that reads "mm [inch]" or "N/mm2 [psi]".
    ''' </summary>
    Function Reading(box As TextBox) As Double()
        Dim parts = box.Text.TrimEnd("]"c).Split("["c)
        Return {CDbl(parts(0)), CDbl(parts(1))}
    End Function

    Sub Near(expected As Double, actual As Double, tolerance As Double)
        Assert.InRange(actual, expected - tolerance, expected + tolerance)
    End Sub

    ''' <summary>
    ''' Checks one side's three readings of deflection and then three of stress, each in the order
    ''' supported at both ends, fixed at one end, fixed at both ends, against the beam formulas:
    ''' E = 70000 N/mm2, the inertia in cm4, c half the side in mm, a point load p in N and a load
    ''' w in N/mm along the whole length l in mm, self-weight included. The inch and psi figures
    ''' must match the mm and N/mm2 figures beside them.
    ''' </summary>
    Sub CheckSide(results As TextBox(), inertia As Double, c As Double, p As Double, w As Double, l As Double)
        Dim ei = 70000 * inertia * 10000
        Dim deflections = {p * l ^ 3 / (48 * ei) + 5 * w * l ^ 4 / (384 * ei), p * l ^ 3 / (3 * ei) + w * l ^ 4 / (8 * ei), p * l ^ 3 / (192 * ei) + w * l ^ 4 / (384 * ei)}
        Dim moments = {p * l / 4 + w * l ^ 2 / 8, p * l + w * l ^ 2 / 2, p * l / 8 + w * l ^ 2 / 12}
        For k = 0 To 2
            Dim deflection = Reading(results(k))
            Near(deflections(k), deflection(0), 0.021)
            Near(deflection(0) * 0.03936996, deflection(1), 0.0005)
            Dim stress = Reading(results(k + 3))
            Near(moments(k) * c / (inertia * 10000), stress(0), 0.051)
            Near(stress(0) / 0.006894757293, stress(1), 0.5)
        Next
    End Sub

    ''' <summary>
    ''' Runs the action and answers each message box that it shows with OK; returns their texts.
    ''' A timer on this thread ticks inside the box's own modal loop, and only there.
    ''' </summary>
    Function MessagesDuring(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                    shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function

End Module
