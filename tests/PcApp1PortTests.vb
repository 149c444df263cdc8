''' <summary>
''' PcApp1's buttons through the serial line, with the relay-module stand-in serving IDs 0-3.
''' </summary>
Public Class PcApp1PortTests
    Inherits FormTest

    ''' <summary>
    ''' The exact text the form shows in txtMsg when a command gets no usable answer, as in the
    ''' unserved-ID and bad-baud test below.
    ''' </summary>
    Private Const PortError = "COM-BAUD-ID settings or Timeout Error!"
    Private ReadOnly f As New PcApp1()

    Public Sub New()
        ' IDs 0 to 3 are served; only 1V03 and 2V03 have values (23.5 and 19.7), so any other
        ' value query is answered with =0.
        StartLine("relay", "0", "1", "2", "3", "1V03=23.5", "2V03=19.7")
        f.Show()
    End Sub

    Public Overrides Sub Dispose()
        f.Dispose()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub OutputButtonsFollowTheModuleEcho()
        Click(f, "cmdID3out2ON")
        Assert.Equal("2O2H", Find(f, "txtMsg").Text.Trim())
        Assert.False(Find(f, "cmdID3out2ON").Enabled)
        Assert.True(Find(f, "cmdID3out2OFF").Enabled)
        Click(f, "cmdID3out2OFF")
        Assert.False(Find(f, "cmdID3out2OFF").Enabled)
        Assert.True(Find(f, "cmdID3out2ON").Enabled)
    End Sub

    <Fact>
    Public Sub ValueButtonShowsTheModulesValueInItsGroupOnly()
        ' Group 2's ID defaults to 1, so the query is 1V03 and the answer is 1V03=23.5.
        Click(f, "cmdID2v3")
        Assert.Equal("23.5", Find(f, "LabelID2v3").Text)
        For Each other In {"LabelID1v3", "LabelID3v3", "LabelID4v3", "LabelID2v2"}
            Assert.Equal("-", Find(f, other).Text)
        Next
    End Sub

    <Fact>
    Public Sub UnservedIdOrBadBaudEndsInTheErrorText()
        ' ID 7 is not served, so no answer comes; the error text appears and the ON button stays
        ' enabled.
        Find(f, "txtID1").Text = "7"
        Click(f, "cmdID1out1ON")
        Assert.Equal(PortError, Find(f, "txtMsg").Text)
        Assert.True(Find(f, "cmdID1out1ON").Enabled)
        Find(f, "txtBaud").Text = "fast"
        Click(f, "cmdID2v3")
        Assert.Equal(PortError, Find(f, "txtMsg").Text)
        Assert.Equal("-", Find(f, "LabelID2v3").Text)
    End Sub
End Class
