<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BlobForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BlobForm))
        Me.BlobImage = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.StopStartButton = New System.Windows.Forms.Button()
        Me.UpButton = New System.Windows.Forms.Button()
        Me.DownButton = New System.Windows.Forms.Button()
        Me.LeftButton = New System.Windows.Forms.Button()
        Me.RightButton = New System.Windows.Forms.Button()
        Me.WanderButton = New System.Windows.Forms.Button()
        CType(Me.BlobImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BlobImage
        '
        Me.BlobImage.Image = CType(resources.GetObject("BlobImage.Image"), System.Drawing.Image)
        Me.BlobImage.Location = New System.Drawing.Point(50, 45)
        Me.BlobImage.Name = "BlobImage"
        Me.BlobImage.Size = New System.Drawing.Size(60, 56)
        Me.BlobImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BlobImage.TabIndex = 0
        Me.BlobImage.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(554, 411)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "E&xit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'StopStartButton
        '
        Me.StopStartButton.Location = New System.Drawing.Point(59, 411)
        Me.StopStartButton.Name = "StopStartButton"
        Me.StopStartButton.Size = New System.Drawing.Size(75, 23)
        Me.StopStartButton.TabIndex = 2
        Me.StopStartButton.Text = "&Stop/Start"
        Me.StopStartButton.UseVisualStyleBackColor = True
        '
        'UpButton
        '
        Me.UpButton.Location = New System.Drawing.Point(315, 329)
        Me.UpButton.Name = "UpButton"
        Me.UpButton.Size = New System.Drawing.Size(51, 23)
        Me.UpButton.TabIndex = 3
        Me.UpButton.Text = "&Up"
        Me.UpButton.UseVisualStyleBackColor = True
        '
        'DownButton
        '
        Me.DownButton.Location = New System.Drawing.Point(315, 411)
        Me.DownButton.Name = "DownButton"
        Me.DownButton.Size = New System.Drawing.Size(51, 23)
        Me.DownButton.TabIndex = 4
        Me.DownButton.Text = "&Down"
        Me.DownButton.UseVisualStyleBackColor = True
        '
        'LeftButton
        '
        Me.LeftButton.Location = New System.Drawing.Point(262, 371)
        Me.LeftButton.Name = "LeftButton"
        Me.LeftButton.Size = New System.Drawing.Size(51, 23)
        Me.LeftButton.TabIndex = 5
        Me.LeftButton.Text = "&Left"
        Me.LeftButton.UseVisualStyleBackColor = True
        '
        'RightButton
        '
        Me.RightButton.Location = New System.Drawing.Point(372, 371)
        Me.RightButton.Name = "RightButton"
        Me.RightButton.Size = New System.Drawing.Size(51, 23)
        Me.RightButton.TabIndex = 6
        Me.RightButton.Text = "&Right"
        Me.RightButton.UseVisualStyleBackColor = True
        '
        'WanderButton
        '
        Me.WanderButton.Location = New System.Drawing.Point(554, 371)
        Me.WanderButton.Name = "WanderButton"
        Me.WanderButton.Size = New System.Drawing.Size(75, 23)
        Me.WanderButton.TabIndex = 7
        Me.WanderButton.Text = "&Wander"
        Me.WanderButton.UseVisualStyleBackColor = True
        '
        'BlobForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(696, 492)
        Me.Controls.Add(Me.WanderButton)
        Me.Controls.Add(Me.RightButton)
        Me.Controls.Add(Me.LeftButton)
        Me.Controls.Add(Me.DownButton)
        Me.Controls.Add(Me.UpButton)
        Me.Controls.Add(Me.StopStartButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.BlobImage)
        Me.Name = "BlobForm"
        Me.Text = "Blob"
        CType(Me.BlobImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BlobImage As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents StopStartButton As System.Windows.Forms.Button
    Friend WithEvents UpButton As System.Windows.Forms.Button
    Friend WithEvents DownButton As System.Windows.Forms.Button
    Friend WithEvents LeftButton As Button
    Friend WithEvents RightButton As Button
    Friend WithEvents WanderButton As Button
End Class
