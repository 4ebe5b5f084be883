' Runs one quiz round of a listening drill: it plays a question sound, takes the learner's pick
' among four answer buttons, counts mistakes and ends the round after too many mistakes or when
' time runs out. FormInit loads the stage settings picked by p_stage and resets the counters,
' Button11 starts the timers and plays the first sound, and each answer click goes to success or
' fail. Timer1 counts elapsed seconds, logs training time into My.Settings and enforces the time
' limit. start_over_flg, fail_count, time and play_file are shared by all these handlers.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Builds a path under the voice folder and plays it without blocking; CheckBox1 picks the 2X
    ''' folder over 1X. RadioButton4 and RadioButton5 pick one voice folder each, RadioButton6
    ''' alternates between them on each call, and any other choice picks one at random. The path is
    ''' relative, so it resolves against the current directory.
    ''' </summary>
    Sub PlayBackgroundSoundFile(ByVal wav)
        Dim play_path As String
        If RadioButton4.Checked Then 'A voice
            If CheckBox1.Checked Then
                play_path = "voice\woman\2X\" & wav
            Else
                play_path = "voice\woman\1X\" & wav
            End If
        ElseIf RadioButton5.Checked Then 'B voice
            If CheckBox1.Checked Then
                play_path = "voice\man\2X\" & wav
            Else
                play_path = "voice\man\1X\" & wav
            End If
        ElseIf RadioButton6.Checked Then 'A-B リピート
            ' voice_flip_flg is toggled on every call in this mode, and FormInit resets it to 0,
            ' so the first sound after init comes from the woman folder and the next from the man
            ' folder.
            If voice_flip_flg = 0 Then
                If CheckBox1.Checked Then
                    play_path = "voice\woman\2X\" & wav
                Else
                    play_path = "voice\woman\1X\" & wav
                End If
                voice_flip_flg = 1
            Else
                If CheckBox1.Checked Then
                    play_path = "voice\man\2X\" & wav
                Else
                    play_path = "voice\man\1X\" & wav
                End If
                voice_flip_flg = 0
            End If
        Else 'ランダム
            ' Next(1, 3) returns 1 or 2, so each voice is chosen about half the time.
            If rand_no.Next(1, 3) = 1 Then
                If CheckBox1.Checked Then
                    play_path = "voice\woman\2X\" & wav
                Else
                    play_path = "voice\woman\1X\" & wav
                End If
            Else
                If CheckBox1.Checked Then
                    play_path = "voice\man\2X\" & wav
                Else
                    play_path = "voice\man\1X\" & wav
                End If
            End If
        End If
        My.Computer.Audio.Play(play_path, AudioPlayMode.Background)
    End Sub
    Sub PlayBackgroundSignalFile(ByVal wav)
        ' The no_signal setting set to "1" mutes every feedback signal sound but leaves the voice
        ' sounds playing.
        If My.Settings.no_signal = "1" Then Exit Sub
        Dim play_path As String
        play_path = "signal\" & wav
        My.Computer.Audio.Play(play_path, AudioPlayMode.Background)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        ' Replays the current question sound, so with A-B repeat each replay switches voice.
        PlayBackgroundSoundFile(play_file)
    End Sub

    ''' <summary>
    ''' Handles a wrong answer: shows the mark, enables Button14, reveals the right button and
    ''' records its pinyin for review, then applies the mistake limit unless CheckBox4 is checked.
    ''' </summary>
    Sub fail()
        Dim pForm As FailForm
        Label9.Text = "×"
        Label9.ForeColor = Color.Red
        Label8.Text = "不正解です．正解（ピンインが赤く表示されているボタン）をクリックして次の問題へ・・・"
        Label8.ForeColor = Color.Salmon
        Button14.Enabled = True
        PlayBackgroundSignalFile("NG.wav")

        'Display answer
        Select Case play_file
            Case button1_file
                Button1.ForeColor = Color.DarkRed
                Button1.Focus()
                p_review_pinyin = Button1.Text
            Case button2_file
                Button2.ForeColor = Color.DarkRed
                Button2.Focus()
                p_review_pinyin = Button2.Text
            Case button3_file
                Button3.ForeColor = Color.DarkRed
                Button3.Focus()
                p_review_pinyin = Button3.Text
            Case button4_file
                Button5.ForeColor = Color.DarkRed
                Button5.Focus()
                p_review_pinyin = Button5.Text
        End Select

        '学習のための設定
        If CheckBox4.Checked = False Then
            Label11.ForeColor = Color.Salmon
            Label12.ForeColor = Color.Salmon
            ' fail_count is the count before this mistake. 0 becomes 1 and 1 becomes 2, and both
            ' let the round go on. Any higher value ends the round: from 2 it becomes 3 and shows
            ' the "3 wrong" text. If CheckBox4 earlier let the count grow to 5, the next mistake
            ' gives 6 and the "3 or more" text.
            Select Case fail_count
                Case 0
                    fail_count = 1
                    Label12.Text = fail_count
                    RadioButton1.Checked = True
                    '復習問題の設定
                    set_review_target()

                Case 1
                    fail_count = 2
                    Label12.Text = fail_count
                    RadioButton1.Checked = True
                    RadioButton2.Checked = True
                    set_review_target()
                Case Else
                    fail_count = fail_count + 1
                    Label12.Text = fail_count
                    set_review_target()

                    '失敗３回でスタートへ戻る
                    calculate_score()
                    PlayBackgroundSignalFile("NG_final.wav")
                    RadioButton1.Checked = True
                    RadioButton2.Checked = True
                    RadioButton3.Checked = True
                    If fail_count = 3 Then
                        Label8.Text = "３問不正解です．「開始♪」からやり直してください"
                    Else
                        Label8.Text = "３問以上不正解です．「開始♪」からやり直してください"
                    End If
                    Timer1.Stop()
                    Timer2.Stop()
                    ' Setting start_over_flg makes the answer button handlers ignore clicks until
                    ' a new start clears the flag.
                    start_over_flg = 1
                    Button11.Text = "開始♪"
                    Button13.Enabled = False

                    ' The score is saved before it is zeroed, so calculate_score's result is still
                    ' in p_score_save when set_high_score and FailForm run.
                    p_score_save = p_score
                    p_score = 0
                    stage_clear = False
                    If fail_count = 3 Then
                        p_fail_reason = "３問不正解！"
                    Else
                        p_fail_reason = "３問以上不正解！"
                    End If
                    set_high_score()

                    p_fail_flg = True
                    pForm = New FailForm
                    ' ShowDialog is modal, so focus moves to Button11 only after the failure form
                    ' is closed.
                    pForm.ShowDialog()
                    Button11.Focus()
                    Label12.Text = fail_count
            End Select
            Exit Sub
        End If

        ' CheckBox4 checked: there is no mistake limit. The mistake is only counted and queued for
        ' review, and the answer is not highlighted.
        Select Case play_file
            Case button1_file
                p_review_pinyin = Button1.Text
            Case button2_file
                p_review_pinyin = Button2.Text
            Case button3_file
                p_review_pinyin = Button3.Text
            Case button4_file
                p_review_pinyin = Button5.Text
        End Select
        fail_count = fail_count + 1
        '復習問題の設定
        Call set_review_target()
        Label12.Text = fail_count
    End Sub
    ''' <summary>
    ''' Every answer button checks start_over_flg first, so clicks after a failed or timed-out round
    ''' do nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If start_over_flg = 1 Then
            Exit Sub
        End If
        If play_file = button1_file Then
            Call success()
        Else
            Call fail()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        If start_over_flg = 1 Then
            Exit Sub
        End If

        If play_file = button2_file Then
            Call success()
        Else
            Call fail()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        If start_over_flg = 1 Then
            Exit Sub
        End If

        If play_file = button3_file Then
            Call success()
        Else
            Call fail()
        End If
    End Sub

    ''' <summary>
    ''' Button5 is the fourth answer slot and is checked against button4_file.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        If start_over_flg = 1 Then
            Exit Sub
        End If


        If play_file = button4_file Then
            Call success()
        Else
            Call fail()
        End If
    End Sub

    ''' <summary>
    ''' Clears p_stop_flg and stops both timers before closing, so no tick runs against a closing
    ''' form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        p_stop_flg = 0
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cycles through the pinyin spellings stored for this button's entry, then plays that button's
    ''' sound. The index runs from 0 to the count inclusive and wraps: with count 2 it goes 0, 1, 2,
    ''' 0. When CheckBox3 or CheckBox5 is checked, a leading "*" marks the button holding the
    ''' answer.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If button1_pinyin_count > 0 Then
            If button1_pinyin_rand = button1_pinyin_count Then
                button1_pinyin_rand = 0
            Else
                button1_pinyin_rand = button1_pinyin_rand + 1
            End If

            button1_pinyin = pinyin(index(play_group, first_button), button1_pinyin_rand)
            If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button1_file Then
                button1_pinyin = "*" & button1_pinyin
            End If
            Button1.Text = button1_pinyin

        End If
        PlayBackgroundSoundFile(button1_file)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        If button2_pinyin_count > 0 Then
            If button2_pinyin_rand = button2_pinyin_count Then
                button2_pinyin_rand = 0
            Else
                button2_pinyin_rand = button2_pinyin_rand + 1
            End If

            button2_pinyin = pinyin(index(play_group, second_button), button2_pinyin_rand)
            If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button2_file Then
                button2_pinyin = "*" & button2_pinyin
            End If
            Button2.Text = button2_pinyin

        End If

        PlayBackgroundSoundFile(button2_file)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        If button3_pinyin_count > 0 Then
            If button3_pinyin_rand = button3_pinyin_count Then
                button3_pinyin_rand = 0
            Else
                button3_pinyin_rand = button3_pinyin_rand + 1
            End If

            button3_pinyin = pinyin(index(play_group, third_button), button3_pinyin_rand)
            If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button3_file Then
                button3_pinyin = "*" & button3_pinyin
            End If
            Button3.Text = button3_pinyin

        End If

        PlayBackgroundSoundFile(button3_file)

    End Sub

    ''' <summary>
    ''' Same cycle for the fourth slot, whose text is shown on Button5.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If button4_pinyin_count > 0 Then
            If button4_pinyin_rand = button4_pinyin_count Then
                button4_pinyin_rand = 0
            Else
                button4_pinyin_rand = button4_pinyin_rand + 1
            End If

            button4_pinyin = pinyin(index(play_group, fourth_button), button4_pinyin_rand)
            If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button4_file Then
                button4_pinyin = "*" & button4_pinyin
            End If
            Button5.Text = button4_pinyin

        End If

        PlayBackgroundSoundFile(button4_file)

    End Sub
    ''' <summary>
    ''' Elapsed time counts only while p_stop_flg and p_msg_opened are both 0. The display, progress
    ''' and time-limit checks below run on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If p_stop_flg = 0 And p_msg_opened = 0 Then    '0:stop
            time = time + 1
            p_sec = p_sec + 1
            ' p_sec is split into hours, minutes and seconds. For example, 3725 gives w_hour 1,
            ' w_min (3725 - 3600) \ 60 = 2 and w_sec 5.
            p_min = p_sec \ 60
            w_hour = p_sec \ 3600
            w_min = (p_sec - (w_hour * 3600)) \ 60
            w_sec = p_sec - (w_hour * 3600) - (w_min * 60)

            MDIParent1.ToolStripStatusLabel1.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

            'add training time
            If My.Settings.TrainingMGT = "1" Then
                Select Case p_stage
                    Case "41"
                        My.Settings.st1_total_time = My.Settings.st1_total_time + 1
                    Case "P1"
                        My.Settings.st2_total_time = My.Settings.st2_total_time + 1
                    Case "42"
                        My.Settings.st3_total_time = My.Settings.st3_total_time + 1
                    Case "P2"
                        My.Settings.st4_total_time = My.Settings.st4_total_time + 1
                    Case "43"
                        My.Settings.st5_total_time = My.Settings.st5_total_time + 1
                    Case "P3"
                        My.Settings.st6_total_time = My.Settings.st6_total_time + 1
                    Case "44"
                        My.Settings.st7_total_time = My.Settings.st7_total_time + 1
                    Case "P4"
                        My.Settings.st8_total_time = My.Settings.st8_total_time + 1
                    Case "K1"
                        My.Settings.st9_total_time = My.Settings.st9_total_time + 1
                End Select
                ' On the same saved date the tick adds to today's total. On a new date, if
                ' training_time is 1, the previous day's total is put at the top of the memo log
                ' first. Then the date is reset, this tick is counted as 1 for the new day, and
                ' the day count goes up by one.
                If My.Settings.today = DateTime.Now.Date Then
                    My.Settings.today_time = My.Settings.today_time + 1
                    If My.Settings.training_days = 0 Then
                        My.Settings.training_days = 1
                    End If

                Else
                    If My.Settings.training_time = 1 Then

                        w_memo = vbCrLf & DateTime.Now()

                        w_hour = My.Settings.today_time \ 3600
                        w_min = (My.Settings.today_time - (w_hour * 3600)) \ 60
                        w_sec = My.Settings.today_time - (w_hour * 3600) - (w_min * 60)

                        w_memo = w_memo & " " & My.Settings.today & "のトレーニング時間：" & w_hour & "時間 " & w_min & "分 " & w_sec & "秒．"
                        w_memo = w_memo & vbCrLf
                        My.Settings.memo = w_memo & My.Settings.memo        'プレピンドするとログが新しい日時が上に来て見やすい

                    End If
                    My.Settings.today = (DateTime.Now.Date)
                    My.Settings.today_time = 1

                    My.Settings.training_days = My.Settings.training_days + 1
                    ' The day count wraps to 0 once it passes 9999.
                    If My.Settings.training_days > 9999 Then
                        My.Settings.training_days = 0
                    End If

                End If
            End If

            '+++++++++++++ time +++++++++++++
        End If

        text_work = time
        disptime.Text = text_work.PadLeft(6)
        ' The bar is updated only up to check_time_val, so it never gets a value past the limit.
        ' no_time_limit not 0 turns the bar and the limit off.
        If time <= check_time_val AndAlso no_time_limit = 0 Then
            ProgressBar2.Value = time
        End If
        ' Shows the average seconds per question, padded to six characters. For example, time 50
        ' and count 4 gives "  12.5". With count 0 it shows the total time, so there is no
        ' division by zero.
        If count > 0 Then
            text_work = Format(time / count, "0.0")
            AV_Time.Text = text_work.PadLeft(6)
        Else
            text_work = time
            AV_Time.Text = text_work.PadLeft(6)
        End If
        ' Time over ends the round the same way as the mistake limit. Stopping Timer1 here keeps
        ' this block from running again, and p_fail_flg is set only if a wrong answer has already
        ' enabled Button14.
        If time > check_time_val And no_time_limit = 0 Then
            Dim pForm As FailForm
            ProgressBar2.Value = check_time_val
            PlayBackgroundSignalFile("NG_final.wav")
            Label8.Text = "制限時間オーバーです．「開始♪」からやり直してください．"
            Label8.ForeColor = Color.Salmon
            Timer1.Stop()
            Timer2.Stop()
            calculate_score()
            p_score_save = p_score
            p_score = 0
            stage_clear = False
            p_fail_reason = "制限時間オーバー！"
            set_high_score()
            If Button14.Enabled = True Then
                p_fail_flg = True
            Else
                p_fail_flg = False
            End If
            pForm = New FailForm
            pForm.ShowDialog()
            ' start_over_flg is set only after the modal form closes, so answer clicks stay
            ' accepted while it is open.
            start_over_flg = 1
            Button11.Text = "開始♪"
            Button13.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Starts a round: StartInit runs first, Timer2's interval is taken from p_op_answer_time, then
    ''' NextSound picks the question before its sound is played.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim pForm As LIS_msg
        pForm = New LIS_msg

        Call StartInit()
        Timer1.Start()
        Timer2.Interval = p_op_answer_time
        Timer2.Start()
        p_prev_opened = 0
        p_msg_opened = 0

        ' For stages "42" and "P2", when p_license_ng is set, each start is counted in ST3 or ST4.
        ' The count goes up only while it is below 4. A notice with the remaining runs shows only
        ' while it is below 3. For example, ST3 of 1 shows 2 runs left and 1 done.
        If (p_stage = "42" Or p_stage = "P2") And p_license_ng = True Then
            If p_stage = "42" And My.Settings.ST3 < 4 And p_license_ng = True Then
                If My.Settings.ST3 < 3 Then
                    PlayBackgroundSignalFile("NG.wav")
                    pForm.Label2.Text = "このステージは今回を含め，あと " & 3 - My.Settings.ST3 & " 回だけ実行できます．（ " & My.Settings.ST3 & " 回実行済み．）"
                    pForm.Label3.Text = "それを超えて実行するためにはライセンスキーの登録が必要です．"
                    pForm.ShowDialog()
                End If
                My.Settings.ST3 = My.Settings.ST3 + 1
            ElseIf p_stage = "P2" And My.Settings.ST4 < 4 And p_license_ng = True Then
                If My.Settings.ST4 < 3 Then
                    PlayBackgroundSignalFile("NG.wav")
                    pForm.Label2.Text = "このステージは今回を含め，あと " & 3 - My.Settings.ST4 & " 回だけ実行できます．（ " & My.Settings.ST4 & " 回実行済み．）"
                    pForm.Label3.Text = "それを超えて実行するためにはライセンスキーの登録が必要です．"
                    pForm.ShowDialog()
                End If
                My.Settings.ST4 = My.Settings.ST4 + 1
            End If
        End If


        Call NextSound()
        PlayBackgroundSoundFile(play_file)

    End Sub

    ''' <summary>
    ''' Each set_val_ method sets the stage labels, random_max, the question count q_num (matching
    ''' the "/N" label) and the sound set, then loads the stage's previous high score and target
    ''' from settings.
    ''' </summary>
    Sub set_val_41()
        'stage
        Label5.Text = "ステージ１"
        Label1.Text = "声調"
        Label2.Text = "/10"

        random_max = 28
        q_num = 10
        Call set_sound_412()
        p_prev_score = My.Settings.hs1
        p_target_score = My.Settings.st1_target

    End Sub
    Sub set_val_42()
        'stage
        Label5.Text = "ステージ３"

        Label1.Text = "声調"
        Label2.Text = "/20"

        random_max = 140
        q_num = 20
        Call set_sound_434()
        p_prev_score = My.Settings.hs3
        p_target_score = My.Settings.st3_target

    End Sub
    Sub set_val_43()
        'stage
        Label5.Text = "ステージ５"
        Label1.Text = "声調"
        Label2.Text = "/40"

        random_max = 140
        q_num = 40
        Call set_sound_434()
        p_prev_score = My.Settings.hs5
        p_target_score = My.Settings.st5_target

    End Sub
    Sub set_val_44()
        'stage
        Label5.Text = "ステージ７"
        Label1.Text = "声調"
        Label2.Text = "/80"
        random_max = 140
        q_num = 80
        Call set_sound_434()
        p_prev_score = My.Settings.hs7
        p_target_score = My.Settings.st7_target

    End Sub
    Sub set_val_P1()

        'stage
        Label5.Text = "ステージ２"
        Label1.Text = "音節"
        Label2.Text = "/10"

        random_max = 33
        q_num = 10
        Call set_sound_P12()
        p_prev_score = My.Settings.hs2
        p_target_score = My.Settings.st2_target
    End Sub
    Sub set_val_P2()

        'stage
        Label5.Text = "ステージ４"
        Label1.Text = "音節"
        Label2.Text = "/20"

        random_max = 391
        q_num = 20
        Call set_sound_P34()
        p_prev_score = My.Settings.hs4
        p_target_score = My.Settings.st4_target
    End Sub
    Sub set_val_P3()

        'stage
        Label5.Text = "ステージ６"
        Label1.Text = "音節"
        Label2.Text = "/40"

        random_max = 391
        q_num = 40
        Call set_sound_P34()
        p_prev_score = My.Settings.hs6
        p_target_score = My.Settings.st6_target
    End Sub

    Sub set_val_P4()

        'stage
        Label5.Text = "ステージ８"
        Label1.Text = "音節"
        Label2.Text = "/80"

        random_max = 391
        q_num = 80
        Call set_sound_P34()
        p_prev_score = My.Settings.hs8
        p_target_score = My.Settings.st8_target
    End Sub


    Sub set_val_K1()
        'stage
        Label5.Text = "総合ステージ"
        Label1.Text = "漢字"
        Label2.Text = "/100"

        random_max = 580
        q_num = 100
        Call set_sound_K1()
        p_prev_score = My.Settings.hs9
        p_target_score = My.Settings.st9_target
    End Sub

    ''' <summary>
    ''' Loads the stage picked by p_stage, then resets the round. An unknown code leaves the earlier
    ''' stage values in place.
    ''' </summary>
    Sub FormInit()
        Select Case p_stage
            Case "41"
                Call set_val_41()
            Case "42"
                Call set_val_42()
            Case "43"
                Call set_val_43()
            Case "44"
                Call set_val_44()
            Case "P1"
                Call set_val_P1()
            Case "P2"
                Call set_val_P2()
            Case "P3"
                Call set_val_P3()
            Case "P4"
                Call set_val_P4()
            Case "K1"
                Call set_val_K1()
        End Select
        ' Step equals Maximum, so a single PerformStep fills ProgressBar1.
        ProgressBar1.Maximum = q_num
        ProgressBar1.Step = q_num

        count = 0
        fail_count = 0
        time = 0
        disptime.Text = "     0"
        voice_flip_flg = 0
        ' The four slots start in order 1 to 4. The index(play_group, slot) lookups used by
        ' Button7 to Button10 depend on these values.
        first_button = 1
        second_button = 2
        third_button = 3
        fourth_button = 4
        ' Until Button11 is clicked, only Button6 (close) and Button11 (start) can be used, so no
        ' answer or replay can run before a question exists.
        Button4.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button5.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button6.Enabled = True
        Button11.Enabled = True
        Button11.Text = "開始♪"
        Button13.Enabled = False

        Button1.Text = ""
        Button2.Text = ""
        Button3.Text = ""
        Button5.Text = ""
        Label8.Text = "「開始♪」をクリックしてトレーニングをスタートしてください．"
        Label8.ForeColor = Color.FromArgb(&H0, &HC0, &HC0)

    End Sub

End Class
