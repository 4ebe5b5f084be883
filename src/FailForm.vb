Public Class FailForm

    Private Sub FailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = p_fail_reason
        Label2.Text = "今回のスコア：" & p_score_save
        Label3.Text = "自己ベスト：" & p_prev_score
        Label4.Text = "目標スコア：" & p_target_score
        '不正解の問題があるとき
        Label5.Visible = p_fail_flg
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
