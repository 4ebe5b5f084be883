''' <summary>
''' Shows and edits a per-stage training record kept in My.Settings for nine stages: best score with
''' its date, latest score with its date and accumulated seconds, plus today's time, overall time, a
''' day count and a free-text memo. The Load handler is the only code here that reads settings into
''' the controls. It also derives the progress bars, the target colouring, bold text for entries
''' dated today and hour/minute/second text from stored second counts. The reset, clear and report
''' buttons change only control text, and none of their changes reach My.Settings until the save
''' button copies the boxes back and calls Save; the close button drops them. The two option buttons
''' set p_where_from and then open Option_Form modally.
''' </summary>
Public Class score
    ''' <summary>
    ''' Scratch fields shared by every time conversion in Load; each conversion overwrites all
    ''' three, so their values mean something only right after the lines that set them.
    ''' </summary>
    Dim w_hour As Long
    Dim w_min As Integer
    Dim w_sec As Integer
    ''' <summary>
    ''' Holds the sum of the nine stage totals in seconds before it is split for the overall-time
    ''' box.
    ''' </summary>
    Dim w_total_time As Long
    ''' <summary>
    ''' Today's date as text; Load compares stored date strings against it, so a match needs exactly
    ''' the same text as the current culture's short date form.
    ''' </summary>
    Dim w_date As String
    ''' <summary>
    ''' Declared Integer, so the Double percentage assigned to it is rounded to a whole number
    ''' before it reaches a progress bar.
    ''' </summary>
    Dim w_progress As Integer
    ''' <summary>
    ''' Built line by line in Button9 and then put in front of the memo text.
    ''' </summary>
    Dim w_memo As String
    ''' <summary>
    ''' One message dialog created with the form and reused by the save handler, which sets p_msg
    ''' just before showing it.
    ''' </summary>
    Dim ChildForm As New MSG_Form()

    ''' <summary>
    ''' Fills every control from My.Settings and applies the derived display: the progress
    ''' percentages, lime for targets reached, bold for dates equal to today and hour/minute/second
    ''' text for stored seconds.
    ''' </summary>
    Private Sub score_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Time the form opened; the report header in Button9 reuses this text, not the time of the
        ' click.
        Label2.Text() = DateTime.Now

        ' Each label shows the stage target beside the best-score box, e.g. a target of 80 reads
        ' (/80).
        Label016.Text = "(/" & My.Settings.st1_target & ")"
        Label026.Text = "(/" & My.Settings.st2_target & ")"
        Label036.Text = "(/" & My.Settings.st3_target & ")"
        Label046.Text = "(/" & My.Settings.st4_target & ")"
        Label056.Text = "(/" & My.Settings.st5_target & ")"
        Label066.Text = "(/" & My.Settings.st6_target & ")"
        Label076.Text = "(/" & My.Settings.st7_target & ")"
        Label086.Text = "(/" & My.Settings.st8_target & ")"
        Label096.Text = "(/" & My.Settings.st9_target & ")"

        ' Progress is the best score as a percentage of the target. A zero target counts as fully
        ' done instead of dividing by zero, and results above 100 are capped at 100. Example: best
        ' 37, target 50 gives 74; best 2, target 3 gives 66.67, rounded to 67; best 120, target 80
        ' gives 150, capped to 100.
        If My.Settings.st1_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs1 / My.Settings.st1_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar1.Value = w_progress

        ' The same percentage rule repeats for stages 2 to 9, each into its own bar, overwriting
        ' w_progress every time.
        If My.Settings.st2_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs2 / My.Settings.st2_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar2.Value = w_progress

        If My.Settings.st3_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs3 / My.Settings.st3_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar3.Value = w_progress

        If My.Settings.st4_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs4 / My.Settings.st4_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar4.Value = w_progress

        If My.Settings.st5_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs5 / My.Settings.st5_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar5.Value = w_progress

        If My.Settings.st6_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs6 / My.Settings.st6_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar6.Value = w_progress

        If My.Settings.st7_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs7 / My.Settings.st7_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar7.Value = w_progress

        If My.Settings.st8_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs8 / My.Settings.st8_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar8.Value = w_progress

        If My.Settings.st9_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs9 / My.Settings.st9_target * 100
        End If
        If w_progress > 100 Then
            w_progress = 100
        End If
        ProgressBar9.Value = w_progress

        ' The grid's second digit picks the column: 1 best score, 2 its date, 3 latest date, 4
        ' total time, 5 latest score; these three blocks fill columns 1, 2 and 5.
        TextBox011.Text = My.Settings.hs1
        TextBox021.Text = My.Settings.hs2
        TextBox031.Text = My.Settings.hs3
        TextBox041.Text = My.Settings.hs4
        TextBox051.Text = My.Settings.hs5
        TextBox061.Text = My.Settings.hs6
        TextBox071.Text = My.Settings.hs7
        TextBox081.Text = My.Settings.hs8
        TextBox091.Text = My.Settings.hs9

        TextBox012.Text = My.Settings.hs1_dt
        TextBox022.Text = My.Settings.hs2_dt
        TextBox032.Text = My.Settings.hs3_dt
        TextBox042.Text = My.Settings.hs4_dt
        TextBox052.Text = My.Settings.hs5_dt
        TextBox062.Text = My.Settings.hs6_dt
        TextBox072.Text = My.Settings.hs7_dt
        TextBox082.Text = My.Settings.hs8_dt
        TextBox092.Text = My.Settings.hs9_dt

        TextBox015.Text = My.Settings.st1_prev_score
        TextBox025.Text = My.Settings.st2_prev_score
        TextBox035.Text = My.Settings.st3_prev_score
        TextBox045.Text = My.Settings.st4_prev_score
        TextBox055.Text = My.Settings.st5_prev_score
        TextBox065.Text = My.Settings.st6_prev_score
        TextBox075.Text = My.Settings.st7_prev_score
        TextBox085.Text = My.Settings.st8_prev_score
        TextBox095.Text = My.Settings.st9_prev_score


        ' A best score at or above its target turns lime. With a zero target, any best of zero or
        ' more qualifies, which matches the full bar shown for that case.
        If My.Settings.hs1 >= My.Settings.st1_target Then
            TextBox011.ForeColor = Color.Lime
        End If
        If My.Settings.hs2 >= My.Settings.st2_target Then
            TextBox021.ForeColor = Color.Lime
        End If
        If My.Settings.hs3 >= My.Settings.st3_target Then
            TextBox031.ForeColor = Color.Lime
        End If
        If My.Settings.hs4 >= My.Settings.st4_target Then
            TextBox041.ForeColor = Color.Lime
        End If
        If My.Settings.hs5 >= My.Settings.st5_target Then
            TextBox051.ForeColor = Color.Lime
        End If
        If My.Settings.hs6 >= My.Settings.st6_target Then
            TextBox061.ForeColor = Color.Lime
        End If
        If My.Settings.hs7 >= My.Settings.st7_target Then
            TextBox071.ForeColor = Color.Lime
        End If
        If My.Settings.hs8 >= My.Settings.st8_target Then
            TextBox081.ForeColor = Color.Lime
        End If
        If My.Settings.hs9 >= My.Settings.st9_target Then
            TextBox091.ForeColor = Color.Lime
        End If

        ' Assigning a Date to a String converts it with the current culture; because Date holds
        ' midnight, the text keeps only the date part. A stored date written in another format
        ' therefore never matches.
        w_date = DateTime.Now.Date
        ' Bold marks a best score whose stored date equals today, applied to both the date box and
        ' the score box; boxes that don't match keep their designer font.
        If TextBox012.Text() = w_date Then
            TextBox012.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox011.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox022.Text() = w_date Then
            TextBox022.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox021.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox032.Text() = w_date Then
            TextBox032.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox031.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox042.Text() = w_date Then
            TextBox042.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox041.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox052.Text() = w_date Then
            TextBox052.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox051.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox062.Text() = w_date Then
            TextBox062.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox061.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox072.Text() = w_date Then
            TextBox072.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox071.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox082.Text() = w_date Then
            TextBox082.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox081.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox092.Text() = w_date Then
            TextBox092.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox091.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        ' Splits stored seconds with integer division into hours, leftover minutes and leftover
        ' seconds. Example: 3725 seconds gives 3725 \ 3600 = 1 hour, (3725 - 3600) \ 60 = 2
        ' minutes, 3725 - 3600 - 120 = 5 seconds, shown as 1時間 2分 5秒.
        w_hour = My.Settings.st1_total_time \ 3600
        w_min = (My.Settings.st1_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st1_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox014.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st2_total_time \ 3600
        w_min = (My.Settings.st2_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st2_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox024.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st3_total_time \ 3600
        w_min = (My.Settings.st3_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st3_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox034.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st4_total_time \ 3600
        w_min = (My.Settings.st4_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st4_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox044.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st5_total_time \ 3600
        w_min = (My.Settings.st5_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st5_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox054.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st6_total_time \ 3600
        w_min = (My.Settings.st6_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st6_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox064.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st7_total_time \ 3600
        w_min = (My.Settings.st7_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st7_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox074.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st8_total_time \ 3600
        w_min = (My.Settings.st8_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st8_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox084.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        w_hour = My.Settings.st9_total_time \ 3600
        w_min = (My.Settings.st9_total_time - (w_hour * 3600)) \ 60
        w_sec = My.Settings.st9_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox094.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        ' Overall time is the sum of all nine stage totals, split the same way. Hours don't wrap
        ' at 24, so 90000 seconds shows as 25 hours 0 minutes 0 seconds.
        w_total_time = My.Settings.st1_total_time + My.Settings.st2_total_time + My.Settings.st3_total_time + My.Settings.st4_total_time + My.Settings.st5_total_time _
         + My.Settings.st6_total_time + My.Settings.st7_total_time + My.Settings.st8_total_time + My.Settings.st9_total_time

        w_hour = w_total_time \ 3600
        w_min = (w_total_time - (w_hour * 3600)) \ 60
        w_sec = w_total_time - (w_hour * 3600) - (w_min * 60)
        TextBox3.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        ' Today's time is shown only when the stored day is today. On any other day the box shows
        ' zero without changing the stored value, and Button2 leaves that value as it is unless
        ' the box is empty.
        If My.Settings.today.Date = DateTime.Now.Date Then
            w_hour = My.Settings.today_time \ 3600
            w_min = (My.Settings.today_time - (w_hour * 3600)) \ 60
            w_sec = My.Settings.today_time - (w_hour * 3600) - (w_min * 60)
            TextBox2.Text() = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"
        Else
            TextBox2.Text() = "0時間 0分 0秒"
        End If

        ' Latest-score dates are loaded and bolded the same way as best-score dates, pairing each
        ' date box with its latest-score box.
        TextBox013.Text() = My.Settings.st1_prev_dt
        If TextBox013.Text() = w_date Then
            TextBox013.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox015.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox023.Text() = My.Settings.st2_prev_dt
        If TextBox023.Text() = w_date Then
            TextBox023.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox025.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox033.Text() = My.Settings.st3_prev_dt
        If TextBox033.Text() = w_date Then
            TextBox033.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox035.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox043.Text() = My.Settings.st4_prev_dt
        If TextBox043.Text() = w_date Then
            TextBox043.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox045.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox053.Text() = My.Settings.st5_prev_dt
        If TextBox053.Text() = w_date Then
            TextBox053.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox055.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox063.Text() = My.Settings.st6_prev_dt
        If TextBox063.Text() = w_date Then
            TextBox063.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox065.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox073.Text() = My.Settings.st7_prev_dt
        If TextBox073.Text() = w_date Then
            TextBox073.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox075.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox083.Text() = My.Settings.st8_prev_dt
        If TextBox083.Text() = w_date Then
            TextBox083.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox085.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        TextBox093.Text() = My.Settings.st9_prev_dt
        If TextBox093.Text() = w_date Then
            TextBox093.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox095.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        TextBox1.Text() = My.Settings.memo
        TextBox4.Text() = My.Settings.training_days
        ' Gives the close button focus when the form opens, instead of the first control in tab
        ' order.
        Me.ActiveControl = Button1
    End Sub

    ''' <summary>
    ''' Closes without saving, so any reset or edit made on screen is lost because only Button2
    ''' writes to My.Settings.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim OtherForm As New Option_Form()

        ' Assigned before ShowDialog, so it already holds target while the dialog runs. The labels
        ' and bars here are filled only in Load, so any setting the dialog changes appears here
        ' only after the form is opened again.
        p_where_from = "target"

        OtherForm.ShowDialog()
        ' A form shown with ShowDialog isn't disposed when it closes, so it is disposed here.
        OtherForm.Dispose()
    End Sub

    ''' <summary>
    ''' Resets only the best-score column and its dates on screen. Progress bars, colours and bold
    ''' fonts stay as loaded, and the zeros are stored only if Button2 is pressed afterwards.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox011.Text() = "0"
        TextBox021.Text() = "0"
        TextBox031.Text() = "0"
        TextBox041.Text() = "0"
        TextBox051.Text() = "0"
        TextBox061.Text() = "0"
        TextBox071.Text() = "0"
        TextBox081.Text() = "0"
        TextBox091.Text() = "0"
        TextBox012.Text() = ""
        TextBox022.Text() = ""
        TextBox032.Text() = ""
        TextBox042.Text() = ""
        TextBox052.Text() = ""
        TextBox062.Text() = ""
        TextBox072.Text() = ""
        TextBox082.Text() = ""
        TextBox092.Text() = ""
    End Sub

    ''' <summary>
    ''' Resets the latest-score column and its dates on screen, leaving best scores and times as
    ''' they are; nothing is stored until Button2.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox013.Text() = ""
        TextBox023.Text() = ""
        TextBox033.Text() = ""
        TextBox043.Text() = ""
        TextBox053.Text() = ""
        TextBox063.Text() = ""
        TextBox073.Text() = ""
        TextBox083.Text() = ""
        TextBox093.Text() = ""
        TextBox015.Text() = "0"
        TextBox025.Text() = "0"
        TextBox035.Text() = "0"
        TextBox045.Text() = "0"
        TextBox055.Text() = "0"
        TextBox065.Text() = "0"
        TextBox075.Text() = "0"
        TextBox085.Text() = "0"
        TextBox095.Text() = "0"
    End Sub

    ''' <summary>
    ''' Clears every column plus today's time, the overall time and the day count. Emptying the time
    ''' boxes is what Button2 checks before zeroing the stored totals, so this is the only button
    ''' here that resets accumulated time.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox011.Text() = "0"
        TextBox021.Text() = "0"
        TextBox031.Text() = "0"
        TextBox041.Text() = "0"
        TextBox051.Text() = "0"
        TextBox061.Text() = "0"
        TextBox071.Text() = "0"
        TextBox081.Text() = "0"
        TextBox091.Text() = "0"
        TextBox012.Text() = ""
        TextBox022.Text() = ""
        TextBox032.Text() = ""
        TextBox042.Text() = ""
        TextBox052.Text() = ""
        TextBox062.Text() = ""
        TextBox072.Text() = ""
        TextBox082.Text() = ""
        TextBox092.Text() = ""
        TextBox013.Text() = ""
        TextBox023.Text() = ""
        TextBox033.Text() = ""
        TextBox043.Text() = ""
        TextBox053.Text() = ""
        TextBox063.Text() = ""
        TextBox073.Text() = ""
        TextBox083.Text() = ""
        TextBox093.Text() = ""
        TextBox014.Text() = ""
        TextBox024.Text() = ""
        TextBox034.Text() = ""
        TextBox044.Text() = ""
        TextBox054.Text() = ""
        TextBox064.Text() = ""
        TextBox074.Text() = ""
        TextBox084.Text() = ""
        TextBox094.Text() = ""
        TextBox015.Text() = "0"
        TextBox025.Text() = "0"
        TextBox035.Text() = "0"
        TextBox045.Text() = "0"
        TextBox055.Text() = "0"
        TextBox065.Text() = "0"
        TextBox075.Text() = "0"
        TextBox085.Text() = "0"
        TextBox095.Text() = "0"
        ' An empty today box makes Button2 zero today_time. The overall box has no setting of its
        ' own, since Load rebuilds it from the stage totals.
        TextBox2.Text() = ""
        TextBox3.Text() = ""
        TextBox4.Text() = "0"
    End Sub

    ''' <summary>
    ''' Copies the grid back into My.Settings, calls Save once at the end, then confirms and closes.
    ''' Score, date and day-count texts are assigned as they stand, and any conversion is left to
    ''' each setting's declared type.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.hs1 = TextBox011.Text()
        My.Settings.hs2 = TextBox021.Text()
        My.Settings.hs3 = TextBox031.Text()
        My.Settings.hs4 = TextBox041.Text()
        My.Settings.hs5 = TextBox051.Text()
        My.Settings.hs6 = TextBox061.Text()
        My.Settings.hs7 = TextBox071.Text()
        My.Settings.hs8 = TextBox081.Text()
        My.Settings.hs9 = TextBox091.Text()

        My.Settings.hs1_dt = TextBox012.Text()
        My.Settings.hs2_dt = TextBox022.Text()
        My.Settings.hs3_dt = TextBox032.Text()
        My.Settings.hs4_dt = TextBox042.Text()
        My.Settings.hs5_dt = TextBox052.Text()
        My.Settings.hs6_dt = TextBox062.Text()
        My.Settings.hs7_dt = TextBox072.Text()
        My.Settings.hs8_dt = TextBox082.Text()
        My.Settings.hs9_dt = TextBox092.Text()

        My.Settings.st1_prev_dt = TextBox013.Text()
        My.Settings.st2_prev_dt = TextBox023.Text()
        My.Settings.st3_prev_dt = TextBox033.Text()
        My.Settings.st4_prev_dt = TextBox043.Text()
        My.Settings.st5_prev_dt = TextBox053.Text()
        My.Settings.st6_prev_dt = TextBox063.Text()
        My.Settings.st7_prev_dt = TextBox073.Text()
        My.Settings.st8_prev_dt = TextBox083.Text()
        My.Settings.st9_prev_dt = TextBox093.Text()

        ' Time boxes hold formatted text that is never parsed back. An empty box zeros the stored
        ' total, and any other text, edited or not, leaves the stored seconds unchanged.
        If TextBox014.Text() = "" Then
            My.Settings.st1_total_time = 0
        End If
        If TextBox024.Text() = "" Then
            My.Settings.st2_total_time = 0
        End If
        If TextBox034.Text() = "" Then
            My.Settings.st3_total_time = 0
        End If
        If TextBox044.Text() = "" Then
            My.Settings.st4_total_time = 0
        End If
        If TextBox054.Text() = "" Then
            My.Settings.st5_total_time = 0
        End If
        If TextBox064.Text() = "" Then
            My.Settings.st6_total_time = 0
        End If
        If TextBox074.Text() = "" Then
            My.Settings.st7_total_time = 0
        End If
        If TextBox084.Text() = "" Then
            My.Settings.st8_total_time = 0
        End If
        If TextBox094.Text() = "" Then
            My.Settings.st9_total_time = 0
        End If

        My.Settings.st1_prev_score = TextBox015.Text()
        My.Settings.st2_prev_score = TextBox025.Text()
        My.Settings.st3_prev_score = TextBox035.Text()
        My.Settings.st4_prev_score = TextBox045.Text()
        My.Settings.st5_prev_score = TextBox055.Text()
        My.Settings.st6_prev_score = TextBox065.Text()
        My.Settings.st7_prev_score = TextBox075.Text()
        My.Settings.st8_prev_score = TextBox085.Text()
        My.Settings.st9_prev_score = TextBox095.Text()

        ' The same empty-box rule applies to today's time; the today date setting itself is not
        ' touched here.
        If TextBox2.Text = "" Then
            My.Settings.today_time = 0
        End If

        My.Settings.memo = TextBox1.Text()
        My.Settings.training_days = TextBox4.Text()

        ' Writes all the assignments above to storage at once; before this call the new values
        ' exist only in memory.
        My.Settings.Save()

        ' p_msg is set before the reused ChildForm opens modally, and this form closes only after
        ' that dialog is dismissed.
        p_msg = "内容を保存しました．"
        ChildForm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the memo on screen only; the stored memo changes only if Button2 saves afterwards.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TextBox1.Text() = ""
    End Sub

    ''' <summary>
    ''' Builds a fixed-width text report from what the boxes show right now, unsaved edits included,
    ''' and puts it in front of the memo.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        w_memo = vbNewLine & "------------[ トレーニング状況 " & Label2.Text & " ]------------" & vbNewLine
        w_memo = w_memo & "ステージ 自己ベスト・更新日  直近スコア・更新日   累計時間"
        w_memo = w_memo & vbNewLine
        ' Each row right-aligns the best score to 9 characters, its date to 12, the latest score
        ' to 6 and the latest date to 12. PadLeft never truncates, so a longer value pushes the
        ' rest of the row right. Example: a best of 85 becomes seven spaces then 85.
        w_memo = w_memo & "     1" & TextBox011.Text.PadLeft(9) & TextBox012.Text.PadLeft(12) & TextBox015.Text.PadLeft(6)
        w_memo = w_memo & TextBox013.Text().PadLeft(12) & "  " & TextBox014.Text() & vbNewLine
        w_memo = w_memo & "     2" & TextBox021.Text.PadLeft(9) & TextBox022.Text.PadLeft(12) & TextBox025.Text.PadLeft(6)
        w_memo = w_memo & TextBox023.Text().PadLeft(12) & "  " & TextBox024.Text() & vbNewLine
        w_memo = w_memo & "     3" & TextBox031.Text.PadLeft(9) & TextBox032.Text.PadLeft(12) & TextBox035.Text.PadLeft(6)
        w_memo = w_memo & TextBox033.Text().PadLeft(12) & "  " & TextBox034.Text() & vbNewLine
        w_memo = w_memo & "     4" & TextBox041.Text.PadLeft(9) & TextBox042.Text.PadLeft(12) & TextBox045.Text.PadLeft(6)
        w_memo = w_memo & TextBox043.Text().PadLeft(12) & "  " & TextBox044.Text() & vbNewLine
        w_memo = w_memo & "     5" & TextBox051.Text.PadLeft(9) & TextBox052.Text.PadLeft(12) & TextBox055.Text.PadLeft(6)
        w_memo = w_memo & TextBox053.Text().PadLeft(12) & "  " & TextBox054.Text() & vbNewLine
        w_memo = w_memo & "     6" & TextBox061.Text.PadLeft(9) & TextBox062.Text.PadLeft(12) & TextBox065.Text.PadLeft(6)
        w_memo = w_memo & TextBox063.Text().PadLeft(12) & "  " & TextBox064.Text() & vbNewLine
        w_memo = w_memo & "     7" & TextBox071.Text.PadLeft(9) & TextBox072.Text.PadLeft(12) & TextBox075.Text.PadLeft(6)
        w_memo = w_memo & TextBox073.Text().PadLeft(12) & "  " & TextBox074.Text() & vbNewLine
        w_memo = w_memo & "     8" & TextBox081.Text.PadLeft(9) & TextBox082.Text.PadLeft(12) & TextBox085.Text.PadLeft(6)
        w_memo = w_memo & TextBox083.Text().PadLeft(12) & "  " & TextBox084.Text() & vbNewLine
        ' The ninth row is labelled 総合 instead of 9 but reads the same stage-9 boxes.
        w_memo = w_memo & "  総合" & TextBox091.Text.PadLeft(9) & TextBox092.Text.PadLeft(12) & TextBox095.Text.PadLeft(6)
        w_memo = w_memo & TextBox093.Text().PadLeft(12) & "  " & TextBox094.Text() & vbNewLine
        ' Both time texts are padded on the right to 13 characters, so the day-count label lines
        ' up when a time text is shorter.
        w_memo = w_memo & "当日トレーニング時間　：" & TextBox2.Text.PadRight(13) & vbNewLine
        w_memo = w_memo & "トレーニング時間総合計：" & TextBox3.Text.PadRight(13) & "トレーニング日数：" & TextBox4.Text()
        w_memo = w_memo & vbNewLine
        w_memo = w_memo & "---------------------------------------------------------------"
        w_memo = w_memo & vbNewLine

        ' The report goes in front of the existing memo text, so repeated clicks stack reports
        ' with the newest on top.
        TextBox1.Text = w_memo & TextBox1.Text()
    End Sub

    ''' <summary>
    ''' Works like Button8, but sets p_where_from to MGT before the dialog opens.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim OtherForm11 As New Option_Form()

        p_where_from = "MGT"

        OtherForm11.ShowDialog()
        OtherForm11.Dispose()
    End Sub

End Class
