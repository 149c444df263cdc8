''' <summary>
''' Reads numeric values from a serial port, optionally offsets them, and flags them against low and
''' high limits. Load restores port, baud, offset, password, sound flag and limits from a plain
''' file, and the save button rewrites that file in the same field order. Start runs a blocking read
''' loop that keeps the form responsive with DoEvents until Stop clears the shared MyPort flag.
''' </summary>
Public Class vb22USS1
    Dim MyNula As Integer
    Dim MyPort As Integer
    Dim MyTryTime As Integer

    Dim COM As String
    Dim BAUD As String
    Dim ID As String
    Dim UPort As String

    Private Sub vb22USS1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadSettings()
        ' If the loaded password text differs from the expected literal, the form runs in trial
        ' mode and the timer ends the program.
        If txtSPass.Text = "PASSWORD_PLACEHOLDER" Then
            Me.Text = "QuanoNo.com: " & Me.Name
            txtSPass.Enabled = False
        Else
            Me.Text = "QuanoNo.com: Try-" & Me.Name
            txtSPass.Text = "Try"
            TimerTry.Enabled = True
        End If
    End Sub

    Private Sub LoadSettings()
        On Error GoTo L1
        ' Fields are read in exactly the order MySaveSettings writes them, and any read error,
        ' such as a missing file, jumps to L1.
        FileOpen(1, "AppMem", OpenMode.Input)
        Input(1, COM)
        Input(1, BAUD)
        Input(1, MyNula)
        Call Input(1, txtSPass.Text)
        Call Input(1, CheckBox1.CheckState)
        Call Input(1, txtLo.Text)
        Call Input(1, txtHi.Text)
        FileClose(1)

L0:
        txtCom.Text = COM
        txtBaud.Text = BAUD
        txtMyNula.Text = MyNula

        Exit Sub
' Only port, baud and offset get defaults here, so the password, sound flag and limits keep
' whatever the form already held.
L1:
        FileClose(1)
        COM = 1
        BAUD = 9600
        MyNula = 0
        GoTo L0
    End Sub

    Private Sub cmdButSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MySaveSettings()
    End Sub

    Private Sub MySaveSettings()
        COM = txtCom.Text
        BAUD = txtBaud.Text
        MyNula = Val(txtMyNula.Text)
        FileOpen(1, "AppMem", OpenMode.Output)
        Write(1, COM, BAUD, MyNula, txtSPass.Text, CheckBox1.CheckState)
        Write(1, txtLo.Text, txtHi.Text)
        FileClose(1)
    End Sub

    Private Sub PortOpen()
        Dim R As String
        Dim L As Integer
        Dim MySD As Integer


        txtMsg.Text = "Send..."

        ' A bad port name, a timeout, a line too short to trim or non-numeric limits all land at
        ' L0, which closes the port.
        On Error GoTo L0
        SerialPort1.PortName = "COM" & txtCom.Text
        SerialPort1.BaudRate = txtBaud.Text
        SerialPort1.Open()
        MyPort = 1
        Do
            ' The trimming drops the last character, then three more, then the first two, so
            ' "AB123xyzC" becomes "123".
            R = SerialPort1.ReadLine()
            L = Len(R)
            R = Microsoft.VisualBasic.Left(R, L - 1)
            L = Len(R)
            R = Microsoft.VisualBasic.Left(R, L - 3)
            L = Len(R)
            R = Microsoft.VisualBasic.Right(R, L - 2)
            MySD = Val(R)

            ' A positive offset flips the reading around it, so an offset of 200 and a reading of
            ' 123 give (123-200)*-1 = 77.
            If MyNula > 0 Then
                MySD = MySD - MyNula
                MySD = MySD * (-1)
            End If
            txtMsg.Text = MySD


            Dim MyL As Integer
            Dim MyH As Integer
            MyL = CInt(txtLo.Text)
            MyH = CInt(txtHi.Text)

            If MySD <= MyL Then
                txtLo.BackColor = Color.LightPink
                If CheckBox1.CheckState = CheckState.Checked Then
                    My.Computer.Audio.Play("a1.wav")
                End If
            End If

            If MySD >= MyH Then
                txtHi.BackColor = Color.LightPink
                If CheckBox1.CheckState = CheckState.Checked Then
                    My.Computer.Audio.Play("a1.wav")
                End If
            End If

            ' A value equal to a limit counts as outside, so only values strictly between the
            ' limits clear the colours and stop the sound.
            If (MySD > MyL) And (MySD < MyH) Then
                txtLo.BackColor = Color.White
                txtHi.BackColor = Color.White
                My.Computer.Audio.Stop()
            End If

            ' DoEvents lets the Stop click set MyPort to 0, which is the only way the loop ends
            ' without an error.
            Application.DoEvents()
        Loop Until MyPort = 0
        SerialPort1.Close()
        txtMsg.Text = "-"
        Exit Sub
L0:
        txtMsg.Text = "COM-BAUD-ID settings or Timeout Error!"
        SerialPort1.Close()
    End Sub


    Private Sub cmdButSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MySaveSettings()
    End Sub

    Private Sub cmdButSave_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButSave.Click
        Call MySaveSettings()
    End Sub

    Private Sub TimerTry_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTry.Tick
        MyTryTime = MyTryTime + 1
        If MyTryTime >= 720 Then
            End
        End If
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        Call PortOpen()
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        MyPort = 0
    End Sub
End Class
