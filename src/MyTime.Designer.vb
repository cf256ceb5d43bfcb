<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MyTime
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
        Me.MyTimeValue = New System.Windows.Forms.NumericUpDown()
        Me.MyTimeIsOk = New System.Windows.Forms.Button()
        CType(Me.MyTimeValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MyTimeValue
        '
        Me.MyTimeValue.Location = New System.Drawing.Point(3, 3)
        Me.MyTimeValue.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.MyTimeValue.Name = "MyTimeValue"
        Me.MyTimeValue.Size = New System.Drawing.Size(82, 20)
        Me.MyTimeValue.TabIndex = 0
        '
        'MyTimeIsOk
        '
        Me.MyTimeIsOk.Location = New System.Drawing.Point(91, 3)
        Me.MyTimeIsOk.Name = "MyTimeIsOk"
        Me.MyTimeIsOk.Size = New System.Drawing.Size(75, 20)
        Me.MyTimeIsOk.TabIndex = 1
        Me.MyTimeIsOk.Text = "OK"
        Me.MyTimeIsOk.UseVisualStyleBackColor = True
        '
        'MyTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(168, 26)
        Me.Controls.Add(Me.MyTimeIsOk)
        Me.Controls.Add(Me.MyTimeValue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MyTime"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Время бана"
        CType(Me.MyTimeValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyTimeValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents MyTimeIsOk As System.Windows.Forms.Button
End Class
