<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataForm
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
        Me.WriteButton = New System.Windows.Forms.Button
        Me.ExitButton = New System.Windows.Forms.Button
        Me.ReadButton = New System.Windows.Forms.Button
        Me.DataList = New System.Windows.Forms.ListBox
        Me.AppendButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'WriteButton
        '
        Me.WriteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteButton.Location = New System.Drawing.Point(31, 194)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(82, 52)
        Me.WriteButton.TabIndex = 1
        Me.WriteButton.Text = "&Write to disc"
        Me.WriteButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(361, 194)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(82, 52)
        Me.ExitButton.TabIndex = 3
        Me.ExitButton.Text = "E&xit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'ReadButton
        '
        Me.ReadButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Location = New System.Drawing.Point(141, 194)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(82, 52)
        Me.ReadButton.TabIndex = 4
        Me.ReadButton.Text = "&Read from disc"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'DataList
        '
        Me.DataList.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataList.FormattingEnabled = True
        Me.DataList.ItemHeight = 24
        Me.DataList.Location = New System.Drawing.Point(31, 36)
        Me.DataList.Name = "DataList"
        Me.DataList.Size = New System.Drawing.Size(412, 124)
        Me.DataList.TabIndex = 5
        '
        'AppendButton
        '
        Me.AppendButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppendButton.Location = New System.Drawing.Point(251, 194)
        Me.AppendButton.Name = "AppendButton"
        Me.AppendButton.Size = New System.Drawing.Size(82, 52)
        Me.AppendButton.TabIndex = 6
        Me.AppendButton.Text = "&Append"
        Me.AppendButton.UseVisualStyleBackColor = True
        '
        'DataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 274)
        Me.Controls.Add(Me.AppendButton)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.ReadButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.WriteButton)
        Me.Name = "DataForm"
        Me.Text = "Disc access"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WriteButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents ReadButton As System.Windows.Forms.Button
    Friend WithEvents DataList As System.Windows.Forms.ListBox
    Friend WithEvents AppendButton As System.Windows.Forms.Button
End Class
