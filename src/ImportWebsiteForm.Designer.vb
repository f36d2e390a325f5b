<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportWebsiteForm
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
        Me.ImportWebsiteButton = New System.Windows.Forms.Button()
        Me.URLTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CancelImportButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ImportWebsiteButton
        '
        Me.ImportWebsiteButton.Location = New System.Drawing.Point(12, 90)
        Me.ImportWebsiteButton.Name = "ImportWebsiteButton"
        Me.ImportWebsiteButton.Size = New System.Drawing.Size(127, 38)
        Me.ImportWebsiteButton.TabIndex = 0
        Me.ImportWebsiteButton.Text = "Import Website"
        Me.ImportWebsiteButton.UseVisualStyleBackColor = True
        '
        'URLTextBox
        '
        Me.URLTextBox.AllowDrop = True
        Me.URLTextBox.Location = New System.Drawing.Point(12, 58)
        Me.URLTextBox.Name = "URLTextBox"
        Me.URLTextBox.Size = New System.Drawing.Size(478, 26)
        Me.URLTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(478, 46)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter the website's complete URL to import it into data."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelImportButton
        '
        Me.CancelImportButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelImportButton.Location = New System.Drawing.Point(363, 90)
        Me.CancelImportButton.Name = "CancelImportButton"
        Me.CancelImportButton.Size = New System.Drawing.Size(127, 38)
        Me.CancelImportButton.TabIndex = 3
        Me.CancelImportButton.Text = "Cancel"
        Me.CancelImportButton.UseVisualStyleBackColor = True
        '
        'ImportWebsiteForm
        '
        Me.AcceptButton = Me.ImportWebsiteButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelImportButton
        Me.ClientSize = New System.Drawing.Size(502, 140)
        Me.Controls.Add(Me.CancelImportButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.URLTextBox)
        Me.Controls.Add(Me.ImportWebsiteButton)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportWebsiteForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Import Website"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImportWebsiteButton As System.Windows.Forms.Button
    Friend WithEvents URLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CancelImportButton As System.Windows.Forms.Button
End Class
