''' <summary>
''' Checks the main window's buttons against the windows they open and the files templog.thl and
''' HackingLog.txt. Main is created for each test but shown only within it, after the test has
''' written any files that start-up or exit should find. The help questions' message boxes are
''' answered through AnswerMessageBox.
''' </summary>
Public Class MainWindowTests
    Inherits FormTest

    Private ReadOnly Main As New frmMain

    <Fact>
    Public Sub StartDeletesTheLogOfAnEarlierRun()
        ' Written before Show, so the start-up must find this file and delete it.
        File.WriteAllText("templog.thl", "earlier run")
        Main.Show()
        Assert.False(File.Exists("templog.thl"))
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub ReadingButtonsOpenTheirWindows()
        Main.Show()
        Main.btnCode.PerformClick()
        Main.btnTips.PerformClick()
        Main.btnWarnings.PerformClick()
        Assert.Single(OpenWindows(Of frmCodeC)())
        Assert.Single(OpenWindows(Of frmTips)())
        Assert.Single(OpenWindows(Of frmWarnings)())
    End Sub

    <Fact>
    Public Sub HelpAnswersEachQuestionAndCloses()
        Main.Show()
        Main.btnHelp.PerformClick()
        Dim help As frmHelp = OpenWindows(Of frmHelp)().Single()
        For Each question As Button In {help.btnLog, help.btnFile, help.btnCrash, help.btnCode, help.btnStart, help.btnOther}
            Dim caption As String = AnswerMessageBox(DialogResult.OK, AddressOf question.PerformClick)
            ' xUnit's StartsWith takes the expected prefix first, so each button's text must begin
            ' with its box's caption.
            Assert.StartsWith(caption, question.Text)
        Next
        help.btnClose.PerformClick()
        Assert.True(help.IsDisposed)
    End Sub

    <Fact>
    Public Sub BeginHackingOpensTheConsoleWithItsStartUpLines()
        Main.Show()
        Main.btnBegin.PerformClick()
        Dim console As frmHackingConsole = OpenWindows(Of frmHackingConsole)().Single()
        Assert.True(WaitFor(Function() console.txtIO.Text.Contains("- System Ready -")))
        ' These must appear in this order both on screen and in the log, with other lines allowed
        ' between them.
        Dim lines As String() = {"Preparing Data...", "Current IP: ***.***.*.***", "User Port Controlled ID: ", "User Port Ref ID: LOCAL.TEMP",
            "Linked Port Controlled ID: ", "Linked Port Ref ID: ALPHA", "Linked IP: NULL_REF", "Checking Config...", "HKEY_USERS",
            "Check Complete", "Accessing temp data store...", "Hiding local out...", "- System Ready -"}
        AssertInOrder(console.txtIO.Text, lines)
        AssertInOrder(TempLog(), lines)
        ' Both IDs are 4-3-6 digits from 1 to 9.
        Assert.Equal(2, Regex.Matches(console.txtIO.Text, "Port Controlled ID: [1-9]{4}-[1-9]{3}-[1-9]{6}\r?\n").Count)
    End Sub

    <Fact>
    Public Sub ExitSavesTheSessionLogOverTheLastOne()
        File.WriteAllText("HackingLog.txt", "last session")
        Main.Show()
        ' Written after Show, because Show deletes any existing session log.
        File.WriteAllText("templog.thl", "this session")
        Main.btnExit.PerformClick()
        ' Exit copies the session log over HackingLog.txt and then deletes the session log.
        Assert.Equal("this session", File.ReadAllText("HackingLog.txt"))
        Assert.False(File.Exists("templog.thl"))
        Assert.True(Main.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitWithoutASessionLogKeepsTheLastOne()
        File.WriteAllText("HackingLog.txt", "last session")
        Main.Show()
        ' With no templog.thl present, exit leaves the old HackingLog.txt alone but still closes.
        Main.btnExit.PerformClick()
        Assert.Equal("last session", File.ReadAllText("HackingLog.txt"))
        Assert.True(Main.IsDisposed)
    End Sub
End Class
