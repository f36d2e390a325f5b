<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WriteDataForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.WriteDataButton = New System.Windows.Forms.Button()
        Me.CancelSendButton = New System.Windows.Forms.Button()
        Me.DescriptionTextBox = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(470, 93)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please describe any problems you have encountered, and what you did before you en" & _
    "countered them.  Also, please provide any additional feedback you have."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WriteDataButton
        '
        Me.WriteDataButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteDataButton.Location = New System.Drawing.Point(12, 272)
        Me.WriteDataButton.Name = "WriteDataButton"
        Me.WriteDataButton.Size = New System.Drawing.Size(102, 38)
        Me.WriteDataButton.TabIndex = 2
        Me.WriteDataButton.Text = "Write Data"
        Me.WriteDataButton.UseVisualStyleBackColor = True
        '
        'CancelSendButton
        '
        Me.CancelSendButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelSendButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelSendButton.Location = New System.Drawing.Point(380, 272)
        Me.CancelSendButton.Name = "CancelSendButton"
        Me.CancelSendButton.Size = New System.Drawing.Size(102, 38)
        Me.CancelSendButton.TabIndex = 3
        Me.CancelSendButton.Text = "Cancel"
        Me.CancelSendButton.UseVisualStyleBackColor = True
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.AcceptsTab = True
        Me.DescriptionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(12, 105)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(470, 161)
        Me.DescriptionTextBox.TabIndex = 1
        Me.DescriptionTextBox.Text = ""
        '
        'WriteDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelSendButton
        Me.ClientSize = New System.Drawing.Size(494, 332)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.CancelSendButton)
        Me.Controls.Add(Me.WriteDataButton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WriteDataForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Write Data"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WriteDataButton As System.Windows.Forms.Button
    Friend WithEvents CancelSendButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.RichTextBox
End Class
