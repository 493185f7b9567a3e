' Main menu form that opens the other forms and manages a temporary log file in the working
' directory. Loading clears any existing temp log, and exiting copies it into HackingLog.txt and
' then deletes it.
Imports System.IO
Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim FileToDelete As FileInfo
        FileToDelete = New FileInfo("templog.thl")

        ' Removes an existing temp log so its contents are not carried into this session.
        If File.Exists("templog.thl") Then

            FileToDelete.Delete()

        End If

    End Sub
    Private Sub btnCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCode.Click
        ' Each click creates a new non-modal instance, so repeated clicks open several windows.
        Dim frmCode As New frmCodeC
        frmCode.Show()
    End Sub

    Private Sub btnTips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTips.Click
        Dim frmTipsForm As New frmTips
        frmTipsForm.Show()
    End Sub
    Private Sub btnWarnings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarnings.Click
        Dim frmWarningsForm As New frmWarnings
        frmWarningsForm.Show()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim frmHelpForm As New frmHelp
        frmHelpForm.Show()
    End Sub

    Private Sub btnBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBegin.Click
        Dim frmConsole As New frmHackingConsole
        frmConsole.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        If File.Exists("templog.thl") Then


            Dim objReader As StreamReader = New StreamReader("templog.thl")
            ' Given only a path, StreamWriter overwrites any existing HackingLog.txt instead of
            ' appending.
            Dim objWriter As StreamWriter = New StreamWriter("HackingLog.txt")
            objWriter.Write(objReader.ReadToEnd)
            ' The reader must close before the delete, because the open handle would make deletion
            ' fail.
            objReader.Close()

            Dim FileToDelete As FileInfo
            FileToDelete = New FileInfo("templog.thl")
            If File.Exists("templog.thl") Then

                FileToDelete.Delete()

            End If

            ' Closing the writer flushes the buffered copy to disk.
            objWriter.Close()

        End If

        Me.Close()

    End Sub
End Class
