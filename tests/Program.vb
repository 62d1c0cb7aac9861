Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program on one STA thread the way its Main does, through My.MyApplication, so that
''' the tests reach the very My.Forms default instances that the program's forms use.
''' </summary>
Module Program
    Private ReadOnly start_signal As New AutoResetEvent(False)
    Private ReadOnly ended As New ManualResetEvent(True)
    Private ui_thread As Thread
    Private invoker As Control
    Private application As Global.CrimepicsII.My.MyApplication

    ReadOnly Property Forms As Global.CrimepicsII.My.MyProject.MyForms
        Get
            Return Global.CrimepicsII.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Ends a program left running by an earlier test, then starts a new one.</summary>
    Sub Start()
        If ui_thread Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            ui_thread = New Thread(Sub() Serve(ready)) With {.IsBackground = True}
            ui_thread.SetApartmentState(ApartmentState.STA)
            ui_thread.Start()
            ready.WaitOne()
        End If
        If Not HasEnded(0) Then
            invoker.BeginInvoke(New Action(AddressOf Windows.Forms.Application.ExitThread))
            Assert.True(HasEnded(10000))
        End If
        ended.Reset()
        start_signal.Set()
        Run(Sub() Application.DoEvents())
    End Sub

    Function HasEnded(ByVal milliseconds As Integer) As Boolean
        Return ended.WaitOne(milliseconds)
    End Function

    ''' <summary>Runs body on the program's thread, inside its message loop.</summary>
    Sub Run(ByVal body As Action)
        invoker.Invoke(body)
    End Sub

    Private Sub Serve(ByVal ready As ManualResetEvent)
        invoker = New Control()
        invoker.CreateControl()
        ready.Set()
        Do
            start_signal.WaitOne()
            application = New Global.CrimepicsII.My.MyApplication()
            application.Run(New String() {})
            ' The forms the program hid go with it, as they do when the program ends.
            For Each frm As Form In New ArrayList(Windows.Forms.Application.OpenForms)
                frm.Dispose()
            Next
            ended.Set()
        Loop
    End Sub
End Module
