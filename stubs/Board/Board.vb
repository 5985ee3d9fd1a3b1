' Stand-in for the GSM alarm board, not the board itself: it opens its end of the virtual cable
' (the port name is the first argument), reads the five setting frames by their fixed widths,
' prints each decoded setting and, after the "$" frame, answers "done".
Imports System.IO.Ports
Imports System.Text

Module Board
    Private port As SerialPort

    Sub Main(args As String())
        port = New SerialPort(args(0))
        port.Open()
        Console.WriteLine("Board stand-in listening on " & args(0))
        Do
            Dim kind As Char = ChrW(port.ReadByte())
            Select Case kind
                Case "~"c
                    Dim flags As Byte() = ReadBytes(5)
                    Dim names As String() = {"calls", "common", "zonetype", "sms", "alarmtime"}
                    For i As Integer = 0 To 4
                        Console.WriteLine(names(i) & ": " & flags(i).ToString("X2"))
                    Next
                    For i As Integer = 1 To 5
                        Console.WriteLine("phone" & i & ": " & ReadText(11))
                    Next
                Case "!"c, "@"c, "#"c
                    Dim first As Integer = 2 * "!@#".IndexOf(kind) + 1
                    Console.WriteLine("zone" & first & ": " & ReadText(30))
                    Console.WriteLine("zone" & (first + 1) & ": " & ReadText(30))
                Case "$"c
                    Console.WriteLine("password: " & ReadText(4))
                    Console.WriteLine("delay: " & ReadBytes(1)(0) & " s")
                Case Else
                    Continue Do
            End Select
            ReadBytes(port.NewLine.Length)
            If kind = "$"c Then
                port.Write("done" & vbLf)
                Console.WriteLine("answered: done")
            End If
        Loop
    End Sub

    Private Function ReadBytes(count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim got As Integer = 0
        Do While got < count
            got += port.Read(data, got, count - got)
        Loop
        Return data
    End Function

    Private Function ReadText(width As Integer) As String
        Return Encoding.ASCII.GetString(ReadBytes(width)).TrimEnd(ControlChars.NullChar)
    End Function
End Module
