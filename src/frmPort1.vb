' Plays a fixed startup sequence for one port window: loading shows the port key and starts a
' chain of four timers, and each tick appends canned status lines to txtIO and to templog.thl
' before handing off to the next timer. The chain runs once per load, because every handler
' enables its successor and disables itself.
Option Strict On
Option Explicit On 

Public Class frmPort1

    ' The key of the port this window was opened for; the console sets it before Show.
    Public PortKey As String = "4465436-445917-984"

    Private Sub frmPort1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Text = "Port " & PortKey
        Me.Timer1.Enabled = True
        ' Append mode adds to templog.thl in the working directory and creates it if absent; every
        ' handler opens and closes its own writer, so the file is not held open between ticks.
        ' This header is written before Timer1's first tick, because ticks only run after Load
        ' returns.
        Dim objwriter As New System.IO.StreamWriter("templog.thl", True)
        objwriter.WriteLine(vbCrLf & vbCrLf & "[-] Port " & PortKey & " [-]")
        objwriter.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnMini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMini.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.txtIO.AppendText("Port Access Granted: 1" & vbCrLf)
        Me.txtIO.AppendText("Connection Status: Good" & vbCrLf)
        Dim objwriter As New System.IO.StreamWriter("templog.thl", True)
        objwriter.WriteLine(vbCrLf & "Port Access Granted: 1" & vbCrLf & "Connection Status: Good")
        objwriter.Close()
        ' Enabling Timer2 passes control down the chain, and turning Timer1 off keeps this step
        ' from repeating.
        Me.Timer2.Enabled = True
        Me.Timer1.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.txtIO.AppendText("Port KEY ID: " & PortKey & vbCrLf)
        Me.txtIO.AppendText("Port STRING ID: ALPHA" & vbCrLf)
        Me.txtIO.AppendText("Local Port STRING ID: LOCAL_TEMP" & vbCrLf)
        Dim objwriter As New System.IO.StreamWriter("templog.thl", True)
        objwriter.WriteLine(vbCrLf & "Port KEY ID: " & PortKey & vbCrLf & "Port STRING ID: ALPHA" & vbCrLf & "Local Port STRING ID: LOCAL_TEMP")
        objwriter.Close()
        Me.Timer3.Enabled = True
        Me.Timer2.Enabled = False
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Me.txtIO.AppendText("Opening Port Stream..." & vbCrLf)
        Dim objwriter As New System.IO.StreamWriter("templog.thl", True)
        objwriter.WriteLine(vbCrLf & "Opening Port Stream...")
        objwriter.Close()
        Me.Timer4.Enabled = True
        Me.Timer3.Enabled = False
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Me.txtIO.AppendText("* System Ready *" & vbCrLf & vbCrLf)
        Dim objwriter As New System.IO.StreamWriter("templog.thl", True)
        objwriter.WriteLine(vbCrLf & "* System Ready *" & vbCrLf & vbCrLf)
        objwriter.Close()
        ' This is the last link: no successor is enabled, so the sequence stops until the form
        ' loads again.
        Me.Timer4.Enabled = False
    End Sub
End Class
