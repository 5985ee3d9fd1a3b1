' Collects alarm-device settings from the form's controls, uploads them over the serial port held
' by frmstartup, and shows the device's replies. btndownload_Click packs checkboxes and combo
' boxes into flag bytes, pads the text fields and writes five newline-terminated records, each
' opened by its own marker character, two seconds apart. A background worker started at load reads
' lines from the same port and passes them through SetText into Label1, whose change to "done"
' pops a confirmation. Closing the form closes the port, which ends that reading loop.
Imports System.Threading
Imports System.Drawing.Color

Public Class frmMain
    Private myport As Array
    Private id_code As Boolean
    Private phone1, phone2, phone3, phone4, phone5, pass, wz01, wz02, wz03, wz04, wz05, wz06 As String
    Private sms, alarmtime, delaytime, zonetype, common, tempbyte, calls As Byte
    ''' <summary>
    ''' SetText uses this signature to re-invoke itself on the UI thread.
    ''' </summary>
    Delegate Sub SetTextCallback(ByVal [text] As String)
    Private settemp, delay As Int32

    Private Sub tbswt_ValueChanged(sender As Object, e As EventArgs) Handles tbswt.ValueChanged

    End Sub

    ''' <summary>
    ''' Closing the port makes the pending ReadLine in BackgroundWorker1_DoWork fail, and its
    ''' exception filter then ends the worker quietly.
    ''' </summary>
    Private Sub frmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmstartup.SerialPort1.Close()
        frmstartup.Close()
    End Sub

    ''' <summary>
    ''' The sleeps run on the UI thread, so reply text handed over by the worker through Invoke is
    ''' shown only after this handler returns, about eight seconds later.
    ''' </summary>
    Private Sub btndownload_Click(sender As Object, e As EventArgs) Handles btndownload.Click
        prb.Value = 0
        ' TextChanged fires only on a real change, so resetting the label lets a second "done"
        ' reply raise the confirmation again.
        Label1.Text = "..."
        ' PadRight only lengthens: shorter entries are filled with null characters to 11
        ' (numbers), 4 (password) or 30 (zone messages), while longer ones go out at their own
        ' length.
        phone1 = tbsdt1.Text.PadRight(11, ControlChars.NullChar)
        phone2 = tbsdt2.Text.PadRight(11, ControlChars.NullChar)
        phone3 = tbsdt3.Text.PadRight(11, ControlChars.NullChar)
        phone4 = tbsdt4.Text.PadRight(11, ControlChars.NullChar)
        phone5 = tbsdt5.Text.PadRight(11, ControlChars.NullChar)
        pass = tbpass.Text.PadRight(4, ControlChars.NullChar)
        wz01 = tbwz01.Text.PadRight(30, ControlChars.NullChar)
        wz02 = tbwz02.Text.PadRight(30, ControlChars.NullChar)
        wz03 = tbwz03.Text.PadRight(30, ControlChars.NullChar)
        wz04 = tbwz04.Text.PadRight(30, ControlChars.NullChar)
        wz05 = tbwz05.Text.PadRight(30, ControlChars.NullChar)
        wz06 = tbwz06.Text.PadRight(30, ControlChars.NullChar)

        ' Flags are ORed into fields. They are cleared here, before the writes, so that bits from an
        ' earlier upload do not carry over, even when one of its writes failed.
        common = 0
        zonetype = 0
        sms = 0
        If cb08.Checked = True Then common = common Or &H1
        If cb09.Checked = True Then common = common Or &H4
        If cb10.Checked = True Then common = common Or &H2
        If cb01.Checked = True Then common = common Or &H8
        If cb02.Checked = True Then common = common Or &H10
        If cb03.Checked = True Then common = common Or &H20
        If cb04.Checked = True Then common = common Or &H40

        ' Index 0 sets the zone's bit, one bit per zone from &H1 to &H20; with zones 1 and 3 at
        ' index 0 and the rest not, zonetype is &H1 Or &H4 = 5, and with the load defaults it is
        ' &H3F.
        If cmbwz01.SelectedIndex = 0 Then
            zonetype = zonetype Or &H1
        Else
            zonetype = zonetype Or &H0
        End If
        If cmbwz02.SelectedIndex = 0 Then
            zonetype = zonetype Or &H2
        Else
            zonetype = zonetype Or &H0
        End If
        If cmbwz03.SelectedIndex = 0 Then
            zonetype = zonetype Or &H4
        Else
            zonetype = zonetype Or &H0
        End If
        If cmbwz04.SelectedIndex = 0 Then
            zonetype = zonetype Or &H8
        Else
            zonetype = zonetype Or &H0
        End If
        If cmbwz05.SelectedIndex = 0 Then
            zonetype = zonetype Or &H10
        Else
            zonetype = zonetype Or &H0
        End If
        If cmbwz06.SelectedIndex = 0 Then
            zonetype = zonetype Or &H20
        Else
            zonetype = zonetype Or &H0
        End If

        If cb06.Checked = True Then sms = sms Or &H20
        If cbcallall.Checked = True Then sms = sms Or &H40
        If cb09.Checked = True Then common = common Or &H4

        delay = Convert.ToInt32(Me.tbdelay.Value)
        ' Narrowing the Int32 to Byte throws OverflowException above 255; the default 5 is sent as
        ' Chr(5).
        delaytime = delay

        ' The code is the selected index plus one, so the default index 2 gives 3; with no
        ' selection alarmtime keeps its previous value.
        Select Case cmbtime.SelectedIndex
            Case 0
                alarmtime = &H1
            Case 1
                alarmtime = &H2
            Case 2
                alarmtime = &H3
            Case 3
                alarmtime = &H4
            Case 4
                alarmtime = &H5
            Case 5
                alarmtime = &H6
            Case 6
                alarmtime = &H7
            Case 7
                alarmtime = &H8
            Case 8
                alarmtime = &H9
        End Select

        prb.Increment(20)
        ' Header record: marker, five flag bytes sent as characters, then the five padded numbers;
        ' WriteLine appends the port's NewLine.
        frmstartup.SerialPort1.WriteLine("~" & Chr(calls) & Chr(common) & Chr(zonetype) & Chr(sms) & Chr(alarmtime) & phone1 & phone2 & phone3 & phone4 & phone5)
        Thread.Sleep(2000)
        prb.Increment(20)
        frmstartup.SerialPort1.WriteLine("!" & wz01 & wz02)
        Thread.Sleep(2000)
        prb.Increment(20)
        frmstartup.SerialPort1.WriteLine("@" & wz03 & wz04)
        Thread.Sleep(2000)
        prb.Increment(20)
        frmstartup.SerialPort1.WriteLine("#" & wz05 & wz06)
        Thread.Sleep(2000)
        prb.Increment(20)
        ' The last record carries the password and the delay byte.
        frmstartup.SerialPort1.WriteLine("$" & pass & Chr(delaytime))
    End Sub

    Private Sub Label1_TextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged
        If Label1.Text = "done" Then
            MessageBox.Show("Cài đặt thành công!", "Thông báo")
        End If
    End Sub

    Private Sub btnabout_Click(sender As Object, e As EventArgs) Handles btnabout.Click
        About.ShowDialog()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbtime.SelectedIndex = 2
        cmbwz01.SelectedIndex = 0
        cmbwz02.SelectedIndex = 0
        cmbwz03.SelectedIndex = 0
        cmbwz04.SelectedIndex = 0
        cmbwz05.SelectedIndex = 0
        cmbwz06.SelectedIndex = 0
        cb11.Checked = False
        cb10.Checked = True
        cb06.Checked = True
        tbpass.Text = "1234"
        tbdelay.Value = 5
        tbwz01.Text = "CANH BAO: NGO VAO 01"
        tbwz02.Text = "CANH BAO: NGO VAO 02"
        tbwz03.Text = "CANH BAO: NGO VAO 03"
        tbwz04.Text = "CANH BAO: NGO VAO 04"
        tbwz05.Text = "CANH BAO: NGO VAO 05"
        tbwz06.Text = "CANH BAO: NGO VAO 06"
        ' The port goes in as the argument: default form instances are per thread.
        BackgroundWorker1.RunWorkerAsync(frmstartup.SerialPort1)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The port arrives as the worker argument; the loop hands each received line to SetText
        ' until ReadLine throws.
        Dim port As System.IO.Ports.SerialPort = e.Argument
        ' Only failures on a closed port are swallowed; any other exception leaves DoWork and
        ' reaches the worker's completion event as its error.
        Try
            Do
                SetText(port.ReadLine())
            Loop
        Catch ex As Exception When Not port.IsOpen
            ' The port was closed as the program ends.
        End Try
    End Sub

    ''' <summary>
    ''' Called on the worker thread, it re-invokes itself on Label1's thread through the delegate,
    ''' and that second call sets the text; Invoke blocks the worker until it finishes.
    ''' </summary>
    Private Sub SetText(ByVal [text] As String)
        If Label1.InvokeRequired Then
            Label1.Invoke(New SetTextCallback(AddressOf SetText), New Object() {[text]})
        Else
            Label1.Text = [text]
        End If
    End Sub

    ''' <summary>
    ''' Clearing and hiding cb04 while cb09 is checked means an upload sets bit &amp;H4 of common
    ''' but not &amp;H40.
    ''' </summary>
    Private Sub cb09_CheckedChanged(sender As Object, e As EventArgs) Handles cb09.CheckedChanged
        If cb09.Checked Then
            Me.cb04.Visible = False
            Me.cb04.Checked = False
        Else
            Me.cb04.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Backspace (code 8) and digits 48 to 57 pass; any other key is marked handled and not
    ''' entered.
    ''' </summary>
    Private Sub tbswt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If Not Asc(e.KeyChar) = 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        End If
    End Sub
End Class
