Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnLog As System.Windows.Forms.Button
    Friend WithEvents btnFile As System.Windows.Forms.Button
    Friend WithEvents btnCrash As System.Windows.Forms.Button
    Friend WithEvents btnCode As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnOther As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnLog = New System.Windows.Forms.Button()
        Me.btnFile = New System.Windows.Forms.Button()
        Me.btnCrash = New System.Windows.Forms.Button()
        Me.btnCode = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnOther = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(520, 72)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "This program is a complex program dealing with complex actions and therefore can p" & _
        "resent a user with problems. Although the programs problems may vary we have sel" & _
        "ected a few common problems. If your question is not answered here you can email" & _
        " me at helpdesk@mail.example"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(544, 8)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(544, 8)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Label6"
        '
        'btnLog
        '
        Me.btnLog.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLog.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLog.Location = New System.Drawing.Point(16, 104)
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Size = New System.Drawing.Size(240, 32)
        Me.btnLog.TabIndex = 8
        Me.btnLog.Text = "My output/log/notes disappeared"
        '
        'btnFile
        '
        Me.btnFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFile.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFile.Location = New System.Drawing.Point(16, 136)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(240, 32)
        Me.btnFile.TabIndex = 9
        Me.btnFile.Text = "A file keeps appearing and I can't get rid of it"
        '
        'btnCrash
        '
        Me.btnCrash.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCrash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCrash.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCrash.Location = New System.Drawing.Point(16, 168)
        Me.btnCrash.Name = "btnCrash"
        Me.btnCrash.Size = New System.Drawing.Size(240, 32)
        Me.btnCrash.TabIndex = 10
        Me.btnCrash.Text = "The system crashed"
        '
        'btnCode
        '
        Me.btnCode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCode.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCode.Location = New System.Drawing.Point(280, 104)
        Me.btnCode.Name = "btnCode"
        Me.btnCode.Size = New System.Drawing.Size(240, 32)
        Me.btnCode.TabIndex = 11
        Me.btnCode.Text = "My code doesn't work"
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStart.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(280, 136)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(240, 32)
        Me.btnStart.TabIndex = 12
        Me.btnStart.Text = "How do I get started"
        '
        'btnOther
        '
        Me.btnOther.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOther.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOther.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOther.Location = New System.Drawing.Point(280, 168)
        Me.btnOther.Name = "btnOther"
        Me.btnOther.Size = New System.Drawing.Size(240, 32)
        Me.btnOther.TabIndex = 13
        Me.btnOther.Text = "My question is not listed here"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Agency FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(8, 224)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(512, 32)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        '
        'frmHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(538, 264)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOther)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnCode)
        Me.Controls.Add(Me.btnCrash)
        Me.Controls.Add(Me.btnFile)
        Me.Controls.Add(Me.btnLog)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmHelp"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub

End Class
