''' <summary>
''' Shows the end-of-test results for three tasks by reading each task form's _answerCorrect flag
''' and AnswerBox text when this form loads. A wrong answer reveals a button that opens that task's
''' solution form. One button closes every open form except ege, including this one, and shows ege
''' again. The other button ends the application.
''' </summary>
Public Class ResultForm

    Private Sub ResultForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NameLabel.Text = f1.fam
        ' Any value of _answerCorrect other than 1 counts as wrong. The solution buttons start hidden
        ' in the designer and are shown only here.
        If f1._answerCorrect = 1 Then
            ResultLabel1.Text = "Задача №1 - ПРАВИЛЬНО!!!"
        Else
            ResultLabel1.Text = "Задача №1 - НЕПРАВИЛЬНО!!!"
            TaskButton1.Visible = True
        End If
        If BinaryZerosForm._answerCorrect = 1 Then
            ResultLabel2.Text = "Задача №2 - ПРАВИЛЬНО!!!"
        Else
            ResultLabel2.Text = "Задача №2 - НЕПРАВИЛЬНО!!!"
            TaskButton2.Visible = True
        End If
        If NumberBaseForm._answerCorrect = 1 Then
            ResultLabel3.Text = "Задача №3 - ПРАВИЛЬНО!!!"
        Else
            ResultLabel3.Text = "Задача №3 - НЕПРАВИЛЬНО!!!"
            TaskButton3.Visible = True
        End If
        ' Answers are read once, at load, so later edits in the task forms do not change these
        ' labels.
        AnswerLabel1.Text = "Ваш ответ: " & f1.AnswerBox.Text
        AnswerLabel2.Text = "Ваш ответ: " & BinaryZerosForm.AnswerBox.Text
        AnswerLabel3.Text = "Ваш ответ: " & NumberBaseForm.AnswerBox.Text
    End Sub

    Private Sub TaskButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskButton1.Click
        ' Show is modeless, so solution forms can stay open beside this one.
        resh1.Show()
    End Sub

    Private Sub TaskButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskButton2.Click
        resh2.Show()
    End Sub

    Private Sub TaskButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskButton3.Click
        resh3.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The next round loads new task, result and solution forms, so this round's are closed.
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            ' Counting down matters because each Close removes a form from OpenForms and shifts
            ' the later indices.
            If Application.OpenForms(i) IsNot ege Then Application.OpenForms(i).Close()
        Next
        ege.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Application.Exit closes all open forms and ends the message loop.
        Application.Exit()
    End Sub
End Class
