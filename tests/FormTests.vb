'Helpers of the tests that open forms: each test closes every form it leaves open
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test and disposes it afterwards, so Dispose runs after
''' every test.
''' </summary>
Public MustInherit Class FormTests
    Implements IDisposable

    'Open popups, oldest first
    Protected Function Popups() As List(Of Form)
        ' A popup is recognized only by the form Name "myNotifyWindowsPop"; other open forms are
        ' left out.
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Name = "myNotifyWindowsPop").ToList()
    End Function

    Protected Sub Pump(ByVal ms As Integer)
        ' This runs the message loop for ms milliseconds so UI timers can fire; the 10 ms sleep
        ' keeps it from spinning.
        Dim vEnd As Date = Now.AddMilliseconds(ms)
        While Now < vEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Protected Function Body(ByVal vPopup As Form) As SplitContainer
        ' This casts the popup's first control, so it throws if that control is not a
        ' SplitContainer.
        Return CType(vPopup.Controls(0), SplitContainer)
    End Function

    Protected Sub Click(ByVal vControl As Control)
        ' Control's OnClick is protected, so reflection raises Click as a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vControl, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because disposing one removes it from OpenForms
        ' while it is being enumerated.
        For Each vForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            vForm.Dispose()
        Next
    End Sub
End Class
