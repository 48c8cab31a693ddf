' Windows Forms is driven from one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class HelpTests

    Private Shared Function ShowHelp() As zhelp
        Dim help As New zhelp()
        help.Show()
        Return help
    End Function

    <Fact>
    Public Sub OpensShowingTheHelpText()
        Dim help = ShowHelp()
        Dim text = help.Controls("RichTextBox1").Text
        Assert.Contains("Okay", text)
        Assert.Contains("five wrong codes", text)
        help.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonAndExitMenuEachCloseIt()
        Dim help = ShowHelp()
        CType(help.Controls("Button1"), Button).PerformClick()
        Assert.True(help.IsDisposed)

        help = ShowHelp()
        CType(help.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems(0).PerformClick()
        Assert.True(help.IsDisposed)
    End Sub
End Class
