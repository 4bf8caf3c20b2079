<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.DisplayText = New System.Windows.Forms.TextBox()
        Me.InputButton = New System.Windows.Forms.Button()
        Me.SortButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DisplayText
        '
        Me.DisplayText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayText.Location = New System.Drawing.Point(25, 24)
        Me.DisplayText.Name = "DisplayText"
        Me.DisplayText.Size = New System.Drawing.Size(270, 26)
        Me.DisplayText.TabIndex = 0
        Me.DisplayText.Visible = False
        '
        'InputButton
        '
        Me.InputButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputButton.Location = New System.Drawing.Point(25, 74)
        Me.InputButton.Name = "InputButton"
        Me.InputButton.Size = New System.Drawing.Size(59, 32)
        Me.InputButton.TabIndex = 1
        Me.InputButton.Text = "&Input"
        Me.InputButton.UseVisualStyleBackColor = True
        '
        'SortButton
        '
        Me.SortButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortButton.Location = New System.Drawing.Point(130, 74)
        Me.SortButton.Name = "SortButton"
        Me.SortButton.Size = New System.Drawing.Size(59, 32)
        Me.SortButton.TabIndex = 2
        Me.SortButton.Text = "&Sort"
        Me.SortButton.UseVisualStyleBackColor = True
        Me.SortButton.Visible = False
        '
        'ExitButton
        '
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(235, 74)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(59, 32)
        Me.ExitButton.TabIndex = 3
        Me.ExitButton.Text = "E&xit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 132)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.SortButton)
        Me.Controls.Add(Me.InputButton)
        Me.Controls.Add(Me.DisplayText)
        Me.Name = "Form1"
        Me.Text = "Bubble Sort"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DisplayText As System.Windows.Forms.TextBox
    Friend WithEvents InputButton As System.Windows.Forms.Button
    Friend WithEvents SortButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button

End Class
