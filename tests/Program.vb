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

    ReadOnly Property Forms As Global.CrimepicsII.My.MyProject.MyForms
        Get
            ' Each thread has its own default instances: these are the program thread's.
            Return CType(invoker.Invoke(Function() Global.CrimepicsII.My.MyProject.Forms), Global.CrimepicsII.My.MyProject.MyForms)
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
        Finish()
        ' A new program starts with its shared values unset.
        For Each field In GetType(Global.CrimepicsII.SharedValues).GetFields()
            Dim answers = TryCast(field.GetValue(Nothing), Array)
            field.SetValue(Nothing, If(answers Is Nothing, Nothing, Array.CreateInstance(GetType(Integer), answers.Length)))
        Next
        ended.Reset()
        start_signal.Set()
        Until(Function() Form.ActiveForm IsNot Nothing)
    End Sub

    ''' <summary>Ends the program if one is running.</summary>
    Sub Finish()
        If Not HasEnded(0) Then
            invoker.BeginInvoke(New Action(AddressOf Windows.Forms.Application.ExitThread))
            Assert.True(HasEnded(10000))
        End If
    End Sub

    ''' <summary>
    ''' Lets the program's own message loop run until done, asked on its thread, is true, or for
    ''' two seconds at most.
    ''' </summary>
    Sub Until(ByVal done As Func(Of Boolean))
        Dim give_up = DateTime.Now.AddSeconds(2)
        Do Until CBool(invoker.Invoke(done)) OrElse DateTime.Now > give_up
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Types on the display's keyboard through xdotool, as a user would (for example
    ''' "type", "cl2" or "key", "Return"), then waits until done.
    ''' </summary>
    Sub Keyboard(ByVal action As String, ByVal keys As String, ByVal done As Func(Of Boolean))
        Xdotool(action & " --delay 20 -- '" & keys & "'")
        Until(done)
    End Sub

    ''' <summary>
    ''' Presses button, whose click opens modal windows, and answers them in turn: once the window
    ''' titled steps(0) is active, it types the xdotool keys steps(1), and so on; returns once the
    ''' click is over.
    ''' </summary>
    Sub Answer(ByVal button As Button, ByVal ParamArray steps As String())
        Dim click = invoker.BeginInvoke(New Action(AddressOf button.PerformClick))
        For i = 0 To steps.Length - 1 Step 2
            Dim title = steps(i)
            Until(Function() Form.ActiveForm?.Text = title)
            Thread.Sleep(300)
            Xdotool(steps(i + 1))
        Next
        Assert.True(click.AsyncWaitHandle.WaitOne(5000), "a window is still open")
        invoker.EndInvoke(click)
    End Sub

    Sub Xdotool(ByVal arguments As String)
        Diagnostics.Process.Start("timeout", "10 xdotool " & arguments).WaitForExit()
    End Sub

    Function HasEnded(ByVal milliseconds As Integer) As Boolean
        Return ended.WaitOne(milliseconds)
    End Function

    ''' <summary>Runs body on the program's thread, inside its message loop.</summary>
    Sub Run(ByVal body As Action)
        invoker.Invoke(body)
    End Sub

    Function Box(ByVal frm As Form, ByVal question As Integer) As TextBox
        Return CType(frm.Controls("text_Q" & question), TextBox)
    End Function

    ''' <summary>Types answers(0) into Q1 of frm, answers(1) into Q2, and so on.</summary>
    Sub Fill(ByVal frm As Form, ByVal answers As String)
        For question = 1 To answers.Length
            Box(frm, question).Text = answers(question - 1)
        Next
    End Sub

    ''' <summary>Goes from Form1 through Form3's Next with this session and these answers.</summary>
    Sub Score(ByVal answers_S As String, ByVal answers_P As String, Optional ByVal client As String = "client")
        Forms.Form1.op_id.Text = "op"
        Forms.Form1.client_id.Text = client
        Forms.Form1.test_date.Text = "01/02/2026"
        Forms.Form1.Button1.PerformClick()
        Fill(Forms.Form2, answers_S)
        Forms.Form2.Button1.PerformClick()
        Fill(Forms.Form3, answers_P)
        Forms.Form3.Button1.PerformClick()
    End Sub

    ''' <summary>Shows form 1, 2, 3 or 4 the way the Next buttons reach it, and returns it.</summary>
    Function Open(ByVal form As Integer) As Form
        If form > 1 Then Forms.Form1.Button1.PerformClick()
        If form > 2 Then Fill(Forms.Form2, New String("3"c, 20)) : Forms.Form2.Button1.PerformClick()
        If form > 3 Then Fill(Forms.Form3, New String("2"c, 15)) : Forms.Form3.Button1.PerformClick()
        Return {CType(Forms.Form1, Form), Forms.Form2, Forms.Form3, Forms.Form4}(form - 1)
    End Function

    ''' <summary>Scores the example answers and saves them, answering the windows with steps.</summary>
    Sub Save(ByVal file As String, ByVal ParamArray steps As String())
        Start()
        Run(Sub() Score(New String("3"c, 20), New String("2"c, 15)))
        Answer(Forms.Form4.Button1, {"Save to File", "type " & file, "Save to File"}.Concat(steps).ToArray())
    End Sub

    ''' <summary>The numbers that labels such as "G = 51" show, as "51 ...".</summary>
    Function Numbers(ByVal ParamArray labels As Label()) As String
        Return String.Join(" ", Array.ConvertAll(labels, Function(l) l.Text.Split("="c)(1).Trim()))
    End Function

    ''' <summary>Form4's raw scores G, A, V, E and P, as "51 18 9 12 30".</summary>
    Function Raw() As String
        Dim f4 = Forms.Form4
        Return Numbers(f4.Label8, f4.Label9, f4.Label10, f4.Label11, f4.Label12)
    End Function

    ''' <summary>Form4's scaled scores G, A, V, E and P, as "7 8 5 5 6".</summary>
    Function Scaled() As String
        Dim f4 = Forms.Form4
        Return Numbers(f4.Label1, f4.Label2, f4.Label3, f4.Label4, f4.Label5)
    End Function

    Private Sub Serve(ByVal ready As ManualResetEvent)
        invoker = New Control()
        invoker.CreateControl()
        ready.Set()
        Do
            start_signal.WaitOne()
            Dim application As New Global.CrimepicsII.My.MyApplication()
            application.Run(New String() {})
            ' The forms the program made go with it, as they do when the program ends, and with
            ' them the windows they own (such as the save dialog's); one left for the finalizer
            ' at exit, when the display is gone, would crash the runner.
            Dim made = Global.CrimepicsII.My.MyProject.Forms
            For Each frm As Form In {made.m_Form1, made.m_Form2, made.m_Form3, made.m_Form4}
                If frm IsNot Nothing Then
                    For Each owned In frm.OwnedForms
                        owned.Dispose()
                    Next
                    frm.Dispose()
                End If
            Next
            ended.Set()
        Loop
    End Sub
End Module

''' <summary>
''' Ends the program that the last test left running, so that none of its forms is left for the
''' finalizer when the runner exits, with the display gone.
''' </summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramEnd)
End Class

Public Class ProgramEnd
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Finish()
    End Sub
End Class
