Public Class SPL_Form
    Dim count_num As Integer
    Dim count_num2X As Integer
    Private Sub SPL_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Sound is skipped only when the setting is exactly "1"; any other value plays the start
        ' signal.
        If My.Settings.nosound = "1" Then
        Else
            ' Background mode returns at once, so the form keeps loading while the sound plays.
            My.Computer.Audio.Play("signal\START.wav", _
        AudioPlayMode.Background)
        End If
        count_num = 0
        count_num2X = 0
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        count_num = count_num + 1
        ' Past tick 100 the bar is no longer written, so its value stays at 100.
        If count_num <= 100 Then
            ProgressBar2.Value = count_num
        End If
        ' ProgressBar1 first moves at tick 51 and fills twice as fast, full at tick 100.
        If count_num > 50 And count_num <= 100 Then
            count_num2X = count_num2X + 2
            ProgressBar1.Value = count_num2X
        End If
        ' The form stays open 50 ticks after both bars finish at tick 100, then closes on tick
        ' 150.
        If count_num >= 150 Then
            Me.Close()
        End If
    End Sub
End Class
