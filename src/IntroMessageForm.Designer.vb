<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntroMessageForm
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
        Me.IntroTextBox = New System.Windows.Forms.TextBox()
        Me.DoNotShowCheckBox = New System.Windows.Forms.CheckBox()
        Me.ContinueButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'IntroTextBox
        '
        Me.IntroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IntroTextBox.Multiline = True
        Me.IntroTextBox.ReadOnly = True
        Me.IntroTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntroTextBox.Location = New System.Drawing.Point(12, 12)
        Me.IntroTextBox.Name = "IntroTextBox"
        Me.IntroTextBox.Size = New System.Drawing.Size(470, 250)
        Me.IntroTextBox.TabIndex = 2
        Me.IntroTextBox.Text = "Folder Organizer keeps a list of your files, folders and websites, and opens them for you." & vbCrLf & vbCrLf & _
    "Drop files, folders or website addresses on the list to add them, and double-click an entry to open it." & vbCrLf & vbCrLf & _
    "The Import menu adds files, a folder or a website, the Edit menu renames and deletes entries, and the Sort menu orders the list."
        '
        'DoNotShowCheckBox
        '
        Me.DoNotShowCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoNotShowCheckBox.Location = New System.Drawing.Point(12, 272)
        Me.DoNotShowCheckBox.Name = "DoNotShowCheckBox"
        Me.DoNotShowCheckBox.Size = New System.Drawing.Size(300, 38)
        Me.DoNotShowCheckBox.TabIndex = 1
        Me.DoNotShowCheckBox.Text = "Do not show this message again"
        Me.DoNotShowCheckBox.UseVisualStyleBackColor = True
        '
        'ContinueButton
        '
        Me.ContinueButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinueButton.Location = New System.Drawing.Point(380, 272)
        Me.ContinueButton.Name = "ContinueButton"
        Me.ContinueButton.Size = New System.Drawing.Size(102, 38)
        Me.ContinueButton.TabIndex = 0
        Me.ContinueButton.Text = "Continue"
        Me.ContinueButton.UseVisualStyleBackColor = True
        '
        'IntroMessageForm
        '
        Me.AcceptButton = Me.ContinueButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 332)
        Me.Controls.Add(Me.ContinueButton)
        Me.Controls.Add(Me.DoNotShowCheckBox)
        Me.Controls.Add(Me.IntroTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IntroMessageForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Welcome"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IntroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DoNotShowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ContinueButton As System.Windows.Forms.Button
End Class
