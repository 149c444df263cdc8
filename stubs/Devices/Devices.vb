''' <summary>
''' Stand-in for the devices on the serial line (no hardware here). socat links a pseudo-terminal,
''' the program's COM port, to this program's standard input and output.
''' "relay ID... [ID]V0n=value...": relay/IO modules with the IDs given; a value not given is 0.
''' "sensor reading...": a distance sensor that sends the readings given, round and round.
''' </summary>
Module Devices
    Sub Main(ByVal args() As String)
        If args(0) = "sensor" Then Sensor(args) Else Relay(args)
    End Sub

    ''' <summary>
    ''' Reads commands ended by CR. For a served ID, "O&lt;n&gt;H" / "O&lt;n&gt;L" (output n on / off)
    ''' is echoed; "V0&lt;n&gt;" is answered with "=" and value n. Other IDs get no answer.
    ''' </summary>
    Sub Relay(ByVal args() As String)
        Dim ids As New List(Of String)
        Dim values As New Dictionary(Of String, String)
        For i = 1 To args.Length - 1
            Dim eq = args(i).IndexOf("="c)
            If eq < 0 Then ids.Add(args(i)) Else values(args(i).Substring(0, eq)) = args(i).Substring(eq + 1)
        Next
        Dim command As New Text.StringBuilder()
        Dim c = Console.In.Read()
        Do While c >= 0
            If c <> 13 Then
                command.Append(ChrW(c))
            ElseIf command.Length > 0 Then
                Dim m = Regex.Match(command.ToString(), "^(.+?)(O(\d)[HL]|V0\d)$")
                If m.Success AndAlso ids.Contains(m.Groups(1).Value) Then
                    If m.Groups(3).Success Then
                        Send(m.Value)
                    ElseIf values.ContainsKey(m.Value) Then
                        Send(m.Value & "=" & values(m.Value))
                    Else
                        Send(m.Value & "=0")
                    End If
                End If
                command.Clear()
            End If
            c = Console.In.Read()
        Loop
    End Sub

    ''' <summary>
    ''' Sends one reading a line about every 500 ms, such as "D:000150 mm" for 150.
    ''' </summary>
    Sub Sensor(ByVal args() As String)
        Dim i = 1
        Do
            Send("D:" & CInt(args(i)).ToString("000000") & " mm")
            Threading.Thread.Sleep(500)
            i = If(i = args.Length - 1, 1, i + 1)
        Loop
    End Sub

    Sub Send(ByVal line As String)
        Console.Out.Write(line & vbCrLf)
        Console.Out.Flush()
    End Sub
End Module
