''' <summary>The rules that the jobs rest on.</summary>
<Collection("ui")>
Public Class RuleTests

    <Theory>
    <InlineData("4", "41", True, "42", "ステージ３")>
    <InlineData("P", "P1", True, "P2", "ステージ４")>
    <InlineData("H", "42", True, "P2", "ステージ４")>
    <InlineData("H", "41", False, "41", "ステージ１")>
    <InlineData("S", "P1", True, "P1", "ステージ２")>
    Public Sub CourseOrderAfterAClear(ByVal course As String, ByVal stage As String, ByVal go_on As Boolean, ByVal next_stage As String, ByVal next_name As String)
        Ui.Run(Sub()
                   Ui.Answers("NextStage") = Sub(d) d.DialogResult = If(go_on, DialogResult.OK, DialogResult.Cancel)
                   Dim f = Ui.OpenStage(course, stage)
                   Ui.StartMarked(f)
                   Ui.AnswerRight(f, f.ProgressBar1.Maximum)
                   Assert.Single(Ui.SeenOf("ClearDialog"))
                   Assert.Equal(course <> "S", Ui.SeenOf("NextStage").Any())
                   Assert.Equal(next_stage, Weldenix.p_stage)
                   Assert.Equal(next_name, f.Label5.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData("P1", 2)>
    <InlineData("42", 3)>
    <InlineData("P2", 4)>
    Public Sub AClearIsStoredInTheStagesSlot(ByVal stage As String, ByVal slot As Integer)
        Ui.Run(Sub()
                   Weldenix.My.MySettings.Default.no_score = "0"
                   Dim f = Ui.OpenStage("S", stage)
                   Ui.StartMarked(f)
                   Ui.AnswerRight(f, f.ProgressBar1.Maximum)
                   Dim score = f.ProgressBar1.Maximum * f.ProgressBar1.Maximum \ 10
                   Assert.Equal(score, Ui.Setting("hs" & slot))
                   Assert.Equal(score, Ui.Setting("st" & slot & "_prev_score"))
                   Assert.Equal(CStr(Date.Today), Ui.Setting("hs" & slot & "_dt"))
                   For other = 1 To 9
                       If other <> slot Then Assert.Equal(0, Ui.Setting("st" & other & "_prev_score"))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ALowerScoreKeepsTheBestAndMissesLowerTheScore()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   settings.no_score = "0"
                   settings.hs1 = 9
                   settings.hs1_dt = "old"
                   Dim f = Ui.OpenStage("S", "41")
                   f.CheckBox4.Checked = True
                   Ui.StartMarked(f)
                   Ui.WrongChoice(f).PerformClick()
                   Ui.AnswerRight(f, 1)
                   Ui.WrongChoice(f).PerformClick()
                   Ui.AnswerRight(f, 11)
                   Assert.Contains("今回のスコア：8", Ui.SeenOf("ClearDialog").Single())
                   Assert.DoesNotContain("自己ベスト更新！", Ui.SeenOf("ClearDialog").Single())
                   Assert.Contains("不正解の問題は「復習」で聞き直すことができます．", Ui.SeenOf("ClearDialog").Single())
                   Assert.Equal(9, settings.hs1)
                   Assert.Equal("old", settings.hs1_dt)
                   Assert.Equal(8, settings.st1_prev_score)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithNoScoreAShownAnswerRecordsZero()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   Dim f = Ui.OpenStage("S", "41")
                   Ui.StartMarked(f)
                   Ui.AnswerRight(f, 10)
                   Dim shown = Ui.SeenOf("ClearDialog").Single()
                   Assert.Contains("今回のスコア：10", shown)
                   Assert.DoesNotContain("自己ベスト更新！", shown)
                   Assert.Equal(0, settings.hs1)
                   Assert.Equal(CStr(Date.Today), settings.st1_prev_dt)
                   Assert.Contains("ステージ１ スコア：0 クリア", settings.memo)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheThirdMissEndsTheRound()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   settings.score_all_log = "1"
                   Dim f = Ui.OpenStage("S", "41")
                   Ui.StartMarked(f)
                   For i = 1 To 3
                       Ui.WrongChoice(f).PerformClick()
                   Next
                   Dim shown = Ui.SeenOf("FailForm").Single()
                   Assert.Contains("３問不正解！", shown)
                   Assert.Contains("今回のスコア：0", shown)
                   Assert.Contains("不正解の問題は「復習」で聞き直すことができます．", shown)
                   Assert.Equal("3", f.Label12.Text)
                   Assert.True(f.RadioButton1.Checked And f.RadioButton2.Checked And f.RadioButton3.Checked)
                   Assert.Equal("開始♪", f.Button11.Text)
                   Assert.Contains("ステージ１ スコア：0 ３問不正解！", settings.memo)
                   ' The round has ended: a choice does nothing.
                   Ui.WrongChoice(f).PerformClick()
                   Assert.Equal("3", f.Label12.Text)
                   Assert.Single(Ui.SeenOf("FailForm"))
               End Sub)
    End Sub

    <Fact>
    Public Sub WithCheckBox4MissesAreCountedButTheRoundGoesOn()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "41")
                   f.CheckBox4.Checked = True
                   Ui.StartMarked(f)
                   For i = 1 To 4
                       Ui.WrongChoice(f).PerformClick()
                   Next
                   Assert.Empty(Ui.SeenOf("FailForm"))
                   Assert.Equal("4", f.Label12.Text)
                   Assert.Equal("やり直し♪", f.Button11.Text)
                   Assert.Equal(Weldenix.p_review_file_name(1, 0), Weldenix.p_review_file_name(4, 0))
               End Sub)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TheTimeLimitEndsTheRoundUnlessLifted(ByVal no_limit As Boolean)
        Ui.Run(Sub()
                   Weldenix.p_op_check_time = 2
                   Dim f = Ui.OpenStage("S", "41")
                   Assert.Equal("/2", f.Label10.Text)
                   f.CheckBox2.Checked = no_limit
                   f.Timer1.Interval = 100
                   f.Button11.PerformClick()
                   Ui.WaitFor(Function() Ui.SeenOf("FailForm").Any(), 1500)
                   If no_limit Then
                       Assert.Empty(Ui.SeenOf("FailForm"))
                       Assert.True(CInt(f.disptime.Text) > 5)
                   Else
                       Assert.Contains("制限時間オーバー！", Ui.SeenOf("FailForm").Single())
                       Assert.DoesNotContain("不正解の問題は", Ui.SeenOf("FailForm").Single())
                       Assert.Equal("3", f.disptime.Text.Trim())
                       Assert.Equal("開始♪", f.Button11.Text)
                   End If
               End Sub)
    End Sub

    <Theory>
    <InlineData("42", 2, True, 3)>
    <InlineData("42", 3, False, 4)>
    <InlineData("P2", 0, True, 1)>
    Public Sub FreeRunsOfStages42AndP2AreCounted(ByVal stage As String, ByVal runs As Integer, ByVal notice As Boolean, ByVal counted As Integer)
        Ui.Run(Sub()
                   Dim counter = If(stage = "42", "ST3", "ST4")
                   Weldenix.My.MySettings.Default(counter) = runs
                   Dim f = Ui.OpenStage("S", stage)
                   Ui.StartMarked(f)
                   Assert.Equal(notice, Ui.SeenOf("LIS_msg").Any())
                   If notice Then Assert.Contains("あと " & 3 - runs & " 回だけ実行できます", Ui.SeenOf("LIS_msg").Single())
                   Assert.Equal(counted, Ui.Setting(counter))
                   Ui.AnswerRight(f, 1)
                   Assert.Equal("1", f.Label6.Text.Trim())
               End Sub)
    End Sub

    <Theory>
    <InlineData("42", "ST3")>
    <InlineData("P2", "ST4")>
    Public Sub PastThreeFreeRunsTheFirstRightAnswerStops(ByVal stage As String, ByVal counter As String)
        Ui.Run(Sub()
                   Weldenix.My.MySettings.Default(counter) = 4
                   Dim f = Ui.OpenStage("S", stage)
                   Ui.StartMarked(f)
                   Assert.Empty(Ui.SeenOf("LIS_msg"))
                   Ui.AnswerRight(f, 1)
                   Assert.Contains("このステージを 3 回を超えて実行するためにはライセンスキーの登録が必要です．", Ui.SeenOf("LIS_msg").Single())
                   Assert.Equal("開始♪", f.Button11.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AGroupOfThreeLeavesTheFourthChoiceEmpty()
        Ui.Run(Sub()
                   Dim f = Ui.OpenStage("S", "P1")
                   For round = 1 To 60
                       f.Button11.PerformClick()
                       If f.Button5.Text = "" Then
                           Assert.False(f.Button5.Enabled)
                           Assert.False(f.Button10.Enabled)
                           Assert.DoesNotContain("", {f.Button1.Text, f.Button2.Text, f.Button3.Text})
                           Return
                       End If
                       Assert.True(f.Button5.Enabled)
                   Next
                   Assert.Fail("no group of three was drawn")
               End Sub)
    End Sub

    <Fact>
    Public Sub ANewDayPutsTheLastDaysTimeInTheMemo()
        Ui.Run(Sub()
                   Dim settings = Weldenix.My.MySettings.Default
                   settings.today = Date.Today.AddDays(-1)
                   settings.today_time = 3725
                   settings.training_days = 4
                   Dim f = Ui.OpenStage("S", "41")
                   f.Button11.PerformClick()
                   Assert.True(Ui.WaitFor(Function() f.disptime.Text.Trim() = "1", 2500))
                   Assert.Contains("のトレーニング時間：1時間 2分 5秒．", settings.memo)
                   Assert.Equal(Date.Today, settings.today)
                   Assert.Equal(1L, settings.today_time)
                   Assert.Equal(5L, settings.training_days)
               End Sub)
    End Sub

End Class
