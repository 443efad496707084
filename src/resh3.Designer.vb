<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class resh3
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(resh3))
        Me.StepTwoLabel = New System.Windows.Forms.Label
        Me.AnswerLabel = New System.Windows.Forms.Label
        Me.TermsLabel = New System.Windows.Forms.Label
        Me.StepOneLabel = New System.Windows.Forms.Label
        Me.QuestionLabel = New System.Windows.Forms.Label
        Me.ExponentLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'StepTwoLabel
        '
        Me.StepTwoLabel.AutoSize = True
        Me.StepTwoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StepTwoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StepTwoLabel.Location = New System.Drawing.Point(12, 280)
        Me.StepTwoLabel.Name = "StepTwoLabel"
        Me.StepTwoLabel.Size = New System.Drawing.Size(365, 29)
        Me.StepTwoLabel.TabIndex = 6
        Me.StepTwoLabel.Text = "2) Это выражение даёт нам "
        '
        'AnswerLabel
        '
        Me.AnswerLabel.AutoSize = True
        Me.AnswerLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerLabel.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AnswerLabel.Location = New System.Drawing.Point(17, 327)
        Me.AnswerLabel.Name = "AnswerLabel"
        Me.AnswerLabel.Size = New System.Drawing.Size(142, 42)
        Me.AnswerLabel.TabIndex = 7
        Me.AnswerLabel.Text = "Ответ: "
        '
        'TermsLabel
        '
        Me.TermsLabel.AutoSize = True
        Me.TermsLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TermsLabel.Font = New System.Drawing.Font("Arial Unicode MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TermsLabel.Location = New System.Drawing.Point(12, 153)
        Me.TermsLabel.Name = "TermsLabel"
        Me.TermsLabel.Size = New System.Drawing.Size(141, 50)
        Me.TermsLabel.TabIndex = 1
        Me.TermsLabel.Text = "Label1"
        '
        'StepOneLabel
        '
        Me.StepOneLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StepOneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StepOneLabel.Location = New System.Drawing.Point(12, 76)
        Me.StepOneLabel.Name = "StepOneLabel"
        Me.StepOneLabel.Size = New System.Drawing.Size(936, 67)
        Me.StepOneLabel.TabIndex = 2
        Me.StepOneLabel.Text = "1) Переводим запись выражения в степени основания и располагаем в порядке убывани" & _
            "я степеней. Получим выражение:"
        '
        'QuestionLabel
        '
        Me.QuestionLabel.AutoSize = True
        Me.QuestionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.QuestionLabel.Font = New System.Drawing.Font("Arial Unicode MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.QuestionLabel.Location = New System.Drawing.Point(12, 12)
        Me.QuestionLabel.Name = "QuestionLabel"
        Me.QuestionLabel.Size = New System.Drawing.Size(141, 50)
        Me.QuestionLabel.TabIndex = 3
        Me.QuestionLabel.Text = "Label1"
        '
        'ExponentLabel
        '
        Me.ExponentLabel.AutoSize = True
        Me.ExponentLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExponentLabel.Font = New System.Drawing.Font("Bookman Old Style", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ExponentLabel.Location = New System.Drawing.Point(15, 218)
        Me.ExponentLabel.Name = "ExponentLabel"
        Me.ExponentLabel.Size = New System.Drawing.Size(82, 44)
        Me.ExponentLabel.TabIndex = 4
        Me.ExponentLabel.Text = "Вы"
        '
        'resh3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Purple
        Me.ClientSize = New System.Drawing.Size(968, 391)
        Me.Controls.Add(Me.StepTwoLabel)
        Me.Controls.Add(Me.AnswerLabel)
        Me.Controls.Add(Me.ExponentLabel)
        Me.Controls.Add(Me.TermsLabel)
        Me.Controls.Add(Me.StepOneLabel)
        Me.Controls.Add(Me.QuestionLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "resh3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Решение задачи №3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StepTwoLabel As System.Windows.Forms.Label
    Friend WithEvents AnswerLabel As System.Windows.Forms.Label
    Friend WithEvents TermsLabel As System.Windows.Forms.Label
    Friend WithEvents StepOneLabel As System.Windows.Forms.Label
    Friend WithEvents QuestionLabel As System.Windows.Forms.Label
    Friend WithEvents ExponentLabel As System.Windows.Forms.Label
End Class
