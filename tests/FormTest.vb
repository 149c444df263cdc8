<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a fresh temporary working folder, where the programs keep AppMem.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly OldDir As String = Environment.CurrentDirectory
    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private Line As Process

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        Environment.CurrentDirectory = Dir
    End Sub

    Protected Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Protected Shared Sub Click(ByVal f As Form, ByVal name As String)
        CType(Find(f, name), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Links COM1 in the test's folder through socat to the device stand-in run with these
    ''' arguments, as the README's start commands do.
    ''' </summary>
    Protected Sub StartLine(ByVal ParamArray args() As String)
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Devices.exe")
        Line = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=COM1 ""EXEC:mono " & exe & " " & String.Join(" ", args) & """") With {.UseShellExecute = False, .WorkingDirectory = Dir})
        For i = 1 To 50
            If File.Exists(Path.Combine(Dir, "COM1")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        ' SIGTERM, which socat hands on to the stand-in; Process.Kill would leave the stand-in running.
        If Line IsNot Nothing Then Process.Start("kill", CStr(Line.Id)).WaitForExit()
        Environment.CurrentDirectory = OldDir
        Directory.Delete(Dir, True)
    End Sub
End Class
