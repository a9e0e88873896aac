<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.ClockTextBox = New System.Windows.Forms.TextBox
        Me.DownButton = New System.Windows.Forms.Button
        Me.UpButton = New System.Windows.Forms.Button
        Me.MainBackgroundWorker = New System.ComponentModel.BackgroundWorker
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ClockTextBox
        '
        Me.ClockTextBox.Location = New System.Drawing.Point(12, 12)
        Me.ClockTextBox.Name = "ClockTextBox"
        Me.ClockTextBox.ReadOnly = True
        Me.ClockTextBox.Size = New System.Drawing.Size(63, 20)
        Me.ClockTextBox.TabIndex = 0
        '
        'DownButton
        '
        Me.DownButton.Location = New System.Drawing.Point(137, 13)
        Me.DownButton.Name = "DownButton"
        Me.DownButton.Size = New System.Drawing.Size(59, 20)
        Me.DownButton.TabIndex = 1
        Me.DownButton.Text = "<"
        Me.DownButton.UseVisualStyleBackColor = True
        '
        'UpButton
        '
        Me.UpButton.Location = New System.Drawing.Point(202, 12)
        Me.UpButton.Name = "UpButton"
        Me.UpButton.Size = New System.Drawing.Size(62, 21)
        Me.UpButton.TabIndex = 2
        Me.UpButton.Text = ">"
        Me.UpButton.UseVisualStyleBackColor = True
        '
        'MainBackgroundWorker
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(81, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "об./мин."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(275, 45)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UpButton)
        Me.Controls.Add(Me.DownButton)
        Me.Controls.Add(Me.ClockTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frequency"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DownButton As System.Windows.Forms.Button
    Friend WithEvents UpButton As System.Windows.Forms.Button
    Friend WithEvents MainBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
