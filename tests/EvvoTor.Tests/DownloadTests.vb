' The Download job over the virtual cable: the five frames exactly as the board's end gets them.
Public Class DownloadTests
    Private Shared ReadOnly Nul As Char = ControlChars.NullChar

    Private Shared Function Zone(number As Integer) As String
        Return "CANH BAO: NGO VAO 0" & number & New String(Nul, 10)
    End Function

    ' The four frames after the header, for the zone texts and password that frmMain_Load sets.
    Private Shared Function Rest(delay As Integer) As String
        Return "!" & Zone(1) & Zone(2) & vbLf & "@" & Zone(3) & Zone(4) & vbLf &
               "#" & Zone(5) & Zone(6) & vbLf & "$1234" & Chr(delay) & vbLf
    End Function

    <Fact>
    Public Sub DownloadSendsTheFiveFramesAndCarriesNoFlagsOver()
        Using cable As New Cable()
            Ui.Run(Sub()
                       Connect(cable)
                       Dim main = Forms.frmMain
                       main.tbsdt1.Text = "0901234567"
                       main.tbsdt2.Text = "09876543210"
                       main.cmbwz03.SelectedIndex = 1
                       main.cb08.Checked = True
                       main.cb01.Checked = True
                       main.cmbtime.SelectedIndex = 4
                       main.tbdelay.Value = 7
                       main.btndownload.PerformClick()
                       ' calls 0; common Sound Off 0x01, Power up SMS 0x02, RL-01 0x08; zone 3 NC clears 0x04;
                       ' sms Wakeup 0x20; alarm time 5.
                       Dim phones = "0901234567" & Nul & "09876543210" & New String(Nul, 33)
                       Assert.Equal("~" & Chr(0) & Chr(&HB) & Chr(&H3B) & Chr(&H20) & Chr(5) & phones & vbLf & Rest(7), cable.Receive(255))
                       Assert.Equal(100, main.prb.Value)

                       ' A Download whose writing fails leaves no flags behind for the next one.
                       Dim port = Forms.frmstartup.SerialPort1
                       port.Close()
                       Assert.Throws(Of InvalidOperationException)(Sub() main.btndownload.PerformClick())
                       port.Open()
                       main.cb08.Checked = False
                       main.cb01.Checked = False
                       main.cb10.Checked = False
                       main.cb06.Checked = False
                       For Each zoneType In {main.cmbwz01, main.cmbwz02, main.cmbwz03, main.cmbwz04, main.cmbwz05, main.cmbwz06}
                           zoneType.SelectedIndex = 1
                       Next
                       main.btndownload.PerformClick()
                       Assert.Equal("~" & Chr(0) & Chr(0) & Chr(0) & Chr(0) & Chr(5) & phones & vbLf & Rest(7), cable.Receive(255))
                       main.Close()
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Rl04AlarmHidesAndClearsRl04OnAndSendsBit04()
        Using cable As New Cable()
            Ui.Run(Sub()
                       Connect(cable)
                       Dim main = Forms.frmMain
                       main.cb04.Checked = True
                       main.cb09.Checked = True
                       Assert.False(main.cb04.Visible)
                       Assert.False(main.cb04.Checked)
                       main.btndownload.PerformClick()
                       Dim common = AscW(cable.Receive(255)(2))
                       Assert.Equal(&H4, common And &H44)
                       main.Close()
                   End Sub)
        End Using
    End Sub
End Class
