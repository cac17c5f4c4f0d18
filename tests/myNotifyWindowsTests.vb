<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class myNotifyWindowsTests
    Implements IDisposable

    'Open popups, oldest first
    Private Function Popups() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Name = "myNotifyWindowsPop").ToList()
    End Function

    Private Sub Pump(ByVal ms As Integer)
        Dim vEnd As Date = Now.AddMilliseconds(ms)
        While Now < vEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Private Function Body(ByVal vPopup As Form) As SplitContainer
        Return CType(vPopup.Controls(0), SplitContainer)
    End Function

    Private Sub Click(ByVal vControl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vControl, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each vForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            vForm.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub OpensWithItsTextAtTheBottomRight()
        Dim vNotify As New monCRMessenger.myNotifyWindows With {.Text = "Bonjour"}
        vNotify.Show()
        Dim vPopup As Form = Popups().Single()
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width - vPopup.Width - 5, vPopup.Left)
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Height - vPopup.Height - 5, vPopup.Top)
        Assert.Equal("Bonjour", Body(vPopup).Panel2.Controls(0).Text)
    End Sub

    <Fact>
    Public Sub SecondPopupStacksAboveTheFirst()
        Dim vNotify As New monCRMessenger.myNotifyWindows With {.MarginS = 10}
        vNotify.Show()
        vNotify.Show()
        Dim vPopups As List(Of Form) = Popups()
        Assert.Equal(vPopups(0).Top - 10 - vNotify.Height - 5, vPopups(1).Top)
    End Sub

    <Fact>
    Public Sub ClosesAfterShowDelay()
        Dim vNotify As New monCRMessenger.myNotifyWindows With {.showDelay = 200}
        vNotify.Show()
        Assert.Single(Popups())
        Pump(1000)
        Assert.Empty(Popups())
    End Sub

    <Fact>
    Public Sub ClickShowsTheFirstFormAndCloses()
        Dim vFirst As New Form
        vFirst.Show()
        vFirst.Hide()
        Dim vNotify As New monCRMessenger.myNotifyWindows With {.showMeOnClic = False}
        vNotify.Show()
        Click(Body(Popups()(0)).Panel2.Controls(0))
        Assert.Single(Popups())
        Assert.False(vFirst.Visible)

        vNotify.showMeOnClic = True
        vNotify.Show()
        Click(Body(Popups()(1)).Panel2.Controls(0))
        Assert.True(vFirst.Visible)
        Assert.Equal(FormWindowState.Normal, vFirst.WindowState)
        Assert.Single(Popups())
    End Sub
End Class
