<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a folder of its own, since the program reads and writes its files in the
''' current folder, and closes every window it left open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly PreviousFolder As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
        Application.DoEvents()
        Environment.CurrentDirectory = PreviousFolder
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Pumps the message loop, so that the forms' timers run, until the condition holds.</summary>
    Protected Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 8000) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While Not condition()
            If watch.ElapsedMilliseconds > milliseconds Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function

    Protected Shared Function OpenWindows(Of T As Form)() As T()
        Return Application.OpenForms.OfType(Of T)().Where(Function(f) f.Visible).ToArray()
    End Function

    Protected Shared Sub AssertInOrder(ByVal text As String, ByVal lines As String())
        Dim position As Integer = 0
        For Each line As String In lines
            position = text.IndexOf(line, position, StringComparison.Ordinal)
            Assert.True(position >= 0, line & " missing or out of order in:" & vbNewLine & text)
        Next
    End Sub

    Protected Shared Function TempLog() As String
        Return File.ReadAllText("templog.thl")
    End Function

    ''' <summary>Opens the console and waits for its start-up lines to end.</summary>
    Protected Shared Function OpenConsole() As frmHackingConsole
        Dim console As New frmHackingConsole
        console.Show()
        Assert.True(WaitFor(Function() console.txtIO.Text.Contains("- System Ready -")))
        Return console
    End Function

    Protected Shared Sub Send(ByVal console As frmHackingConsole, ByVal command As String)
        console.txtSend.Text = command
        console.btnSend.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action and answers the message box it shows, a modal form under Mono, from a
    ''' Windows Forms timer. Returns the box's caption, or Nothing if none was shown.
    ''' </summary>
    Protected Shared Function AnswerMessageBox(ByVal answer As DialogResult, ByVal action As Action) As String
        Dim caption As String = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If box IsNot Nothing Then
                                           timer.Stop()
                                           caption = box.Text
                                           box.DialogResult = answer
                                       End If
                                   End Sub
            timer.Start()
            action()
        End Using
        Return caption
    End Function
End Class
