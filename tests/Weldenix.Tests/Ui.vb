Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs each test on one thread with a message loop, as the program runs: My.Forms keeps the
''' default windows (MDIParent1, Select_Form, Form1) per thread. A timer on that thread notes every
''' window that the program opens over its own and answers it.
''' </summary>
Module Ui
    Private host As Form
    Private ui_thread As Threading.Thread
    Private WithEvents closer As System.Windows.Forms.Timer
    Private handled As New List(Of Form)
    ''' <summary>Each window seen: its class, its title, then the texts it shows.</summary>
    Public Seen As New List(Of String)
    Public SplashSeen As Boolean
    ''' <summary>What a test does with a window of that class; without one, it is closed.</summary>
    Public Answers As New Dictionary(Of String, Action(Of Form))

    Sub Run(ByVal body As Action)
        If host Is Nothing Then
            Dim started As New ManualResetEvent(False)
            ui_thread = New Thread(Sub()
                                   host = New Form()
                                   Dim handle = host.Handle
                                   closer = New System.Windows.Forms.Timer()
                                   closer.Interval = 50
                                   closer.Start()
                                   started.Set()
                                   Application.Run()
                               End Sub)
            ui_thread.SetApartmentState(ApartmentState.STA)
            ui_thread.IsBackground = True
            ui_thread.Start()
            started.WaitOne()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              fresh()
                                              body()
                                          Catch ex As Exception
                                              failure = ExceptionDispatchInfo.Capture(ex)
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Ends the message loop and its windows before the runner ends the process.</summary>
    Sub [Stop]()
        If host Is Nothing Then Return
        host.Invoke(New MethodInvoker(AddressOf Application.ExitThread))
        ui_thread.Join()
        host = Nothing
    End Sub

    ''' <summary>No training window, default settings and options, no answers, nothing seen.</summary>
    Private Sub fresh()
        For Each f In Application.OpenForms.OfType(Of Weldenix.Form1)().ToList()
            f.Close()
        Next
        Dim settings = Weldenix.My.MySettings.Default
        settings.Reset()
        Weldenix.p_op_voice = settings.voice
        Weldenix.p_op_double_speed = settings.double_speed
        Weldenix.p_op_no_timer = settings.no_timer
        Weldenix.p_op_answer = settings.answer
        Weldenix.p_op_no_check = settings.no_check
        Weldenix.p_op_check_time = settings.check_time
        Weldenix.p_op_auto_answer = settings.auto_answer
        Weldenix.p_op_answer_time = settings.answer_time
        Answers.Clear()
        Seen.Clear()
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        handled.RemoveAll(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim name = f.GetType().Name
            If f Is host Or Not f.Visible Or handled.Contains(f) Then Continue For
            If name = "MDIParent1" Or name = "Select_Form" Or name = "Form1" Then Continue For
            handled.Add(f)
            Seen.Add(name & ": " & f.Text & " | " & texts(f))
            ' The splash closes itself; it shows once, as the program starts.
            If name = "SPL_Form" Then
                SplashSeen = True
                Continue For
            End If
            If Answers.ContainsKey(name) Then
                ' Later, so that a window the answer opens is answered too.
                Dim answer = Answers(name)
                host.BeginInvoke(New MethodInvoker(Sub() answer(f)))
            Else
                f.Close()
            End If
        Next
    End Sub

    Function texts(ByVal parent As Control) As String
        Dim shown As New List(Of String)
        For Each c As Control In parent.Controls
            If c.Visible And c.Text <> "" Then shown.Add(c.Text)
            If c.HasChildren Then shown.Add(texts(c))
        Next
        Return String.Join(" | ", shown)
    End Function

    ''' <summary>Lets the program's timers and windows run until cond holds or ms pass.</summary>
    Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until cond()
            If clock.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    Function Main() As Weldenix.MDIParent1
        Dim main_form = Weldenix.My.MyProject.Forms.MDIParent1
        If Not main_form.Visible Then main_form.Show()
        Return main_form
    End Function

    ''' <summary>Picks the course and stage in the stage selection and opens the training window.</summary>
    Function OpenStage(ByVal course As String, ByVal stage As String) As Weldenix.Form1
        Main()
        Dim courses = {"H", "4", "P", "S"}
        Dim stages = {"41", "P1", "42", "P2", "43", "P3", "44", "P4", "K1"}
        Dim selection = Weldenix.My.MyProject.Forms.Select_Form
        CType(selection.Controls.Find("RadioButton" & (Array.IndexOf(courses, course) + 1), True)(0), RadioButton).Checked = True
        CType(selection.Controls.Find("RadioButton" & (Array.IndexOf(stages, stage) + 5), True)(0), RadioButton).Checked = True
        selection.Button1.PerformClick()
        Return Weldenix.My.MyProject.Forms.Form1
    End Function

    ''' <summary>The four choices in the order of the keys J K L ;.</summary>
    Function Choices(ByVal f As Weldenix.Form1) As Button()
        Return {f.Button1, f.Button2, f.Button3, f.Button5}
    End Function

    ''' <summary>The right choice, marked "*" by the program while 正解表示 (CheckBox3) is checked.</summary>
    Function RightChoice(ByVal f As Weldenix.Form1) As Button
        Return Choices(f).First(Function(b) b.Text.StartsWith("*"))
    End Function

    Function WrongChoice(ByVal f As Weldenix.Form1) As Button
        Return Choices(f).First(Function(b) b.Enabled And Not b.Text.StartsWith("*"))
    End Function

    ''' <summary>A key as the learner presses it in the training window.</summary>
    Sub PressKey(ByVal f As Weldenix.Form1, ByVal key As Keys)
        Dim on_key_down = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        on_key_down.Invoke(f, New Object() {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Starts a round with 正解表示 checked, so the program marks the right choice.</summary>
    Sub StartMarked(ByVal f As Weldenix.Form1)
        f.CheckBox3.Checked = True
        f.Button11.PerformClick()
    End Sub

    Sub AnswerRight(ByVal f As Weldenix.Form1, ByVal times As Integer)
        For i = 1 To times
            RightChoice(f).PerformClick()
        Next
    End Sub

    Function Setting(ByVal name As String) As Object
        Return Weldenix.My.MySettings.Default(name)
    End Function

    Function SeenOf(ByVal name As String) As List(Of String)
        Return Seen.Where(Function(s) s.StartsWith(name & ":")).ToList()
    End Function
End Module

<CollectionDefinition("ui")>
Public Class UiCollection
    Implements ICollectionFixture(Of UiFixture)
End Class

Public Class UiFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub
End Class
