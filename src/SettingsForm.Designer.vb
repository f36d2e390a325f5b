<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Me.SizeXTextBox = New System.Windows.Forms.TextBox()
        Me.SizeYTextBox = New System.Windows.Forms.TextBox()
        Me.LocationYTextBox = New System.Windows.Forms.TextBox()
        Me.LocationXTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProcessStringTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MainFormRunCounterTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RunCounterDoubleTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustomOrderIntegerTextBox = New System.Windows.Forms.TextBox()
        Me.ShowIntroCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ProcessStringHelpButton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.UIDTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ErrorStringTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Size"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SizeXTextBox
        '
        Me.SizeXTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeXTextBox.Location = New System.Drawing.Point(12, 35)
        Me.SizeXTextBox.MaxLength = 5
        Me.SizeXTextBox.Name = "SizeXTextBox"
        Me.SizeXTextBox.Size = New System.Drawing.Size(58, 26)
        Me.SizeXTextBox.TabIndex = 1
        '
        'SizeYTextBox
        '
        Me.SizeYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeYTextBox.Location = New System.Drawing.Point(76, 35)
        Me.SizeYTextBox.MaxLength = 5
        Me.SizeYTextBox.Name = "SizeYTextBox"
        Me.SizeYTextBox.Size = New System.Drawing.Size(58, 26)
        Me.SizeYTextBox.TabIndex = 2
        '
        'LocationYTextBox
        '
        Me.LocationYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationYTextBox.Location = New System.Drawing.Point(204, 35)
        Me.LocationYTextBox.MaxLength = 5
        Me.LocationYTextBox.Name = "LocationYTextBox"
        Me.LocationYTextBox.Size = New System.Drawing.Size(58, 26)
        Me.LocationYTextBox.TabIndex = 5
        '
        'LocationXTextBox
        '
        Me.LocationXTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationXTextBox.Location = New System.Drawing.Point(140, 35)
        Me.LocationXTextBox.MaxLength = 5
        Me.LocationXTextBox.Name = "LocationXTextBox"
        Me.LocationXTextBox.Size = New System.Drawing.Size(58, 26)
        Me.LocationXTextBox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(140, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Locations"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProcessStringTextBox
        '
        Me.ProcessStringTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessStringTextBox.Location = New System.Drawing.Point(12, 91)
        Me.ProcessStringTextBox.Multiline = True
        Me.ProcessStringTextBox.Name = "ProcessStringTextBox"
        Me.ProcessStringTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProcessStringTextBox.Size = New System.Drawing.Size(591, 154)
        Me.ProcessStringTextBox.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(539, 23)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Process String"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainFormRunCounterTextBox
        '
        Me.MainFormRunCounterTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainFormRunCounterTextBox.Location = New System.Drawing.Point(268, 35)
        Me.MainFormRunCounterTextBox.MaxLength = 7
        Me.MainFormRunCounterTextBox.Name = "MainFormRunCounterTextBox"
        Me.MainFormRunCounterTextBox.Size = New System.Drawing.Size(58, 26)
        Me.MainFormRunCounterTextBox.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(268, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "MRC"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(332, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 23)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "RCD"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RunCounterDoubleTextBox
        '
        Me.RunCounterDoubleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunCounterDoubleTextBox.Location = New System.Drawing.Point(332, 35)
        Me.RunCounterDoubleTextBox.MaxLength = 7
        Me.RunCounterDoubleTextBox.Name = "RunCounterDoubleTextBox"
        Me.RunCounterDoubleTextBox.Size = New System.Drawing.Size(58, 26)
        Me.RunCounterDoubleTextBox.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(396, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 23)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "COI"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomOrderIntegerTextBox
        '
        Me.CustomOrderIntegerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomOrderIntegerTextBox.Location = New System.Drawing.Point(396, 35)
        Me.CustomOrderIntegerTextBox.MaxLength = 7
        Me.CustomOrderIntegerTextBox.Name = "CustomOrderIntegerTextBox"
        Me.CustomOrderIntegerTextBox.Size = New System.Drawing.Size(58, 26)
        Me.CustomOrderIntegerTextBox.TabIndex = 11
        '
        'ShowIntroCheckBox
        '
        Me.ShowIntroCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowIntroCheckBox.Location = New System.Drawing.Point(524, 35)
        Me.ShowIntroCheckBox.Name = "ShowIntroCheckBox"
        Me.ShowIntroCheckBox.Size = New System.Drawing.Size(79, 24)
        Me.ShowIntroCheckBox.TabIndex = 12
        Me.ShowIntroCheckBox.Text = "INTRO"
        Me.ShowIntroCheckBox.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(528, 457)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 16
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ProcessStringHelpButton
        '
        Me.ProcessStringHelpButton.Location = New System.Drawing.Point(12, 457)
        Me.ProcessStringHelpButton.Name = "ProcessStringHelpButton"
        Me.ProcessStringHelpButton.Size = New System.Drawing.Size(26, 23)
        Me.ProcessStringHelpButton.TabIndex = 15
        Me.ProcessStringHelpButton.Text = "?"
        Me.ProcessStringHelpButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 351)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(591, 23)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Comments (Internal Use Only)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsTextBox.Location = New System.Drawing.Point(12, 377)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommentsTextBox.Size = New System.Drawing.Size(591, 74)
        Me.CommentsTextBox.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(460, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 23)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "IDI"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIDTextBox
        '
        Me.UIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIDTextBox.Location = New System.Drawing.Point(460, 35)
        Me.UIDTextBox.MaxLength = 7
        Me.UIDTextBox.Name = "UIDTextBox"
        Me.UIDTextBox.Size = New System.Drawing.Size(58, 26)
        Me.UIDTextBox.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(591, 23)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Error String"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorStringTextBox
        '
        Me.ErrorStringTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorStringTextBox.Location = New System.Drawing.Point(12, 276)
        Me.ErrorStringTextBox.Multiline = True
        Me.ErrorStringTextBox.Name = "ErrorStringTextBox"
        Me.ErrorStringTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorStringTextBox.Size = New System.Drawing.Size(591, 72)
        Me.ErrorStringTextBox.TabIndex = 22
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 491)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ErrorStringTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.UIDTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(Me.ProcessStringHelpButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ShowIntroCheckBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CustomOrderIntegerTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RunCounterDoubleTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MainFormRunCounterTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProcessStringTextBox)
        Me.Controls.Add(Me.LocationYTextBox)
        Me.Controls.Add(Me.LocationXTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SizeYTextBox)
        Me.Controls.Add(Me.SizeXTextBox)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "SettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Settings"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SizeXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProcessStringTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MainFormRunCounterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RunCounterDoubleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustomOrderIntegerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShowIntroCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ProcessStringHelpButton As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ErrorStringTextBox As System.Windows.Forms.TextBox
End Class
