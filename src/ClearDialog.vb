Public Class ClearDialog

    Private Sub ClearDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "今回のスコア：" & p_score_save
        Label3.Text = "自己ベスト：" & p_prev_score
        Label4.Text = "目標スコア：" & p_target_score
        If p_score > p_prev_score Then
            Label5.Visible = True
        Else
            Label5.Visible = False
        End If
        '不正解の問題があるとき
        Label6.Visible = p_fail_flg
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
