Public Class ege

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty surname is ignored, as the task forms ignore an empty answer.
        If SurnameBox.Text <> "" Then
            f1.fam = SurnameBox.Text
            Me.Hide()
            f1.Show()
        End If
    End Sub
End Class
