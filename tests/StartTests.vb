''' <summary>
''' Checks start-up and menu wiring. Main is run under a timer that records the main form's type
''' name, title and top menu texts and then closes it. The other tests show every window and click
''' each menu item and help button. Because these windows are default instances shared across tests,
''' Ui turns off parallel test runs.
''' </summary>
Public Class StartTests
    <Fact>
    Sub TheStartShowsForm1WithItsMenus()
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' The timer is stopped first so the check runs only once;
                                   ' closing the main form is what lets Main return.
                                   timer.Stop()
                                   Dim main = MyProject.Application.ApplicationContext.MainForm
                                   seen = main.GetType().Name & "|" & main.Text & "|" &
                                       String.Join(",", Strip(main).Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                                   main.Close()
                               End Sub
        timer.Start()
        MyApplication.Main(New String() {})
        Assert.Equal("Form1|dino! 3|계산기,사전,도움말", seen)
    End Sub

    <Fact>
    Sub EveryMenuItemOpensTheWindowItNames()
        Dim windows = Ui.Windows()
        For Each window In AllWindows()
            window.Show()
            For Each item In MenuItems(window)
                ' The item's name picks the window it should open; hiding it first makes the later
                ' Visible check prove the click showed it.
                Dim target = windows(item.Name)()
                target.Hide()
                item.PerformClick()
                Assert.True(target.Visible, window.Name & " " & item.Name)
            Next
        Next
    End Sub

    <Fact>
    Sub EveryHelpButtonShowsTheInformationBox()
        For Each window In AllWindows()
            window.Show()
            Dim help = Strip(window).Items("ToolStriphelp")
            ' Only the start of the help text is compared.
            Assert.StartsWith("information|기존의 'dino!'와 'dino! 2'", Message(AddressOf help.PerformClick))
        Next
    End Sub
End Class
