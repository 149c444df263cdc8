<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vb22USS1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.TimerTry = New System.Windows.Forms.Timer(Me.components)
        Me.cmdStart = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtHi = New System.Windows.Forms.TextBox()
        Me.txtLo = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtSPass = New System.Windows.Forms.TextBox()
        Me.txtMyNula = New System.Windows.Forms.TextBox()
        Me.txtBaud = New System.Windows.Forms.TextBox()
        Me.txtCom = New System.Windows.Forms.TextBox()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.cmdButSave = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMsg
        '
        Me.txtMsg.Enabled = False
        Me.txtMsg.Location = New System.Drawing.Point(12, 12)
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(323, 20)
        Me.txtMsg.TabIndex = 0
        Me.txtMsg.Text = "msg"
        Me.txtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TimerTry
        '
        Me.TimerTry.Interval = 10000
        '
        'cmdStart
        '
        Me.cmdStart.CausesValidation = False
        Me.cmdStart.Location = New System.Drawing.Point(341, 12)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(75, 23)
        Me.cmdStart.TabIndex = 1
        Me.cmdStart.Text = "Start"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtHi)
        Me.GroupBox2.Controls.Add(Me.txtLo)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(404, 48)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Set Lo:        Set Hi:"
        '
        'txtHi
        '
        Me.txtHi.Location = New System.Drawing.Point(66, 16)
        Me.txtHi.Name = "txtHi"
        Me.txtHi.Size = New System.Drawing.Size(54, 20)
        Me.txtHi.TabIndex = 4
        Me.txtHi.Text = "200"
        Me.txtHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLo
        '
        Me.txtLo.Location = New System.Drawing.Point(6, 16)
        Me.txtLo.Name = "txtLo"
        Me.txtLo.Size = New System.Drawing.Size(54, 20)
        Me.txtLo.TabIndex = 3
        Me.txtLo.Text = "10"
        Me.txtLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.txtSPass)
        Me.GroupBox1.Controls.Add(Me.txtMyNula)
        Me.GroupBox1.Controls.Add(Me.txtBaud)
        Me.GroupBox1.Controls.Add(Me.txtCom)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(404, 47)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "COM:      BAUD:         Zero:        Play:                              SPa" & _
            "ss:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(164, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "Play wav a1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txtSPass
        '
        Me.txtSPass.Location = New System.Drawing.Point(279, 21)
        Me.txtSPass.Name = "txtSPass"
        Me.txtSPass.Size = New System.Drawing.Size(95, 20)
        Me.txtSPass.TabIndex = 4
        Me.txtSPass.Text = "Try"
        Me.txtSPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMyNula
        '
        Me.txtMyNula.Location = New System.Drawing.Point(111, 19)
        Me.txtMyNula.Name = "txtMyNula"
        Me.txtMyNula.Size = New System.Drawing.Size(35, 20)
        Me.txtMyNula.TabIndex = 3
        Me.txtMyNula.Text = "0"
        Me.txtMyNula.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBaud
        '
        Me.txtBaud.Location = New System.Drawing.Point(51, 19)
        Me.txtBaud.Name = "txtBaud"
        Me.txtBaud.Size = New System.Drawing.Size(54, 20)
        Me.txtBaud.TabIndex = 2
        Me.txtBaud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCom
        '
        Me.txtCom.Location = New System.Drawing.Point(6, 19)
        Me.txtCom.Name = "txtCom"
        Me.txtCom.Size = New System.Drawing.Size(39, 20)
        Me.txtCom.TabIndex = 1
        Me.txtCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdStop
        '
        Me.cmdStop.CausesValidation = False
        Me.cmdStop.Location = New System.Drawing.Point(422, 12)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(75, 23)
        Me.cmdStop.TabIndex = 2
        Me.cmdStop.Text = "Stop"
        Me.cmdStop.UseVisualStyleBackColor = True
        '
        'cmdButSave
        '
        Me.cmdButSave.Location = New System.Drawing.Point(422, 54)
        Me.cmdButSave.Name = "cmdButSave"
        Me.cmdButSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdButSave.TabIndex = 31
        Me.cmdButSave.Text = "Save all"
        Me.cmdButSave.UseVisualStyleBackColor = True
        '
        'vb22USS1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 153)
        Me.Controls.Add(Me.cmdButSave)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.txtMsg)
        Me.Name = "vb22USS1"
        Me.Text = "Form1"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents TimerTry As System.Windows.Forms.Timer
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHi As System.Windows.Forms.TextBox
    Friend WithEvents txtLo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSPass As System.Windows.Forms.TextBox
    Friend WithEvents txtMyNula As System.Windows.Forms.TextBox
    Friend WithEvents txtBaud As System.Windows.Forms.TextBox
    Friend WithEvents txtCom As System.Windows.Forms.TextBox
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdButSave As System.Windows.Forms.Button

End Class
