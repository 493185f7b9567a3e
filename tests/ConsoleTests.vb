''' <summary>
''' Checks the hacking console's commands and menu items by typing into its send box or clicking
''' items, then reading its boxes, the session log templog.thl, other files and the open windows.
''' Each test gets its own console, already past its start-up lines. Several tests run one check
''' through each route in a loop, clearing a box or the log between passes so that a pass reads only
''' its own output. Message boxes are answered through AnswerMessageBox, and the Hacking Log tab is
''' polled with WaitFor.
''' </summary>
Public Class ConsoleTests
    Inherits FormTest

    ''' <summary>
    ''' Field initializers run after FormTest's constructor has changed the current folder, so the
    ''' console writes its files in the test's own folder.
    ''' </summary>
    Private ReadOnly Console As frmHackingConsole = OpenConsole()

    ''' <summary>
    ''' The keys the port scan lists, in the order it prints them.
    ''' </summary>
    Private Shared ReadOnly PortKeys As String() = {"4465436-445917-984", "8433575-951456-365", "8521156-657894-876", "6745891-852354-951",
        "4351836-855317-873", "3215989-798731-361", "9513575-654852-917", "3659512687-35412698547-3215G"}

    Private Function ListedKeys(ByVal text As String) As String()
        ' LastIndexOf skips any earlier scan in the same text; if the header is missing it returns
        ' -1 and Substring throws.
        Dim scan As String = text.Substring(text.LastIndexOf("Scanning For Local Accessible Port Keys...", StringComparison.Ordinal))
        ' Splitting on both CR and LF with empty entries removed leaves one entry per line;
        ' Skip(1) drops the header itself.
        Return scan.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Skip(1).Take(8).ToArray()
    End Function

    <Fact>
    Public Sub LocalPortScanListsTheEightKeysTypedBothWaysAndFromTheMenu()
        For Each scan As Action In {Sub() Send(Console, "!run.local_port_scan"), Sub() Send(Console, "?get.local_ports"), AddressOf Console.mnuLocalPortScan.PerformClick}
            Console.txtIO.Clear()
            ' The log is deleted before each pass, so the scan must write a fresh templog.thl that
            ' holds only this pass's keys.
            File.Delete("templog.thl")
            scan()
            Assert.Equal(PortKeys, ListedKeys(Console.txtIO.Text))
            Assert.Equal(PortKeys, ListedKeys(TempLog()))
        Next
    End Sub

    <Fact>
    Public Sub MyInfoPrintsTheIdsOfTheStartUp()
        ' The pattern matches both the User and the Linked ID lines.
        Dim ids As Func(Of String, String()) = Function(text) Regex.Matches(text, "Port Controlled ID: (\S+)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
        Dim startUp As String() = ids(Console.txtIO.Text)
        Console.txtIO.Clear()
        Send(Console, "?get.my_info")
        Assert.Equal(2, startUp.Length)
        Assert.Equal(startUp, ids(Console.txtIO.Text))
        ' The log already holds the two start-up IDs, so my_info's copies are the third and fourth
        ' matches.
        Assert.Equal(startUp, ids(TempLog()).Skip(2))
    End Sub

    <Fact>
    Public Sub AccessOpensAPortWindowForEachListedKeyAndLogsIt()
        Send(Console, "?get.local_ports")
        ' Keys come from what the console listed, not from PortKeys.
        For Each key As String In ListedKeys(Console.txtIO.Text)
            Send(Console, "!access." & key)
            ' Earlier passes leave their windows open, so Last takes the one this access opened.
            Dim port As frmPort1 = OpenWindows(Of frmPort1)().Last()
            Assert.Equal("Port " & key, port.Label1.Text)
            Assert.Contains("Port: " & key & " accessed at ", TempLog())
            Assert.Contains("Hacking Commenced At Port: " & key & vbNewLine & "Access To Port Granted", TempLog())
            Assert.Contains("[-] Port " & key & " [-]", TempLog())
        Next
        Assert.Equal(8, OpenWindows(Of frmPort1)().Length)
        ' The Hacking Log tab only catches up with the file as the message loop runs.
        Assert.True(WaitFor(Function() Console.txtLog.Text.Contains("Hacking Commenced At Port: " & PortKeys(7))))
    End Sub

    <Theory>
    <InlineData("!close")>
    <InlineData("!terminate")>
    <InlineData("!end")>
    Public Sub CloseCommandsEndTheSession(ByVal command As String)
        Send(Console, command)
        ' The end marker must reach the log before the console is disposed.
        Assert.Contains("[-SESSION ENDED-]", TempLog())
        Assert.True(Console.IsDisposed)
    End Sub

    <Fact>
    Public Sub EverySendIsLoggedButOnlyACommandDoesMore()
        Dim before As String = Console.txtIO.Text
        Dim logged As Integer = TempLog().Length
        Send(Console, "")
        Assert.Equal(before, Console.txtIO.Text)
        Assert.True(TempLog().Length > logged)
        ' The capital C shows that matching is case-sensitive: the text is echoed and logged but
        ' the console stays open.
        Send(Console, "!Close")
        ' A key that the scan never lists opens no port window.
        Send(Console, "!access.0000000-000000-000")
        Assert.Contains(vbNewLine & "!Close" & vbNewLine, Console.txtIO.Text)
        Assert.Contains(vbNewLine & "!Close" & vbNewLine, TempLog())
        Assert.Contains(vbNewLine & "!access.0000000-000000-000" & vbNewLine, TempLog())
        Assert.Empty(OpenWindows(Of frmPort1)())
        Assert.False(Console.IsDisposed)
        ' The send box is cleared after every send, command or not.
        Assert.Equal("", Console.txtSend.Text)
    End Sub

    <Fact>
    Public Sub ProgramCheckReportsAStatusThatFollowsItsComponentsTypedAndFromTheMenu()
        Dim score As New Dictionary(Of String, Integer) From {{"Poor", 1}, {"Fair", 2}, {"Good", 3}}
        For Each check As Action In {Sub() Send(Console, "!run.self_check"), AddressOf Console.mnuRunProgramCheck.PerformClick}
            Console.TabControl.SelectedTab = Console.Tab1
            ' Rnd(-1) followed by Randomize(7) restarts the same random sequence, so both routes
            ' get the same rolls.
            Rnd(-1)
            Randomize(7)
            check()
            ' The check switches from Tab1 to the Program Check tab.
            Assert.Same(Console.Tab3, Console.TabControl.SelectedTab)
            ' The $ makes Logging Status the report's last line.
            Dim report As Match = Regex.Match(Console.txtSysCheckResults.Text, "Overall Status: (\w+)\r\nProcessing Status: (\w+)\r\nCompile Status: (\w+)\r\nTranslation Status: (\w+)\r\nExecution Status: (\w+)\r\nLogging Status: Good$")
            Assert.True(report.Success, Console.txtSysCheckResults.Text)
            ' The four component scores sum to 5-6 for Poor, 7-9 for Fair and 10-12 for Good.
            Dim total As Integer = Enumerable.Range(2, 4).Sum(Function(i) score(report.Groups(i).Value))
            ' For example, Good, Fair, Poor and Good score 3+2+1+3 = 9, so Overall must be Fair.
            Assert.Equal(If(total <= 6, "Poor", If(total <= 9, "Fair", "Good")), report.Groups(1).Value)
            ' Resetting the box lets the next pass's report be the only one that matches.
            Console.txtSysCheckResults.Text = "Output:"
        Next
        Assert.False(Console.IsDisposed)
    End Sub

    <Fact>
    Public Sub ProgramCheckCrashSavesTheBoxesAndClosesTheConsole()
        Console.txtNotes.Text = "my notes"
        ' This seed rolls four fives, the only crash.
        Rnd(-1)
        Randomize(14393)
        ' Answering OK lets the crash go on: it opens frmCrash, writes the I/O and notes text to
        ' CrashCollection.txt and closes the console.
        Dim caption As String = AnswerMessageBox(DialogResult.OK, Sub() Send(Console, "!run.self_check"))
        Assert.Equal("System Crash", caption)
        Assert.Single(OpenWindows(Of frmCrash)())
        Dim saved As String = File.ReadAllText("CrashCollection.txt")
        Assert.Contains("- System Ready -", saved)
        Assert.Contains("my notes", saved)
        Assert.True(Console.IsDisposed)
    End Sub

    <Fact>
    Public Sub SaveHackingLogCopiesTheSessionLogOverTheLastOne()
        ' The stale text shows that saving replaces the file rather than appending to it.
        File.WriteAllText("HackingLog.txt", "last session")
        Console.mnuSaveHackingLog.PerformClick()
        Assert.Equal(TempLog(), File.ReadAllText("HackingLog.txt"))
        Assert.False(Console.IsDisposed)
    End Sub

    <Fact>
    Public Sub SaveLogAndCloseSavesDeletesAndCloses()
        ' Read first, because closing deletes templog.thl.
        Dim log As String = TempLog()
        Console.mnuClose.PerformClick()
        Assert.Equal(log, File.ReadAllText("HackingLog.txt"))
        Assert.False(File.Exists("templog.thl"))
        Assert.True(Console.IsDisposed)
    End Sub

    <Fact>
    Public Sub AddEntireHackingLogToNotes()
        Console.txtNotes.Text = "my notes "
        Console.mnuAddToNotes.PerformClick()
        Assert.Equal("my notes " & TempLog(), Console.txtNotes.Text)
    End Sub

    <Fact>
    Public Sub ClearEntireHackingLogAsksFirst()
        Dim log As String = TempLog()
        ' No leaves the log unchanged, while Yes empties the file, and the tab follows on a later
        ' tick.
        Assert.Equal("Confirm", AnswerMessageBox(DialogResult.No, AddressOf Console.mnuClearOutput.PerformClick))
        Assert.Equal(log, TempLog())
        Assert.Equal("Confirm", AnswerMessageBox(DialogResult.Yes, AddressOf Console.mnuClearOutput.PerformClick))
        Assert.Equal("", TempLog())
        Assert.True(WaitFor(Function() Console.txtLog.Text = ""))
    End Sub

    <Fact>
    Public Sub HackingLogTabIsReloadedFromTheSessionLog()
        Assert.True(WaitFor(Function() Console.txtLog.Text = TempLog()))
        ' The tab rereads the file, so text that another writer appends still shows up.
        File.AppendAllText("templog.thl", "written elsewhere")
        Assert.True(WaitFor(Function() Console.txtLog.Text.EndsWith("written elsewhere")))
    End Sub

    <Fact>
    Public Sub ShowItemsSelectTheirTabAndMinimizeMinimizes()
        ' Ending on Tab1 makes the last click move the selection away from Tab3.
        For Each item As KeyValuePair(Of MenuItem, TabPage) In New Dictionary(Of MenuItem, TabPage) From {
            {Console.mnuNotes, Console.Tab2}, {Console.mnuProgramCheck, Console.Tab3}, {Console.mnuHackingLog, Console.Tab4}, {Console.mnuPrepConsole, Console.Tab1}}
            item.Key.PerformClick()
            Assert.Same(item.Value, Console.TabControl.SelectedTab)
        Next
        Console.mnuMinimize.PerformClick()
        Assert.Equal(FormWindowState.Minimized, Console.WindowState)
    End Sub

    <Fact>
    Public Sub ViewMainHelpFileOpensHelp()
        Console.mnuHelpFile.PerformClick()
        Assert.Single(OpenWindows(Of frmHelp)())
    End Sub

    <Fact>
    Public Sub FullBoxesWriteToTheirFileAndAreCleared()
        ' A box holding exactly MaxLength characters counts as full; its text is saved and the box
        ' is emptied.
        Dim notes As New String("n"c, Console.txtNotes.MaxLength)
        Console.txtNotes.Text = notes
        Assert.Equal("", Console.txtNotes.Text)
        Assert.Contains(notes, File.ReadAllText("notes.txt"))
        For Each box As TextBox In {Console.txtIO, Console.txtSysCheckResults}
            Dim text As New String("x"c, box.MaxLength)
            box.Text = text
            Assert.Equal("", box.Text)
            Assert.Contains(text, TempLog())
            ' Deleting the log makes the results box's text reach a newly created file.
            File.Delete("templog.thl")
        Next
    End Sub
End Class
