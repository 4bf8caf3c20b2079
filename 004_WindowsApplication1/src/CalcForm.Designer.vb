<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalcForm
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
        Me.AnswerText = New System.Windows.Forms.TextBox()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.OffButton = New System.Windows.Forms.Button()
        Me.ZeroButton = New System.Windows.Forms.Button()
        Me.SevenButton = New System.Windows.Forms.Button()
        Me.EightButton = New System.Windows.Forms.Button()
        Me.NineButton = New System.Windows.Forms.Button()
        Me.FourButton = New System.Windows.Forms.Button()
        Me.FiveButton = New System.Windows.Forms.Button()
        Me.SixButton = New System.Windows.Forms.Button()
        Me.OneButton = New System.Windows.Forms.Button()
        Me.TwoButton = New System.Windows.Forms.Button()
        Me.ThreeButton = New System.Windows.Forms.Button()
        Me.DecimalButton = New System.Windows.Forms.Button()
        Me.PlusButton = New System.Windows.Forms.Button()
        Me.MinusButton = New System.Windows.Forms.Button()
        Me.TimesButton = New System.Windows.Forms.Button()
        Me.DivideButton = New System.Windows.Forms.Button()
        Me.EqualsButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AnswerText
        '
        Me.AnswerText.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerText.Location = New System.Drawing.Point(22, 17)
        Me.AnswerText.Name = "AnswerText"
        Me.AnswerText.Size = New System.Drawing.Size(341, 44)
        Me.AnswerText.TabIndex = 0
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(306, 147)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(57, 46)
        Me.ClearButton.TabIndex = 1
        Me.ClearButton.Text = "Cl"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'OffButton
        '
        Me.OffButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffButton.Location = New System.Drawing.Point(306, 84)
        Me.OffButton.Name = "OffButton"
        Me.OffButton.Size = New System.Drawing.Size(57, 46)
        Me.OffButton.TabIndex = 2
        Me.OffButton.Text = "Off"
        Me.OffButton.UseVisualStyleBackColor = True
        '
        'ZeroButton
        '
        Me.ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroButton.Location = New System.Drawing.Point(22, 273)
        Me.ZeroButton.Name = "ZeroButton"
        Me.ZeroButton.Size = New System.Drawing.Size(122, 46)
        Me.ZeroButton.TabIndex = 4
        Me.ZeroButton.Text = "0"
        Me.ZeroButton.UseVisualStyleBackColor = True
        '
        'SevenButton
        '
        Me.SevenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SevenButton.Location = New System.Drawing.Point(22, 84)
        Me.SevenButton.Name = "SevenButton"
        Me.SevenButton.Size = New System.Drawing.Size(52, 46)
        Me.SevenButton.TabIndex = 5
        Me.SevenButton.Text = "7"
        Me.SevenButton.UseVisualStyleBackColor = True
        '
        'EightButton
        '
        Me.EightButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EightButton.Location = New System.Drawing.Point(92, 84)
        Me.EightButton.Name = "EightButton"
        Me.EightButton.Size = New System.Drawing.Size(52, 46)
        Me.EightButton.TabIndex = 6
        Me.EightButton.Text = "8"
        Me.EightButton.UseVisualStyleBackColor = True
        '
        'NineButton
        '
        Me.NineButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NineButton.Location = New System.Drawing.Point(164, 84)
        Me.NineButton.Name = "NineButton"
        Me.NineButton.Size = New System.Drawing.Size(52, 46)
        Me.NineButton.TabIndex = 7
        Me.NineButton.Text = "9"
        Me.NineButton.UseVisualStyleBackColor = True
        '
        'FourButton
        '
        Me.FourButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourButton.Location = New System.Drawing.Point(22, 147)
        Me.FourButton.Name = "FourButton"
        Me.FourButton.Size = New System.Drawing.Size(52, 46)
        Me.FourButton.TabIndex = 8
        Me.FourButton.Text = "4"
        Me.FourButton.UseVisualStyleBackColor = True
        '
        'FiveButton
        '
        Me.FiveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiveButton.Location = New System.Drawing.Point(92, 147)
        Me.FiveButton.Name = "FiveButton"
        Me.FiveButton.Size = New System.Drawing.Size(52, 46)
        Me.FiveButton.TabIndex = 9
        Me.FiveButton.Text = "5"
        Me.FiveButton.UseVisualStyleBackColor = True
        '
        'SixButton
        '
        Me.SixButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixButton.Location = New System.Drawing.Point(164, 147)
        Me.SixButton.Name = "SixButton"
        Me.SixButton.Size = New System.Drawing.Size(52, 46)
        Me.SixButton.TabIndex = 10
        Me.SixButton.Text = "6"
        Me.SixButton.UseVisualStyleBackColor = True
        '
        'OneButton
        '
        Me.OneButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OneButton.Location = New System.Drawing.Point(22, 210)
        Me.OneButton.Name = "OneButton"
        Me.OneButton.Size = New System.Drawing.Size(52, 46)
        Me.OneButton.TabIndex = 11
        Me.OneButton.Text = "1"
        Me.OneButton.UseVisualStyleBackColor = True
        '
        'TwoButton
        '
        Me.TwoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwoButton.Location = New System.Drawing.Point(92, 210)
        Me.TwoButton.Name = "TwoButton"
        Me.TwoButton.Size = New System.Drawing.Size(52, 46)
        Me.TwoButton.TabIndex = 12
        Me.TwoButton.Text = "2"
        Me.TwoButton.UseVisualStyleBackColor = True
        '
        'ThreeButton
        '
        Me.ThreeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreeButton.Location = New System.Drawing.Point(164, 210)
        Me.ThreeButton.Name = "ThreeButton"
        Me.ThreeButton.Size = New System.Drawing.Size(52, 46)
        Me.ThreeButton.TabIndex = 13
        Me.ThreeButton.Text = "3"
        Me.ThreeButton.UseVisualStyleBackColor = True
        '
        'DecimalButton
        '
        Me.DecimalButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalButton.Location = New System.Drawing.Point(164, 273)
        Me.DecimalButton.Name = "DecimalButton"
        Me.DecimalButton.Size = New System.Drawing.Size(52, 46)
        Me.DecimalButton.TabIndex = 14
        Me.DecimalButton.Text = "."
        Me.DecimalButton.UseVisualStyleBackColor = True
        '
        'PlusButton
        '
        Me.PlusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlusButton.Location = New System.Drawing.Point(235, 273)
        Me.PlusButton.Name = "PlusButton"
        Me.PlusButton.Size = New System.Drawing.Size(52, 46)
        Me.PlusButton.TabIndex = 15
        Me.PlusButton.Text = "+"
        Me.PlusButton.UseVisualStyleBackColor = True
        '
        'MinusButton
        '
        Me.MinusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinusButton.Location = New System.Drawing.Point(235, 210)
        Me.MinusButton.Name = "MinusButton"
        Me.MinusButton.Size = New System.Drawing.Size(52, 46)
        Me.MinusButton.TabIndex = 16
        Me.MinusButton.Text = "-"
        Me.MinusButton.UseVisualStyleBackColor = True
        '
        'TimesButton
        '
        Me.TimesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesButton.Location = New System.Drawing.Point(235, 147)
        Me.TimesButton.Name = "TimesButton"
        Me.TimesButton.Size = New System.Drawing.Size(52, 46)
        Me.TimesButton.TabIndex = 17
        Me.TimesButton.Text = "*"
        Me.TimesButton.UseVisualStyleBackColor = True
        '
        'DivideButton
        '
        Me.DivideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivideButton.Location = New System.Drawing.Point(235, 84)
        Me.DivideButton.Name = "DivideButton"
        Me.DivideButton.Size = New System.Drawing.Size(52, 46)
        Me.DivideButton.TabIndex = 18
        Me.DivideButton.Text = "/"
        Me.DivideButton.UseVisualStyleBackColor = True
        '
        'EqualsButton
        '
        Me.EqualsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqualsButton.Location = New System.Drawing.Point(306, 210)
        Me.EqualsButton.Name = "EqualsButton"
        Me.EqualsButton.Size = New System.Drawing.Size(57, 109)
        Me.EqualsButton.TabIndex = 19
        Me.EqualsButton.Text = "="
        Me.EqualsButton.UseVisualStyleBackColor = True
        '
        'CalcForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 350)
        Me.Controls.Add(Me.EqualsButton)
        Me.Controls.Add(Me.DivideButton)
        Me.Controls.Add(Me.TimesButton)
        Me.Controls.Add(Me.MinusButton)
        Me.Controls.Add(Me.PlusButton)
        Me.Controls.Add(Me.DecimalButton)
        Me.Controls.Add(Me.ThreeButton)
        Me.Controls.Add(Me.TwoButton)
        Me.Controls.Add(Me.OneButton)
        Me.Controls.Add(Me.SixButton)
        Me.Controls.Add(Me.FiveButton)
        Me.Controls.Add(Me.FourButton)
        Me.Controls.Add(Me.NineButton)
        Me.Controls.Add(Me.EightButton)
        Me.Controls.Add(Me.SevenButton)
        Me.Controls.Add(Me.ZeroButton)
        Me.Controls.Add(Me.OffButton)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.AnswerText)
        Me.Name = "CalcForm"
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AnswerText As System.Windows.Forms.TextBox
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents OffButton As System.Windows.Forms.Button
    Friend WithEvents ZeroButton As System.Windows.Forms.Button
    Friend WithEvents SevenButton As System.Windows.Forms.Button
    Friend WithEvents EightButton As System.Windows.Forms.Button
    Friend WithEvents NineButton As System.Windows.Forms.Button
    Friend WithEvents FourButton As System.Windows.Forms.Button
    Friend WithEvents FiveButton As System.Windows.Forms.Button
    Friend WithEvents SixButton As System.Windows.Forms.Button
    Friend WithEvents OneButton As System.Windows.Forms.Button
    Friend WithEvents TwoButton As System.Windows.Forms.Button
    Friend WithEvents ThreeButton As System.Windows.Forms.Button
    Friend WithEvents DecimalButton As System.Windows.Forms.Button
    Friend WithEvents PlusButton As System.Windows.Forms.Button
    Friend WithEvents MinusButton As System.Windows.Forms.Button
    Friend WithEvents TimesButton As System.Windows.Forms.Button
    Friend WithEvents DivideButton As System.Windows.Forms.Button
    Friend WithEvents EqualsButton As System.Windows.Forms.Button

End Class
