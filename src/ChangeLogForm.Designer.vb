<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeLogForm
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
        Me.ChangeLogTextBox = New System.Windows.Forms.TextBox()
        Me.CloseFormButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ChangeLogTextBox
        '
        Me.ChangeLogTextBox.Multiline = True
        Me.ChangeLogTextBox.ReadOnly = True
        Me.ChangeLogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ChangeLogTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeLogTextBox.Location = New System.Drawing.Point(12, 12)
        Me.ChangeLogTextBox.Name = "ChangeLogTextBox"
        Me.ChangeLogTextBox.Size = New System.Drawing.Size(470, 250)
        Me.ChangeLogTextBox.TabIndex = 1
        '
        'CloseFormButton
        '
        Me.CloseFormButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseFormButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseFormButton.Location = New System.Drawing.Point(380, 282)
        Me.CloseFormButton.Name = "CloseFormButton"
        Me.CloseFormButton.Size = New System.Drawing.Size(102, 38)
        Me.CloseFormButton.TabIndex = 0
        Me.CloseFormButton.Text = "Close"
        Me.CloseFormButton.UseVisualStyleBackColor = True
        '
        'ChangeLogForm
        '
        Me.AcceptButton = Me.CloseFormButton
        Me.CancelButton = Me.CloseFormButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 332)
        Me.Controls.Add(Me.CloseFormButton)
        Me.Controls.Add(Me.ChangeLogTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangeLogForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Change Log"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChangeLogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseFormButton As System.Windows.Forms.Button
End Class
