Imports System.IO.Ports

Public Class frmstartup
    ''' <summary>
    ''' Holds the port names found at load; it is only used to fill the port list.
    ''' </summary>
    Private myport As Array

    Private Sub frmstartup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Port names are read once, when the form loads, but cmbport's text can still be set
        ' freely, as the tests do with a pty path.
        myport = SerialPort.GetPortNames()
        cmbport.Items.AddRange(myport)
    End Sub

    Private Sub btnconnect_Click(sender As Object, e As EventArgs) Handles btnconnect.Click
        ' An empty choice shows a message and returns before the port is touched.
        If cmbport.Text = "" Then
            MessageBox.Show("Chưa chọn cổng COM!", "Thông báo")
            Return
        End If
        Try
            SerialPort1.PortName = cmbport.Text
            SerialPort1.Open()
        Catch ex As Exception
            MessageBox.Show("Không mở được cổng " & cmbport.Text & ": " & ex.Message, "Thông báo")
            Return
        End Try
        ' frmMain opens only after a successful open. This form is hidden rather than closed
        ' because SerialPort1 belongs to it and frmMain writes through it.
        frmMain.Show()
        Me.Hide()
    End Sub
End Class
