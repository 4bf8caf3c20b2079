<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightsForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GreenOval = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.AmberOval = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.RedOval = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.WaitButton = New System.Windows.Forms.Button()
        Me.GoButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(125, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Traffic Lights"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.GreenOval, Me.AmberOval, Me.RedOval})
        Me.ShapeContainer1.Size = New System.Drawing.Size(480, 336)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'GreenOval
        '
        Me.GreenOval.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GreenOval.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Transparent
        Me.GreenOval.Location = New System.Drawing.Point(27, 243)
        Me.GreenOval.Name = "GreenOval"
        Me.GreenOval.Size = New System.Drawing.Size(59, 58)
        '
        'AmberOval
        '
        Me.AmberOval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AmberOval.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Transparent
        Me.AmberOval.Location = New System.Drawing.Point(27, 162)
        Me.AmberOval.Name = "AmberOval"
        Me.AmberOval.Size = New System.Drawing.Size(59, 58)
        '
        'RedOval
        '
        Me.RedOval.BackColor = System.Drawing.Color.Red
        Me.RedOval.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedOval.Location = New System.Drawing.Point(27, 84)
        Me.RedOval.Name = "RedOval"
        Me.RedOval.Size = New System.Drawing.Size(59, 58)
        '
        'StopButton
        '
        Me.StopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.Location = New System.Drawing.Point(110, 96)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(59, 29)
        Me.StopButton.TabIndex = 2
        Me.StopButton.Text = "&Stop"
        Me.ToolTip1.SetToolTip(Me.StopButton, "Press to stop traffic")
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'WaitButton
        '
        Me.WaitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitButton.Location = New System.Drawing.Point(110, 176)
        Me.WaitButton.Name = "WaitButton"
        Me.WaitButton.Size = New System.Drawing.Size(59, 29)
        Me.WaitButton.TabIndex = 3
        Me.WaitButton.Text = "&Wait"
        Me.ToolTip1.SetToolTip(Me.WaitButton, "ress to warn traffic")
        Me.WaitButton.UseVisualStyleBackColor = True
        '
        'GoButton
        '
        Me.GoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoButton.Location = New System.Drawing.Point(110, 258)
        Me.GoButton.Name = "GoButton"
        Me.GoButton.Size = New System.Drawing.Size(59, 29)
        Me.GoButton.TabIndex = 4
        Me.GoButton.Text = "&Go"
        Me.ToolTip1.SetToolTip(Me.GoButton, "ress to start traffic")
        Me.GoButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(379, 258)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(59, 29)
        Me.ExitButton.TabIndex = 5
        Me.ExitButton.Text = "E&xit"
        Me.ToolTip1.SetToolTip(Me.ExitButton, "Press to exit")
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'LightsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 336)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.GoButton)
        Me.Controls.Add(Me.WaitButton)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "LightsForm"
        Me.Text = "Lights"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents GreenOval As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents AmberOval As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RedOval As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents WaitButton As System.Windows.Forms.Button
    Friend WithEvents GoButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
