''' <summary>
''' A Windows form that drives up to four serial-attached devices, each addressed by the text typed
''' into txtID1 to txtID4, with four on/off outputs and five read-back values per device. Each
''' button handler builds a command string in the shared UPort field and calls Port. Port opens the
''' serial port, sends the command, reads one reply line and uses that reply either to flip the
''' matching ON/OFF button pair or to fill the matching value label. Settings and captions live in
''' the file "AppMem": LoadSettings reads it at load and MySaveSettings writes it on Save, and both
''' must keep the same field order. At load, a fixed string compared with txtSPass decides whether a
''' tick counter starts that ends the program after 720 ticks.
''' </summary>
Public Class PcApp1
    ''' <summary>
    ''' Counts TimerTry ticks. It starts at zero and is never reset, so the limit is counted from
    ''' form load.
    ''' </summary>
    Dim MyTryTime As Integer
    ''' <summary>
    ''' COM, BAUD and ID hold the last loaded or saved settings. UPort carries the command from a
    ''' click handler to Port, which takes no argument, so it must be set before every Port call.
    ''' </summary>
    Dim COM, BAUD, ID, UPort As String

    Private Sub PcApp1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadSettings must run first so that txtSPass holds the stored value before the
        ' comparison. On a mismatch the box is overwritten with "Try", which MySaveSettings later
        ' writes back to AppMem, and TimerTry starts.
        LoadSettings()
        If txtSPass.Text = "UNLOCK-CODE" Then
            Me.Text = "Vendor.example: " & Me.Name
            txtSPass.Enabled = False
        Else
            Me.Text = "Vendor.example - Try: " & Me.Name
            txtSPass.Text = "Try"
            TimerTry.Enabled = True
        End If
    End Sub

    Private Sub LoadSettings()
        ' A missing or short file jumps to L1, which closes it and supplies defaults. Fields already
        ' read before the failure keep their loaded values.
        On Error GoTo L1
        ' File number 1 is also used by MySaveSettings. Input reads the comma-separated, quoted
        ' fields that Write produced, in exactly the order MySaveSettings writes them: three
        ' settings, the stored code, four IDs, then five captions per ID. A new field has to be
        ' added at the same position in both methods.
        FileOpen(1, "AppMem", OpenMode.Input)
        Input(1, COM)
        Input(1, BAUD)
        Input(1, ID)
        Input(1, Me.txtSPass.Text)
        Input(1, Me.txtID1.Text)
        Input(1, Me.txtID2.Text)
        Input(1, Me.txtID3.Text)
        Input(1, Me.txtID4.Text)

        Input(1, Me.txtID1labelV1.Text)
        Input(1, Me.txtID1labelV2.Text)
        Input(1, Me.txtID1labelV3.Text)
        Input(1, Me.txtID1labelV4.Text)
        Input(1, Me.txtID1labelV5.Text)
        'ID2 LableV1...
        Input(1, Me.txtID2labelV1.Text)
        Input(1, Me.txtID2labelV2.Text)
        Input(1, Me.txtID2labelV3.Text)
        Input(1, Me.txtID2labelV4.Text)
        Input(1, Me.txtID2labelV5.Text)
        'ID3 LableV1...
        Input(1, Me.txtID3labelV1.Text)
        Input(1, Me.txtID3labelV2.Text)
        Input(1, Me.txtID3labelV3.Text)
        Input(1, Me.txtID3labelV4.Text)
        Input(1, Me.txtID3labelV5.Text)
        'ID4 LableV1...
        Input(1, Me.txtID4labelV1.Text)
        Input(1, Me.txtID4labelV2.Text)
        Input(1, Me.txtID4labelV3.Text)
        Input(1, Me.txtID4labelV4.Text)
        Input(1, Me.txtID4labelV5.Text)

        FileClose(1)
' Both a full read and the defaults branch arrive here, so the three setting boxes show whatever
' COM, BAUD and ID hold at this point.
L0:
        Me.txtCom.Text = COM
        Me.txtBaud.Text = BAUD
        Me.txtID.Text = ID
        Exit Sub
L1:
        FileClose(1)
        ' Integers are assigned to String fields here, so COM becomes "1" and BAUD becomes "9600".
        ' Only the four IDs get defaults; txtSPass and the caption boxes keep the text they
        ' already held.
        COM = 1
        BAUD = 9600
        ID = ""
        Me.txtID1.Text = "0"
        Me.txtID2.Text = "1"
        Me.txtID3.Text = "2"
        Me.txtID4.Text = "3"
        GoTo L0
    End Sub

    Private Sub cmdButSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButSave.Click
        MySaveSettings()
    End Sub

    Private Sub MySaveSettings()
        ' The boxes are copied into the fields first so the file and the fields agree. Output mode
        ' truncates AppMem. Input treats commas and line ends alike as separators, so only the
        ' order of the values matters, not how they are grouped into Write calls.
        COM = Me.txtCom.Text
        BAUD = Me.txtBaud.Text
        ID = Me.txtID.Text
        FileOpen(1, "AppMem", OpenMode.Output)
        Write(1, COM, BAUD, ID, Me.txtSPass.Text)
        Write(1, Me.txtID1.Text, Me.txtID2.Text, Me.txtID3.Text, Me.txtID4.Text)
        'ID1 MyLable... 5
        Write(1, Me.txtID1labelV1.Text, Me.txtID1labelV2.Text, Me.txtID1labelV3.Text, Me.txtID1labelV4.Text, Me.txtID1labelV5.Text)
        'ID2 MyLable... 5
        Write(1, Me.txtID2labelV1.Text, Me.txtID2labelV2.Text, Me.txtID2labelV3.Text, Me.txtID2labelV4.Text, Me.txtID2labelV5.Text)
        'ID3 MyLable... 5
        Write(1, Me.txtID3labelV1.Text, Me.txtID3labelV2.Text, Me.txtID3labelV3.Text, Me.txtID3labelV4.Text, Me.txtID3labelV5.Text)
        'ID4 MyLable... 5
        Write(1, Me.txtID4labelV1.Text, Me.txtID4labelV2.Text, Me.txtID4labelV3.Text, Me.txtID4labelV4.Text, Me.txtID4labelV5.Text)

        FileClose(1)
    End Sub

    Private Sub Port()
        Dim XMes As String
        txtMsg.Text = "Send..."
        ' From here on, any exception jumps to L0, which reports the error and closes the port.
        ' This covers a bad port name, a non-numeric baud, a busy port, a read timeout and an
        ' empty reply.
        On Error GoTo L0
        ' txtCom holds only the number, so "3" gives "COM3". BaudRate is converted implicitly from
        ' the box text.
        SerialPort1.PortName = "COM" & txtCom.Text
        SerialPort1.BaudRate = txtBaud.Text
        SerialPort1.Open()
        ' A bare carriage return goes out before the command, and the command is also followed by
        ' one. For example, with txtID1 set to "0", output 2 ON sends CR, then "0O2H", then CR.
        SerialPort1.Write(vbCr)
        SerialPort1.Write(UPort & vbCr)
        ' The timeout is set before ReadLine, the only read, so a silent device raises an error
        ' after 2000 ms. Without it, the read would wait with SerialPort's default infinite
        ' timeout on the UI thread.
        SerialPort1.ReadTimeout = 2000
        XMes = SerialPort1.ReadLine
        txtMsg.Text = XMes
        Dim Left5Chr As String
        Dim LenMsg As Integer
        LenMsg = Len(XMes)
        ' ReadLine has already removed the newline, and this cuts one more trailing character, so
        ' a line of "0O2H" plus one terminator becomes "0O2H". An empty line gives Left a length
        ' of -1, which throws and goes to L0.
        XMes = Strings.Left(XMes, LenMsg - 1)
        LenMsg = Len(XMes)
        ' A four-character reply is an output echo: one ID character, "O", the output number, and
        ' "H" or "L". With a two-character ID no output test can ever match, because ID & "O1H" is
        ' then five characters long.
        If LenMsg = 4 Then
            ' Each test is a separate If rather than ElseIf, so if two ID boxes hold the same
            ' text, both rows change. An "H" reply disables that output's ON button and enables
            ' OFF, and "L" does the reverse, so only the opposite action stays clickable. A reply
            ' that matches nothing leaves every button as it was.
            If XMes = txtID1.Text & "O1H" Then
                cmdID1out1ON.Enabled = False
                cmdID1out1OFF.Enabled = True
            End If
            If XMes = txtID1.Text & "O1L" Then
                cmdID1out1OFF.Enabled = False
                cmdID1out1ON.Enabled = True
            End If
            If XMes = txtID1.Text & "O2H" Then
                cmdID1out2ON.Enabled = False
                cmdID1out2OFF.Enabled = True
            End If
            If XMes = txtID1.Text & "O2L" Then
                cmdID1out2OFF.Enabled = False
                cmdID1out2ON.Enabled = True
            End If
            If XMes = txtID1.Text & "O3H" Then
                cmdID1out3ON.Enabled = False
                cmdID1out3OFF.Enabled = True
            End If
            If XMes = txtID1.Text & "O3L" Then
                cmdID1out3OFF.Enabled = False
                cmdID1out3ON.Enabled = True
            End If
            If XMes = txtID1.Text & "O4H" Then
                cmdID1out4ON.Enabled = False
                cmdID1out4OFF.Enabled = True
            End If
            If XMes = txtID1.Text & "O4L" Then
                cmdID1out4OFF.Enabled = False
                cmdID1out4ON.Enabled = True
            End If
            ' The row that changes is chosen only by which ID box matches the reply, not by which
            ' button was clicked. A reply naming another device therefore updates that device's
            ' row.
            If XMes = txtID2.Text & "O1H" Then
                cmdID2out1ON.Enabled = False
                cmdID2out1OFF.Enabled = True
            End If
            If XMes = txtID2.Text & "O1L" Then
                cmdID2out1OFF.Enabled = False
                cmdID2out1ON.Enabled = True
            End If
            If XMes = txtID2.Text & "O2H" Then
                cmdID2out2ON.Enabled = False
                cmdID2out2OFF.Enabled = True
            End If
            If XMes = txtID2.Text & "O2L" Then
                cmdID2out2OFF.Enabled = False
                cmdID2out2ON.Enabled = True
            End If
            If XMes = txtID2.Text & "O3H" Then
                cmdID2out3ON.Enabled = False
                cmdID2out3OFF.Enabled = True
            End If
            If XMes = txtID2.Text & "O3L" Then
                cmdID2out3OFF.Enabled = False
                cmdID2out3ON.Enabled = True
            End If
            If XMes = txtID2.Text & "O4H" Then
                cmdID2out4ON.Enabled = False
                cmdID2out4OFF.Enabled = True
            End If
            If XMes = txtID2.Text & "O4L" Then
                cmdID2out4OFF.Enabled = False
                cmdID2out4ON.Enabled = True
            End If
            If XMes = txtID3.Text & "O1H" Then
                cmdID3out1ON.Enabled = False
                cmdID3out1OFF.Enabled = True
            End If
            If XMes = txtID3.Text & "O1L" Then
                cmdID3out1OFF.Enabled = False
                cmdID3out1ON.Enabled = True
            End If
            If XMes = txtID3.Text & "O2H" Then
                cmdID3out2ON.Enabled = False
                cmdID3out2OFF.Enabled = True
            End If
            If XMes = txtID3.Text & "O2L" Then
                cmdID3out2OFF.Enabled = False
                cmdID3out2ON.Enabled = True
            End If
            If XMes = txtID3.Text & "O3H" Then
                cmdID3out3ON.Enabled = False
                cmdID3out3OFF.Enabled = True
            End If
            If XMes = txtID3.Text & "O3L" Then
                cmdID3out3OFF.Enabled = False
                cmdID3out3ON.Enabled = True
            End If
            If XMes = txtID3.Text & "O4H" Then
                cmdID3out4ON.Enabled = False
                cmdID3out4OFF.Enabled = True
            End If
            If XMes = txtID3.Text & "O4L" Then
                cmdID3out4OFF.Enabled = False
                cmdID3out4ON.Enabled = True
            End If
            If XMes = txtID4.Text & "O1H" Then
                cmdID4out1ON.Enabled = False
                cmdID4out1OFF.Enabled = True
            End If
            If XMes = txtID4.Text & "O1L" Then
                cmdID4out1OFF.Enabled = False
                cmdID4out1ON.Enabled = True
            End If
            If XMes = txtID4.Text & "O2H" Then
                cmdID4out2ON.Enabled = False
                cmdID4out2OFF.Enabled = True
            End If
            If XMes = txtID4.Text & "O2L" Then
                cmdID4out2OFF.Enabled = False
                cmdID4out2ON.Enabled = True
            End If
            If XMes = txtID4.Text & "O3H" Then
                cmdID4out3ON.Enabled = False
                cmdID4out3OFF.Enabled = True
            End If
            If XMes = txtID4.Text & "O3L" Then
                cmdID4out3OFF.Enabled = False
                cmdID4out3ON.Enabled = True
            End If
            If XMes = txtID4.Text & "O4H" Then
                cmdID4out4ON.Enabled = False
                cmdID4out4OFF.Enabled = True
            End If
            If XMes = txtID4.Text & "O4L" Then
                cmdID4out4OFF.Enabled = False
                cmdID4out4ON.Enabled = True
            End If
        Else
            ' Replies of one to three characters match neither branch. They change no button or
            ' label, and only txtMsg shows them.
            If LenMsg > 4 Then
                ' Left5Chr holds the one-character ID plus "Vnn=". For
                ' "1V03=23.5" it gets "1V03=" and the label gets "23.5"; a reply of exactly five
                ' characters leaves an empty string.
                Left5Chr = Strings.Left(XMes, 5)
                XMes = Strings.Right(XMes, LenMsg - 5)
                ' Value replies fill the LabelIDnvm labels, not the txtIDnlabelVm boxes that the
                ' settings file stores. Because Left5Chr is always five characters, only a
                ' one-character ID can match here.
                If Left5Chr = txtID1.Text & "V01=" Then
                    LabelID1v1.Text = XMes
                End If
                If Left5Chr = txtID1.Text & "V02=" Then
                    LabelID1v2.Text = XMes
                End If
                If Left5Chr = txtID1.Text & "V03=" Then
                    LabelID1v3.Text = XMes
                End If
                If Left5Chr = txtID1.Text & "V04=" Then
                    LabelID1v4.Text = XMes
                End If
                If Left5Chr = txtID1.Text & "V05=" Then
                    LabelID1v5.Text = XMes
                End If

                ' Same five tests against txtID2. A reply such as "1V05=7" with txtID2 set to "1"
                ' sets LabelID2v5 to "7".
                If Left5Chr = txtID2.Text & "V01=" Then
                    LabelID2v1.Text = XMes
                End If
                If Left5Chr = txtID2.Text & "V02=" Then
                    LabelID2v2.Text = XMes
                End If
                If Left5Chr = txtID2.Text & "V03=" Then
                    LabelID2v3.Text = XMes
                End If
                If Left5Chr = txtID2.Text & "V04=" Then
                    LabelID2v4.Text = XMes
                End If
                If Left5Chr = txtID2.Text & "V05=" Then
                    LabelID2v5.Text = XMes
                End If

                If Left5Chr = txtID3.Text & "V01=" Then
                    LabelID3v1.Text = XMes
                End If
                If Left5Chr = txtID3.Text & "V02=" Then
                    LabelID3v2.Text = XMes
                End If
                If Left5Chr = txtID3.Text & "V03=" Then
                    LabelID3v3.Text = XMes
                End If
                If Left5Chr = txtID3.Text & "V04=" Then
                    LabelID3v4.Text = XMes
                End If
                If Left5Chr = txtID3.Text & "V05=" Then
                    LabelID3v5.Text = XMes
                End If

                If Left5Chr = txtID4.Text & "V01=" Then
                    LabelID4v1.Text = XMes
                End If
                If Left5Chr = txtID4.Text & "V02=" Then
                    LabelID4v2.Text = XMes
                End If
                If Left5Chr = txtID4.Text & "V03=" Then
                    LabelID4v3.Text = XMes
                End If
                If Left5Chr = txtID4.Text & "V04=" Then
                    LabelID4v4.Text = XMes
                End If
                If Left5Chr = txtID4.Text & "V05=" Then
                    LabelID4v5.Text = XMes
                End If
            End If
        End If
        ' The port is opened and closed on every command, so nothing is held open between clicks.
        ' Exit Sub keeps the success path from reaching the error text.
        SerialPort1.Close()
        Exit Sub
L0:
        ' This one message covers every failure in Port, so a bad port, a bad baud value, a
        ' timeout and a malformed reply all look the same. It can also replace a reply that was
        ' already shown if the failure came later.
        txtMsg.Text = "COM-BAUD-ID settings or Timeout Error!"
        SerialPort1.Close()
    End Sub

#Region "ID1"
    ''' <summary>
    ''' Each output button sends its row's ID followed by "O", the output number, and "H" for ON or
    ''' "L" for OFF; with txtID1 set to "0", this one sends "0O1H". The device's reply, not the
    ''' click, decides which buttons change.
    ''' </summary>
    Private Sub cmdID1out1ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out1ON.Click
        UPort = txtID1.Text & "O1H"
        Port()
    End Sub

    Private Sub cmdID1out1OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out1OFF.Click
        UPort = txtID1.Text & "O1L"
        Port()
    End Sub

    Private Sub cmdID1out2ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out2ON.Click
        UPort = txtID1.Text & "O2H"
        Port()
    End Sub

    Private Sub cmdID1out2OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out2OFF.Click
        UPort = txtID1.Text & "O2L"
        Port()
    End Sub

    Private Sub cmdID1out3ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out3ON.Click
        UPort = txtID1.Text & "O3H"
        Port()
    End Sub

    Private Sub cmdID1out3OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out3OFF.Click
        UPort = txtID1.Text & "O3L"
        Port()
    End Sub

    Private Sub cmdID1out4ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out4ON.Click
        UPort = txtID1.Text & "O4H"
        Port()
    End Sub

    Private Sub cmdID1out4OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1out4OFF.Click
        UPort = txtID1.Text & "O4L"
        Port()
    End Sub

#End Region

#Region "ID2"
    ''' <summary>
    ''' ID2 outputs follow the same scheme using txtID2. The OFF handlers for outputs 2 to 4 come
    ''' after the ID4 region.
    ''' </summary>
    Private Sub cmdID2out1ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out1ON.Click
        UPort = txtID2.Text & "O1H"
        Port()
    End Sub

    Private Sub cmdID2out1OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out1OFF.Click
        UPort = txtID2.Text & "O1L"
        Port()
    End Sub

    Private Sub cmdID2out2ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out2ON.Click
        UPort = txtID2.Text & "O2H"
        Port()
    End Sub

    Private Sub cmdID2out3ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out3ON.Click
        UPort = txtID2.Text & "O3H"
        Port()
    End Sub

    Private Sub cmdID2out4ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out4ON.Click
        UPort = txtID2.Text & "O4H"
        Port()
    End Sub
#End Region

#Region "ID3"
    ' Out 
    Private Sub cmdID3out1ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out1ON.Click
        ' ID3 outputs use txtID3. This region also holds the ID3 value requests V01 and V02.
        UPort = txtID3.Text & "O1H"
        Port()
    End Sub

    Private Sub cmdID3out2ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out2ON.Click
        UPort = txtID3.Text & "O2H"
        Port()
    End Sub

    Private Sub cmdID3out3ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out3ON.Click
        UPort = txtID3.Text & "O3H"
        Port()
    End Sub

    Private Sub cmdID3out4ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out4ON.Click
        UPort = txtID3.Text & "O4H"
        Port()
    End Sub

    Private Sub cmdID3out1OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out1OFF.Click
        UPort = txtID3.Text & "O1L"
        Port()
    End Sub

    Private Sub cmdID3out2OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out2OFF.Click
        UPort = txtID3.Text & "O2L"
        Port()
    End Sub

    Private Sub cmdID3out3OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out3OFF.Click
        UPort = txtID3.Text & "O3L"
        Port()
    End Sub

    Private Sub cmdID3out4OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3out4OFF.Click
        UPort = txtID3.Text & "O4L"
        Port()
    End Sub

    ''' <summary>
    ''' A value request is the ID, "V" and a two-digit number, with no "=". With txtID3 set to "2"
    ''' this sends "2V01", and a reply of "2V01=12" sets LabelID3v1 to "12".
    ''' </summary>
    Private Sub cmdID3v1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3v1.Click
        UPort = txtID3.Text & "V01"
        Port()
    End Sub

    Private Sub cmdID3v2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3v2.Click
        UPort = txtID3.Text & "V02"
        Port()
    End Sub
#End Region

#Region "ID4"
    ' Out 
    Private Sub cmdID4out1ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out1ON.Click
        ' ID4 outputs, same scheme using txtID4. For example, "3O1H" is sent when txtID4 holds
        ' "3".
        UPort = txtID4.Text & "O1H"
        Port()
    End Sub

    Private Sub cmdID4out2ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out2ON.Click
        UPort = txtID4.Text & "O2H"
        Port()
    End Sub

    Private Sub cmdID4out3ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out3ON.Click
        UPort = txtID4.Text & "O3H"
        Port()
    End Sub

    Private Sub cmdID4out4ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out4ON.Click
        UPort = txtID4.Text & "O4H"
        Port()
    End Sub

    Private Sub cmdID4out1OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out1OFF.Click
        UPort = txtID4.Text & "O1L"
        Port()
    End Sub

    Private Sub cmdID4out2OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out2OFF.Click
        UPort = txtID4.Text & "O2L"
        Port()
    End Sub

    Private Sub cmdID4out3OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out3OFF.Click
        UPort = txtID4.Text & "O3L"
        Port()
    End Sub

    Private Sub cmdID4out4OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4out4OFF.Click
        UPort = txtID4.Text & "O4L"
        Port()
    End Sub

    ''' <summary>
    ''' ID4 value requests V01 and V02; V03 to V05 are further below.
    ''' </summary>
    Private Sub cmdID4v1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4v1.Click
        UPort = txtID4.Text & "V01"
        Port()
    End Sub

    Private Sub cmdID4v2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4v2.Click
        UPort = txtID4.Text & "V02"
        Port()
    End Sub
#End Region

    ''' <summary>
    ''' These ID2 OFF handlers sit outside the regions but behave like the others, each sending
    ''' txtID2 followed by "O", the output number and "L".
    ''' </summary>
    Private Sub cmdID2out2OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out2OFF.Click
        UPort = txtID2.Text & "O2L"
        Port()
    End Sub

    Private Sub cmdID2out3OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out3OFF.Click
        UPort = txtID2.Text & "O3L"
        Port()
    End Sub

    Private Sub cmdID2out4OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2out4OFF.Click
        UPort = txtID2.Text & "O4L"
        Port()
    End Sub

    ''' <summary>
    ''' Each of the 20 LabelIDnvm labels has exactly one request button like this one, spread
    ''' through the rest of the class.
    ''' </summary>
    Private Sub cmdID1v1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1v1.Click
        UPort = txtID1.Text & "V01"
        Port()
    End Sub

    ''' <summary>
    ''' TimerTry is enabled only when the load-time comparison fails. How long 720 ticks takes
    ''' depends on TimerTry's Interval.
    ''' </summary>
    Private Sub TimerTry_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTry.Tick
        MyTryTime = MyTryTime + 1
        ' End stops the application at once without the normal form closing, so any edits not
        ' saved with cmdButSave are lost.
        If MyTryTime >= 720 Then
            End
        End If
    End Sub

    Private Sub cmdID1v3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1v3.Click
        UPort = txtID1.Text & "V03"
        Port()
    End Sub

    Private Sub cmdID1v4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1v4.Click
        UPort = txtID1.Text & "V04"
        Port()
    End Sub

    Private Sub cmdID1v5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1v5.Click
        UPort = txtID1.Text & "V05"
        Port()
    End Sub

    ''' <summary>
    ''' ID2 value requests V03 to V05. The reply's first five characters must equal txtID2 followed
    ''' by "V0n=" for the label to change.
    ''' </summary>
    Private Sub cmdID2v3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2v3.Click
        UPort = txtID2.Text & "V03"
        Port()
    End Sub

    Private Sub cmdID2v4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2v4.Click
        UPort = txtID2.Text & "V04"
        Port()
    End Sub

    Private Sub cmdID2v5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2v5.Click
        UPort = txtID2.Text & "V05"
        Port()
    End Sub

    ''' <summary>
    ''' ID3 value requests V03 to V05 using txtID3.
    ''' </summary>
    Private Sub cmdID3v3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3v3.Click
        UPort = txtID3.Text & "V03"
        Port()
    End Sub

    Private Sub cmdID3v4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3v4.Click
        UPort = txtID3.Text & "V04"
        Port()
    End Sub

    Private Sub cmdID3v5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID3v5.Click
        UPort = txtID3.Text & "V05"
        Port()
    End Sub

    ''' <summary>
    ''' ID4 value requests V03 to V05 using txtID4.
    ''' </summary>
    Private Sub cmdID4v3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4v3.Click
        UPort = txtID4.Text & "V03"
        Port()
    End Sub

    Private Sub cmdID4v4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4v4.Click
        UPort = txtID4.Text & "V04"
        Port()
    End Sub

    Private Sub cmdID4v5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID4v5.Click
        UPort = txtID4.Text & "V05"
        Port()
    End Sub

    Private Sub cmdID1v2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID1v2.Click
        UPort = txtID1.Text & "V02"
        Port()
    End Sub

    Private Sub cmdID2v1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2v1.Click
        UPort = txtID2.Text & "V01"
        Port()
    End Sub

    ''' <summary>
    ''' Every handler reads its ID box at click time, so an edited ID takes effect immediately, even
    ''' before it is saved to AppMem.
    ''' </summary>
    Private Sub cmdID2v2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdID2v2.Click
        UPort = txtID2.Text & "V02"
        Port()
    End Sub
End Class
