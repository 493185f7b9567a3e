''' <summary>
''' A help window for the program's users: each topic button opens a modal message box with a fixed
''' answer and a question-style title, and the close button dismisses the window. The handlers share
''' no state and need no call order, so topics can be opened in any sequence. The answers are static
''' text; the limits, file names and commands they mention are not checked or enforced here.
''' </summary>
Public Class frmHelp

    ''' <summary>
    ''' The base Form constructor runs first, then InitializeComponent creates the controls, so any
    ''' setup added below can rely on them existing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' On a form shown modeless, Close also disposes it; on one shown with ShowDialog, it hides the
    ''' form and ShowDialog returns to its caller.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Close()

    End Sub

    Private Sub btnLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLog.Click

        ' MessageBox.Show blocks until the user presses OK, and the returned DialogResult is
        ' ignored because OK is the only button. The text is joined with & and line continuations
        ' only to keep the source readable; it displays as one paragraph.
        System.Windows.Forms.MessageBox.Show("The textboxes that show you the output, notes, " & _
        "log, ect. have a maximum character limit. Therefore there can only be a certain a" & _
        "mount of output shown (32700 characters). Once you reach that limit the program " & _
        "saves what is shown to the temporary hacking log file and then it clears all text" & _
        " out of the textbox. All of the output saved can be viewed in the hacking log tab" & _
        ", however if the hacking log tab reaches its limit it will do the same thing as t" & _
        "he other textboxes. Unfortunatly this may mean that the log will not show the mos" & _
        "t current action. To fix this, simply save the hacking log and then clear the ha" & _
        "cking log. Your log will be saved in the file HackingLog.txt and the log will be " & _
        "clear to show the newest actions.", "My output/log/notes disappeared", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' Same pattern as the other topics: static answer text, the question as the caption, and a
    ''' single OK button.
    ''' </summary>
    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click

        System.Windows.Forms.MessageBox.Show("The file that appears at the begining of your hacking session (templog.thl) " & _
        "is a nessesary file that simply stores your hacking log until you save it or clos" & _
        "e the program. The file will go away when the program is closed. You will most l" & _
        "ikey see a new file in its place though (HackingLog.txt). This is just a text ve" & _
        "rsion of your hacking log for you to see and use later. Any other files that appe" & _
        "ar are not created by this program.", "A file keeps appearing and I can't get rid of it", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' The crash-recovery behaviour this text describes is not implemented in this handler, which
    ''' only displays the message.
    ''' </summary>
    Private Sub btnCrash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrash.Click

        System.Windows.Forms.MessageBox.Show("If the system crashes, don't worry. This may happen from time to time, all " & _
        "of your output will be saved in a file called 'CrashCollection.txt'. The program " & _
        "is made to fix its self and will be able to run immediatly after with no errors." & _
        " To aviod another crash, preform program checks less often. Seems strange, but tr" & _
        "ust us. *A system crash also has no effect on your computer*", "The system crashed", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' Editing this answer means changing only the string literal; the caption and buttons stay the
    ''' same.
    ''' </summary>
    Private Sub btnCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCode.Click

        System.Windows.Forms.MessageBox.Show("If you code does not work, make sure you are typing it correctly which include" & _
        "s: correct character casing (there aren't very many capital letters, however, the" & _
        " commands are case sensitive), using !/./_/? correctly, and not using any spaces" & _
        ". If you think you are typing the code correctly but it still is not working jus" & _
        "t email me at helpdesk@mail.example and I'll see if I can help.", "My code doesn't work", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' The command quoted in this text must match the command syntax the program accepts exactly,
    ''' since the answer in btnCode says commands are case sensitive.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        System.Windows.Forms.MessageBox.Show("New users should read the preperation text at the welcome window labeled: 'Th" & _
        "e Code', 'Helpful Hints', and 'Warnings'. A good way to start the hacking proces" & _
        "s would be to do a local port scan to look for local computers that the program " & _
        "can find and access. Use the code '!run.local_port_scan' to do that.", "How do I get started", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' This is the fallback topic for questions the other buttons do not cover.
    ''' </summary>
    Private Sub btnOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOther.Click

        System.Windows.Forms.MessageBox.Show("If your problem is not listed then just email me at helpdesk@mail.example and tell " & _
        "me everything you can about the problem I will personally help you out.", "My question is not listed", MessageBoxButtons.OK)

    End Sub
End Class
