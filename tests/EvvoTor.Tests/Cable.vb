Imports System.Diagnostics
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Threading

' The virtual cable of the board stand-in (socat between two ptys) with the board's end open here.
' The test process runs with stubs/ptyioctl.so preloaded, as the README's test command sets.
Friend NotInheritable Class Cable
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly socat As Process
    Private ReadOnly boardPath As String = Path.Combine(folder, "board")
    Friend ReadOnly ProgramEnd As String = Path.Combine(folder, "program")
    Friend ReadOnly BoardEnd As SerialPort

    Friend Sub New()
        Directory.CreateDirectory(folder)
        socat = Process.Start("socat", String.Format("pty,raw,echo=0,link={0} pty,raw,echo=0,link={1}", ProgramEnd, boardPath))
        Do Until File.Exists(ProgramEnd) AndAlso File.Exists(boardPath)
            Thread.Sleep(50)
        Loop
        BoardEnd = New SerialPort(boardPath) With {.ReadTimeout = 5000}
        BoardEnd.Open()
    End Sub

    ' Reads exactly count bytes from the board's end, as ASCII text.
    Friend Function Receive(count As Integer) As String
        Dim data(count - 1) As Byte
        Dim got As Integer = 0
        Do While got < count
            got += BoardEnd.Read(data, got, count - got)
        Loop
        Return Encoding.ASCII.GetString(data)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        BoardEnd.Close()
        socat.Kill()
        socat.WaitForExit()
        Directory.Delete(folder, True)
    End Sub
End Class
