<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class resh1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(resh1))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.StepDescriptionLabel = New System.Windows.Forms.Label
        Me.ExpansionLabel = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.DifferenceLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.AnswerLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TitleLabel.Font = New System.Drawing.Font("Arial Unicode MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 9)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(141, 50)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Label1"
        '
        'StepDescriptionLabel
        '
        Me.StepDescriptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StepDescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StepDescriptionLabel.Location = New System.Drawing.Point(12, 73)
        Me.StepDescriptionLabel.Name = "StepDescriptionLabel"
        Me.StepDescriptionLabel.Size = New System.Drawing.Size(1003, 74)
        Me.StepDescriptionLabel.TabIndex = 0
        Me.StepDescriptionLabel.Text = "1) Переводим запись выражения в степени двоек и располагаем в порядке убывания с" & _
            "тепеней. Получим выражение, учитывая, что "
        '
        'ExpansionLabel
        '
        Me.ExpansionLabel.AutoSize = True
        Me.ExpansionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExpansionLabel.Font = New System.Drawing.Font("Arial Unicode MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ExpansionLabel.Location = New System.Drawing.Point(12, 165)
        Me.ExpansionLabel.Name = "ExpansionLabel"
        Me.ExpansionLabel.Size = New System.Drawing.Size(141, 50)
        Me.ExpansionLabel.TabIndex = 0
        Me.ExpansionLabel.Text = "Label1"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1003, 77)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "2) Из младшей большой степени вычитаем младшую степень отрицательного числа:"
        '
        'DifferenceLabel
        '
        Me.DifferenceLabel.AutoSize = True
        Me.DifferenceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DifferenceLabel.Font = New System.Drawing.Font("Bookman Old Style", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DifferenceLabel.Location = New System.Drawing.Point(13, 325)
        Me.DifferenceLabel.Name = "DifferenceLabel"
        Me.DifferenceLabel.Size = New System.Drawing.Size(114, 35)
        Me.DifferenceLabel.TabIndex = 0
        Me.DifferenceLabel.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1001, 73)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "3) Из этого числа вичитаем количество оставшихся двоек в степени (каждая даёт од" & _
            "ну единицу) и прибавляем две единицы от больших степеней:"
        '
        'AnswerLabel
        '
        Me.AnswerLabel.AutoSize = True
        Me.AnswerLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerLabel.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerLabel.Location = New System.Drawing.Point(13, 472)
        Me.AnswerLabel.Name = "AnswerLabel"
        Me.AnswerLabel.Size = New System.Drawing.Size(112, 32)
        Me.AnswerLabel.TabIndex = 0
        Me.AnswerLabel.Text = "Ответ: "
        '
        'resh1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Violet
        Me.ClientSize = New System.Drawing.Size(1028, 532)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AnswerLabel)
        Me.Controls.Add(Me.DifferenceLabel)
        Me.Controls.Add(Me.ExpansionLabel)
        Me.Controls.Add(Me.StepDescriptionLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "resh1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Решение задачи №1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents StepDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ExpansionLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DifferenceLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AnswerLabel As System.Windows.Forms.Label
End Class
