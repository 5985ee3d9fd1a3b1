' The board's answer: frmMain's reader shows each line in Label1, and "done" brings the message.
Public Class AnswerTests

    ''' <summary>
    ''' A line other than "done" must reach Label1 without any dialog; the "done" line both updates
    ''' Label1 and brings exactly one message box.
    ''' </summary>
    <Fact>
    Public Sub AnswerShowsInLabel1AndOnlyDoneBringsTheMessage()
        Using cable As New Cable()
            Ui.Run(Sub()
                       Connect(cable)
                       Dim main = Forms.frmMain
                       Using dialogs As New Dialogs()
                           cable.BoardEnd.Write("busy" & vbLf)
                           ' WaitFor pumps messages so frmMain's reader can deliver the line to
                           ' the UI thread before the asserts run.
                           WaitFor(Function() main.Label1.Text = "busy")
                           Assert.Equal("busy", main.Label1.Text)
                           Assert.Empty(dialogs.Texts)

                           cable.BoardEnd.Write("done" & vbLf)
                           ' The test waits on the dialog list, not the label, because the message
                           ' box is the later effect of "done".
                           WaitFor(Function() dialogs.Texts.Count > 0)
                           Assert.Equal("done", main.Label1.Text)
                           Assert.Equal({"Cài đặt thành công!"}, dialogs.Texts)
                       End Using
                       main.Close()
                   End Sub)
        End Using
    End Sub
End Class
