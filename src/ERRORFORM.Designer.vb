<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ERRORFORM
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
        Me.ErrorTitleLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.WriteDataButton = New System.Windows.Forms.Button()
        Me.ErrorTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ErrorTitleLabel
        '
        Me.ErrorTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorTitleLabel.Location = New System.Drawing.Point(12, 9)
        Me.ErrorTitleLabel.Name = "ErrorTitleLabel"
        Me.ErrorTitleLabel.Size = New System.Drawing.Size(402, 53)
        Me.ErrorTitleLabel.TabIndex = 0
        Me.ErrorTitleLabel.Text = "An Error Has Occurred"
        Me.ErrorTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(300, 181)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(114, 42)
        Me.OkButton.TabIndex = 2
        Me.OkButton.Text = "Ok"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'WriteDataButton
        '
        Me.WriteDataButton.Location = New System.Drawing.Point(12, 181)
        Me.WriteDataButton.Name = "WriteDataButton"
        Me.WriteDataButton.Size = New System.Drawing.Size(161, 42)
        Me.WriteDataButton.TabIndex = 3
        Me.WriteDataButton.Text = "Write Data..."
        Me.WriteDataButton.UseVisualStyleBackColor = True
        '
        'ErrorTextBox
        '
        Me.ErrorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ErrorTextBox.Location = New System.Drawing.Point(18, 65)
        Me.ErrorTextBox.Multiline = True
        Me.ErrorTextBox.Name = "ErrorTextBox"
        Me.ErrorTextBox.ReadOnly = True
        Me.ErrorTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorTextBox.Size = New System.Drawing.Size(396, 110)
        Me.ErrorTextBox.TabIndex = 4
        '
        'ERRORFORM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 232)
        Me.Controls.Add(Me.ErrorTextBox)
        Me.Controls.Add(Me.WriteDataButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ErrorTitleLabel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ERRORFORM"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Error - "
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorTitleLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents WriteDataButton As System.Windows.Forms.Button
    Friend WithEvents ErrorTextBox As System.Windows.Forms.TextBox
End Class
