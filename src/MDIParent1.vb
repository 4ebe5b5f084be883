Public Class MDIParent1

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SPL_Form_F As New SPL_Form
        SPL_Form_F.ShowDialog()

        'オプションの設定
        p_op_voice = My.Settings.voice
        p_op_double_speed = My.Settings.double_speed
        p_op_no_timer = My.Settings.no_timer
        p_op_answer = My.Settings.answer
        p_op_no_check = My.Settings.no_check
        p_op_check_time = My.Settings.check_time
        p_op_auto_answer = My.Settings.auto_answer
        p_op_answer_time = My.Settings.answer_time

        'ステージ選択
        Select_Form.MdiParent = Me
        Select_Form.Show()
    End Sub

    Private Sub ScoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScoreToolStripMenuItem.Click
        Dim score_F As New score
        score_F.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
