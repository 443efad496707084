<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class resh2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(resh2))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AnswerLabel = New System.Windows.Forms.Label()
        Me.PowersLabel = New System.Windows.Forms.Label()
        Me.StepOneLabel = New System.Windows.Forms.Label()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.koled = New System.Windows.Forms.Label()
        Me.DigitCountLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 202)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(976, 77)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "2) Определяем количество разрядов числа по наибольшему значению степени + 1. Из " & _
            "этого значения вычитаем количество единиц в записи этого выражения и получаем ко" & _
            "личество нулей."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 374)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(817, 29)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "3) Количество нулей = количество знаков - количество единиц:"
        '
        'AnswerLabel
        '
        Me.AnswerLabel.AutoSize = True
        Me.AnswerLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerLabel.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AnswerLabel.Location = New System.Drawing.Point(13, 418)
        Me.AnswerLabel.Name = "AnswerLabel"
        Me.AnswerLabel.Size = New System.Drawing.Size(128, 42)
        Me.AnswerLabel.TabIndex = 7
        Me.AnswerLabel.Text = "Label1"
        '
        'PowersLabel
        '
        Me.PowersLabel.AutoSize = True
        Me.PowersLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PowersLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PowersLabel.Location = New System.Drawing.Point(13, 146)
        Me.PowersLabel.Name = "PowersLabel"
        Me.PowersLabel.Size = New System.Drawing.Size(137, 42)
        Me.PowersLabel.TabIndex = 1
        Me.PowersLabel.Text = "Label1"
        '
        'StepOneLabel
        '
        Me.StepOneLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StepOneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StepOneLabel.Location = New System.Drawing.Point(12, 67)
        Me.StepOneLabel.Name = "StepOneLabel"
        Me.StepOneLabel.Size = New System.Drawing.Size(976, 74)
        Me.StepOneLabel.TabIndex = 2
        Me.StepOneLabel.Text = "1) Переводим запись выражения в степени двоек и располагаем в порядке убывания с" & _
            "тепеней. Получим выражение, учитывая, что "
        '
        'NumberLabel
        '
        Me.NumberLabel.AutoSize = True
        Me.NumberLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(12, 9)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(137, 42)
        Me.NumberLabel.TabIndex = 3
        Me.NumberLabel.Text = "Label1"
        '
        'koled
        '
        Me.koled.AutoSize = True
        Me.koled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.koled.Font = New System.Drawing.Font("Bookman Old Style", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.koled.Location = New System.Drawing.Point(14, 330)
        Me.koled.Name = "koled"
        Me.koled.Size = New System.Drawing.Size(114, 35)
        Me.koled.TabIndex = 4
        Me.koled.Text = "Label1"
        '
        'DigitCountLabel
        '
        Me.DigitCountLabel.AutoSize = True
        Me.DigitCountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DigitCountLabel.Font = New System.Drawing.Font("Bookman Old Style", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DigitCountLabel.Location = New System.Drawing.Point(14, 286)
        Me.DigitCountLabel.Name = "DigitCountLabel"
        Me.DigitCountLabel.Size = New System.Drawing.Size(114, 35)
        Me.DigitCountLabel.TabIndex = 4
        Me.DigitCountLabel.Text = "Label1"
        '
        'resh2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ClientSize = New System.Drawing.Size(1002, 473)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AnswerLabel)
        Me.Controls.Add(Me.DigitCountLabel)
        Me.Controls.Add(Me.koled)
        Me.Controls.Add(Me.PowersLabel)
        Me.Controls.Add(Me.StepOneLabel)
        Me.Controls.Add(Me.NumberLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "resh2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Решение задачи №2   Сколько значащих нулей в записи числа"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AnswerLabel As System.Windows.Forms.Label
    Friend WithEvents PowersLabel As System.Windows.Forms.Label
    Friend WithEvents StepOneLabel As System.Windows.Forms.Label
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents koled As System.Windows.Forms.Label
    Friend WithEvents DigitCountLabel As System.Windows.Forms.Label
End Class
