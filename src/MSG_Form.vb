Public Class MSG_Form

    Private Sub MSG_Form_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' score keeps one instance and shows it again, so the message is read each time.
        If Me.Visible Then
            Label1.Text = p_msg
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
