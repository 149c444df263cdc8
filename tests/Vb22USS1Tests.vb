''' <summary>
''' The sensor monitor, with the sensor stand-in behind the serial line where a test needs it.
''' </summary>
Public Class Vb22USS1Tests
    Inherits FormTest

    ''' <summary>
    ''' Field initializers run after FormTest's constructor has moved into the temporary folder, so
    ''' the form sees that folder's AppMem, if there is one.
    ''' </summary>
    Private ReadOnly f As New vb22USS1()

    ''' <summary>
    ''' The form is disposed first; the base then stops the line and deletes the folder.
    ''' </summary>
    Public Overrides Sub Dispose()
        f.Dispose()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks Start and, while the monitoring loop runs, notes after each reading the shown value
    ''' with the Lo and Hi colours, then clicks Stop once the given readings have all been seen
    ''' (or after 20 readings).
    ''' </summary>
    Private Function Monitor(ByVal ParamArray shown() As String) As Dictionary(Of String, Color())
        Dim seen As New Dictionary(Of String, Color())
        Dim readings = 0
        ' A Windows Forms timer ticks on the UI thread, so the test relies on ticks arriving while
        ' the Start click is still running; Monitor returns only after that click returns.
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim msg = Find(f, "txtMsg").Text
                ' Entries are keyed by the shown text, so when a reading repeats it overwrites the
                ' colours stored for it.
                seen(msg) = {Find(f, "txtLo").BackColor, Find(f, "txtHi").BackColor}
                readings += 1
                ' The readings counter counts ticks; with three expected values, stopping needs at
                ' least four ticks with all three seen, and it stops regardless after the 21st
                ' tick.
                If readings > 20 OrElse (readings > shown.Length AndAlso shown.All(Function(s) seen.ContainsKey(s))) Then
                    watch.Stop()
                    Click(f, "cmdStop")
                End If
            End Sub
        watch.Start()
        Click(f, "cmdStart")
        Return seen
    End Function

    <Fact>
    Public Sub StartWithoutAppMemIsTrialWithDefaults()
        f.Show()
        Assert.Equal("QuanoNo.com: Try-vb22USS1", f.Text)
        Assert.Equal("Try", Find(f, "txtSPass").Text)
        Assert.Equal("1", Find(f, "txtCom").Text)
        Assert.Equal("9600", Find(f, "txtBaud").Text)
        ' The zero field defaults to 0, and the Lo and Hi limits to 10 and 200.
        Assert.Equal("0", Find(f, "txtMyNula").Text)
        Assert.Equal("10", Find(f, "txtLo").Text)
        Assert.Equal("200", Find(f, "txtHi").Text)
        Assert.False(CType(Find(f, "CheckBox1"), CheckBox).Checked)
    End Sub

    <Fact>
    Public Sub SaveAllThenRestartLoadsSettings()
        f.Show()
        Find(f, "txtCom").Text = "4"
        Find(f, "txtBaud").Text = "19200"
        Find(f, "txtMyNula").Text = "50"
        CType(Find(f, "CheckBox1"), CheckBox).Checked = True
        Find(f, "txtLo").Text = "20"
        Find(f, "txtHi").Text = "300"
        Click(f, "cmdButSave")
        Using g As New vb22USS1()
            g.Show()
            Assert.Equal("4", Find(g, "txtCom").Text)
            Assert.Equal("19200", Find(g, "txtBaud").Text)
            Assert.Equal("50", Find(g, "txtMyNula").Text)
            Assert.True(CType(Find(g, "CheckBox1"), CheckBox).Checked)
            Assert.Equal("20", Find(g, "txtLo").Text)
            Assert.Equal("300", Find(g, "txtHi").Text)
            Assert.Equal("Try", Find(g, "txtSPass").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MalformedAppMemIsClosedSoSaveAllWrites()
        ' AppMem has a non-numeric third field; Save All can write COM 4 only if the form has
        ' released the file.
        File.WriteAllText("AppMem", """1"",""9600"",""x""" & vbCrLf)
        f.Show()
        Find(f, "txtCom").Text = "4"
        Click(f, "cmdButSave")
        Assert.StartsWith("""4""", File.ReadAllText("AppMem"))
    End Sub

    <Fact>
    Public Sub SaveAllWithLettersInZeroSavesZero()
        f.Show()
        ' Letters in the zero field are saved as 0.
        Find(f, "txtMyNula").Text = "abc"
        Click(f, "cmdButSave")
        Using g As New vb22USS1()
            g.Show()
            Assert.Equal("0", Find(g, "txtMyNula").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MonitoringMarksLimitsSoundsTheAlarmAndStops()
        ' The form runs in the temporary folder, so the sound file is copied there; afterwards a
        ' non-empty alarm.raw shows the alarm sounded.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "a1.wav"), "a1.wav")
        ' Against the default limits of 10 and 200, reading 5 marks Lo pink, 100 leaves both
        ' white, and 250 marks Hi pink.
        StartLine("sensor", "5", "100", "250")
        f.Show()
        CType(Find(f, "CheckBox1"), CheckBox).Checked = True
        Dim seen = Monitor("5", "100", "250")
        Assert.Equal(Color.LightPink, seen("5")(0))
        Assert.Equal({Color.White, Color.White}, seen("100"))
        Assert.Equal({Color.White, Color.LightPink}, seen("250"))
        ' Once Stop is clicked, the message returns to -.
        Assert.Equal("-", Find(f, "txtMsg").Text)
        Assert.True(New FileInfo("alarm.raw").Length > 0)
    End Sub

    <Fact>
    Public Sub ZeroOffsetIsTakenFromTheReading()
        StartLine("sensor", "70")
        f.Show()
        ' Saved before Start, a zero of 100 with reading 70 shows 100 - 70 = 30, and nothing else
        ' is ever shown.
        Find(f, "txtMyNula").Text = "100"
        Click(f, "cmdButSave")
        Assert.Equal({"30"}, Monitor("30").Keys.ToArray())
    End Sub

    <Fact>
    Public Sub NonNumericBaudEndsInTheErrorText()
        StartLine("sensor", "70")
        f.Show()
        Find(f, "txtBaud").Text = "fast"
        ' With a non-numeric baud, Start ends in the error text without Monitor, so no ticks are
        ' needed.
        Click(f, "cmdStart")
        Assert.Equal("COM-BAUD-ID settings or Timeout Error!", Find(f, "txtMsg").Text)
    End Sub
End Class
