' Windows Forms is driven from one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class HelpTests

    ''' <summary>
    ''' Each call makes and shows a new help form, so every test gets its own window to close or
    ''' dispose.
    ''' </summary>
    Private Shared Function ShowHelp() As zhelp
        Dim help As New zhelp()
        help.Show()
        Return help
    End Function

    <Fact>
    Public Sub OpensShowingTheHelpText()
        Dim help = ShowHelp()
        ' Controls looks a control up by its Name among the form's top-level controls, so this
        ' fails if the text box is renamed or nested.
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

        ' A disposed form cannot be shown again, so the menu path needs a second form.
        help = ShowHelp()
        ' Clicks the first drop-down item of the first top-level menu item, which the test treats
        ' as the exit entry.
        CType(help.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems(0).PerformClick()
        Assert.True(help.IsDisposed)
    End Sub
End Class

Public Class KeyEntryTests

    Private Const UserKey As String = "SOFTWARE\\IE Tracker Pro\\Username"

    Private Shared Function ShowKeyEntry() As Secure
        Dim entry As New Secure()
        entry.Show()
        ' The names are filled before any click, so only the code box varies between tests.
        entry.Controls("firstnamebox").Text = "Jane"
        entry.Controls("secndnambox").Text = "Doe"
        Return entry
    End Function

    Private Shared Function Okay(entry As Secure) As Button
        Return CType(entry.Controls("Button1"), Button)
    End Function

    <Fact>
    Public Sub WrongOrEmptyCodeCountsATryAndStaysLocked()
        Dim entry = ShowKeyEntry()
        entry.Controls("TextBox1").Text = "not the code"
        Okay(entry).PerformClick()
        entry.Controls("TextBox1").Text = ""
        Okay(entry).PerformClick()

        ' An empty code counts as a wrong try too, so two clicks give "2".
        Assert.Equal("2", entry.Controls("counttries").Text)
        Assert.True(Okay(entry).Enabled)
        Assert.True(entry.Controls("Button2").Enabled)
        ' OpenSubKey returns Nothing when the key is absent, which shows that a wrong code wrote
        ' no user name.
        Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(UserKey))
        entry.Close()
    End Sub

    <Fact>
    Public Sub FifthWrongTryAsksForTheLogOff()
        ' Puts a stubs folder four levels above the test output first on PATH, so the form's
        ' shutdown call runs that stub, which the test expects to write its arguments to the
        ' SHUTDOWN_LOG file.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Assert.True(IO.File.Exists(IO.Path.Combine(stubs, "shutdown")))
        Dim log = IO.Path.GetTempFileName()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & path)
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", log)
        Try
            Dim entry = ShowKeyEntry()
            entry.Controls("TextBox1").Text = "not the code"
            For i = 1 To 4
                Okay(entry).PerformClick()
            Next
            Assert.Equal("", IO.File.ReadAllText(log))
            Okay(entry).PerformClick()

            ' The call may finish later, so this polls every 100 ms for at most 5000 ms before
            ' asserting.
            Dim waited = 0
            While IO.File.ReadAllText(log) = "" AndAlso waited < 5000
                Threading.Thread.Sleep(100)
                waited += 100
            End While
            Assert.Equal("-l -t 00", IO.File.ReadAllText(log).Trim())
            entry.Close()
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            Environment.SetEnvironmentVariable("SHUTDOWN_LOG", Nothing)
            IO.File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub CancelClosesTheWindow()
        Dim entry = ShowKeyEntry()
        CType(entry.Controls("Button2"), Button).PerformClick()
        Assert.True(entry.IsDisposed)
    End Sub
End Class
