''' <summary>
''' Stand-in for the data logger, a device that is not rebuilt here. It plays the kind named on its
''' command line (zaehler, umwelt, temperatur, impuls) over standard input and output, which socat
''' joins to a pseudo-terminal. Every few seconds it sends its kind's lines, ended in CR LF, and
''' stores each block's readings as a record; it answers !config (its key=value lines), !read,
''' !clear and !time.
''' </summary>
Module LoggerDevice
    Private kind As String
    Private ReadOnly settings As New Dictionary(Of String, String) From {{"bez", ""}, {"interval", "15"}, {"OC1", "1.8.1("}, {"OC2", "1.8.1("}, {"BC", "1"}}
    Private ReadOnly records As New List(Of String)
    Private ReadOnly random As New Random()
    Private ReadOnly gate As New Object()
    Private ReadOnly clock As Stopwatch = Stopwatch.StartNew()
    ' Like a logger without a set clock, it counts from 1970 until !time sets it.
    Private clockBase As Double
    Private pulses As Integer

    Sub Main(ByVal args() As String)
        kind = If(args.Length > 0, args(0), "umwelt")
        Dim listener As New Thread(AddressOf Listen)
        listener.IsBackground = True
        listener.Start()
        Do
            SyncLock gate
                SendBlock()
            End SyncLock
            Thread.Sleep(3000)
        Loop
    End Sub

    Private Function Seconds() As Long
        Return CLng(Math.Floor(clockBase + clock.Elapsed.TotalSeconds))
    End Function

    Private Sub Send(ByVal line As String)
        Console.Out.Write(line & vbCrLf)
        Console.Out.Flush()
    End Sub

    Private Function Reading(ByVal low As Double, ByVal high As Double) As String
        Return Math.Round(low + random.NextDouble() * (high - low), 1).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub SendBlock()
        Dim values As String()
        Dim name = settings("bez")
        If kind = "zaehler" Then Send("@Send")
        Send("@T:" & Seconds())
        If name <> "" Then Send("@Bez " & name)
        Select Case kind
            Case "zaehler"
                values = {Reading(1000, 2000), Reading(0, 500)}
                Send("@Int" & settings("interval"))
                Send("/STANDIN5")
                Send("@Baud 9600")
                Send("@O1 " & settings("OC1"))
                Send("@O2 " & settings("OC2"))
                Send("@SW1")
                Send("D1:" & values(0))
                Send("D2:" & values(1))
                Send("->" & settings("OC1") & values(0) & "*kWh)")
            Case "temperatur"
                values = {Reading(-10, 30), Reading(-10, 30), Reading(-10, 30), Reading(-10, 30), Reading(-10, 30)}
                Send("Intervall:" & settings("interval"))
                For i As Integer = 0 To 4
                    Send("Sensor " & (i + 1) & ":" & values(i))
                Next
            Case "impuls"
                pulses += random.Next(0, 10)
                values = {pulses.ToString()}
                Send("Intervall:" & settings("interval"))
                Send("Impuls:" & pulses)
            Case Else
                values = {If(random.Next(2) = 0, "0", "1"), Reading(15, 25), CStr(random.Next(30, 70)), CStr(random.Next(0, 1000)), CStr(random.Next(20, 90))}
                Send("Intervall:" & settings("interval"))
                Send("Licht:" & values(3))
                Send("Schall:" & values(4))
                Send("Feuchtigkeit:" & values(2))
                Send("Temperatur:" & values(1))
                Send("Bewegung:" & If(values(0) = "1", "on", "off"))
        End Select
        records.Add("@>" & Seconds() & ";" & String.Join(";", values))
    End Sub

    ''' <summary>Answers the program's commands, one line at a time.</summary>
    Private Sub Listen()
        Do
            Dim line = Console.In.ReadLine()
            If line Is Nothing Then Environment.Exit(0)
            line = line.Trim()
            SyncLock gate
                If line = "!read" Then
                    For Each record In records
                        Send(record)
                    Next
                    Send("@><end")
                ElseIf line = "!clear" Then
                    records.Clear()
                ElseIf line.StartsWith("!time ") Then
                    clockBase = Double.Parse(line.Substring(6).Replace(",", "."), Globalization.CultureInfo.InvariantCulture) - clock.Elapsed.TotalSeconds
                ElseIf line.Contains("=") Then
                    settings(line.Substring(0, line.IndexOf("="))) = line.Substring(line.IndexOf("=") + 1)
                End If
            End SyncLock
        Loop
    End Sub
End Module
