' Drives the program's windows as a user would: each window is the default instance the program
' itself opens, and a message box that an action shows is read and closed here.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ' The windows that the menu items open, by item name.
    Function Windows() As Dictionary(Of String, Func(Of Form))
        Return New Dictionary(Of String, Func(Of Form)) From {
            {"ToolStripspeed", Function() MyProject.Forms.Formspeed},
            {"ToolStripsize", Function() MyProject.Forms.Formsize},
            {"ToolStripbiteforce", Function() MyProject.Forms.Formbiteforce},
            {"ToolStripdoubleeye", Function() MyProject.Forms.Formdoubleeye},
            {"ToolStripkind", Function() MyProject.Forms.Formkind},
            {"ToolStripage", Function() MyProject.Forms.formage}}
    End Function

    ' The start window and every window its menus open.
    Function AllWindows() As IEnumerable(Of Form)
        Return New Form() {MyProject.Forms.Form1}.Concat(Windows().Values.Select(Function(w) w()))
    End Function

    ' The menu bar that every window has.
    Function Strip(window As Form) As ToolStrip
        Return window.Controls.OfType(Of ToolStrip)().Single()
    End Function

    Function MenuItems(window As Form) As IEnumerable(Of ToolStripItem)
        Return Strip(window).Items.OfType(Of ToolStripSplitButton)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)())
    End Function

    ' Shows the start window and clicks its menu item.
    Sub Open(item As String)
        MyProject.Forms.Form1.Show()
        MenuItems(MyProject.Forms.Form1).First(Function(i) i.Name = item).PerformClick()
    End Sub

    ' Runs act and returns the caption and text of the message box it showed ("caption|text"),
    ' or Nothing when it showed none.
    Function Message(act As Action) As String
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           seen = f.Text & "|" & f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        act()
        timer.Dispose()
        Return seen
    End Function
End Module
