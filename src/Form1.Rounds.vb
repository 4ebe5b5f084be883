' Drives the rounds of a tone-listening quiz on this form. StartInit resets the counters, progress
' bars, labels and button states for a new round. GoNextStage picks the next stage from the
' current course and stage, then calls StartInit and FormInit in that order. Button13 switches a
' pause state held in p_stop_flg, and CheckBox2 keeps no_time_limit in step with its check mark.
' set_sound_412 fills the parallel sound tables and the index lookup, and those tables stay empty
' until it runs.
Option Explicit On

Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' file_name, pinyin, group and type are parallel tables keyed by entry number. set_sound_412
   ''' fills only entries 1 to 28 and leaves entry 0 empty.
   ''' </summary>
   Private file_name(580) As String
   ''' <summary>
   ''' The second dimension allows columns 0 to 13, but only column 0 is written here.
   ''' </summary>
   Private pinyin(580, 13) As String
   Private group(580) As Integer
   Private type(580) As Integer
   ''' <summary>
   ''' Maps a group and a tone from 1 to 4 to an entry number. For example, index(3, 2) = 10 gives
   ''' "er2.wav" and "ér". Rows 1 to 7 are filled here, and column 0 is not used.
   ''' </summary>
   Private index(166, 4) As Integer
   ''' <summary>
   ''' Sized in set_sound_412 to indexes 0 to 580, with every element zero.
   ''' </summary>
   Private another_pinyin_count() As Integer
   Private pinyin_target As Integer
   Private play_file As String
   Private play_type As Integer
   Private count As Integer
   Private time As Integer
   Private fail_count As Integer
   Private start_over_flg As Integer
   ''' <summary>
   ''' Holds 1 when CheckBox2 is checked and 0 otherwise. Both StartInit and the CheckBox2 handler
   ''' set it.
   ''' </summary>
   Private no_time_limit As Integer
   Private text_work As String
   Private button1_file As String
   Private button2_file As String
   Private button3_file As String
   Private button4_file As String
   Private button1_pinyin As String
   Private button2_pinyin As String
   Private button3_pinyin As String
   Private button4_pinyin As String
   Private button1_pinyin_count As Integer
   Private button2_pinyin_count As Integer
   Private button3_pinyin_count As Integer
   Private button4_pinyin_count As Integer
   Private button1_pinyin_rand As Integer
   Private button2_pinyin_rand As Integer
   Private button3_pinyin_rand As Integer
   Private button4_pinyin_rand As Integer
   Private play_group As Integer
   Private play_pinyin As String
   Private q_num As Integer
   Private random_max As Integer
   Private first_button As Integer
   Private second_button As Integer
   Private third_button As Integer
   Private fourth_button As Integer
   Private check_time_val As Integer
   ''' <summary>
   ''' Created once with the form, so every round draws from the same generator.
   ''' </summary>
   Private rand_no As New Random()
   Private stage_clear As Boolean
   Private voice_flip_flg As Integer
   Private w_hour As Long
   Private w_min As Integer
   Private w_sec As Integer
   Private w_memo As String

   Public Sub StartInit()

      Label9.Text = ""
      time = 0
      RadioButton1.Checked = False
      RadioButton2.Checked = False
      RadioButton3.Checked = False

      '語数を初期化
      count = 0
      ' The integer is converted to a string implicitly. PadLeft(6) then right-aligns it, so 0
      ' shows as five spaces followed by "0".
      text_work = count
      Label6.Text = text_work.PadLeft(6)

      '再スタートフラグを初期化
      start_over_flg = 0

      'プログレスバーを初期化
      ProgressBar1.Value = 0
      ProgressBar2.Value = 0

      '点数を初期化
      fail_count = 0
      ' fail_count is also converted to text implicitly.
      Label12.Text = fail_count

      '制限時間無しをチェック
      If CheckBox2.Checked Then
         no_time_limit = 1
      Else
         no_time_limit = 0
      End If

      '問題説明
      Label8.Text = ""
      Label8.Text = "選択ボタン（ピンインの表示ボタン）で回答してください．"
      Label8.ForeColor = System.Drawing.Color.FromArgb(0, 192, 192)

      Button1.Enabled = True
      Button2.Enabled = True
      Button3.Enabled = True
      Button5.Enabled = True
      Button7.Enabled = True
      Button8.Enabled = True
      Button9.Enabled = True
      Button10.Enabled = True

      Button1.ForeColor = System.Drawing.Color.Black
      Button2.ForeColor = System.Drawing.Color.Black
      Button3.ForeColor = System.Drawing.Color.Black
      Button5.ForeColor = System.Drawing.Color.Black
      Button7.ForeColor = System.Drawing.Color.Black
      Button8.ForeColor = System.Drawing.Color.Black
      Button9.ForeColor = System.Drawing.Color.Black
      Button10.ForeColor = System.Drawing.Color.Black
      Button4.Enabled = True
      Button11.Text = "やり直し♪"

      '一旦停止ボタンの表示を戻し，ｽﾄｯﾌﾟフラグを解除
      Button13.Text = "一旦停止"
      ' Clearing the pause flag here means the next click on Button13 pauses rather than resumes.
      p_stop_flg = 0

      Button13.Enabled = True
      Button12.Enabled = False
      Button14.Enabled = False
      pinyin_target = 0
      ' Each round gets a new 34-by-5 array, which replaces whatever the previous round stored.
      p_review_file_name = New String(33, 4) {}
      ' The auto option is on when either checkbox is checked.
      If CheckBox3.Checked Or CheckBox5.Checked Then
         p_auto_option = True
      Else
         p_auto_option = False
      End If
      Label11.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
      Label12.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)


   End Sub

    ''' <summary>
    ''' While paused, only Button1 to Button5 are disabled, and Button7 to Button10 keep their
    ''' state. Resuming re-enables Button1 to Button4, enables Button5 only when play_type is 4, and
    ''' starts play_file again through PlayBackgroundSoundFile.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        'ボタン「一旦停止」「再開」のクリック処理

        If p_stop_flg = 0 Then
            p_stop_flg = 1
            Button13.Text = "再開♪"

            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False

        Else
            p_stop_flg = 0
            Button13.Text = "一旦停止"

            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            If play_type = 4 Then
                Button5.Enabled = True
            End If

            PlayBackgroundSoundFile(play_file)

        End If

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Formオブジェクトをインスタンス化する
        Dim frm As New Pinyin()
        '画面を表示する
        frm.Show()

    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Formオブジェクトをインスタンス化する
        Dim frm As New Pitch()
        '画面を表示する
        frm.Show()

    End Sub

    Private Sub GoNextStage()

        '次のレベルへ行く
        Select Case p_course
            ' Course "H" alternates the two series: 41, P1, 42, P2, 43, P3, 44, P4, then K1. The
            ' final flag is set only on the step into K1.
            Case "H"
                Select Case p_stage
                    Case "41"
                        p_stage = "P1"
                    Case "P1"
                        p_stage = "42"
                    Case "42"
                        p_stage = "P2"
                    Case "P2"
                        p_stage = "43"
                    Case "43"
                        p_stage = "P3"
                    Case "P3"
                        p_stage = "44"
                    Case "44"
                        p_stage = "P4"
                    Case "P4"
                        p_stage = "K1"
                        p_stage_final = True
                End Select

            ' Course "4" sets the final flag on reaching 44, and 44 stays at 44. A stage not
            ' listed under its course leaves p_stage unchanged.
            Case "4"
                Select Case p_stage
                    Case "41"
                        p_stage = "42"
                    Case "42"
                        p_stage = "43"
                    Case "43"
                        p_stage = "44"
                        p_stage_final = True
                    Case "44"
                        p_stage = "44"
                End Select

            ' Course "P" works the same way as course "4", with P4 as the last stage.
            Case "P"
                Select Case p_stage
                    Case "P1"
                        p_stage = "P2"
                    Case "P2"
                        p_stage = "P3"
                    Case "P3"
                        p_stage = "P4"
                        p_stage_final = True
                    Case "P4"
                        p_stage = "P4"
                End Select
        End Select

        ' These two calls run whatever the course is, so even an unchanged stage restarts with
        ' reset counters.
        StartInit()
        FormInit()

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Runs on every check change, including during a round, so the time-limit setting can
        ' change mid-round.
        If CheckBox2.Checked Then
            no_time_limit = 1
        Else
            no_time_limit = 0
        End If
    End Sub

   ''' <summary>
   ''' Loads 28 sound entries: seven groups of four tones, each holding one file name, one pinyin
   ''' string, its group number and type 4.
   ''' </summary>
   Public Sub set_sound_412()

      ' ReDim without Preserve drops earlier counts and leaves all 581 elements at zero.
      ReDim another_pinyin_count(580)

      ' Entry numbers follow (group - 1) * 4 + tone. For example, group 7 with tone 3 gives entry
      ' 27, which is "yu3.wav".
      file_name(1) = "a1.wav"
      pinyin(1, 0) = "ā"
      group(1) = 1
      type(1) = 4
      file_name(2) = "a2.wav"
      pinyin(2, 0) = "á"
      group(2) = 1
      type(2) = 4
      file_name(3) = "a3.wav"
      pinyin(3, 0) = "ǎ"
      group(3) = 1
      type(3) = 4
      file_name(4) = "a4.wav"
      pinyin(4, 0) = "à"
      group(4) = 1
      type(4) = 4

      file_name(5) = "e1.wav"
      pinyin(5, 0) = "ē"
      group(5) = 2
      type(5) = 4
      file_name(6) = "e2.wav"
      pinyin(6, 0) = "é"
      group(6) = 2
      type(6) = 4
      file_name(7) = "e3.wav"
      pinyin(7, 0) = "ě"
      group(7) = 2
      type(7) = 4
      file_name(8) = "e4.wav"
      pinyin(8, 0) = "è"
      group(8) = 2
      type(8) = 4

      file_name(9) = "er1.wav"
      pinyin(9, 0) = "ēr"
      group(9) = 3
      type(9) = 4
      file_name(10) = "er2.wav"
      pinyin(10, 0) = "ér"
      group(10) = 3
      type(10) = 4
      file_name(11) = "er3.wav"
      pinyin(11, 0) = "ěr"
      group(11) = 3
      type(11) = 4
      file_name(12) = "er4.wav"
      pinyin(12, 0) = "èr"
      group(12) = 3
      type(12) = 4

      file_name(13) = "o1.wav"
      pinyin(13, 0) = "ō"
      group(13) = 4
      type(13) = 4
      file_name(14) = "o2.wav"
      pinyin(14, 0) = "ó"
      group(14) = 4
      type(14) = 4
      file_name(15) = "o3.wav"
      pinyin(15, 0) = "ǒ"
      group(15) = 4
      type(15) = 4
      file_name(16) = "o4.wav"
      pinyin(16, 0) = "ò"
      group(16) = 4
      type(16) = 4

      file_name(17) = "wu1.wav"
      ' For groups 5 to 7, the pinyin string also carries the spelled form in parentheses, and
      ' that text is what the entry stores.
      pinyin(17, 0) = "ū (wū)"
      group(17) = 5
      type(17) = 4
      file_name(18) = "wu2.wav"
      pinyin(18, 0) = "ú (wú)"
      group(18) = 5
      type(18) = 4
      file_name(19) = "wu3.wav"
      pinyin(19, 0) = "ǔ (wǔ)"
      group(19) = 5
      type(19) = 4
      file_name(20) = "wu4.wav"
      pinyin(20, 0) = "ù (wù)"
      group(20) = 5
      type(20) = 4

      file_name(21) = "yi1.wav"
      pinyin(21, 0) = "ī (yī)"
      group(21) = 6
      type(21) = 4
      file_name(22) = "yi2.wav"
      pinyin(22, 0) = "í (yí)"
      group(22) = 6
      type(22) = 4
      file_name(23) = "yi3.wav"
      pinyin(23, 0) = "ǐ (yǐ)"
      group(23) = 6
      type(23) = 4
      file_name(24) = "yi4.wav"
      pinyin(24, 0) = "ì (yì)"
      group(24) = 6
      type(24) = 4

      file_name(25) = "yu1.wav"
      pinyin(25, 0) = "ǖ (yū)"
      group(25) = 7
      type(25) = 4
      file_name(26) = "yu2.wav"
      pinyin(26, 0) = "ǘ (yú)"
      group(26) = 7
      type(26) = 4
      file_name(27) = "yu3.wav"
      pinyin(27, 0) = "ǚ (yǔ)"
      group(27) = 7
      type(27) = 4
      file_name(28) = "yu4.wav"
      pinyin(28, 0) = "ǜ (yù)"
      group(28) = 7
      type(28) = 4

      ' This grid must agree with the entry numbers above. A group and tone that are never set
      ' here read back as 0, which is the empty entry.
      index(1, 1) = 1
      index(1, 2) = 2
      index(1, 3) = 3
      index(1, 4) = 4
      index(2, 1) = 5
      index(2, 2) = 6
      index(2, 3) = 7
      index(2, 4) = 8
      index(3, 1) = 9
      index(3, 2) = 10
      index(3, 3) = 11
      index(3, 4) = 12
      index(4, 1) = 13
      index(4, 2) = 14
      index(4, 3) = 15
      index(4, 4) = 16
      index(5, 1) = 17
      index(5, 2) = 18
      index(5, 3) = 19
      index(5, 4) = 20
      index(6, 1) = 21
      index(6, 2) = 22
      index(6, 3) = 23
      index(6, 4) = 24
      index(7, 1) = 25
      index(7, 2) = 26
      index(7, 3) = 27
      index(7, 4) = 28

   End Sub



End Class
