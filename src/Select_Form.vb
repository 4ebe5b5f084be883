Public Class Select_Form

    Private Sub Select_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '左端に置き，トレーニング画面はその右に開く
        Me.Location = New Point(0, 0)
        p_select_Width = Me.Width
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'コース
        If RadioButton1.Checked Then
            p_course = "H"
        ElseIf RadioButton2.Checked Then
            p_course = "4"
        ElseIf RadioButton3.Checked Then
            p_course = "P"
        ElseIf RadioButton4.Checked Then
            p_course = "S"
        End If
        'ステージ
        If RadioButton5.Checked Then
            p_stage = "41"
        ElseIf RadioButton6.Checked Then
            p_stage = "P1"
        ElseIf RadioButton7.Checked Then
            p_stage = "42"
        ElseIf RadioButton8.Checked Then
            p_stage = "P2"
        ElseIf RadioButton9.Checked Then
            p_stage = "43"
        ElseIf RadioButton10.Checked Then
            p_stage = "P3"
        ElseIf RadioButton11.Checked Then
            p_stage = "44"
        ElseIf RadioButton12.Checked Then
            p_stage = "P4"
        ElseIf RadioButton13.Checked Then
            p_stage = "K1"
        End If
        '開いているトレーニング画面を閉じてから，新しいステージで開く
        If Form1.Visible Then
            Form1.Close()
        End If
        Form1.MdiParent = MDIParent1
        Form1.Show()
    End Sub

End Class
