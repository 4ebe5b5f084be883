Public Class Review_Form

    Private Sub Review_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '前問の四つの選択
        If p_where_from = "prev" Then
            Me.Text = "前問"
            add_button(p_prev_pinyin_1, p_prev_file_1)
            add_button(p_prev_pinyin_2, p_prev_file_2)
            add_button(p_prev_pinyin_3, p_prev_file_3)
            If Not p_prev_pinyin_4 = "" Then
                add_button(p_prev_pinyin_4, p_prev_file_4)
            End If
        End If
        '今回の不正解の問題
        If p_where_from = "review" Then
            Me.Text = "復習"
            Dim i As Integer
            For i = 1 To 33
                If p_review_file_name(i, 0) = "" Then
                    Exit For
                End If
                add_button(p_review_file_name(i, 1), p_review_file_name(i, 0))
            Next
        End If
    End Sub

    Private Sub add_button(ByVal pinyin_text As String, ByVal wav As String)
        Dim item_button As New Button
        item_button.BackColor = Color.WhiteSmoke
        item_button.Font = New Font("MS UI Gothic", 12.0!)
        item_button.Size = New Size(140, 40)
        item_button.Text = pinyin_text
        item_button.Tag = wav
        AddHandler item_button.Click, AddressOf item_button_Click
        FlowLayoutPanel1.Controls.Add(item_button)
    End Sub

    Private Sub item_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Played through the training window, so its voice and speed apply.
        Form1.PlayBackgroundSoundFile(sender.Tag)
    End Sub

End Class
