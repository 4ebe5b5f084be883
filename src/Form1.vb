Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

    ''' <summary>
    ''' WithEvents on these control fields lets the Handles clauses below attach the form's event
    ''' handlers to the controls the designer creates.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents disptime As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents AV_Time As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton

#End Region

    ''' <summary>
    ''' Copies the shared p_op_* option strings into the check boxes and radio buttons. Setting
    ''' Checked raises CheckedChanged only when the value actually changes; the handlers below then
    ''' write the same option string back and, for CheckBox3 and CheckBox5, recompute p_auto_option.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the form is maximized or minimized, RestoreBounds supplies its normal size instead.
        If Me.WindowState = FormWindowState.Normal Then
            ' The normal-state size is stored in p_Form1_Width and p_Form1_Height for use outside
            ' this form.
            p_Form1_Width = Me.Width
            p_Form1_Height = Me.Height
        Else
            p_Form1_Width = Me.RestoreBounds.Width
            p_Form1_Height = Me.RestoreBounds.Height
        End If
        With Me
            ' Places the form at the top edge, one pixel right of p_select_Width.
            .Location = New Point(p_select_Width + 1, 0)
            ' Cleared here and set to 1 in Form1_FormClosed, so other code can tell whether this
            ' form is still open.
            p_form_closed = 0
            '音声再生，使い方選択の番号（p_op_voice）
            If p_op_voice = "1" Then
                RadioButton4.Checked = True
            End If
            If p_op_voice = "2" Then
                RadioButton5.Checked = True
            End If
            If p_op_voice = "3" Then
                RadioButton6.Checked = True
            End If
            If p_op_voice = "4" Then
                RadioButton7.Checked = True
            End If
            '速度設定
            If p_op_double_speed = "1" Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If
            '３秒制限設定
            If p_op_no_timer = "1" Then
                CheckBox2.Checked = True
            Else
                CheckBox2.Checked = False
            End If
            '正誤表示設定
            If p_op_answer = "1" Then
                CheckBox3.Checked = True
            Else
                CheckBox3.Checked = False
            End If
            '自動チェック
            If p_op_no_check = "1" Then
                CheckBox4.Checked = True
            Else
                CheckBox4.Checked = False
            End If
            ' Shows the limit as a denominator. For example, with p_op_check_time = 5 the label
            ' reads "/5".
            Label10.Text = "/" & p_op_check_time
            ' Maximum and Step are equal, so a single PerformStep fills the bar.
            ProgressBar2.Maximum = p_op_check_time
            ProgressBar2.Step = p_op_check_time
            ' check_time_val starts at the full limit each time the form loads.
            check_time_val = p_op_check_time
            '自動回答
            If p_op_auto_answer = "1" Then
                CheckBox5.Checked = True
            Else
                CheckBox5.Checked = False
            End If
            ' Cleared before FormInit, so the final-stage branch in success runs only if something
            ' sets it again during this session.
            p_stage_final = False
            FormInit()
            ' Only the heading is written here. The total time itself is not filled in at this
            ' point.
            MDIParent1.ToolStripStatusLabel.Text = "今回のトレーニング合計時間："
        End With
    End Sub

    ''' <summary>
    ''' Both flags go to 1 whenever the form closes, whether through Me.Close in success or by the
    ''' user.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        p_form_closed = 1
        p_form_reset = 1
    End Sub

    ''' <summary>
    ''' Each key is mapped to a button's PerformClick, so answering by key runs the same Click
    ''' handler as a mouse click.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.J
                Button1.PerformClick()
            Case Keys.K
                Button2.PerformClick()
            Case Keys.L
                Button3.PerformClick()
            ' J K L ; U I O P and A S D F Q W E R map to the same eight buttons, so either hand
            ' can answer.
            Case Keys.Oemplus
                ' PerformClick raises Click only when the button can be selected. When
                ' set_button_text disables Button5 and Button10 for a three-choice group, these
                ' keys do nothing.
                Button5.PerformClick()
            Case Keys.U
                Button7.PerformClick()
            Case Keys.I
                Button8.PerformClick()
            Case Keys.O
                Button9.PerformClick()
            Case Keys.P
                Button10.PerformClick()
            Case Keys.A
                Button1.PerformClick()
            Case Keys.S
                Button2.PerformClick()
            Case Keys.D
                Button3.PerformClick()
            Case Keys.F
                Button5.PerformClick()
            Case Keys.Q
                Button7.PerformClick()
            Case Keys.W
                Button8.PerformClick()
            Case Keys.E
                Button9.PerformClick()
            Case Keys.R
                Button10.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Saves the current choices as the previous question before a new target is drawn, because the
    ''' draw overwrites play_file.
    ''' </summary>
    Public Sub NextSound()
        '次の問題
        If Not Button1.Text = "" Then
            ' Button12 opens the previous-question review, so it is enabled only once a question
            ' has been shown, that is, when Button1 has text.
            Button12.Enabled = True
            ' Each button's file is copied into the matching p_prev_file_* slot, and its pinyin
            ' into the matching p_prev_pinyin_* slot. Review_Form, opened with p_where_from =
            ' "prev", has these to show.
            p_prev_file_1 = button1_file
            ' A leading "*" marks which previous choice held the played syllable. The check keeps
            ' an already marked pinyin from getting a second "*".
            If play_file = button1_file And Not button1_pinyin.Substring(0, 1) = "*" Then
                p_prev_pinyin_1 = "*" & button1_pinyin
            Else
                p_prev_pinyin_1 = button1_pinyin
            End If
            ' Same marking rule as the first choice, applied to the second button.
            p_prev_file_2 = button2_file
            If play_file = button2_file And Not button2_pinyin.Substring(0, 1) = "*" Then
                p_prev_pinyin_2 = "*" & button2_pinyin
            Else
                p_prev_pinyin_2 = button2_pinyin
            End If
            ' Same marking rule, applied to the third button.
            p_prev_file_3 = button3_file
            If play_file = button3_file And Not button3_pinyin.Substring(0, 1) = "*" Then
                p_prev_pinyin_3 = "*" & button3_pinyin
            Else
                p_prev_pinyin_3 = button3_pinyin
            End If
            ' An empty fourth pinyin means there was no fourth choice, so its previous entry is
            ' cleared.
            If button4_pinyin = "" Then
                p_prev_pinyin_4 = ""
            Else
                ' p_prev_file_4 is updated only when a fourth choice existed. Otherwise it keeps
                ' its older value, while p_prev_pinyin_4 is blanked above.
                p_prev_file_4 = button4_file
                If play_file = button4_file And Not button4_pinyin.Substring(0, 1) = "*" Then
                    p_prev_pinyin_4 = "*" & button4_pinyin
                Else
                    p_prev_pinyin_4 = button4_pinyin
                End If
            End If
        End If
        ' Randomize with no argument seeds Rnd from the system timer, so question order differs
        ' between runs.
        Randomize()
        ' Rnd() is in [0, 1), so this gives 1 through random_max. For example, with random_max =
        ' 50 the result is 1 to 50, and index 0 is never drawn.
        pinyin_target = Int(random_max * Rnd() + 1)
        ' file_name, pinyin, group and type are parallel arrays indexed by pinyin_target. Column 0
        ' of pinyin is the form shown on the buttons.
        play_file = file_name(pinyin_target)
        play_pinyin = pinyin(pinyin_target, 0)
        play_group = group(pinyin_target)
        play_type = type(pinyin_target)
        '選択ボタンにメモリーされた文字（連続する文字と重ならない）を設定
        set_button_text()
    End Sub

    ''' <summary>
    ''' Fills the choice buttons from the group of the question just drawn. Each button's file,
    ''' pinyin and another_pinyin_count come from the entry that index returns for play_group and
    ''' the button's slot (first_button through fourth_button).
    ''' </summary>
    Sub set_button_text()
        '選択ボタンの設定（同じグループの音声）
        Dim button_index As Integer
        button_index = index(play_group, first_button)
        button1_file = file_name(button_index)
        button1_pinyin = pinyin(button_index, 0)
        button1_pinyin_count = another_pinyin_count(button_index)
        ' The *_pinyin_rand values are reset to 0 for every new question, so no earlier
        ' alternative-pinyin choice carries over.
        button1_pinyin_rand = 0
        ' With answer display (CheckBox3) or auto answer (CheckBox5) on, the correct button's text
        ' gets a leading "*". NextSound later checks for this mark so it does not add a second
        ' one.
        If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button1_file Then
            button1_pinyin = "*" & button1_pinyin
        End If
        ' Button1 through Button3 show the first three choices.
        Button1.Text = button1_pinyin
        button_index = index(play_group, second_button)
        button2_file = file_name(button_index)
        button2_pinyin = pinyin(button_index, 0)
        button2_pinyin_count = another_pinyin_count(button_index)
        button2_pinyin_rand = 0
        If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button2_file Then
            button2_pinyin = "*" & button2_pinyin
        End If
        Button2.Text = button2_pinyin
        button_index = index(play_group, third_button)
        button3_file = file_name(button_index)
        button3_pinyin = pinyin(button_index, 0)
        button3_pinyin_count = another_pinyin_count(button_index)
        button3_pinyin_rand = 0
        If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button3_file Then
            button3_pinyin = "*" & button3_pinyin
        End If
        Button3.Text = button3_pinyin
        ' A group of three has no fourth choice.
        If play_type = 4 Then
            button_index = index(play_group, fourth_button)
            button4_file = file_name(button_index)
            button4_pinyin = pinyin(button_index, 0)
            button4_pinyin_count = another_pinyin_count(button_index)
            button4_pinyin_rand = 0
            If (CheckBox3.Checked = True Or CheckBox5.Checked = True) And play_file = button4_file Then
                button4_pinyin = "*" & button4_pinyin
            End If
            Button5.Text = button4_pinyin
            Button5.Enabled = True
            Button10.Enabled = True
        Else
            ' Blanking button4_pinyin here is what makes NextSound clear p_prev_pinyin_4 for the
            ' next question.
            button4_file = ""
            button4_pinyin = ""
            button4_pinyin_count = 0
            button4_pinyin_rand = 0
            Button5.Text = ""
            Button5.Enabled = False
            Button10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Handles a correct answer. It updates the count and progress bar, applies the license checks,
    ''' and then either moves to the next question or finishes the stage: score, saved results and
    ''' the follow-up dialogs.
    ''' </summary>
    Public Sub success()
        '正解

        '数値を設定し，表示する
        Dim ClearDialog_F As ClearDialog
        Dim LIS_msg_F As LIS_msg
        ' The license message form is created on every call, though it is shown only in the two
        ' license branches below.
        LIS_msg_F = New LIS_msg

        ' A teal message color is set first. The license branches override it with Salmon.
        Label8.ForeColor = Color.FromArgb(0, 192, 192)
        ' "×" means the previous try at this question was wrong. Decrementing here and
        ' incrementing below leaves count unchanged, so a retried question earns no credit.
        If Label9.Text = "×" Then
            Label9.Text = ""
            count = count - 1
            Label8.Text = "選択ボタン（ピンインの表示ボタン）で回答してください．"
        Else
            Label9.Text = "○"
            Label8.Text = "前問は正解でした．選択ボタン（ピンインの表示ボタン）で本問に回答してください．"
        End If
        Label9.ForeColor = Color.Lime
        ' For a first-try correct answer, count rises by one. For example, count 12 becomes 13 and
        ' the progress bar moves to 13.
        count = count + 1
        ' Value must stay within the bar's Minimum..Maximum range, or the assignment throws.
        ProgressBar1.Value = count
        text_work = count
        ' Right-aligns the count to six characters, so 12 becomes "    12".
        Label6.Text = text_work.PadLeft(6)
        'クリアの確認，クリアならば，「ClearDialog_F」に制御

        'フリーキーが使えない場合の処置
        If Not p_stage = "41" And Not p_stage = "42" And Not p_stage = "P1" And Not p_stage = "P2" Then
            If p_license_ng Then
                PlayBackgroundSignalFile("NG.wav")
                Label8.Text = "実行するためにはライセンスキーの登録が必要です．"
                Label8.ForeColor = Color.Salmon
                ' Both timers are stopped before the modal dialog, because Windows Forms timers
                ' keep ticking while it is open.
                Timer1.Stop()
                Timer2.Stop()
                LIS_msg_F.Label2.Text = "このステージを実行するためにはライセンスキーの登録が必要です．"
                LIS_msg_F.ShowDialog()
                ' These lines return the form to its start state, so the next "開始♪" click starts
                ' the stage over.
                start_over_flg = 1
                Button11.Text = "開始♪"
                Button13.Enabled = False
                Exit Sub
            End If
        End If
        ' VB's And binds tighter than Or, so this reads as (stage "42" with ST3 above 3) or (stage
        ' "P2" with ST4 above 3). Without a license, each of these two free stages allows only up
        ' to three runs.
        If p_stage = "42" And My.Settings.ST3 > 3 Or p_stage = "P2" And My.Settings.ST4 > 3 Then
            If p_license_ng Then
                PlayBackgroundSignalFile("NG.wav")
                Label8.Text = "実行するためにはライセンスキーの登録が必要です．"
                Label8.ForeColor = Color.Salmon
                Timer1.Stop()
                Timer2.Stop()
                LIS_msg_F.Label2.Text = "このステージを 3 回を超えて実行するためにはライセンスキーの登録が必要です．"
                LIS_msg_F.ShowDialog()
                start_over_flg = 1
                Button11.Text = "開始♪"
                Button13.Enabled = False
                Exit Sub
            End If
        End If

        ' count is compared with the question total. For example, with q_num = 50, a count of 49
        ' continues to the next question and a count of 50 clears the stage.
        If count < q_num Then
            'クリアでない
            '続行

            '選択ボタンの前景色を黒色にする
            Button1.ForeColor = Color.Black
            ' Every choice button's text color is reset to black before the next question is set.
            Button2.ForeColor = Color.Black
            Button3.ForeColor = Color.Black
            Button5.ForeColor = Color.Black
            Button7.ForeColor = Color.Black
            Button8.ForeColor = Color.Black
            Button9.ForeColor = Color.Black
            Button10.ForeColor = Color.Black
            '次の問題を設定する
            NextSound()
            ' This must follow NextSound, which sets play_file.
            PlayBackgroundSoundFile(play_file)
            ' The clear branch below is skipped while questions remain.
            Exit Sub
        End If

        'クリア
        calculate_score()
        Label8.Text = "このステージはクリアです！（「閉じる」または「開始♪」をクリックしてください．）"
        count = 0
        fail_count = 0
        ' Timer1 and Timer2 are stopped, so neither ticks while the result dialogs are open.
        ' Stopping Timer2 also halts auto answering.
        Timer1.Stop()

        Timer2.Stop()

        ' Resets the stage time and sets start_over_flg, so the next "開始♪" click begins a new run
        ' of the stage.
        time = 0
        start_over_flg = 1
        Button11.Text = "開始♪"
        Button13.Enabled = False
        Button11.Focus()
        ' Keeps the calculated score, because p_score may be zeroed before it is recorded.
        p_score_save = p_score
        ' Set before set_high_score, so its score log records "クリア" rather than a failure reason.
        stage_clear = True
        ' When no_score is "1" and p_auto_option is set, a score of 0 is recorded instead of the
        ' earned one.
        If My.Settings.no_score = "1" And p_auto_option Then
            p_score = 0
            set_high_score()
        Else
            set_high_score()
        End If
        ' The review button is taken as the sign that at least one answer failed in this run.
        If Button14.Enabled Then    '失敗があるとき
            p_fail_flg = True
        Else
            p_fail_flg = False
        End If
        PlayBackgroundSignalFile("OK.wav")
        'ClearDialogの表示
        ClearDialog_F = New ClearDialog
        ' ShowDialog blocks until the clear dialog closes, so the steps below run only afterward.
        ClearDialog_F.ShowDialog()
        ' After the final stage, OK on the closing dialog ends training and closes this form. Any
        ' other result stays on the form.
        If p_stage_final Then
            PlayBackgroundSignalFile("OK_final.wav")
            Dim CloseTraining_F As CloseTraining
            CloseTraining_F = New CloseTraining
            CloseTraining_F.ShowDialog()
            ' The dialog result is read from the form after ShowDialog returns. Closing by any
            ' other means counts as not OK.
            If CloseTraining_F.DialogResult = DialogResult.OK Then
                p_stop_flg = 0
                Me.Close()
            Else
                Button11.Focus()
            End If
            Exit Sub
        End If
        ' Course "S" never offers a next stage.
        If p_course = "S" Then
            Exit Sub
        End If
        ' The next-stage dialog appears for every course except "S" and for every stage except the
        ' final one. GoNextStage runs only on OK.
        Dim NextStage_F As NextStage
        NextStage_F = New NextStage
        NextStage_F.ShowDialog()
        If NextStage_F.DialogResult = DialogResult.OK Then
            GoNextStage()
        End If
        Button11.Focus()
    End Sub

    ''' <summary>
    ''' Integer division \ truncates the result. With q_num = 50 and fail_count = 5 at clear time
    ''' (count = 50), the score is 45 * 50 \ 10 = 225. A clean run gives 2500 \ 10 = 250. If
    ''' fail_count exceeds count, the negative result is clamped to 0.
    ''' </summary>
    Sub calculate_score()
        'スコアの計算（ミスなしのクリアで目標スコアの初期値）
        p_score = (count - fail_count) * q_num \ 10
        If p_score < 0 Then
            p_score = 0
        End If
    End Sub

    ''' <summary>
    ''' For each stage code, it stores the latest score and date, and raises the personal best only
    ''' on a strictly higher score. A tie keeps the older best and its date. Unknown stage codes
    ''' save nothing but can still be logged.
    ''' </summary>
    Sub set_high_score()
        '直近スコア，自己ベストの保存（ステージ番号は Timer1_Tick と同じ）
        Select Case p_stage
            Case "41"
                My.Settings.st1_prev_score = p_score
                ' DateTime.Now.Date drops the time of day, so these fields hold dates at midnight.
                My.Settings.st1_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs1 Then
                    My.Settings.hs1 = p_score
                    My.Settings.hs1_dt = DateTime.Now.Date
                End If
            Case "P1"
                My.Settings.st2_prev_score = p_score
                My.Settings.st2_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs2 Then
                    My.Settings.hs2 = p_score
                    My.Settings.hs2_dt = DateTime.Now.Date
                End If
            Case "42"
                My.Settings.st3_prev_score = p_score
                My.Settings.st3_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs3 Then
                    My.Settings.hs3 = p_score
                    My.Settings.hs3_dt = DateTime.Now.Date
                End If
            Case "P2"
                My.Settings.st4_prev_score = p_score
                My.Settings.st4_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs4 Then
                    My.Settings.hs4 = p_score
                    My.Settings.hs4_dt = DateTime.Now.Date
                End If
            Case "43"
                My.Settings.st5_prev_score = p_score
                My.Settings.st5_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs5 Then
                    My.Settings.hs5 = p_score
                    My.Settings.hs5_dt = DateTime.Now.Date
                End If
            Case "P3"
                My.Settings.st6_prev_score = p_score
                My.Settings.st6_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs6 Then
                    My.Settings.hs6 = p_score
                    My.Settings.hs6_dt = DateTime.Now.Date
                End If
            Case "44"
                My.Settings.st7_prev_score = p_score
                My.Settings.st7_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs7 Then
                    My.Settings.hs7 = p_score
                    My.Settings.hs7_dt = DateTime.Now.Date
                End If
            Case "P4"
                My.Settings.st8_prev_score = p_score
                My.Settings.st8_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs8 Then
                    My.Settings.hs8 = p_score
                    My.Settings.hs8_dt = DateTime.Now.Date
                End If
            Case "K1"
                My.Settings.st9_prev_score = p_score
                My.Settings.st9_prev_dt = DateTime.Now.Date
                If p_score > My.Settings.hs9 Then
                    My.Settings.hs9 = p_score
                    My.Settings.hs9_dt = DateTime.Now.Date
                End If
        End Select
        'スコアのログ
        If My.Settings.score_log = "1" Then
            If stage_clear Or My.Settings.score_all_log = "1" Then
                w_memo = vbCrLf & DateTime.Now() & " " & Label5.Text & " スコア：" & p_score & " "
                If stage_clear Then
                    w_memo = w_memo & "クリア"
                Else
                    w_memo = w_memo & p_fail_reason
                End If
                w_memo = w_memo & vbCrLf
                ' Each new entry is put in front of the existing memo, so the newest result
                ' appears first.
                My.Settings.memo = w_memo & My.Settings.memo
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the current question in row fail_count of p_review_file_name: column 0 holds the
    ''' file and column 1 holds p_review_pinyin. Once fail_count exceeds 33, nothing more is stored.
    ''' </summary>
    Sub set_review_target()
        '復習問題の設定（33 問まで）
        If fail_count <= 33 Then
            p_review_file_name(fail_count, 0) = play_file
            p_review_file_name(fail_count, 1) = p_review_pinyin
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        '前問
        Dim frm As New Review_Form()
        ' Tells Review_Form to show the previous question saved by NextSound. p_prev_opened is set
        ' only on this path.
        p_where_from = "prev"
        p_prev_opened = 1
        ' p_msg_opened stays 1 while the modal review is open, which keeps Timer2_Tick from
        ' auto-clicking behind it. It is reset once ShowDialog returns.
        p_msg_opened = 1
        frm.ShowDialog()
        p_msg_opened = 0
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        '復習
        Dim frm As New Review_Form()
        ' Same as the previous-question review, but with p_where_from = "review" for the failed
        ' questions. p_prev_opened is left unchanged.
        p_where_from = "review"
        p_msg_opened = 1
        frm.ShowDialog()
        p_msg_opened = 0
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Writes the check box state back to the shared option string as "1" or "0".
        If CheckBox1.Checked Then
            p_op_double_speed = "1"
        Else
            p_op_double_speed = "0"
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            p_op_answer = "1"
        Else
            p_op_answer = "0"
        End If
        ' p_auto_option is true while either answer display or auto answer is on. In success it
        ' decides whether no_score forces a recorded score of 0.
        If CheckBox3.Checked Or CheckBox5.Checked Then
            p_auto_option = True
        Else
            p_auto_option = False
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' Stores the auto-check option as "1" or "0".
        If CheckBox4.Checked Then
            p_op_no_check = "1"
        Else
            p_op_no_check = "0"
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            p_op_auto_answer = "1"
        Else
            p_op_auto_answer = "0"
        End If
        ' Recomputed from both boxes here as well, so clearing one box keeps p_auto_option true
        ' while the other is still checked.
        If CheckBox3.Checked Or CheckBox5.Checked Then
            p_auto_option = True
        Else
            p_auto_option = False
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when RadioButton6 becomes checked and when it becomes unchecked,
    ''' so either change resets voice_flip_flg.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        'A-B リピートは女性の音声から
        voice_flip_flg = 0
    End Sub

    ''' <summary>
    ''' On each tick it clicks the correct choice, but only while auto answer is on, no restart is
    ''' pending, p_stop_flg is 0 and no review dialog is open.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        '自動回答（正解をクリックする）
        If CheckBox5.Checked And start_over_flg = 0 And p_stop_flg = 0 And p_msg_opened = 0 Then
            ' Select Case compares play_file with each button's file in order, and the first match
            ' is clicked. The fourth choice is clicked through Button5.
            Select Case play_file
                Case button1_file
                    Button1.PerformClick()
                Case button2_file
                    Button2.PerformClick()
                Case button3_file
                    Button3.PerformClick()
                Case button4_file
                    Button5.PerformClick()
            End Select
        End If
    End Sub

End Class
