''' <summary>
''' Runs the real application with two arguments. Inside its message loop it checks that each
''' argument gets its own popup text and that clicking a popup shows the hidden main window again.
''' </summary>
Public Class StartTests
    Inherits FormTests

    <Fact>
    Public Sub MainWindowShowsOnePopupPerArgumentAndComesBackOnClick()
        Dim vApplication As monCRMessenger.My.MyApplication = monCRMessenger.My.MyProject.Application
        Dim vTexts As New List(Of String)
        Dim vShownAgain As Boolean = False
        ' The timer starts before Run, so its first tick comes once the loop runs and Shown has
        ' opened the popups; disposing it keeps the handler to one tick.
        Dim vTimer As New Timer With {.Interval = 500}
        AddHandler vTimer.Tick, Sub()
                                    vTimer.Dispose()
                                    Dim vMain As Form = vApplication.OpenForms.OfType(Of monCRMessenger.frmMain)().Single()
                                    Try
                                        vTexts = Popups().Select(Function(p) Body(p).Panel2.Controls(0).Text).ToList()
                                        vMain.Hide()
                                        Click(Body(Popups()(0)).Panel2.Controls(0))
                                        vShownAgain = vMain.Visible
                                    Finally
                                        ' Closing the main form ends Run even if a step throws, so
                                        ' the test cannot hang.
                                        vMain.Close()
                                    End Try
                                End Sub
        vTimer.Start()
        vApplication.Run({"Bonjour", "Salut Marie"})
        Assert.Equal({"Bonjour", "Salut Marie"}, vTexts)
        Assert.True(vShownAgain)
    End Sub
End Class
