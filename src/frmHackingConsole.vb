''' <summary>
''' Runs a simulated hacking console in a tabbed window: the output tab (txtIO), notes, a
''' program-check results tab and a log tab (txtLog). On load, Timer1 to Timer8 fire in a chain,
''' each printing one block of boot text and then handing off to the next. After that, btnSend
''' parses typed commands into scans, info dumps, random system checks and port windows. Nearly
''' every output is also appended to templog.thl, which is the shared session log: Logger reloads it
''' into txtLog, the menu copies it to HackingLog.txt, and closing through the menu deletes it.
''' </summary>
Public Class frmHackingConsole

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    '----------------------------------------------------------------------------------------------------------------------


    'Variables
    Dim userportid As String
    ''' <summary>
    ''' Filled once in Load alongside userportid, then only read by Timer3, Timer5 and SelfCheck, so
    ''' both IDs stay fixed for the life of the form.
    ''' </summary>
    Dim linkedportid As String
    ''' <summary>
    ''' setting1 to setting7 are set in Load to the names of the registry root keys; Timer7 prints
    ''' setting2 through setting7.
    ''' </summary>
    Dim setting1 As String
    Dim setting2 As String
    Dim setting3 As String
    Dim setting4 As String
    Dim setting5 As String
    Dim setting6 As String
    Dim setting7 As String

    ''' <summary>
    ''' Set to True by btnSend_Click after either scan command.
    ''' </summary>
    Dim portscanned As Boolean

    Dim port1 As New frmPort1

    '------------------------------------------------------------------------------------------------------------------------


    Private Sub txtIO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIO.TextChanged
        ' Flushes the box once it holds exactly MaxLength characters: the whole text is appended
        ' to templog.thl under a blank-line gap and a timestamp, and the box is then emptied.
        If txtIO.TextLength = txtIO.MaxLength Then
            Dim sw As New System.IO.StreamWriter("templog.thl", True)

            sw.WriteLine(vbNewLine & vbNewLine & Now & vbNewLine & txtIO.Text)
            sw.Close()
            ' Clearing the box raises TextChanged again, but with a length of 0 the test fails, so
            ' the handler does not recurse.
            txtIO.Text = ""
        End If
    End Sub

    Private Sub txtNotes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNotes.TextChanged
        ' Same flush-and-clear rule as txtIO, but notes go to notes.txt rather than the session
        ' log.
        If txtNotes.TextLength = txtNotes.MaxLength Then
            Dim sw As New System.IO.StreamWriter("notes.txt", True)

            sw.WriteLine(vbNewLine & vbNewLine & Now & vbNewLine & txtNotes.Text)
            sw.Close()
            txtNotes.Text = ""
        End If
    End Sub

    Private Sub txtSysCheckResults_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSysCheckResults.TextChanged
        ' Same flush rule as txtIO, so long check histories move into templog.thl.
        If txtSysCheckResults.TextLength = txtSysCheckResults.MaxLength Then
            Dim sw As New System.IO.StreamWriter("templog.thl", True)

            sw.WriteLine(vbNewLine & vbNewLine & Now & vbNewLine & txtSysCheckResults.Text)
            sw.Close()
            txtSysCheckResults.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This tests txtIO's length, and txtIO_TextChanged empties txtIO as soon as it is full, so the
    ''' body does not run. txtLog is a view of templog.thl that Logger_Tick reloads; its text is
    ''' already in the file.
    ''' </summary>
    Private Sub txtLog_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLog.TextChanged
        If txtIO.TextLength = txtIO.MaxLength Then
            Dim sw As New System.IO.StreamWriter("templog.thl", True)

            sw.WriteLine(vbNewLine & vbNewLine & Now & vbNewLine & txtLog.Text)
            sw.Close()
            txtLog.Text = ""
        End If
    End Sub

    Private Sub frmHackingConsole_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSend.Focus()

        ' Builds an ID from 13 random digits in groups of 4-3-6. Each digit is Int(Rnd()*9+1),
        ' which is 1 to 9 and never 0, giving a string such as "3817-492-615273".
        userportid = Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & "-" & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & "-" & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1)
        linkedportid = Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & "-" & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & "-" & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1) & Int(Rnd() * 9 + 1)

        ' RegistryKey.ToString returns the key's name text, such as "HKEY_CURRENT_USER"; only
        ' these strings are stored, and no values are read.
        setting1 = Microsoft.Win32.Registry.ClassesRoot.ToString
        setting2 = Microsoft.Win32.Registry.CurrentConfig.ToString
        setting3 = Microsoft.Win32.Registry.CurrentUser.ToString
        setting4 = Microsoft.Win32.Registry.DynData.ToString
        setting5 = Microsoft.Win32.Registry.LocalMachine.ToString
        setting6 = Microsoft.Win32.Registry.PerformanceData.ToString
        setting7 = Microsoft.Win32.Registry.Users.ToString


        ' Starts the boot chain. Each TimerN tick prints its block, disables itself and enables
        ' TimerN+1.
        Timer1.Enabled = True

        ' The console line goes to both txtLog and the file. The next Logger reload replaces
        ' txtLog with the file, which contains the same line.
        txtLog.AppendText("Console Opened At " & Now)
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Console Opened At " & Now)
        sw.Close()
        ' Logger is enabled only after the first write, so its first reload already finds
        ' templog.thl.
        Logger.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtIO.Text = "Preparing Data..." & vbNewLine
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine(vbNewLine & "Preparing Data...")
        sw.Close()
        ' Disabling before enabling the next timer makes each boot step run exactly once.
        Timer1.Enabled = False

        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        txtIO.AppendText(vbNewLine & "Current IP: ***.***.*.***")
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Current IP: ***.***.*.***")
        sw.Close()
        Timer2.Enabled = False

        Timer3.Enabled = True
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Prints the random ID that Load generated, so it matches the later ?get.my_info output.
        txtIO.AppendText(vbNewLine & "User Port Controlled ID: " & userportid)
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("User Port Controlled ID: " & userportid)
        sw.Close()
        Timer3.Enabled = False

        Timer4.Enabled = True
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        txtIO.AppendText(vbNewLine & "User Port Ref ID: LOCAL.TEMP")
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("User Port Ref ID: LOCAL.TEMP")
        sw.Close()
        Timer4.Enabled = False

        Timer5.Enabled = True
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        txtIO.AppendText(vbNewLine & "Linked Port Controlled ID: " & linkedportid)
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Linked Port Controlled ID: " & linkedportid)
        sw.Close()
        Timer5.Enabled = False

        Timer6.Enabled = True
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        txtIO.AppendText(vbNewLine & "Linked Port Ref ID: ALPHA")
        txtIO.AppendText(vbNewLine & "Linked IP: NULL_REF")
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Linked Port Ref ID: ALPHA" & vbNewLine & "Linked IP: NULL_REF")
        sw.Close()
        Timer6.Enabled = False

        Timer7.Enabled = True
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        txtIO.AppendText(vbNewLine & "Checking Config...")

        ' setting1 is not printed; the list shown starts at the second root key name.
        txtIO.AppendText(vbNewLine & setting2)
        txtIO.AppendText(vbNewLine & setting3)
        txtIO.AppendText(vbNewLine & setting4)
        txtIO.AppendText(vbNewLine & setting5)
        txtIO.AppendText(vbNewLine & setting6)
        txtIO.AppendText(vbNewLine & setting7)
        txtIO.AppendText(vbNewLine & "Check Complete")
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Checking Config..." & vbNewLine & setting2 & vbNewLine & setting3 & vbNewLine & setting4 & vbNewLine & setting5 & vbNewLine & setting6 & vbNewLine & setting7 & vbNewLine & "Check Complete")
        sw.Close()
        Timer7.Enabled = False

        Timer8.Enabled = True
    End Sub

    ''' <summary>
    ''' Last link of the boot chain. It enables no further timer, so the sequence stops here and
    ''' only reloading the form runs it again.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        txtIO.AppendText(vbNewLine & "Accessing temp data store...")
        txtIO.AppendText(vbNewLine & "Complete")
        txtIO.AppendText(vbNewLine & "Hiding local out...")
        txtIO.AppendText(vbNewLine & "Complete")
        txtIO.AppendText(vbNewLine & vbNewLine & "- System Ready -" & vbNewLine)
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Accessing temp data store..." & vbNewLine & "Complete" & vbNewLine & "Hiding local out..." & vbNewLine & "Complete" & vbNewLine & vbNewLine & "- System Ready -" & vbNewLine)
        sw.Close()
        Timer8.Enabled = False
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' The raw input is logged before any check, even when it is empty or a close command.
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine(vbNewLine & txtSend.Text & vbNewLine)
        sw.Close()
        ' Switches to the output tab so command results are visible.
        TabControl.SelectedTab = Tab1

        If txtSend.Text <> "" Then
            ' Only non-empty input is echoed, so clicking Send with an empty box adds nothing to
            ' txtIO but still writes blank lines to the file.
            txtIO.AppendText(vbNewLine & txtSend.Text & vbNewLine)
        End If

        ' !close, !terminate and !end behave identically: they log an end marker and close the
        ' form. Unlike mnuClose, they keep templog.thl and do not copy it.
        If txtSend.Text = "!close" Then
            Dim sw2 As New System.IO.StreamWriter("templog.thl", True)

            sw2.WriteLine(vbNewLine & "[-SESSION ENDED-]" & vbNewLine & vbNewLine)
            sw2.Close()
            ' Close does not leave this handler. The remaining If tests still run but none match,
            ' and txtSend is still cleared.
            Me.Close()
        End If

        If txtSend.Text = "!terminate" Then
            Dim sw2 As New System.IO.StreamWriter("templog.thl", True)

            sw2.WriteLine(vbNewLine & "[-SESSION ENDED-]" & vbNewLine & vbNewLine)
            sw2.Close()
            Me.Close()
        End If

        If txtSend.Text = "!end" Then
            Dim sw2 As New System.IO.StreamWriter("templog.thl", True)

            sw2.WriteLine(vbNewLine & "[-SESSION ENDED-]" & vbNewLine & vbNewLine)
            sw2.Close()
            Me.Close()
        End If

        ' Two command spellings trigger the same scan.
        If txtSend.Text = "!run.local_port_scan" Or txtSend.Text = "?get.local_ports" Then
            LocalScan()
            portscanned = True
        End If

        ' This prints the session IDs from SelfCheck.
        If txtSend.Text = "?get.my_info" Then
            SelfCheck()
        End If

        ' The random status check, as the menu's Run Program Check does.
        If txtSend.Text = "!run.self_check" Then
            SysCheck()
        End If

        ' Each !access command uses one of the keys that LocalScan prints, and each leads to
        ' HackPort with that same key.
        If txtSend.Text = "!access.4465436-445917-984" Then
            HackPort("4465436-445917-984")
        End If

        If txtSend.Text = "!access.8433575-951456-365" Then
            HackPort2()
        End If

        If txtSend.Text = "!access.8521156-657894-876" Then
            HackPort3()
        End If

        If txtSend.Text = "!access.6745891-852354-951" Then
            HackPort4()
        End If

        If txtSend.Text = "!access.4351836-855317-873" Then
            HackPort5()
        End If

        If txtSend.Text = "!access.3215989-798731-361" Then
            HackPort6()
        End If

        If txtSend.Text = "!access.9513575-654852-917" Then
            HackPort7()
        End If

        If txtSend.Text = "!access.3659512687-35412698547-3215G" Then
            HackPort8()
        End If

        ' Clears the input box after every send, whether or not the command was recognised.
        txtSend.Text = ""
    End Sub

    ''' <summary>
    ''' Prints a fixed list of eight port keys, the same keys the !access commands accept, and logs
    ''' them as one block.
    ''' </summary>
    Private Sub LocalScan()
        txtIO.AppendText(vbNewLine & "Scanning For Local Accessible Port Keys...")
        txtIO.AppendText(vbNewLine & "4465436-445917-984")
        txtIO.AppendText(vbNewLine & "8433575-951456-365")
        txtIO.AppendText(vbNewLine & "8521156-657894-876")
        txtIO.AppendText(vbNewLine & "6745891-852354-951")
        txtIO.AppendText(vbNewLine & "4351836-855317-873")
        txtIO.AppendText(vbNewLine & "3215989-798731-361")
        txtIO.AppendText(vbNewLine & "9513575-654852-917")
        txtIO.AppendText(vbNewLine & "3659512687-35412698547-3215G")
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Scanning For Local Accessible Port Keys..." & vbNewLine & "4465436-445917-984" & vbNewLine & "8433575-951456-365" & vbNewLine & "8521156-657894-876" & vbNewLine & "6745891-852354-951" & vbNewLine & "4351836-855317-873" & vbNewLine & "3215989-798731-361" & vbNewLine & "9513575-654852-917" & vbNewLine & "3659512687-35412698547-3215G")
        sw.Close()
    End Sub

    Private Sub SelfCheck()
        ' Prints the same lines as Timer2 to Timer6 in one go, without the timed delays.
        txtIO.AppendText(vbNewLine & "Current IP: ***.***.*.***")
        txtIO.AppendText(vbNewLine & "User Port Controlled ID: " & userportid)
        txtIO.AppendText(vbNewLine & "User Port Ref ID: LOCAL.TEMP")
        txtIO.AppendText(vbNewLine & "Linked Port Controlled ID: " & linkedportid)
        txtIO.AppendText(vbNewLine & "Linked Port Ref ID: ALPHA")
        txtIO.AppendText(vbNewLine & "Linked IP: NULL_REF")
        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine("Current IP: ***.***.*.***" & vbNewLine & "User Port Controlled ID: " & userportid & vbNewLine & "User Port Ref ID: LOCAL.TEMP" & vbNewLine & "Linked Port Controlled ID: " & linkedportid & vbNewLine & "Linked Port Ref ID: ALPHA" & vbNewLine & "Linked IP: NULL_REF")
        sw.Close()
    End Sub

    ''' <summary>
    ''' Opens a port window for the key and logs the access; HackPort2 to HackPort8 hand on their keys.
    ''' </summary>
    Private Sub HackPort(ByVal key As String)
        ' A new frmPort1 is created on every call, so accessing the same key twice opens two
        ' windows.
        Dim port As New frmPort1
        port.PortKey = key
        port.Show()
        port.BringToFront()
        ' This txtLog text is temporary: Logger_Tick overwrites txtLog with the file, and the
        ' write below puts the same lines into the file.
        txtLog.AppendText(vbNewLine & vbNewLine & "Port: " & key & " accessed at " & Now & vbNewLine & "Hacking Commenced At Port: " & key & vbNewLine & "Access To Port Granted")


        Dim sw As New System.IO.StreamWriter("templog.thl", True)

        sw.WriteLine(vbNewLine & "Port: " & key & " accessed at " & Now & vbNewLine & "Hacking Commenced At Port: " & key & vbNewLine & "Access To Port Granted")
        sw.Close()

    End Sub

    Private Sub HackPort2()
        ' HackPort2 to HackPort8 differ only in the fixed key they pass.
        HackPort("8433575-951456-365")
    End Sub

    Private Sub HackPort3()
        HackPort("8521156-657894-876")
    End Sub

    Private Sub HackPort4()
        HackPort("6745891-852354-951")
    End Sub

    Private Sub HackPort5()
        HackPort("4351836-855317-873")
    End Sub

    Private Sub HackPort6()
        HackPort("3215989-798731-361")
    End Sub

    Private Sub HackPort7()
        HackPort("9513575-654852-917")
    End Sub

    Private Sub HackPort8()
        HackPort("3659512687-35412698547-3215G")
    End Sub

    ''' <summary>
    ''' Draws four random ratings, sums their scores into an overall status and prints a report on
    ''' the check tab. The lowest possible total shows frmCrash, dumps the text boxes to a file and
    ''' closes the form.
    ''' </summary>
    Private Sub SysCheck()
        TabControl.SelectedTab = Tab3

        Dim CompileStatus As String
        Dim ExecutionStatus As String
        Dim ProcessingStatus As String
        Dim TranslationStatus As String
        Dim TotalScore As Integer
        TotalScore = 0

        Dim Rand1 As Integer
        ' Int(Rnd()*10+1) yields an integer from 1 to 10 inclusive.
        Rand1 = Int(Rnd() * 10 + 1)
        Dim Rand2 As Integer
        Rand2 = Int(Rnd() * 10 + 1)
        Dim Rand3 As Integer
        Rand3 = Int(Rnd() * 10 + 1)
        Dim Rand4 As Integer
        Rand4 = Int(Rnd() * 10 + 1)

        ' Mapping used for all four ratings: 1–4 scores 2 ("Fair"), exactly 5 scores 1 ("Poor"),
        ' 6–10 scores 3 ("Good"). The three branches cover 1 to 10, so each status is always set.
        If Rand1 < 5 Then
            ProcessingStatus = "Fair"
            TotalScore = TotalScore + 2
        ElseIf Rand1 = 5 Then
            ProcessingStatus = "Poor"
            TotalScore = TotalScore + 1
        ElseIf Rand1 > 5 Then
            ProcessingStatus = "Good"
            TotalScore = TotalScore + 3
        End If

        If Rand2 < 5 Then
            CompileStatus = "Fair"
            TotalScore = TotalScore + 2
        ElseIf Rand2 = 5 Then
            CompileStatus = "Poor"
            TotalScore = TotalScore + 1
        ElseIf Rand2 > 5 Then
            CompileStatus = "Good"
            TotalScore = TotalScore + 3
        End If

        If Rand3 < 5 Then
            TranslationStatus = "Fair"
            TotalScore = TotalScore + 2
        ElseIf Rand3 = 5 Then
            TranslationStatus = "Poor"
            TotalScore = TotalScore + 1
        ElseIf Rand3 > 5 Then
            TranslationStatus = "Good"
            TotalScore = TotalScore + 3
        End If

        If Rand4 < 5 Then
            ExecutionStatus = "Fair"
            TotalScore = TotalScore + 2
        ElseIf Rand4 = 5 Then
            ExecutionStatus = "Poor"
            TotalScore = TotalScore + 1
        ElseIf Rand4 > 5 Then
            ExecutionStatus = "Good"
            TotalScore = TotalScore + 3
        End If


        Dim Status As String
        ' The total lies between 4 and 12, and these ranges cover every value. For example, rolls
        ' 3, 5, 8 and 10 give 2+1+3+3 = 9, which is "Fair". A total of 4 needs all four rolls to
        ' be 5, a chance of 1 in 10,000.
        If TotalScore = 4 Then
            Status = "SYSTEM CRASH"
            Dim crashes As New frmCrash
            crashes.Show()
        ElseIf TotalScore > 4 And TotalScore <= 6 Then
            Status = "Poor"
        ElseIf TotalScore > 6 And TotalScore <= 9 Then
            Status = "Fair"
        ElseIf TotalScore > 9 And TotalScore <= 12 Then
            Status = "Good"
        End If

        'Do Output

        txtSysCheckResults.AppendText(vbNewLine)
        txtSysCheckResults.AppendText(vbNewLine & "------------")
        txtSysCheckResults.AppendText(vbNewLine & "" & Now & "")
        txtSysCheckResults.AppendText(vbNewLine & "------------")
        txtSysCheckResults.AppendText(vbNewLine & "Overall Status: " & Status)
        txtSysCheckResults.AppendText(vbNewLine & "Processing Status: " & ProcessingStatus)
        txtSysCheckResults.AppendText(vbNewLine & "Compile Status: " & CompileStatus)
        txtSysCheckResults.AppendText(vbNewLine & "Translation Status: " & TranslationStatus)
        txtSysCheckResults.AppendText(vbNewLine & "Execution Status: " & ExecutionStatus)
        If Status = "SYSTEM CRASH" Then
            txtSysCheckResults.AppendText(vbNewLine & "Logging Status: Poor")
            Dim response As DialogResult

            ' Opened without append, so each crash overwrites CrashCollection.txt with the output,
            ' notes and log text in that order.
            Dim ExportSR As New System.IO.StreamWriter("CrashCollection.txt")
            ExportSR.WriteLine(txtIO.Text)
            ExportSR.WriteLine(txtNotes.Text)
            ExportSR.WriteLine(txtLog.Text)
            ExportSR.Close()

            ' The dialog only offers OK, and both branches below close the form, so it closes
            ' whatever the result.
            response = MessageBox.Show("The System Crashed, your computer is unharmed, however the program needs to be closed to repair itself. Your output has been saved in a file called 'CrashCollection.txt'.", "System Crash", MessageBoxButtons.OK)
            If response = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Me.Close()
            End If

        Else
            ' Non-crash reports always end with a "Good" logging line.
            txtSysCheckResults.AppendText(vbNewLine & "Logging Status: Good")
        End If

    End Sub

    Private Sub mnuPrepConsole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrepConsole.Click
        ' Each menu item here only switches to its matching tab, Tab1 to Tab4.
        TabControl.SelectedTab = Tab1
    End Sub

    Private Sub mnuNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNotes.Click
        TabControl.SelectedTab = Tab2
    End Sub

    Private Sub mnuProgramCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProgramCheck.Click
        TabControl.SelectedTab = Tab3
    End Sub

    Private Sub mnuHackingLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHackingLog.Click
        TabControl.SelectedTab = Tab4
    End Sub

    Private Sub mnuSaveHackingLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveHackingLog.Click
        ' Copies the whole session log to HackingLog.txt, replacing any earlier copy. StreamReader
        ' throws if templog.thl does not exist.
        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader("templog.thl")
        Dim sw As System.IO.StreamWriter
        sw = New System.IO.StreamWriter("HackingLog.txt")
        sw.Write(sr.ReadToEnd)
        sr.Close()
        sw.Close()
    End Sub

    Private Sub mnuMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Same copy as Save Hacking Log, followed by deleting the temp log so the next session's
        ' Load starts a fresh templog.thl.
        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader("templog.thl")
        Dim sw As System.IO.StreamWriter
        sw = New System.IO.StreamWriter("HackingLog.txt")
        sw.Write(sr.ReadToEnd)
        ' The reader is closed before the delete; a file still open for reading could not be
        ' deleted.
        sr.Close()
        Dim fi As New System.IO.FileInfo("templog.thl")
        If System.IO.File.Exists("templog.thl") Then
            fi.Delete()
        End If
        sw.Close()
        Me.Close()
    End Sub

    Private Sub Logger_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Logger.Tick
        ' Runs on every Logger tick once Load enables it. It replaces txtLog with the full file,
        ' so txtLog mirrors templog.thl rather than accumulating text on its own.
        If System.IO.File.Exists("templog.thl") Then
            Dim sr As System.IO.StreamReader
            sr = New System.IO.StreamReader("templog.thl")
            txtLog.Text = sr.ReadToEnd
            sr.Close()
        End If
    End Sub

    Private Sub mnuRunProgramCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunProgramCheck.Click
        TabControl.SelectedTab = Tab3
        SysCheck()
    End Sub

    Private Sub mnuLocalPortScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalPortScan.Click
        TabControl.SelectedTab = Tab1
        LocalScan()
    End Sub

    Private Sub mnuAddToNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddToNotes.Click
        ' Appends the entire current session log to the notes. If that fills txtNotes to
        ' MaxLength, its TextChanged handler moves the notes into notes.txt.
        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader("templog.thl")
        txtNotes.AppendText(sr.ReadToEnd)
        sr.Close()
    End Sub

    Private Sub mnuClearOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearOutput.Click
        ' Button2 (No) is the default, so pressing Enter does not erase the log.
        Dim response As DialogResult = MessageBox.Show("Are you sure you want to erase all logged history for this hacking session?", "Confirm", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If response = Windows.Forms.DialogResult.Yes Then
            ' Opening without append truncates templog.thl to empty. The next Logger tick then
            ' clears txtLog, while txtIO keeps its text.
            Dim sw As New System.IO.StreamWriter("templog.thl")
            sw.Write("")
            sw.Close()
        End If
    End Sub

    Private Sub mnuHelpFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpFile.Click
        ' Each click opens a new help window instance.
        Dim help As New frmHelp
        help.Show()
    End Sub

End Class
