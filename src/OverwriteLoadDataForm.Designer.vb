<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OverwriteLoadDataForm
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
        Me.CancelOverwriteButton = New System.Windows.Forms.Button()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.ContinueButton = New System.Windows.Forms.Button()
        Me.OpenOverwriteFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CancelOverwriteButton
        '
        Me.CancelOverwriteButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelOverwriteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelOverwriteButton.Location = New System.Drawing.Point(320, 162)
        Me.CancelOverwriteButton.Name = "CancelOverwriteButton"
        Me.CancelOverwriteButton.Size = New System.Drawing.Size(100, 42)
        Me.CancelOverwriteButton.TabIndex = 1
        Me.CancelOverwriteButton.Text = "Cancel"
        Me.CancelOverwriteButton.UseVisualStyleBackColor = True
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(12, 9)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(408, 134)
        Me.MessageLabel.TabIndex = 2
        Me.MessageLabel.Text = "Warning!  You are about to overwrite all of you data.  This will delete all of yo" & _
            "ur data and replace it with the data found in an overwrite file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To continue press the contin" & _
            "ue button below."
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContinueButton
        '
        Me.ContinueButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinueButton.Location = New System.Drawing.Point(12, 161)
        Me.ContinueButton.Name = "ContinueButton"
        Me.ContinueButton.Size = New System.Drawing.Size(100, 42)
        Me.ContinueButton.TabIndex = 3
        Me.ContinueButton.Text = "Continue"
        Me.ContinueButton.UseVisualStyleBackColor = True
        '
        'OpenOverwriteFileDialog
        '
        Me.OpenOverwriteFileDialog.Filter = "(*.txt)|*.txt"
        Me.OpenOverwriteFileDialog.Title = "Select Overwrite Data File"
        '
        'ExitButton
        '
        Me.ExitButton.Enabled = False
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(166, 162)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(100, 42)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = True
        Me.ExitButton.Visible = False
        '
        'OverwriteLoadDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelOverwriteButton
        Me.ClientSize = New System.Drawing.Size(432, 215)
        Me.ControlBox = False
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.ContinueButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.CancelOverwriteButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OverwriteLoadDataForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Overwrite Data"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelOverwriteButton As System.Windows.Forms.Button
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ContinueButton As System.Windows.Forms.Button
    Friend WithEvents OpenOverwriteFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExitButton As System.Windows.Forms.Button
End Class
