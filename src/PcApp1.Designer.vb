<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PcApp1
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtSPass = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtBaud = New System.Windows.Forms.TextBox()
        Me.txtCom = New System.Windows.Forms.TextBox()
        Me.cmdButSave = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtID1labelV5 = New System.Windows.Forms.TextBox()
        Me.txtID1labelV4 = New System.Windows.Forms.TextBox()
        Me.txtID1labelV3 = New System.Windows.Forms.TextBox()
        Me.cmdID1v5 = New System.Windows.Forms.Button()
        Me.cmdID1v4 = New System.Windows.Forms.Button()
        Me.LabelID1v5 = New System.Windows.Forms.Label()
        Me.LabelID1v4 = New System.Windows.Forms.Label()
        Me.LabelID1v3 = New System.Windows.Forms.Label()
        Me.cmdID1v3 = New System.Windows.Forms.Button()
        Me.txtID1labelV2 = New System.Windows.Forms.TextBox()
        Me.txtID1labelV1 = New System.Windows.Forms.TextBox()
        Me.cmdID1v2 = New System.Windows.Forms.Button()
        Me.cmdID1v1 = New System.Windows.Forms.Button()
        Me.LabelID1v2 = New System.Windows.Forms.Label()
        Me.LabelID1v1 = New System.Windows.Forms.Label()
        Me.cmdID1out4OFF = New System.Windows.Forms.Button()
        Me.cmdID1out4ON = New System.Windows.Forms.Button()
        Me.cmdID1out3OFF = New System.Windows.Forms.Button()
        Me.cmdID1out3ON = New System.Windows.Forms.Button()
        Me.cmdID1out2OFF = New System.Windows.Forms.Button()
        Me.cmdID1out2ON = New System.Windows.Forms.Button()
        Me.cmdID1out1OFF = New System.Windows.Forms.Button()
        Me.cmdID1out1ON = New System.Windows.Forms.Button()
        Me.txtID1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtID2labelV5 = New System.Windows.Forms.TextBox()
        Me.txtID2labelV4 = New System.Windows.Forms.TextBox()
        Me.txtID2labelV3 = New System.Windows.Forms.TextBox()
        Me.LabelID2v5 = New System.Windows.Forms.Label()
        Me.LabelID2v4 = New System.Windows.Forms.Label()
        Me.LabelID2v3 = New System.Windows.Forms.Label()
        Me.cmdID2v5 = New System.Windows.Forms.Button()
        Me.cmdID2v4 = New System.Windows.Forms.Button()
        Me.cmdID2v3 = New System.Windows.Forms.Button()
        Me.txtID2labelV2 = New System.Windows.Forms.TextBox()
        Me.txtID2labelV1 = New System.Windows.Forms.TextBox()
        Me.cmdID2v2 = New System.Windows.Forms.Button()
        Me.cmdID2v1 = New System.Windows.Forms.Button()
        Me.LabelID2v2 = New System.Windows.Forms.Label()
        Me.LabelID2v1 = New System.Windows.Forms.Label()
        Me.cmdID2out4OFF = New System.Windows.Forms.Button()
        Me.cmdID2out4ON = New System.Windows.Forms.Button()
        Me.cmdID2out3OFF = New System.Windows.Forms.Button()
        Me.cmdID2out3ON = New System.Windows.Forms.Button()
        Me.cmdID2out2OFF = New System.Windows.Forms.Button()
        Me.cmdID2out2ON = New System.Windows.Forms.Button()
        Me.cmdID2out1OFF = New System.Windows.Forms.Button()
        Me.cmdID2out1ON = New System.Windows.Forms.Button()
        Me.txtID2 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdID3v5 = New System.Windows.Forms.Button()
        Me.cmdID3v4 = New System.Windows.Forms.Button()
        Me.cmdID3v3 = New System.Windows.Forms.Button()
        Me.txtID3labelV5 = New System.Windows.Forms.TextBox()
        Me.txtID3labelV4 = New System.Windows.Forms.TextBox()
        Me.txtID3labelV3 = New System.Windows.Forms.TextBox()
        Me.LabelID3v5 = New System.Windows.Forms.Label()
        Me.LabelID3v4 = New System.Windows.Forms.Label()
        Me.LabelID3v3 = New System.Windows.Forms.Label()
        Me.txtID3labelV2 = New System.Windows.Forms.TextBox()
        Me.txtID3labelV1 = New System.Windows.Forms.TextBox()
        Me.LabelID3v2 = New System.Windows.Forms.Label()
        Me.LabelID3v1 = New System.Windows.Forms.Label()
        Me.cmdID3v2 = New System.Windows.Forms.Button()
        Me.cmdID3v1 = New System.Windows.Forms.Button()
        Me.cmdID3out4OFF = New System.Windows.Forms.Button()
        Me.cmdID3out4ON = New System.Windows.Forms.Button()
        Me.cmdID3out3OFF = New System.Windows.Forms.Button()
        Me.cmdID3out3ON = New System.Windows.Forms.Button()
        Me.cmdID3out2OFF = New System.Windows.Forms.Button()
        Me.cmdID3out2ON = New System.Windows.Forms.Button()
        Me.cmdID3out1OFF = New System.Windows.Forms.Button()
        Me.cmdID3out1ON = New System.Windows.Forms.Button()
        Me.txtID3 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdID4v5 = New System.Windows.Forms.Button()
        Me.cmdID4v4 = New System.Windows.Forms.Button()
        Me.cmdID4v3 = New System.Windows.Forms.Button()
        Me.LabelID4v5 = New System.Windows.Forms.Label()
        Me.LabelID4v4 = New System.Windows.Forms.Label()
        Me.LabelID4v3 = New System.Windows.Forms.Label()
        Me.txtID4labelV5 = New System.Windows.Forms.TextBox()
        Me.txtID4labelV4 = New System.Windows.Forms.TextBox()
        Me.txtID4labelV3 = New System.Windows.Forms.TextBox()
        Me.txtID4labelV2 = New System.Windows.Forms.TextBox()
        Me.txtID4labelV1 = New System.Windows.Forms.TextBox()
        Me.LabelID4v2 = New System.Windows.Forms.Label()
        Me.LabelID4v1 = New System.Windows.Forms.Label()
        Me.cmdID4v2 = New System.Windows.Forms.Button()
        Me.cmdID4v1 = New System.Windows.Forms.Button()
        Me.cmdID4out4OFF = New System.Windows.Forms.Button()
        Me.cmdID4out4ON = New System.Windows.Forms.Button()
        Me.cmdID4out3OFF = New System.Windows.Forms.Button()
        Me.cmdID4out3ON = New System.Windows.Forms.Button()
        Me.cmdID4out2OFF = New System.Windows.Forms.Button()
        Me.cmdID4out2ON = New System.Windows.Forms.Button()
        Me.cmdID4out1OFF = New System.Windows.Forms.Button()
        Me.cmdID4out1ON = New System.Windows.Forms.Button()
        Me.txtID4 = New System.Windows.Forms.TextBox()
        Me.TimerTry = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMsg
        '
        Me.txtMsg.Enabled = False
        Me.txtMsg.Location = New System.Drawing.Point(12, 12)
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(236, 20)
        Me.txtMsg.TabIndex = 0
        Me.txtMsg.Text = "msg"
        Me.txtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtSPass)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.txtBaud)
        Me.GroupBox1.Controls.Add(Me.txtCom)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(317, 47)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "COM:      BAUD:         Opt1:                         SPass:"
        '
        'txtSPass
        '
        Me.txtSPass.Location = New System.Drawing.Point(216, 19)
        Me.txtSPass.Name = "txtSPass"
        Me.txtSPass.Size = New System.Drawing.Size(95, 20)
        Me.txtSPass.TabIndex = 4
        Me.txtSPass.Text = "Try"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(111, 19)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(35, 20)
        Me.txtID.TabIndex = 3
        '
        'txtBaud
        '
        Me.txtBaud.Location = New System.Drawing.Point(51, 19)
        Me.txtBaud.Name = "txtBaud"
        Me.txtBaud.Size = New System.Drawing.Size(54, 20)
        Me.txtBaud.TabIndex = 2
        '
        'txtCom
        '
        Me.txtCom.Location = New System.Drawing.Point(6, 19)
        Me.txtCom.Name = "txtCom"
        Me.txtCom.Size = New System.Drawing.Size(39, 20)
        Me.txtCom.TabIndex = 1
        '
        'cmdButSave
        '
        Me.cmdButSave.Location = New System.Drawing.Point(254, 10)
        Me.cmdButSave.Name = "cmdButSave"
        Me.cmdButSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdButSave.TabIndex = 0
        Me.cmdButSave.Text = "Save all"
        Me.cmdButSave.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtID1labelV5)
        Me.GroupBox3.Controls.Add(Me.txtID1labelV4)
        Me.GroupBox3.Controls.Add(Me.txtID1labelV3)
        Me.GroupBox3.Controls.Add(Me.cmdID1v5)
        Me.GroupBox3.Controls.Add(Me.cmdID1v4)
        Me.GroupBox3.Controls.Add(Me.LabelID1v5)
        Me.GroupBox3.Controls.Add(Me.LabelID1v4)
        Me.GroupBox3.Controls.Add(Me.LabelID1v3)
        Me.GroupBox3.Controls.Add(Me.cmdID1v3)
        Me.GroupBox3.Controls.Add(Me.txtID1labelV2)
        Me.GroupBox3.Controls.Add(Me.txtID1labelV1)
        Me.GroupBox3.Controls.Add(Me.cmdID1v2)
        Me.GroupBox3.Controls.Add(Me.cmdID1v1)
        Me.GroupBox3.Controls.Add(Me.LabelID1v2)
        Me.GroupBox3.Controls.Add(Me.LabelID1v1)
        Me.GroupBox3.Controls.Add(Me.cmdID1out4OFF)
        Me.GroupBox3.Controls.Add(Me.cmdID1out4ON)
        Me.GroupBox3.Controls.Add(Me.cmdID1out3OFF)
        Me.GroupBox3.Controls.Add(Me.cmdID1out3ON)
        Me.GroupBox3.Controls.Add(Me.cmdID1out2OFF)
        Me.GroupBox3.Controls.Add(Me.cmdID1out2ON)
        Me.GroupBox3.Controls.Add(Me.cmdID1out1OFF)
        Me.GroupBox3.Controls.Add(Me.cmdID1out1ON)
        Me.GroupBox3.Controls.Add(Me.txtID1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(756, 104)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ID1:"
        '
        'txtID1labelV5
        '
        Me.txtID1labelV5.Location = New System.Drawing.Point(666, 22)
        Me.txtID1labelV5.Name = "txtID1labelV5"
        Me.txtID1labelV5.Size = New System.Drawing.Size(75, 20)
        Me.txtID1labelV5.TabIndex = 29
        Me.txtID1labelV5.Text = "MyLabelV05"
        Me.txtID1labelV5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID1labelV4
        '
        Me.txtID1labelV4.Location = New System.Drawing.Point(591, 22)
        Me.txtID1labelV4.Name = "txtID1labelV4"
        Me.txtID1labelV4.Size = New System.Drawing.Size(75, 20)
        Me.txtID1labelV4.TabIndex = 28
        Me.txtID1labelV4.Text = "MyLabelV04"
        Me.txtID1labelV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID1labelV3
        '
        Me.txtID1labelV3.Location = New System.Drawing.Point(510, 22)
        Me.txtID1labelV3.Name = "txtID1labelV3"
        Me.txtID1labelV3.Size = New System.Drawing.Size(75, 20)
        Me.txtID1labelV3.TabIndex = 27
        Me.txtID1labelV3.Text = "MyLabelV03"
        Me.txtID1labelV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdID1v5
        '
        Me.cmdID1v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID1v5.Location = New System.Drawing.Point(665, 74)
        Me.cmdID1v5.Name = "cmdID1v5"
        Me.cmdID1v5.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1v5.TabIndex = 26
        Me.cmdID1v5.Text = "V05?"
        Me.cmdID1v5.UseVisualStyleBackColor = True
        '
        'cmdID1v4
        '
        Me.cmdID1v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID1v4.Location = New System.Drawing.Point(588, 74)
        Me.cmdID1v4.Name = "cmdID1v4"
        Me.cmdID1v4.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1v4.TabIndex = 25
        Me.cmdID1v4.Text = "V04?"
        Me.cmdID1v4.UseVisualStyleBackColor = True
        '
        'LabelID1v5
        '
        Me.LabelID1v5.BackColor = System.Drawing.Color.White
        Me.LabelID1v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID1v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID1v5.Location = New System.Drawing.Point(666, 45)
        Me.LabelID1v5.Name = "LabelID1v5"
        Me.LabelID1v5.Size = New System.Drawing.Size(72, 20)
        Me.LabelID1v5.TabIndex = 24
        Me.LabelID1v5.Text = "-"
        Me.LabelID1v5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID1v4
        '
        Me.LabelID1v4.BackColor = System.Drawing.Color.White
        Me.LabelID1v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID1v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID1v4.Location = New System.Drawing.Point(588, 45)
        Me.LabelID1v4.Name = "LabelID1v4"
        Me.LabelID1v4.Size = New System.Drawing.Size(72, 20)
        Me.LabelID1v4.TabIndex = 23
        Me.LabelID1v4.Text = "-"
        Me.LabelID1v4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID1v3
        '
        Me.LabelID1v3.BackColor = System.Drawing.Color.White
        Me.LabelID1v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID1v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID1v3.Location = New System.Drawing.Point(510, 45)
        Me.LabelID1v3.Name = "LabelID1v3"
        Me.LabelID1v3.Size = New System.Drawing.Size(72, 20)
        Me.LabelID1v3.TabIndex = 22
        Me.LabelID1v3.Text = "-"
        Me.LabelID1v3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdID1v3
        '
        Me.cmdID1v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID1v3.Location = New System.Drawing.Point(510, 74)
        Me.cmdID1v3.Name = "cmdID1v3"
        Me.cmdID1v3.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1v3.TabIndex = 21
        Me.cmdID1v3.Text = "V03?"
        Me.cmdID1v3.UseVisualStyleBackColor = True
        '
        'txtID1labelV2
        '
        Me.txtID1labelV2.Location = New System.Drawing.Point(429, 22)
        Me.txtID1labelV2.Name = "txtID1labelV2"
        Me.txtID1labelV2.Size = New System.Drawing.Size(75, 20)
        Me.txtID1labelV2.TabIndex = 20
        Me.txtID1labelV2.Text = "MyLabelV02"
        Me.txtID1labelV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID1labelV1
        '
        Me.txtID1labelV1.Location = New System.Drawing.Point(348, 22)
        Me.txtID1labelV1.Name = "txtID1labelV1"
        Me.txtID1labelV1.Size = New System.Drawing.Size(75, 20)
        Me.txtID1labelV1.TabIndex = 19
        Me.txtID1labelV1.Text = "MyLabelV01"
        Me.txtID1labelV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdID1v2
        '
        Me.cmdID1v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID1v2.Location = New System.Drawing.Point(429, 74)
        Me.cmdID1v2.Name = "cmdID1v2"
        Me.cmdID1v2.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1v2.TabIndex = 18
        Me.cmdID1v2.Text = "V02?"
        Me.cmdID1v2.UseVisualStyleBackColor = True
        '
        'cmdID1v1
        '
        Me.cmdID1v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID1v1.Location = New System.Drawing.Point(348, 74)
        Me.cmdID1v1.Name = "cmdID1v1"
        Me.cmdID1v1.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1v1.TabIndex = 17
        Me.cmdID1v1.Text = "V01?"
        Me.cmdID1v1.UseVisualStyleBackColor = True
        '
        'LabelID1v2
        '
        Me.LabelID1v2.BackColor = System.Drawing.Color.White
        Me.LabelID1v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID1v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID1v2.Location = New System.Drawing.Point(432, 45)
        Me.LabelID1v2.Name = "LabelID1v2"
        Me.LabelID1v2.Size = New System.Drawing.Size(72, 20)
        Me.LabelID1v2.TabIndex = 15
        Me.LabelID1v2.Text = "-"
        Me.LabelID1v2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID1v1
        '
        Me.LabelID1v1.BackColor = System.Drawing.Color.White
        Me.LabelID1v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID1v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID1v1.Location = New System.Drawing.Point(348, 45)
        Me.LabelID1v1.Name = "LabelID1v1"
        Me.LabelID1v1.Size = New System.Drawing.Size(75, 20)
        Me.LabelID1v1.TabIndex = 14
        Me.LabelID1v1.Text = "-"
        Me.LabelID1v1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdID1out4OFF
        '
        Me.cmdID1out4OFF.Location = New System.Drawing.Point(249, 74)
        Me.cmdID1out4OFF.Name = "cmdID1out4OFF"
        Me.cmdID1out4OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out4OFF.TabIndex = 16
        Me.cmdID1out4OFF.Text = "Out4OFF"
        Me.cmdID1out4OFF.UseVisualStyleBackColor = True
        '
        'cmdID1out4ON
        '
        Me.cmdID1out4ON.Location = New System.Drawing.Point(249, 45)
        Me.cmdID1out4ON.Name = "cmdID1out4ON"
        Me.cmdID1out4ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out4ON.TabIndex = 15
        Me.cmdID1out4ON.Text = "Out4ON"
        Me.cmdID1out4ON.UseVisualStyleBackColor = True
        '
        'cmdID1out3OFF
        '
        Me.cmdID1out3OFF.Location = New System.Drawing.Point(168, 74)
        Me.cmdID1out3OFF.Name = "cmdID1out3OFF"
        Me.cmdID1out3OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out3OFF.TabIndex = 14
        Me.cmdID1out3OFF.Text = "Out3OFF"
        Me.cmdID1out3OFF.UseVisualStyleBackColor = True
        '
        'cmdID1out3ON
        '
        Me.cmdID1out3ON.Location = New System.Drawing.Point(168, 45)
        Me.cmdID1out3ON.Name = "cmdID1out3ON"
        Me.cmdID1out3ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out3ON.TabIndex = 13
        Me.cmdID1out3ON.Text = "Out3ON"
        Me.cmdID1out3ON.UseVisualStyleBackColor = True
        '
        'cmdID1out2OFF
        '
        Me.cmdID1out2OFF.Location = New System.Drawing.Point(87, 74)
        Me.cmdID1out2OFF.Name = "cmdID1out2OFF"
        Me.cmdID1out2OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out2OFF.TabIndex = 12
        Me.cmdID1out2OFF.Text = "Out2OFF"
        Me.cmdID1out2OFF.UseVisualStyleBackColor = True
        '
        'cmdID1out2ON
        '
        Me.cmdID1out2ON.Location = New System.Drawing.Point(87, 45)
        Me.cmdID1out2ON.Name = "cmdID1out2ON"
        Me.cmdID1out2ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out2ON.TabIndex = 11
        Me.cmdID1out2ON.Text = "Out2ON"
        Me.cmdID1out2ON.UseVisualStyleBackColor = True
        '
        'cmdID1out1OFF
        '
        Me.cmdID1out1OFF.Location = New System.Drawing.Point(6, 74)
        Me.cmdID1out1OFF.Name = "cmdID1out1OFF"
        Me.cmdID1out1OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out1OFF.TabIndex = 10
        Me.cmdID1out1OFF.Text = "Out1OFF"
        Me.cmdID1out1OFF.UseVisualStyleBackColor = True
        '
        'cmdID1out1ON
        '
        Me.cmdID1out1ON.Location = New System.Drawing.Point(6, 45)
        Me.cmdID1out1ON.Name = "cmdID1out1ON"
        Me.cmdID1out1ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID1out1ON.TabIndex = 9
        Me.cmdID1out1ON.Text = "Out1ON"
        Me.cmdID1out1ON.UseVisualStyleBackColor = True
        '
        'txtID1
        '
        Me.txtID1.Location = New System.Drawing.Point(6, 19)
        Me.txtID1.Name = "txtID1"
        Me.txtID1.Size = New System.Drawing.Size(35, 20)
        Me.txtID1.TabIndex = 5
        Me.txtID1.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtID2labelV5)
        Me.GroupBox4.Controls.Add(Me.txtID2labelV4)
        Me.GroupBox4.Controls.Add(Me.txtID2labelV3)
        Me.GroupBox4.Controls.Add(Me.LabelID2v5)
        Me.GroupBox4.Controls.Add(Me.LabelID2v4)
        Me.GroupBox4.Controls.Add(Me.LabelID2v3)
        Me.GroupBox4.Controls.Add(Me.cmdID2v5)
        Me.GroupBox4.Controls.Add(Me.cmdID2v4)
        Me.GroupBox4.Controls.Add(Me.cmdID2v3)
        Me.GroupBox4.Controls.Add(Me.txtID2labelV2)
        Me.GroupBox4.Controls.Add(Me.txtID2labelV1)
        Me.GroupBox4.Controls.Add(Me.cmdID2v2)
        Me.GroupBox4.Controls.Add(Me.cmdID2v1)
        Me.GroupBox4.Controls.Add(Me.LabelID2v2)
        Me.GroupBox4.Controls.Add(Me.LabelID2v1)
        Me.GroupBox4.Controls.Add(Me.cmdID2out4OFF)
        Me.GroupBox4.Controls.Add(Me.cmdID2out4ON)
        Me.GroupBox4.Controls.Add(Me.cmdID2out3OFF)
        Me.GroupBox4.Controls.Add(Me.cmdID2out3ON)
        Me.GroupBox4.Controls.Add(Me.cmdID2out2OFF)
        Me.GroupBox4.Controls.Add(Me.cmdID2out2ON)
        Me.GroupBox4.Controls.Add(Me.cmdID2out1OFF)
        Me.GroupBox4.Controls.Add(Me.cmdID2out1ON)
        Me.GroupBox4.Controls.Add(Me.txtID2)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 201)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(756, 108)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ID2:"
        '
        'txtID2labelV5
        '
        Me.txtID2labelV5.Location = New System.Drawing.Point(672, 25)
        Me.txtID2labelV5.Name = "txtID2labelV5"
        Me.txtID2labelV5.Size = New System.Drawing.Size(75, 20)
        Me.txtID2labelV5.TabIndex = 39
        Me.txtID2labelV5.Text = "MyLabelV05"
        Me.txtID2labelV5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID2labelV4
        '
        Me.txtID2labelV4.Location = New System.Drawing.Point(591, 25)
        Me.txtID2labelV4.Name = "txtID2labelV4"
        Me.txtID2labelV4.Size = New System.Drawing.Size(75, 20)
        Me.txtID2labelV4.TabIndex = 38
        Me.txtID2labelV4.Text = "MyLabelV04"
        Me.txtID2labelV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID2labelV3
        '
        Me.txtID2labelV3.Location = New System.Drawing.Point(510, 25)
        Me.txtID2labelV3.Name = "txtID2labelV3"
        Me.txtID2labelV3.Size = New System.Drawing.Size(75, 20)
        Me.txtID2labelV3.TabIndex = 37
        Me.txtID2labelV3.Text = "MyLabelV03"
        Me.txtID2labelV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelID2v5
        '
        Me.LabelID2v5.BackColor = System.Drawing.Color.White
        Me.LabelID2v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID2v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID2v5.Location = New System.Drawing.Point(672, 48)
        Me.LabelID2v5.Name = "LabelID2v5"
        Me.LabelID2v5.Size = New System.Drawing.Size(75, 20)
        Me.LabelID2v5.TabIndex = 36
        Me.LabelID2v5.Text = "-"
        Me.LabelID2v5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID2v4
        '
        Me.LabelID2v4.BackColor = System.Drawing.Color.White
        Me.LabelID2v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID2v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID2v4.Location = New System.Drawing.Point(591, 48)
        Me.LabelID2v4.Name = "LabelID2v4"
        Me.LabelID2v4.Size = New System.Drawing.Size(75, 20)
        Me.LabelID2v4.TabIndex = 35
        Me.LabelID2v4.Text = "-"
        Me.LabelID2v4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID2v3
        '
        Me.LabelID2v3.BackColor = System.Drawing.Color.White
        Me.LabelID2v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID2v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID2v3.Location = New System.Drawing.Point(510, 48)
        Me.LabelID2v3.Name = "LabelID2v3"
        Me.LabelID2v3.Size = New System.Drawing.Size(75, 20)
        Me.LabelID2v3.TabIndex = 34
        Me.LabelID2v3.Text = "-"
        Me.LabelID2v3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdID2v5
        '
        Me.cmdID2v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID2v5.Location = New System.Drawing.Point(672, 77)
        Me.cmdID2v5.Name = "cmdID2v5"
        Me.cmdID2v5.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2v5.TabIndex = 33
        Me.cmdID2v5.Text = "V05?"
        Me.cmdID2v5.UseVisualStyleBackColor = True
        '
        'cmdID2v4
        '
        Me.cmdID2v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID2v4.Location = New System.Drawing.Point(591, 77)
        Me.cmdID2v4.Name = "cmdID2v4"
        Me.cmdID2v4.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2v4.TabIndex = 32
        Me.cmdID2v4.Text = "V04?"
        Me.cmdID2v4.UseVisualStyleBackColor = True
        '
        'cmdID2v3
        '
        Me.cmdID2v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID2v3.Location = New System.Drawing.Point(510, 77)
        Me.cmdID2v3.Name = "cmdID2v3"
        Me.cmdID2v3.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2v3.TabIndex = 31
        Me.cmdID2v3.Text = "V03?"
        Me.cmdID2v3.UseVisualStyleBackColor = True
        '
        'txtID2labelV2
        '
        Me.txtID2labelV2.Location = New System.Drawing.Point(429, 25)
        Me.txtID2labelV2.Name = "txtID2labelV2"
        Me.txtID2labelV2.Size = New System.Drawing.Size(75, 20)
        Me.txtID2labelV2.TabIndex = 30
        Me.txtID2labelV2.Text = "MyLabelV02"
        Me.txtID2labelV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID2labelV1
        '
        Me.txtID2labelV1.Location = New System.Drawing.Point(348, 25)
        Me.txtID2labelV1.Name = "txtID2labelV1"
        Me.txtID2labelV1.Size = New System.Drawing.Size(75, 20)
        Me.txtID2labelV1.TabIndex = 29
        Me.txtID2labelV1.Text = "MyLabelV01"
        Me.txtID2labelV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdID2v2
        '
        Me.cmdID2v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID2v2.Location = New System.Drawing.Point(429, 77)
        Me.cmdID2v2.Name = "cmdID2v2"
        Me.cmdID2v2.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2v2.TabIndex = 28
        Me.cmdID2v2.Text = "V02?"
        Me.cmdID2v2.UseVisualStyleBackColor = True
        '
        'cmdID2v1
        '
        Me.cmdID2v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID2v1.Location = New System.Drawing.Point(348, 77)
        Me.cmdID2v1.Name = "cmdID2v1"
        Me.cmdID2v1.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2v1.TabIndex = 27
        Me.cmdID2v1.Text = "V01?"
        Me.cmdID2v1.UseVisualStyleBackColor = True
        '
        'LabelID2v2
        '
        Me.LabelID2v2.BackColor = System.Drawing.Color.White
        Me.LabelID2v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID2v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID2v2.Location = New System.Drawing.Point(429, 48)
        Me.LabelID2v2.Name = "LabelID2v2"
        Me.LabelID2v2.Size = New System.Drawing.Size(75, 20)
        Me.LabelID2v2.TabIndex = 16
        Me.LabelID2v2.Text = "-"
        Me.LabelID2v2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID2v1
        '
        Me.LabelID2v1.BackColor = System.Drawing.Color.White
        Me.LabelID2v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID2v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID2v1.Location = New System.Drawing.Point(348, 48)
        Me.LabelID2v1.Name = "LabelID2v1"
        Me.LabelID2v1.Size = New System.Drawing.Size(75, 20)
        Me.LabelID2v1.TabIndex = 15
        Me.LabelID2v1.Text = "-"
        Me.LabelID2v1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdID2out4OFF
        '
        Me.cmdID2out4OFF.Location = New System.Drawing.Point(249, 77)
        Me.cmdID2out4OFF.Name = "cmdID2out4OFF"
        Me.cmdID2out4OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out4OFF.TabIndex = 26
        Me.cmdID2out4OFF.Text = "Out4OFF"
        Me.cmdID2out4OFF.UseVisualStyleBackColor = True
        '
        'cmdID2out4ON
        '
        Me.cmdID2out4ON.Location = New System.Drawing.Point(249, 48)
        Me.cmdID2out4ON.Name = "cmdID2out4ON"
        Me.cmdID2out4ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out4ON.TabIndex = 25
        Me.cmdID2out4ON.Text = "Out4ON"
        Me.cmdID2out4ON.UseVisualStyleBackColor = True
        '
        'cmdID2out3OFF
        '
        Me.cmdID2out3OFF.Location = New System.Drawing.Point(168, 77)
        Me.cmdID2out3OFF.Name = "cmdID2out3OFF"
        Me.cmdID2out3OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out3OFF.TabIndex = 24
        Me.cmdID2out3OFF.Text = "Out3OFF"
        Me.cmdID2out3OFF.UseVisualStyleBackColor = True
        '
        'cmdID2out3ON
        '
        Me.cmdID2out3ON.Location = New System.Drawing.Point(168, 48)
        Me.cmdID2out3ON.Name = "cmdID2out3ON"
        Me.cmdID2out3ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out3ON.TabIndex = 23
        Me.cmdID2out3ON.Text = "Out3ON"
        Me.cmdID2out3ON.UseVisualStyleBackColor = True
        '
        'cmdID2out2OFF
        '
        Me.cmdID2out2OFF.Location = New System.Drawing.Point(87, 77)
        Me.cmdID2out2OFF.Name = "cmdID2out2OFF"
        Me.cmdID2out2OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out2OFF.TabIndex = 22
        Me.cmdID2out2OFF.Text = "Out2OFF"
        Me.cmdID2out2OFF.UseVisualStyleBackColor = True
        '
        'cmdID2out2ON
        '
        Me.cmdID2out2ON.Location = New System.Drawing.Point(87, 48)
        Me.cmdID2out2ON.Name = "cmdID2out2ON"
        Me.cmdID2out2ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out2ON.TabIndex = 21
        Me.cmdID2out2ON.Text = "Out2ON"
        Me.cmdID2out2ON.UseVisualStyleBackColor = True
        '
        'cmdID2out1OFF
        '
        Me.cmdID2out1OFF.Location = New System.Drawing.Point(6, 77)
        Me.cmdID2out1OFF.Name = "cmdID2out1OFF"
        Me.cmdID2out1OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out1OFF.TabIndex = 20
        Me.cmdID2out1OFF.Text = "Out1OFF"
        Me.cmdID2out1OFF.UseVisualStyleBackColor = True
        '
        'cmdID2out1ON
        '
        Me.cmdID2out1ON.Location = New System.Drawing.Point(6, 48)
        Me.cmdID2out1ON.Name = "cmdID2out1ON"
        Me.cmdID2out1ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID2out1ON.TabIndex = 19
        Me.cmdID2out1ON.Text = "Out1ON"
        Me.cmdID2out1ON.UseVisualStyleBackColor = True
        '
        'txtID2
        '
        Me.txtID2.Location = New System.Drawing.Point(6, 19)
        Me.txtID2.Name = "txtID2"
        Me.txtID2.Size = New System.Drawing.Size(35, 20)
        Me.txtID2.TabIndex = 6
        Me.txtID2.Text = "1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdID3v5)
        Me.GroupBox2.Controls.Add(Me.cmdID3v4)
        Me.GroupBox2.Controls.Add(Me.cmdID3v3)
        Me.GroupBox2.Controls.Add(Me.txtID3labelV5)
        Me.GroupBox2.Controls.Add(Me.txtID3labelV4)
        Me.GroupBox2.Controls.Add(Me.txtID3labelV3)
        Me.GroupBox2.Controls.Add(Me.LabelID3v5)
        Me.GroupBox2.Controls.Add(Me.LabelID3v4)
        Me.GroupBox2.Controls.Add(Me.LabelID3v3)
        Me.GroupBox2.Controls.Add(Me.txtID3labelV2)
        Me.GroupBox2.Controls.Add(Me.txtID3labelV1)
        Me.GroupBox2.Controls.Add(Me.LabelID3v2)
        Me.GroupBox2.Controls.Add(Me.LabelID3v1)
        Me.GroupBox2.Controls.Add(Me.cmdID3v2)
        Me.GroupBox2.Controls.Add(Me.cmdID3v1)
        Me.GroupBox2.Controls.Add(Me.cmdID3out4OFF)
        Me.GroupBox2.Controls.Add(Me.cmdID3out4ON)
        Me.GroupBox2.Controls.Add(Me.cmdID3out3OFF)
        Me.GroupBox2.Controls.Add(Me.cmdID3out3ON)
        Me.GroupBox2.Controls.Add(Me.cmdID3out2OFF)
        Me.GroupBox2.Controls.Add(Me.cmdID3out2ON)
        Me.GroupBox2.Controls.Add(Me.cmdID3out1OFF)
        Me.GroupBox2.Controls.Add(Me.cmdID3out1ON)
        Me.GroupBox2.Controls.Add(Me.txtID3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 315)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(756, 104)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ID3:"
        '
        'cmdID3v5
        '
        Me.cmdID3v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID3v5.Location = New System.Drawing.Point(672, 75)
        Me.cmdID3v5.Name = "cmdID3v5"
        Me.cmdID3v5.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3v5.TabIndex = 49
        Me.cmdID3v5.Text = "V05?"
        Me.cmdID3v5.UseVisualStyleBackColor = True
        '
        'cmdID3v4
        '
        Me.cmdID3v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID3v4.Location = New System.Drawing.Point(591, 75)
        Me.cmdID3v4.Name = "cmdID3v4"
        Me.cmdID3v4.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3v4.TabIndex = 48
        Me.cmdID3v4.Text = "V04?"
        Me.cmdID3v4.UseVisualStyleBackColor = True
        '
        'cmdID3v3
        '
        Me.cmdID3v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID3v3.Location = New System.Drawing.Point(510, 75)
        Me.cmdID3v3.Name = "cmdID3v3"
        Me.cmdID3v3.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3v3.TabIndex = 47
        Me.cmdID3v3.Text = "V03?"
        Me.cmdID3v3.UseVisualStyleBackColor = True
        '
        'txtID3labelV5
        '
        Me.txtID3labelV5.Location = New System.Drawing.Point(672, 22)
        Me.txtID3labelV5.Name = "txtID3labelV5"
        Me.txtID3labelV5.Size = New System.Drawing.Size(75, 20)
        Me.txtID3labelV5.TabIndex = 46
        Me.txtID3labelV5.Text = "MyLabelV05"
        Me.txtID3labelV5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID3labelV4
        '
        Me.txtID3labelV4.Location = New System.Drawing.Point(591, 22)
        Me.txtID3labelV4.Name = "txtID3labelV4"
        Me.txtID3labelV4.Size = New System.Drawing.Size(75, 20)
        Me.txtID3labelV4.TabIndex = 45
        Me.txtID3labelV4.Text = "MyLabelV04"
        Me.txtID3labelV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID3labelV3
        '
        Me.txtID3labelV3.Location = New System.Drawing.Point(510, 22)
        Me.txtID3labelV3.Name = "txtID3labelV3"
        Me.txtID3labelV3.Size = New System.Drawing.Size(75, 20)
        Me.txtID3labelV3.TabIndex = 44
        Me.txtID3labelV3.Text = "MyLabelV03"
        Me.txtID3labelV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelID3v5
        '
        Me.LabelID3v5.BackColor = System.Drawing.Color.White
        Me.LabelID3v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID3v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID3v5.Location = New System.Drawing.Point(672, 45)
        Me.LabelID3v5.Name = "LabelID3v5"
        Me.LabelID3v5.Size = New System.Drawing.Size(75, 20)
        Me.LabelID3v5.TabIndex = 43
        Me.LabelID3v5.Text = "-"
        Me.LabelID3v5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID3v4
        '
        Me.LabelID3v4.BackColor = System.Drawing.Color.White
        Me.LabelID3v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID3v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID3v4.Location = New System.Drawing.Point(591, 45)
        Me.LabelID3v4.Name = "LabelID3v4"
        Me.LabelID3v4.Size = New System.Drawing.Size(75, 20)
        Me.LabelID3v4.TabIndex = 42
        Me.LabelID3v4.Text = "-"
        Me.LabelID3v4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID3v3
        '
        Me.LabelID3v3.BackColor = System.Drawing.Color.White
        Me.LabelID3v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID3v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID3v3.Location = New System.Drawing.Point(510, 45)
        Me.LabelID3v3.Name = "LabelID3v3"
        Me.LabelID3v3.Size = New System.Drawing.Size(75, 20)
        Me.LabelID3v3.TabIndex = 41
        Me.LabelID3v3.Text = "-"
        Me.LabelID3v3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtID3labelV2
        '
        Me.txtID3labelV2.Location = New System.Drawing.Point(429, 22)
        Me.txtID3labelV2.Name = "txtID3labelV2"
        Me.txtID3labelV2.Size = New System.Drawing.Size(75, 20)
        Me.txtID3labelV2.TabIndex = 40
        Me.txtID3labelV2.Text = "MyLabelV02"
        Me.txtID3labelV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID3labelV1
        '
        Me.txtID3labelV1.Location = New System.Drawing.Point(348, 22)
        Me.txtID3labelV1.Name = "txtID3labelV1"
        Me.txtID3labelV1.Size = New System.Drawing.Size(75, 20)
        Me.txtID3labelV1.TabIndex = 39
        Me.txtID3labelV1.Text = "MyLabelV01"
        Me.txtID3labelV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelID3v2
        '
        Me.LabelID3v2.BackColor = System.Drawing.Color.White
        Me.LabelID3v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID3v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID3v2.Location = New System.Drawing.Point(429, 45)
        Me.LabelID3v2.Name = "LabelID3v2"
        Me.LabelID3v2.Size = New System.Drawing.Size(75, 20)
        Me.LabelID3v2.TabIndex = 19
        Me.LabelID3v2.Text = "-"
        Me.LabelID3v2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID3v1
        '
        Me.LabelID3v1.BackColor = System.Drawing.Color.White
        Me.LabelID3v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID3v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID3v1.Location = New System.Drawing.Point(348, 45)
        Me.LabelID3v1.Name = "LabelID3v1"
        Me.LabelID3v1.Size = New System.Drawing.Size(75, 20)
        Me.LabelID3v1.TabIndex = 18
        Me.LabelID3v1.Text = "-"
        Me.LabelID3v1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdID3v2
        '
        Me.cmdID3v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID3v2.Location = New System.Drawing.Point(429, 74)
        Me.cmdID3v2.Name = "cmdID3v2"
        Me.cmdID3v2.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3v2.TabIndex = 38
        Me.cmdID3v2.Text = "V02?"
        Me.cmdID3v2.UseVisualStyleBackColor = True
        '
        'cmdID3v1
        '
        Me.cmdID3v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID3v1.Location = New System.Drawing.Point(348, 74)
        Me.cmdID3v1.Name = "cmdID3v1"
        Me.cmdID3v1.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3v1.TabIndex = 37
        Me.cmdID3v1.Text = "V01?"
        Me.cmdID3v1.UseVisualStyleBackColor = True
        '
        'cmdID3out4OFF
        '
        Me.cmdID3out4OFF.Location = New System.Drawing.Point(249, 74)
        Me.cmdID3out4OFF.Name = "cmdID3out4OFF"
        Me.cmdID3out4OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out4OFF.TabIndex = 36
        Me.cmdID3out4OFF.Text = "Out4OFF"
        Me.cmdID3out4OFF.UseVisualStyleBackColor = True
        '
        'cmdID3out4ON
        '
        Me.cmdID3out4ON.Location = New System.Drawing.Point(249, 45)
        Me.cmdID3out4ON.Name = "cmdID3out4ON"
        Me.cmdID3out4ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out4ON.TabIndex = 35
        Me.cmdID3out4ON.Text = "Out4ON"
        Me.cmdID3out4ON.UseVisualStyleBackColor = True
        '
        'cmdID3out3OFF
        '
        Me.cmdID3out3OFF.Location = New System.Drawing.Point(168, 74)
        Me.cmdID3out3OFF.Name = "cmdID3out3OFF"
        Me.cmdID3out3OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out3OFF.TabIndex = 34
        Me.cmdID3out3OFF.Text = "Out3OFF"
        Me.cmdID3out3OFF.UseVisualStyleBackColor = True
        '
        'cmdID3out3ON
        '
        Me.cmdID3out3ON.Location = New System.Drawing.Point(168, 45)
        Me.cmdID3out3ON.Name = "cmdID3out3ON"
        Me.cmdID3out3ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out3ON.TabIndex = 33
        Me.cmdID3out3ON.Text = "Out3ON"
        Me.cmdID3out3ON.UseVisualStyleBackColor = True
        '
        'cmdID3out2OFF
        '
        Me.cmdID3out2OFF.Location = New System.Drawing.Point(87, 74)
        Me.cmdID3out2OFF.Name = "cmdID3out2OFF"
        Me.cmdID3out2OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out2OFF.TabIndex = 32
        Me.cmdID3out2OFF.Text = "Out2OFF"
        Me.cmdID3out2OFF.UseVisualStyleBackColor = True
        '
        'cmdID3out2ON
        '
        Me.cmdID3out2ON.Location = New System.Drawing.Point(87, 45)
        Me.cmdID3out2ON.Name = "cmdID3out2ON"
        Me.cmdID3out2ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out2ON.TabIndex = 31
        Me.cmdID3out2ON.Text = "Out2ON"
        Me.cmdID3out2ON.UseVisualStyleBackColor = True
        '
        'cmdID3out1OFF
        '
        Me.cmdID3out1OFF.Location = New System.Drawing.Point(6, 74)
        Me.cmdID3out1OFF.Name = "cmdID3out1OFF"
        Me.cmdID3out1OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out1OFF.TabIndex = 30
        Me.cmdID3out1OFF.Text = "Out1OFF"
        Me.cmdID3out1OFF.UseVisualStyleBackColor = True
        '
        'cmdID3out1ON
        '
        Me.cmdID3out1ON.Location = New System.Drawing.Point(6, 45)
        Me.cmdID3out1ON.Name = "cmdID3out1ON"
        Me.cmdID3out1ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID3out1ON.TabIndex = 29
        Me.cmdID3out1ON.Text = "Out1ON"
        Me.cmdID3out1ON.UseVisualStyleBackColor = True
        '
        'txtID3
        '
        Me.txtID3.Location = New System.Drawing.Point(6, 19)
        Me.txtID3.Name = "txtID3"
        Me.txtID3.Size = New System.Drawing.Size(35, 20)
        Me.txtID3.TabIndex = 7
        Me.txtID3.Text = "2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdID4v5)
        Me.GroupBox5.Controls.Add(Me.cmdID4v4)
        Me.GroupBox5.Controls.Add(Me.cmdID4v3)
        Me.GroupBox5.Controls.Add(Me.LabelID4v5)
        Me.GroupBox5.Controls.Add(Me.LabelID4v4)
        Me.GroupBox5.Controls.Add(Me.LabelID4v3)
        Me.GroupBox5.Controls.Add(Me.txtID4labelV5)
        Me.GroupBox5.Controls.Add(Me.txtID4labelV4)
        Me.GroupBox5.Controls.Add(Me.txtID4labelV3)
        Me.GroupBox5.Controls.Add(Me.txtID4labelV2)
        Me.GroupBox5.Controls.Add(Me.txtID4labelV1)
        Me.GroupBox5.Controls.Add(Me.LabelID4v2)
        Me.GroupBox5.Controls.Add(Me.LabelID4v1)
        Me.GroupBox5.Controls.Add(Me.cmdID4v2)
        Me.GroupBox5.Controls.Add(Me.cmdID4v1)
        Me.GroupBox5.Controls.Add(Me.cmdID4out4OFF)
        Me.GroupBox5.Controls.Add(Me.cmdID4out4ON)
        Me.GroupBox5.Controls.Add(Me.cmdID4out3OFF)
        Me.GroupBox5.Controls.Add(Me.cmdID4out3ON)
        Me.GroupBox5.Controls.Add(Me.cmdID4out2OFF)
        Me.GroupBox5.Controls.Add(Me.cmdID4out2ON)
        Me.GroupBox5.Controls.Add(Me.cmdID4out1OFF)
        Me.GroupBox5.Controls.Add(Me.cmdID4out1ON)
        Me.GroupBox5.Controls.Add(Me.txtID4)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 425)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(756, 108)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ID4:"
        '
        'cmdID4v5
        '
        Me.cmdID4v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID4v5.Location = New System.Drawing.Point(672, 72)
        Me.cmdID4v5.Name = "cmdID4v5"
        Me.cmdID4v5.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4v5.TabIndex = 59
        Me.cmdID4v5.Text = "V05?"
        Me.cmdID4v5.UseVisualStyleBackColor = True
        '
        'cmdID4v4
        '
        Me.cmdID4v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID4v4.Location = New System.Drawing.Point(591, 72)
        Me.cmdID4v4.Name = "cmdID4v4"
        Me.cmdID4v4.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4v4.TabIndex = 58
        Me.cmdID4v4.Text = "V04?"
        Me.cmdID4v4.UseVisualStyleBackColor = True
        '
        'cmdID4v3
        '
        Me.cmdID4v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID4v3.Location = New System.Drawing.Point(510, 72)
        Me.cmdID4v3.Name = "cmdID4v3"
        Me.cmdID4v3.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4v3.TabIndex = 57
        Me.cmdID4v3.Text = "V03?"
        Me.cmdID4v3.UseVisualStyleBackColor = True
        '
        'LabelID4v5
        '
        Me.LabelID4v5.BackColor = System.Drawing.Color.White
        Me.LabelID4v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID4v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID4v5.Location = New System.Drawing.Point(672, 49)
        Me.LabelID4v5.Name = "LabelID4v5"
        Me.LabelID4v5.Size = New System.Drawing.Size(75, 20)
        Me.LabelID4v5.TabIndex = 56
        Me.LabelID4v5.Text = "-"
        Me.LabelID4v5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID4v4
        '
        Me.LabelID4v4.BackColor = System.Drawing.Color.White
        Me.LabelID4v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID4v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID4v4.Location = New System.Drawing.Point(591, 49)
        Me.LabelID4v4.Name = "LabelID4v4"
        Me.LabelID4v4.Size = New System.Drawing.Size(75, 20)
        Me.LabelID4v4.TabIndex = 55
        Me.LabelID4v4.Text = "-"
        Me.LabelID4v4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID4v3
        '
        Me.LabelID4v3.BackColor = System.Drawing.Color.White
        Me.LabelID4v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID4v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID4v3.Location = New System.Drawing.Point(510, 49)
        Me.LabelID4v3.Name = "LabelID4v3"
        Me.LabelID4v3.Size = New System.Drawing.Size(75, 20)
        Me.LabelID4v3.TabIndex = 54
        Me.LabelID4v3.Text = "-"
        Me.LabelID4v3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtID4labelV5
        '
        Me.txtID4labelV5.Location = New System.Drawing.Point(672, 26)
        Me.txtID4labelV5.Name = "txtID4labelV5"
        Me.txtID4labelV5.Size = New System.Drawing.Size(75, 20)
        Me.txtID4labelV5.TabIndex = 53
        Me.txtID4labelV5.Text = "MyLabelV05"
        Me.txtID4labelV5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID4labelV4
        '
        Me.txtID4labelV4.Location = New System.Drawing.Point(591, 26)
        Me.txtID4labelV4.Name = "txtID4labelV4"
        Me.txtID4labelV4.Size = New System.Drawing.Size(75, 20)
        Me.txtID4labelV4.TabIndex = 52
        Me.txtID4labelV4.Text = "MyLabelV04"
        Me.txtID4labelV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID4labelV3
        '
        Me.txtID4labelV3.Location = New System.Drawing.Point(510, 26)
        Me.txtID4labelV3.Name = "txtID4labelV3"
        Me.txtID4labelV3.Size = New System.Drawing.Size(75, 20)
        Me.txtID4labelV3.TabIndex = 51
        Me.txtID4labelV3.Text = "MyLabelV03"
        Me.txtID4labelV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID4labelV2
        '
        Me.txtID4labelV2.Location = New System.Drawing.Point(429, 26)
        Me.txtID4labelV2.Name = "txtID4labelV2"
        Me.txtID4labelV2.Size = New System.Drawing.Size(75, 20)
        Me.txtID4labelV2.TabIndex = 50
        Me.txtID4labelV2.Text = "MyLabelV02"
        Me.txtID4labelV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID4labelV1
        '
        Me.txtID4labelV1.Location = New System.Drawing.Point(348, 26)
        Me.txtID4labelV1.Name = "txtID4labelV1"
        Me.txtID4labelV1.Size = New System.Drawing.Size(75, 20)
        Me.txtID4labelV1.TabIndex = 49
        Me.txtID4labelV1.Text = "MyLabelV01"
        Me.txtID4labelV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelID4v2
        '
        Me.LabelID4v2.BackColor = System.Drawing.Color.White
        Me.LabelID4v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID4v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID4v2.Location = New System.Drawing.Point(429, 49)
        Me.LabelID4v2.Name = "LabelID4v2"
        Me.LabelID4v2.Size = New System.Drawing.Size(75, 20)
        Me.LabelID4v2.TabIndex = 20
        Me.LabelID4v2.Text = "-"
        Me.LabelID4v2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelID4v1
        '
        Me.LabelID4v1.BackColor = System.Drawing.Color.White
        Me.LabelID4v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelID4v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID4v1.Location = New System.Drawing.Point(348, 49)
        Me.LabelID4v1.Name = "LabelID4v1"
        Me.LabelID4v1.Size = New System.Drawing.Size(75, 20)
        Me.LabelID4v1.TabIndex = 19
        Me.LabelID4v1.Text = "-"
        Me.LabelID4v1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdID4v2
        '
        Me.cmdID4v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID4v2.Location = New System.Drawing.Point(429, 74)
        Me.cmdID4v2.Name = "cmdID4v2"
        Me.cmdID4v2.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4v2.TabIndex = 48
        Me.cmdID4v2.Text = "V02?"
        Me.cmdID4v2.UseVisualStyleBackColor = True
        '
        'cmdID4v1
        '
        Me.cmdID4v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdID4v1.Location = New System.Drawing.Point(348, 74)
        Me.cmdID4v1.Name = "cmdID4v1"
        Me.cmdID4v1.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4v1.TabIndex = 47
        Me.cmdID4v1.Text = "V01?"
        Me.cmdID4v1.UseVisualStyleBackColor = True
        '
        'cmdID4out4OFF
        '
        Me.cmdID4out4OFF.Location = New System.Drawing.Point(249, 74)
        Me.cmdID4out4OFF.Name = "cmdID4out4OFF"
        Me.cmdID4out4OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out4OFF.TabIndex = 46
        Me.cmdID4out4OFF.Text = "Out4OFF"
        Me.cmdID4out4OFF.UseVisualStyleBackColor = True
        '
        'cmdID4out4ON
        '
        Me.cmdID4out4ON.Location = New System.Drawing.Point(249, 45)
        Me.cmdID4out4ON.Name = "cmdID4out4ON"
        Me.cmdID4out4ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out4ON.TabIndex = 45
        Me.cmdID4out4ON.Text = "Out4ON"
        Me.cmdID4out4ON.UseVisualStyleBackColor = True
        '
        'cmdID4out3OFF
        '
        Me.cmdID4out3OFF.Location = New System.Drawing.Point(168, 74)
        Me.cmdID4out3OFF.Name = "cmdID4out3OFF"
        Me.cmdID4out3OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out3OFF.TabIndex = 44
        Me.cmdID4out3OFF.Text = "Out3OFF"
        Me.cmdID4out3OFF.UseVisualStyleBackColor = True
        '
        'cmdID4out3ON
        '
        Me.cmdID4out3ON.Location = New System.Drawing.Point(168, 45)
        Me.cmdID4out3ON.Name = "cmdID4out3ON"
        Me.cmdID4out3ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out3ON.TabIndex = 43
        Me.cmdID4out3ON.Text = "Out3ON"
        Me.cmdID4out3ON.UseVisualStyleBackColor = True
        '
        'cmdID4out2OFF
        '
        Me.cmdID4out2OFF.Location = New System.Drawing.Point(87, 74)
        Me.cmdID4out2OFF.Name = "cmdID4out2OFF"
        Me.cmdID4out2OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out2OFF.TabIndex = 42
        Me.cmdID4out2OFF.Text = "Out2OFF"
        Me.cmdID4out2OFF.UseVisualStyleBackColor = True
        '
        'cmdID4out2ON
        '
        Me.cmdID4out2ON.Location = New System.Drawing.Point(87, 45)
        Me.cmdID4out2ON.Name = "cmdID4out2ON"
        Me.cmdID4out2ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out2ON.TabIndex = 41
        Me.cmdID4out2ON.Text = "Out2ON"
        Me.cmdID4out2ON.UseVisualStyleBackColor = True
        '
        'cmdID4out1OFF
        '
        Me.cmdID4out1OFF.Location = New System.Drawing.Point(6, 74)
        Me.cmdID4out1OFF.Name = "cmdID4out1OFF"
        Me.cmdID4out1OFF.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out1OFF.TabIndex = 40
        Me.cmdID4out1OFF.Text = "Out1OFF"
        Me.cmdID4out1OFF.UseVisualStyleBackColor = True
        '
        'cmdID4out1ON
        '
        Me.cmdID4out1ON.Location = New System.Drawing.Point(6, 45)
        Me.cmdID4out1ON.Name = "cmdID4out1ON"
        Me.cmdID4out1ON.Size = New System.Drawing.Size(75, 23)
        Me.cmdID4out1ON.TabIndex = 39
        Me.cmdID4out1ON.Text = "Out1ON"
        Me.cmdID4out1ON.UseVisualStyleBackColor = True
        '
        'txtID4
        '
        Me.txtID4.Location = New System.Drawing.Point(6, 19)
        Me.txtID4.Name = "txtID4"
        Me.txtID4.Size = New System.Drawing.Size(35, 20)
        Me.txtID4.TabIndex = 8
        Me.txtID4.Text = "3"
        '
        'TimerTry
        '
        Me.TimerTry.Interval = 10000
        '
        'PcApp1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 539)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmdButSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtMsg)
        Me.Name = "PcApp1"
        Me.Text = "Rad1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtBaud As System.Windows.Forms.TextBox
    Friend WithEvents txtCom As System.Windows.Forms.TextBox
    Friend WithEvents cmdButSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtID1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdID1out1OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID1out1ON As System.Windows.Forms.Button
    Friend WithEvents cmdID1out2OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID1out2ON As System.Windows.Forms.Button
    Friend WithEvents cmdID1out4OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID1out4ON As System.Windows.Forms.Button
    Friend WithEvents cmdID1out3OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID1out3ON As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdID2out4OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID2out4ON As System.Windows.Forms.Button
    Friend WithEvents cmdID2out3OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID2out3ON As System.Windows.Forms.Button
    Friend WithEvents cmdID2out2OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID2out2ON As System.Windows.Forms.Button
    Friend WithEvents cmdID2out1OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID2out1ON As System.Windows.Forms.Button
    Friend WithEvents txtID2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelID1v2 As System.Windows.Forms.Label
    Friend WithEvents LabelID1v1 As System.Windows.Forms.Label
    Friend WithEvents LabelID2v2 As System.Windows.Forms.Label
    Friend WithEvents LabelID2v1 As System.Windows.Forms.Label
    Friend WithEvents cmdID1v2 As System.Windows.Forms.Button
    Friend WithEvents cmdID1v1 As System.Windows.Forms.Button
    Friend WithEvents cmdID2v2 As System.Windows.Forms.Button
    Friend WithEvents cmdID2v1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtID3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdID3out4OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID3out4ON As System.Windows.Forms.Button
    Friend WithEvents cmdID3out3OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID3out3ON As System.Windows.Forms.Button
    Friend WithEvents cmdID3out2OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID3out2ON As System.Windows.Forms.Button
    Friend WithEvents cmdID3out1OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID3out1ON As System.Windows.Forms.Button
    Friend WithEvents cmdID3v2 As System.Windows.Forms.Button
    Friend WithEvents cmdID3v1 As System.Windows.Forms.Button
    Friend WithEvents LabelID3v2 As System.Windows.Forms.Label
    Friend WithEvents LabelID3v1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtID4 As System.Windows.Forms.TextBox
    Friend WithEvents cmdID4out4OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID4out4ON As System.Windows.Forms.Button
    Friend WithEvents cmdID4out3OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID4out3ON As System.Windows.Forms.Button
    Friend WithEvents cmdID4out2OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID4out2ON As System.Windows.Forms.Button
    Friend WithEvents cmdID4out1OFF As System.Windows.Forms.Button
    Friend WithEvents cmdID4out1ON As System.Windows.Forms.Button
    Friend WithEvents cmdID4v2 As System.Windows.Forms.Button
    Friend WithEvents cmdID4v1 As System.Windows.Forms.Button
    Friend WithEvents LabelID4v2 As System.Windows.Forms.Label
    Friend WithEvents LabelID4v1 As System.Windows.Forms.Label
    Friend WithEvents TimerTry As System.Windows.Forms.Timer
    Friend WithEvents txtSPass As System.Windows.Forms.TextBox
    Friend WithEvents txtID1labelV1 As System.Windows.Forms.TextBox
    Friend WithEvents txtID1labelV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtID2labelV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtID2labelV1 As System.Windows.Forms.TextBox
    Friend WithEvents txtID3labelV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtID3labelV1 As System.Windows.Forms.TextBox
    Friend WithEvents txtID4labelV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtID4labelV1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelID1v3 As System.Windows.Forms.Label
    Friend WithEvents cmdID1v3 As System.Windows.Forms.Button
    Friend WithEvents LabelID1v4 As System.Windows.Forms.Label
    Friend WithEvents LabelID1v5 As System.Windows.Forms.Label
    Friend WithEvents cmdID1v5 As System.Windows.Forms.Button
    Friend WithEvents cmdID1v4 As System.Windows.Forms.Button
    Friend WithEvents txtID1labelV5 As System.Windows.Forms.TextBox
    Friend WithEvents txtID1labelV4 As System.Windows.Forms.TextBox
    Friend WithEvents txtID1labelV3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdID2v5 As System.Windows.Forms.Button
    Friend WithEvents cmdID2v4 As System.Windows.Forms.Button
    Friend WithEvents cmdID2v3 As System.Windows.Forms.Button
    Friend WithEvents LabelID2v5 As System.Windows.Forms.Label
    Friend WithEvents LabelID2v4 As System.Windows.Forms.Label
    Friend WithEvents LabelID2v3 As System.Windows.Forms.Label
    Friend WithEvents txtID2labelV5 As System.Windows.Forms.TextBox
    Friend WithEvents txtID2labelV4 As System.Windows.Forms.TextBox
    Friend WithEvents txtID2labelV3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelID3v5 As System.Windows.Forms.Label
    Friend WithEvents LabelID3v4 As System.Windows.Forms.Label
    Friend WithEvents LabelID3v3 As System.Windows.Forms.Label
    Friend WithEvents txtID3labelV5 As System.Windows.Forms.TextBox
    Friend WithEvents txtID3labelV4 As System.Windows.Forms.TextBox
    Friend WithEvents txtID3labelV3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdID3v5 As System.Windows.Forms.Button
    Friend WithEvents cmdID3v4 As System.Windows.Forms.Button
    Friend WithEvents cmdID3v3 As System.Windows.Forms.Button
    Friend WithEvents txtID4labelV5 As System.Windows.Forms.TextBox
    Friend WithEvents txtID4labelV4 As System.Windows.Forms.TextBox
    Friend WithEvents txtID4labelV3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelID4v5 As System.Windows.Forms.Label
    Friend WithEvents LabelID4v4 As System.Windows.Forms.Label
    Friend WithEvents LabelID4v3 As System.Windows.Forms.Label
    Friend WithEvents cmdID4v5 As System.Windows.Forms.Button
    Friend WithEvents cmdID4v4 As System.Windows.Forms.Button
    Friend WithEvents cmdID4v3 As System.Windows.Forms.Button

End Class
