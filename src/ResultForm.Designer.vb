<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResultForm))
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.ResultLabel1 = New System.Windows.Forms.Label()
        Me.ResultLabel2 = New System.Windows.Forms.Label()
        Me.ResultLabel3 = New System.Windows.Forms.Label()
        Me.TaskButton1 = New System.Windows.Forms.Button()
        Me.TaskButton2 = New System.Windows.Forms.Button()
        Me.TaskButton3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AnswerLabel1 = New System.Windows.Forms.Label()
        Me.AnswerLabel2 = New System.Windows.Forms.Label()
        Me.AnswerLabel3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NameLabel.Font = New System.Drawing.Font("Bookman Old Style", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(12, 9)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(107, 32)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "Label1"
        '
        'ResultLabel1
        '
        Me.ResultLabel1.AutoSize = True
        Me.ResultLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResultLabel1.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel1.Location = New System.Drawing.Point(12, 68)
        Me.ResultLabel1.Name = "ResultLabel1"
        Me.ResultLabel1.Size = New System.Drawing.Size(95, 31)
        Me.ResultLabel1.TabIndex = 0
        Me.ResultLabel1.Text = "Label1"
        '
        'ResultLabel2
        '
        Me.ResultLabel2.AutoSize = True
        Me.ResultLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResultLabel2.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel2.Location = New System.Drawing.Point(12, 159)
        Me.ResultLabel2.Name = "ResultLabel2"
        Me.ResultLabel2.Size = New System.Drawing.Size(95, 31)
        Me.ResultLabel2.TabIndex = 0
        Me.ResultLabel2.Text = "Label1"
        '
        'ResultLabel3
        '
        Me.ResultLabel3.AutoSize = True
        Me.ResultLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResultLabel3.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel3.Location = New System.Drawing.Point(12, 243)
        Me.ResultLabel3.Name = "ResultLabel3"
        Me.ResultLabel3.Size = New System.Drawing.Size(95, 31)
        Me.ResultLabel3.TabIndex = 0
        Me.ResultLabel3.Text = "Label1"
        '
        'TaskButton1
        '
        Me.TaskButton1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TaskButton1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TaskButton1.Location = New System.Drawing.Point(287, 114)
        Me.TaskButton1.Name = "TaskButton1"
        Me.TaskButton1.Size = New System.Drawing.Size(140, 31)
        Me.TaskButton1.TabIndex = 1
        Me.TaskButton1.Text = "Задача №1"
        Me.TaskButton1.UseVisualStyleBackColor = True
        Me.TaskButton1.Visible = False
        '
        'TaskButton2
        '
        Me.TaskButton2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TaskButton2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TaskButton2.Location = New System.Drawing.Point(287, 201)
        Me.TaskButton2.Name = "TaskButton2"
        Me.TaskButton2.Size = New System.Drawing.Size(140, 31)
        Me.TaskButton2.TabIndex = 1
        Me.TaskButton2.Text = "Задача №2"
        Me.TaskButton2.UseVisualStyleBackColor = True
        Me.TaskButton2.Visible = False
        '
        'TaskButton3
        '
        Me.TaskButton3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TaskButton3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TaskButton3.Location = New System.Drawing.Point(287, 283)
        Me.TaskButton3.Name = "TaskButton3"
        Me.TaskButton3.Size = New System.Drawing.Size(140, 31)
        Me.TaskButton3.TabIndex = 1
        Me.TaskButton3.Text = "Задача №3"
        Me.TaskButton3.UseVisualStyleBackColor = True
        Me.TaskButton3.Visible = False
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(18, 333)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 31)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Е Г Э"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(287, 333)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 31)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "ВЫХОД"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'AnswerLabel1
        '
        Me.AnswerLabel1.AutoSize = True
        Me.AnswerLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnswerLabel1.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerLabel1.Location = New System.Drawing.Point(12, 114)
        Me.AnswerLabel1.Name = "AnswerLabel1"
        Me.AnswerLabel1.Size = New System.Drawing.Size(95, 31)
        Me.AnswerLabel1.TabIndex = 0
        Me.AnswerLabel1.Text = "Label1"
        '
        'AnswerLabel2
        '
        Me.AnswerLabel2.AutoSize = True
        Me.AnswerLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnswerLabel2.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerLabel2.Location = New System.Drawing.Point(12, 201)
        Me.AnswerLabel2.Name = "AnswerLabel2"
        Me.AnswerLabel2.Size = New System.Drawing.Size(95, 31)
        Me.AnswerLabel2.TabIndex = 0
        Me.AnswerLabel2.Text = "Label1"
        '
        'AnswerLabel3
        '
        Me.AnswerLabel3.AutoSize = True
        Me.AnswerLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnswerLabel3.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerLabel3.Location = New System.Drawing.Point(12, 283)
        Me.AnswerLabel3.Name = "AnswerLabel3"
        Me.AnswerLabel3.Size = New System.Drawing.Size(95, 31)
        Me.AnswerLabel3.TabIndex = 0
        Me.AnswerLabel3.Text = "Label1"
        '
        'ResultForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(461, 376)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TaskButton3)
        Me.Controls.Add(Me.TaskButton2)
        Me.Controls.Add(Me.TaskButton1)
        Me.Controls.Add(Me.AnswerLabel3)
        Me.Controls.Add(Me.ResultLabel3)
        Me.Controls.Add(Me.AnswerLabel2)
        Me.Controls.Add(Me.ResultLabel2)
        Me.Controls.Add(Me.AnswerLabel1)
        Me.Controls.Add(Me.ResultLabel1)
        Me.Controls.Add(Me.NameLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResultForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ваш результат!!!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel1 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel2 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel3 As System.Windows.Forms.Label
    Friend WithEvents TaskButton1 As System.Windows.Forms.Button
    Friend WithEvents TaskButton2 As System.Windows.Forms.Button
    Friend WithEvents TaskButton3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AnswerLabel1 As System.Windows.Forms.Label
    Friend WithEvents AnswerLabel2 As System.Windows.Forms.Label
    Friend WithEvents AnswerLabel3 As System.Windows.Forms.Label
End Class
