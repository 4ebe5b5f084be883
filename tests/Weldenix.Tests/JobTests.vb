Imports System.Globalization

''' <summary>One test a job of the program, through its windows as the program joins them.</summary>
<Collection("ui")>
Public Class JobTests

    Private Shared Function Toneless(ByVal pinyin As String) As String
        Return New String(pinyin.Normalize(Text.NormalizationForm.FormD).Where(Function(c) CharUnicodeInfo.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark).ToArray())
    End Function

    <Fact>
    Public Sub Job01_StartShowsSplashThenMainWindowWithStageSelection()
        Ui.Run(Sub()
                   Dim main_form = Ui.Main()
                   Assert.True(main_form.Visible)
                   Assert.Equal("Weldenix", main_form.Text)
                   Assert.Contains(main_form.MdiChildren, Function(c) TypeOf c Is Weldenix.Select_Form)
                   Assert.True(Ui.SplashSeen)
                   Assert.False(Application.OpenForms.OfType(Of Weldenix.SPL_Form)().Any())
                   Assert.Equal(150, Weldenix.p_op_check_time)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job02_StageSelectionOpensTrainingWindowForTheStage()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("4", "42")
                   Assert.True(f.Visible)
                   Assert.Same(Ui.Main(), f.MdiParent)
                   Assert.Equal("ステージ３", f.Label5.Text)
                   Assert.Equal("/20", f.Label2.Text)
                   Assert.Equal(20, f.ProgressBar1.Maximum)
                   Assert.Equal(Weldenix.p_select_Width + 1, f.Location.X)
                   Assert.False(f.Button1.Enabled)
                   Dim again = Ui.OpenStage("P", "P1")
                   Assert.False(f.Visible)
                   Assert.Equal("ステージ２", again.Label5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job03_StartShowsFourChoicesOfTheDrawnGroup()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "41")
                   f.Button11.PerformClick()
                   Dim texts = Ui.Choices(f).Select(Function(b) b.Text).ToArray()
                   Assert.Equal(4, texts.Distinct().Count())
                   Assert.DoesNotContain("", texts)
                   Assert.Single(texts.Select(AddressOf Toneless).Distinct())
                   Assert.Equal("やり直し♪", f.Button11.Text)
                   Assert.True(f.Button1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job04_RightAndWrongAnswersByKeyAndClick()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "41")
                   Ui.StartMarked(f)
                   Dim keys = {Windows.Forms.Keys.J, Windows.Forms.Keys.K, Windows.Forms.Keys.L, Windows.Forms.Keys.Oemplus}
                   Ui.PressKey(f, keys(Array.IndexOf(Ui.Choices(f), Ui.RightChoice(f))))
                   Assert.Equal("○", f.Label9.Text)
                   Assert.Equal("1", f.Label6.Text.Trim())

                   Dim right = Ui.RightChoice(f)
                   Ui.WrongChoice(f).PerformClick()
                   Assert.Equal("×", f.Label9.Text)
                   Assert.Equal(Color.DarkRed, right.ForeColor)
                   Assert.Equal("1", f.Label12.Text)
                   Assert.True(f.RadioButton1.Checked)
                   Assert.True(f.Button14.Enabled)
                   Assert.Equal(right.Text, Weldenix.p_review_file_name(1, 1))

                   ' The right choice after a miss goes on to the next question without credit.
                   right.PerformClick()
                   Assert.Equal("1", f.Label6.Text.Trim())
                   Assert.Empty(Ui.SeenOf("FailForm"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Job05_ClearStoresTheScoreAndGoesOnToTheNextStage()
        Ui.Run(Sub()
                   Weldenix.My.MySettings.Default.no_score = "0"
                   Ui.Answers("NextStage") = Sub(d) d.DialogResult = DialogResult.OK
                   Dim f = Ui.OpenStage("H", "41")
                   Ui.StartMarked(f)
                   Ui.AnswerRight(f, 10)
                   Assert.Contains("今回のスコア：10", Ui.SeenOf("ClearDialog").Single())
                   Assert.Contains("自己ベスト更新！", Ui.SeenOf("ClearDialog").Single())
                   Assert.Equal(10, Ui.Setting("hs1"))
                   Assert.Equal(CStr(Date.Today), Ui.Setting("hs1_dt"))
                   Assert.Equal(10, Ui.Setting("st1_prev_score"))
                   Assert.Equal(CStr(Date.Today), Ui.Setting("st1_prev_dt"))
                   Assert.Contains("ステージ１ スコア：10 クリア", CStr(Ui.Setting("memo")))
                   Assert.Single(Ui.SeenOf("NextStage"))
                   Assert.Equal("P1", Weldenix.p_stage)
                   Assert.Equal("ステージ２", f.Label5.Text)
                   Assert.Equal("開始♪", f.Button11.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job06_ClockCountsTimeAndTrainingTime()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   settings.today = Date.Today
                   Dim f = Ui.OpenStage("S", "41")
                   f.Button11.PerformClick()
                   Assert.True(Ui.WaitFor(Function() f.disptime.Text.Trim() = "2", 4000))
                   Assert.Equal(2, f.ProgressBar2.Value)
                   Assert.Equal("2", f.AV_Time.Text.Trim())
                   Assert.Matches("^\d+時間 \d+分 \d+秒$", Ui.Main().ToolStripStatusLabel1.Text)
                   Assert.Equal(2L, settings.st1_total_time)
                   Assert.Equal(2L, settings.today_time)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job07_ReplayAndStepThroughOtherSpellings()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "K1")
                   Dim listen = {f.Button7, f.Button8, f.Button9, f.Button10}
                   For round = 1 To 40
                       f.Button11.PerformClick()
                       f.Button4.PerformClick()
                       For k = 0 To 3
                           If Not listen(k).Enabled Then Continue For
                           Dim choice = Ui.Choices(f)(k)
                           Dim spellings As New List(Of String) From {choice.Text}
                           listen(k).PerformClick()
                           Do Until choice.Text = spellings(0)
                               spellings.Add(choice.Text)
                               listen(k).PerformClick()
                           Loop
                           If spellings.Count > 1 Then
                               ' Each spelling shows once before the first comes back.
                               Assert.Equal(spellings.Count, spellings.Distinct().Count())
                               Assert.All(spellings, Sub(s) Assert.Equal(Toneless(spellings(0)).Split(" "c)(0), Toneless(s).Split(" "c)(0)))
                               Return
                           End If
                       Next
                   Next
                   Assert.Fail("no choice with other spellings was drawn")
               End Sub)
    End Sub

    <Fact>
    Public Sub Job08_PauseStopsTheClockAndResumeGoesOn()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "41")
                   f.Button11.PerformClick()
                   f.Button13.PerformClick()
                   Assert.Equal("再開♪", f.Button13.Text)
                   Assert.False(f.Button1.Enabled)
                   Ui.WaitFor(Function() False, 1500)
                   Assert.Equal("0", f.disptime.Text.Trim())
                   f.Button13.PerformClick()
                   Assert.Equal("一旦停止", f.Button13.Text)
                   Assert.True(f.Button1.Enabled)
                   Assert.True(Ui.WaitFor(Function() f.disptime.Text.Trim() = "1", 2500))
               End Sub)
    End Sub

    <Fact>
    Public Sub Job09_PreviousQuestionCanBeHeardAgain()
        Ui.Run(Sub()
                   Dim opened_while_shown As Integer
                   Ui.Answers("Review_Form") = Sub(d)
                                                   opened_while_shown = Weldenix.p_msg_opened
                                                   CType(CType(d, Weldenix.Review_Form).FlowLayoutPanel1.Controls(0), Button).PerformClick()
                                                   d.Close()
                                               End Sub
                   Dim f = Ui.OpenStage("S", "41")
                   Ui.StartMarked(f)
                   Dim previous = Ui.Choices(f).Select(Function(b) b.Text).ToArray()
                   Ui.AnswerRight(f, 1)
                   Assert.True(f.Button12.Enabled)
                   f.Button12.PerformClick()
                   Dim shown = Ui.SeenOf("Review_Form").Single()
                   Assert.StartsWith("Review_Form: 前問", shown)
                   For Each p In previous
                       Assert.Contains(p, shown)
                   Next
                   Assert.Single(previous, Function(p) p.StartsWith("*"))
                   Assert.Equal(1, opened_while_shown)
                   Assert.Equal(0, Weldenix.p_msg_opened)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job10_MissesCanBeHeardAgain()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "41")
                   Ui.StartMarked(f)
                   Dim missed = Ui.RightChoice(f).Text
                   Ui.WrongChoice(f).PerformClick()
                   f.Button14.PerformClick()
                   Dim shown = Ui.SeenOf("Review_Form").Single()
                   Assert.StartsWith("Review_Form: 復習", shown)
                   Assert.EndsWith(" | " & missed, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job11_OptionsStayForTheNextWindowAndAutoAnswerAnswers()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "41")
                   f.CheckBox1.Checked = True
                   f.CheckBox4.Checked = True
                   f.RadioButton4.Checked = True
                   f.Button6.PerformClick()
                   Dim again = Ui.OpenStage("S", "41")
                   Assert.True(again.CheckBox1.Checked)
                   Assert.True(again.CheckBox4.Checked)
                   Assert.False(again.CheckBox3.Checked)

                   Weldenix.p_op_answer_time = 100
                   again.CheckBox5.Checked = True
                   Assert.True(Weldenix.p_auto_option)
                   again.Button11.PerformClick()
                   ' Until the right choice has stood on each of the four buttons.
                   Dim answered As New HashSet(Of Integer)
                   Do While answered.Count < 4
                       Dim right = Array.IndexOf(Ui.Choices(again), Ui.RightChoice(again))
                       Dim before = again.Label6.Text
                       Assert.True(Ui.WaitFor(Function() again.Label6.Text <> before, 2000))
                       Assert.Equal("○", again.Label9.Text)
                       Assert.Equal("0", again.Label12.Text)
                       answered.Add(right)
                       If again.Label6.Text.Trim() = "9" Then again.Button11.PerformClick()
                   Loop
               End Sub)
    End Sub

    <Fact>
    Public Sub Job12_LicenceStopsAPaidStageAtTheFirstRightAnswer()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "43")
                   Ui.StartMarked(f)
                   Ui.AnswerRight(f, 1)
                   Assert.Contains("このステージを実行するためにはライセンスキーの登録が必要です．", Ui.SeenOf("LIS_msg").Single())
                   Assert.Equal("開始♪", f.Button11.Text)
                   Ui.AnswerRight(f, 1)
                   Assert.Equal("1", f.Label6.Text.Trim())
                   Assert.Single(Ui.SeenOf("LIS_msg"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Job13_TrainingRecordsShowClearCopyAndSave()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   settings.hs1 = 7
                   settings.st2_prev_score = 5
                   Ui.Answers("score") = Sub(d)
                                             Dim records = CType(d, Weldenix.score)
                                             records.Button5.PerformClick()
                                             records.TabControl1.SelectedTab = records.TabPage2
                                             records.Button9.PerformClick()
                                             records.Button2.PerformClick()
                                         End Sub
                   Ui.Main().ScoreToolStripMenuItem.PerformClick()
                   Dim shown = Ui.SeenOf("score").Single()
                   Assert.Contains("(/10)", shown)
                   Assert.Contains("内容を保存しました．", Ui.SeenOf("MSG_Form").Single())
                   Assert.Equal(0, settings.hs1)
                   Assert.Equal(5, settings.st2_prev_score)
                   Assert.Contains("トレーニング状況", settings.memo)
                   Assert.Contains("     1        0", settings.memo)
                   Assert.False(Application.OpenForms.OfType(Of Weldenix.score)().Any())
               End Sub)
    End Sub

    <Fact>
    Public Sub Job14_OptionWindowChangesTargetsAndTrainingManagement()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   Ui.Answers("score") = Sub(d)
                                             Dim records = CType(d, Weldenix.score)
                                             records.Button8.PerformClick()
                                             records.Button11.PerformClick()
                                             records.Button1.PerformClick()
                                         End Sub
                   Ui.Answers("Option_Form") = Sub(d)
                                                   Dim options = CType(d, Weldenix.Option_Form)
                                                   If Weldenix.p_where_from = "target" Then
                                                       options.NumericUpDown1.Value = 25
                                                   Else
                                                       options.CheckBox1.Checked = False
                                                   End If
                                                   options.Button1.PerformClick()
                                               End Sub
                   Ui.Main().ScoreToolStripMenuItem.PerformClick()
                   Assert.StartsWith("Option_Form: 目標スコアの変更", Ui.SeenOf("Option_Form")(0))
                   Assert.StartsWith("Option_Form: トレーニング状況管理", Ui.SeenOf("Option_Form")(1))
                   Assert.Equal(25UI, settings.st1_target)
                   Assert.Equal("0", settings.TrainingMGT)

                   Ui.Answers("score") = Sub(d) d.Close()
                   Ui.Main().ScoreToolStripMenuItem.PerformClick()
                   Assert.Contains("(/25)", Ui.SeenOf("score")(1))

                   Dim f = Ui.OpenStage("S", "41")
                   f.Button11.PerformClick()
                   Assert.True(Ui.WaitFor(Function() f.disptime.Text.Trim() = "2", 4000))
                   Assert.Equal(0L, settings.st1_total_time)
               End Sub)
    End Sub

End Class
