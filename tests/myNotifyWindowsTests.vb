''' <summary>
''' Tests the popup class through the forms it opens. Each Show opens a new popup, so one instance
''' can stack several, and the tests read placement, text, timed closing and click behaviour from
''' those forms.
''' </summary>
Public Class myNotifyWindowsTests
    Inherits FormTests

    <Fact>
    Public Sub OpensWithItsTextAtTheBottomRight()
        Dim vNotify As New monCRMessenger.myNotifyWindows With {.Text = "Bonjour", .borderStyle = FormBorderStyle.FixedToolWindow}
        vNotify.Show()
        Dim vPopup As Form = Popups().Single()
        Assert.Equal(FormBorderStyle.FixedToolWindow, vPopup.FormBorderStyle)
        ' Left comes from the full screen width, but Top comes from the working-area height, each
        ' with a 5-pixel gap.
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
        ' The second popup sits above the first by the margin, its height and 5 pixels; for
        ' example, a first Top of 800 with height 100 gives 800 - 10 - 100 - 5 = 685.
        Assert.Equal(vPopups(0).Top - 10 - vNotify.Height - 5, vPopups(1).Top)
    End Sub

    <Fact>
    Public Sub ClosesAfterShowDelay()
        Dim vNotify As New monCRMessenger.myNotifyWindows With {.showDelay = 200}
        vNotify.Show()
        vNotify.Show()
        Assert.Equal(2, Popups().Count)
        ' Without pumping, the 200 ms close timers never fire and both popups stay open.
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
        ' With showMeOnClic off, the click leaves the popup open and the first form hidden.
        Assert.Single(Popups())
        Assert.False(vFirst.Visible)

        'On its text, then on a panel, a click shows the first form and closes the popup
        vNotify.showMeOnClic = True
        For Each vTarget As Func(Of SplitContainer, Control) In {Function(b) b.Panel2.Controls(0), Function(b) b.Panel1}
            vFirst.Hide()
            vNotify.Show()
            vNotify.Show()
            Dim vOpen As List(Of Form) = Popups()
            Click(vTarget(Body(vOpen(1))))
            Assert.True(vFirst.Visible)
            Assert.Equal(FormWindowState.Normal, vFirst.WindowState)
            ' Only the clicked, newer popup closes; the rest stay open in their order.
            Assert.Equal(vOpen.Where(Function(f) f IsNot vOpen(1)), Popups())
        Next
    End Sub
End Class
