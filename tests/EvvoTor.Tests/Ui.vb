Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs a test's forms on a thread of their own, as the program's UI thread: the default form
' instances (frmstartup, frmMain, About) belong to the thread that first uses them.
Friend Module Ui
    Friend ReadOnly Property Forms As Global.EvvoTor.My.MyProject.MyForms
        Get
            Return Global.EvvoTor.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Connects frmstartup to the program's end of the cable, as a user would.
    Friend Function Connect(cable As Cable) As Global.EvvoTor.frmstartup
        Dim start = Forms.frmstartup
        start.Show()
        start.cmbport.Text = cable.ProgramEnd
        start.btnconnect.PerformClick()
        Return start
    End Function

    ' Pumps the UI thread's messages until the condition holds or five seconds pass.
    Friend Sub WaitFor(condition As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub
End Module

' Answers each modal dialog that opens on the UI thread: notes its text (a message box's message,
' else the form's caption) and presses its accept button, or closes it.
Friend NotInheritable Class Dialogs
    Implements IDisposable

    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 100}
    Friend ReadOnly Texts As New List(Of String)

    Friend Sub New()
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each dialog As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            If Not dialog.Modal Then Continue For
            Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Texts.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
            Dim accept = TryCast(dialog.AcceptButton, Button)
            If accept IsNot Nothing Then accept.PerformClick() Else dialog.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
