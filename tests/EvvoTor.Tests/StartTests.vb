' The start (frmstartup), the About dialog and the end of the program, through the real forms.
Public Class StartTests

    ''' <summary>
    ''' Connecting to the cable's program end must leave SerialPort1 open, frmMain visible and
    ''' frmstartup hidden.
    ''' </summary>
    <Fact>
    Public Sub ConnectOpensThePortAndShowsFrmMain()
        Using cable As New Cable()
            Ui.Run(Sub()
                       Dim start = Connect(cable)
                       Assert.True(start.SerialPort1.IsOpen)
                       Assert.True(Forms.frmMain.Visible)
                       Assert.False(start.Visible)
                       ' Closing frmMain also closes the port and frmstartup, as the last test
                       ' checks.
                       Forms.frmMain.Close()
                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Covers both failure paths of btnconnect: an empty port name, then a name that cannot be
    ''' opened. Each path gives one message, and nothing opens.
    ''' </summary>
    <Fact>
    Public Sub ConnectWithoutAPortThatOpensSaysSoAndStays()
        Ui.Run(Sub()
                   Dim start = Forms.frmstartup
                   start.Show()
                   Using dialogs As New Dialogs()
                       start.cmbport.Text = ""
                       start.btnconnect.PerformClick()
                       ' No such device exists, so Open throws and the catch branch names the port
                       ' in its message.
                       start.cmbport.Text = "/dev/ttyUSB-none"
                       start.btnconnect.PerformClick()
                       Assert.Equal(2, dialogs.Texts.Count)
                       Assert.Contains("/dev/ttyUSB-none", dialogs.Texts(1))
                   End Using
                   Assert.False(start.SerialPort1.IsOpen)
                   Assert.True(start.Visible)
                   Assert.False(Forms.frmMain.Visible)
                   ' frmMain never opened, so frmstartup has to be closed here by hand.
                   start.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' btnabout shows About modally. Dialogs records its caption and closes it, while the labels
    ''' keep the values About_Load set.
    ''' </summary>
    <Fact>
    Public Sub AboutShowsTheTitleAndVersion()
        Using cable As New Cable()
            Ui.Run(Sub()
                       Connect(cable)
                       Using dialogs As New Dialogs()
                           Forms.frmMain.btnabout.PerformClick()
                           Assert.Equal({"Giới thiệu"}, dialogs.Texts)
                       End Using
                       Dim info = Global.EvvoTor.My.MyProject.Application.Info
                       Assert.Equal(info.Title, Forms.About.lbltitle.Text)
                       Assert.Equal("Version " & info.Version.ToString(), Forms.About.lblversion.Text)
                       Forms.frmMain.Close()
                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Closing frmMain must close the shared port and dispose the hidden frmstartup, so nothing
    ''' stays behind once the main form goes.
    ''' </summary>
    <Fact>
    Public Sub ClosingFrmMainClosesThePortAndFrmstartup()
        Using cable As New Cable()
            Ui.Run(Sub()
                       Dim start = Connect(cable)
                       Forms.frmMain.Close()
                       Assert.False(start.SerialPort1.IsOpen)
                       Assert.True(start.IsDisposed)
                   End Sub)
        End Using
    End Sub
End Class
