Public Class Option_Form

    Private Sub Option_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '目標スコアの変更
        If p_where_from = "target" Then
            Me.Text = "目標スコアの変更"
            GroupBox1.Visible = True
            GroupBox2.Visible = False
            NumericUpDown1.Value = My.Settings.st1_target
            NumericUpDown2.Value = My.Settings.st2_target
            NumericUpDown3.Value = My.Settings.st3_target
            NumericUpDown4.Value = My.Settings.st4_target
            NumericUpDown5.Value = My.Settings.st5_target
            NumericUpDown6.Value = My.Settings.st6_target
            NumericUpDown7.Value = My.Settings.st7_target
            NumericUpDown8.Value = My.Settings.st8_target
            NumericUpDown9.Value = My.Settings.st9_target
        End If
        'トレーニング状況管理
        If p_where_from = "MGT" Then
            Me.Text = "トレーニング状況管理"
            GroupBox1.Visible = False
            GroupBox2.Visible = True
            If My.Settings.TrainingMGT = "1" Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If
            If My.Settings.training_time = "1" Then
                CheckBox2.Checked = True
            Else
                CheckBox2.Checked = False
            End If
            If My.Settings.score_log = "1" Then
                CheckBox3.Checked = True
            Else
                CheckBox3.Checked = False
            End If
            If My.Settings.score_all_log = "1" Then
                CheckBox4.Checked = True
            Else
                CheckBox4.Checked = False
            End If
            If My.Settings.no_score = "1" Then
                CheckBox5.Checked = True
            Else
                CheckBox5.Checked = False
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If p_where_from = "target" Then
            My.Settings.st1_target = NumericUpDown1.Value
            My.Settings.st2_target = NumericUpDown2.Value
            My.Settings.st3_target = NumericUpDown3.Value
            My.Settings.st4_target = NumericUpDown4.Value
            My.Settings.st5_target = NumericUpDown5.Value
            My.Settings.st6_target = NumericUpDown6.Value
            My.Settings.st7_target = NumericUpDown7.Value
            My.Settings.st8_target = NumericUpDown8.Value
            My.Settings.st9_target = NumericUpDown9.Value
        End If
        If p_where_from = "MGT" Then
            If CheckBox1.Checked Then
                My.Settings.TrainingMGT = "1"
            Else
                My.Settings.TrainingMGT = "0"
            End If
            If CheckBox2.Checked Then
                My.Settings.training_time = "1"
            Else
                My.Settings.training_time = "0"
            End If
            If CheckBox3.Checked Then
                My.Settings.score_log = "1"
            Else
                My.Settings.score_log = "0"
            End If
            If CheckBox4.Checked Then
                My.Settings.score_all_log = "1"
            Else
                My.Settings.score_all_log = "0"
            End If
            If CheckBox5.Checked Then
                My.Settings.no_score = "1"
            Else
                My.Settings.no_score = "0"
            End If
        End If
        My.Settings.Save()
        Me.Close()
    End Sub

End Class
