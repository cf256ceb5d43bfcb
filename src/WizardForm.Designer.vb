<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizardForm))
        Me.Wizard = New System.Windows.Forms.TabControl()
        Me.start = New System.Windows.Forms.TabPage()
        Me.wizard_begin = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.step_one = New System.Windows.Forms.TabPage()
        Me.wizard_get_step2 = New System.Windows.Forms.Button()
        Me.wizard_build = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.step_two = New System.Windows.Forms.TabPage()
        Me.wizard_get_step3 = New System.Windows.Forms.Button()
        Me.wizard_dproto = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.step_three = New System.Windows.Forms.TabPage()
        Me.Wizard.SuspendLayout()
        Me.start.SuspendLayout()
        Me.step_one.SuspendLayout()
        Me.step_two.SuspendLayout()
        Me.SuspendLayout()
        '
        'Wizard
        '
        Me.Wizard.Controls.Add(Me.start)
        Me.Wizard.Controls.Add(Me.step_one)
        Me.Wizard.Controls.Add(Me.step_two)
        Me.Wizard.Controls.Add(Me.step_three)
        Me.Wizard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wizard.Location = New System.Drawing.Point(0, 0)
        Me.Wizard.Name = "Wizard"
        Me.Wizard.SelectedIndex = 0
        Me.Wizard.Size = New System.Drawing.Size(356, 225)
        Me.Wizard.TabIndex = 0
        Me.Wizard.TabStop = False
        '
        'start
        '
        Me.start.Controls.Add(Me.wizard_begin)
        Me.start.Controls.Add(Me.Label1)
        Me.start.Location = New System.Drawing.Point(4, 22)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(348, 199)
        Me.start.TabIndex = 2
        Me.start.Text = "Приветствие"
        Me.start.UseVisualStyleBackColor = True
        '
        'wizard_begin
        '
        Me.wizard_begin.Location = New System.Drawing.Point(135, 162)
        Me.wizard_begin.Name = "wizard_begin"
        Me.wizard_begin.Size = New System.Drawing.Size(75, 23)
        Me.wizard_begin.TabIndex = 1
        Me.wizard_begin.Text = "Начать"
        Me.wizard_begin.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(341, 103)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'step_one
        '
        Me.step_one.Controls.Add(Me.wizard_get_step2)
        Me.step_one.Controls.Add(Me.wizard_build)
        Me.step_one.Controls.Add(Me.Label3)
        Me.step_one.Controls.Add(Me.Label2)
        Me.step_one.Location = New System.Drawing.Point(4, 22)
        Me.step_one.Name = "step_one"
        Me.step_one.Padding = New System.Windows.Forms.Padding(3)
        Me.step_one.Size = New System.Drawing.Size(348, 199)
        Me.step_one.TabIndex = 0
        Me.step_one.Text = "Шаг 1"
        Me.step_one.UseVisualStyleBackColor = True
        '
        'wizard_get_step2
        '
        Me.wizard_get_step2.Enabled = False
        Me.wizard_get_step2.Location = New System.Drawing.Point(135, 162)
        Me.wizard_get_step2.Name = "wizard_get_step2"
        Me.wizard_get_step2.Size = New System.Drawing.Size(75, 23)
        Me.wizard_get_step2.TabIndex = 3
        Me.wizard_get_step2.Text = "Далее ->"
        Me.wizard_get_step2.UseVisualStyleBackColor = True
        '
        'wizard_build
        '
        Me.wizard_build.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.wizard_build.FormattingEnabled = True
        Me.wizard_build.Items.AddRange(New Object() {"Jun 15 2009 (4554)", "May 19 2009 (4554)", "Другой"})
        Me.wizard_build.Location = New System.Drawing.Point(135, 135)
        Me.wizard_build.Name = "wizard_build"
        Me.wizard_build.Size = New System.Drawing.Size(121, 21)
        Me.wizard_build.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(78, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Exe build:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(341, 106)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'step_two
        '
        Me.step_two.Controls.Add(Me.wizard_get_step3)
        Me.step_two.Controls.Add(Me.wizard_dproto)
        Me.step_two.Controls.Add(Me.Label4)
        Me.step_two.Location = New System.Drawing.Point(4, 22)
        Me.step_two.Name = "step_two"
        Me.step_two.Padding = New System.Windows.Forms.Padding(3)
        Me.step_two.Size = New System.Drawing.Size(348, 199)
        Me.step_two.TabIndex = 1
        Me.step_two.Text = "Шаг 2"
        Me.step_two.UseVisualStyleBackColor = True
        '
        'wizard_get_step3
        '
        Me.wizard_get_step3.Location = New System.Drawing.Point(135, 158)
        Me.wizard_get_step3.Name = "wizard_get_step3"
        Me.wizard_get_step3.Size = New System.Drawing.Size(75, 23)
        Me.wizard_get_step3.TabIndex = 3
        Me.wizard_get_step3.Text = "Далее ->"
        Me.wizard_get_step3.UseVisualStyleBackColor = True
        '
        'wizard_dproto
        '
        Me.wizard_dproto.AutoSize = True
        Me.wizard_dproto.Location = New System.Drawing.Point(105, 135)
        Me.wizard_dproto.Name = "wizard_dproto"
        Me.wizard_dproto.Size = New System.Drawing.Size(139, 17)
        Me.wizard_dproto.TabIndex = 2
        Me.wizard_dproto.Text = "Использование dproto"
        Me.wizard_dproto.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(341, 121)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'step_three
        '
        Me.step_three.Location = New System.Drawing.Point(4, 22)
        Me.step_three.Name = "step_three"
        Me.step_three.Size = New System.Drawing.Size(348, 199)
        Me.step_three.TabIndex = 3
        Me.step_three.Text = "Шаг 3"
        Me.step_three.UseVisualStyleBackColor = True
        '
        'WizardForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 225)
        Me.Controls.Add(Me.Wizard)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizardForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuration Wizard"
        Me.Wizard.ResumeLayout(False)
        Me.start.ResumeLayout(False)
        Me.step_one.ResumeLayout(False)
        Me.step_one.PerformLayout()
        Me.step_two.ResumeLayout(False)
        Me.step_two.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Wizard As System.Windows.Forms.TabControl
    Friend WithEvents step_one As System.Windows.Forms.TabPage
    Friend WithEvents step_two As System.Windows.Forms.TabPage
    Friend WithEvents start As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents wizard_begin As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents wizard_build As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents wizard_get_step2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents wizard_get_step3 As System.Windows.Forms.Button
    Friend WithEvents wizard_dproto As System.Windows.Forms.CheckBox
    Friend WithEvents step_three As System.Windows.Forms.TabPage
End Class
