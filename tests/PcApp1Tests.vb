''' <summary>
''' Checks that PcApp1 starts in trial mode with default settings when there is no AppMem, and that
''' Save All writes AppMem into the test's temporary folder so that a newly built form loads it
''' back. Each test shows a form through Start and disposes it before building the next, so the
''' second form sees only what the first one saved. The last test starts from a two-field AppMem and
''' checks that Save All can still overwrite it.
''' </summary>
Public Class PcApp1Tests
    Inherits FormTest

    Private Shared Function Start() As PcApp1
        Dim f As New PcApp1()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartWithoutAppMemIsTrialWithDefaults()
        Using f = Start()
            Assert.Equal("Vendor.example - Try: PcApp1", f.Text)
            Assert.Equal("Try", Find(f, "txtSPass").Text)
            Assert.Equal("1", Find(f, "txtCom").Text)
            Assert.Equal("9600", Find(f, "txtBaud").Text)
            ' Group i defaults to ID i - 1, so txtID1 shows 0 and txtID4 shows 3.
            For i = 1 To 4
                Assert.Equal(CStr(i - 1), Find(f, "txtID" & i).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SaveAllThenRestartLoadsSettings()
        Using f = Start()
            Find(f, "txtCom").Text = "3"
            Find(f, "txtBaud").Text = "19200"
            Find(f, "txtID").Text = "7"
            For i = 1 To 4
                ' Groups get IDs 5 to 8, none of them a default, so the reload check shows the
                ' values really came from AppMem.
                Find(f, "txtID" & i).Text = CStr(i + 4)
            Next
            Find(f, "txtID4labelV5").Text = "Temp"
            Click(f, "cmdButSave")
        End Using
        Using f = Start()
            Assert.Equal("3", Find(f, "txtCom").Text)
            Assert.Equal("19200", Find(f, "txtBaud").Text)
            Assert.Equal("7", Find(f, "txtID").Text)
            For i = 1 To 4
                Assert.Equal(CStr(i + 4), Find(f, "txtID" & i).Text)
            Next
            Assert.Equal("Temp", Find(f, "txtID4labelV5").Text)
            ' Loading saved settings leaves the pass field at Try, so the form stays in trial
            ' mode.
            Assert.Equal("Try", Find(f, "txtSPass").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShortAppMemIsClosedSoSaveAllWrites()
        ' This AppMem has only the COM and baud fields; the test passes only if the form reads it,
        ' releases it, and Save All then overwrites it with COM 3.
        File.WriteAllText("AppMem", """2"",""9600""" & vbCrLf)
        Using f = Start()
            Find(f, "txtCom").Text = "3"
            Click(f, "cmdButSave")
        End Using
        Using f = Start()
            Assert.Equal("3", Find(f, "txtCom").Text)
        End Using
    End Sub
End Class
