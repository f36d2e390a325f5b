<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportForm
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
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.CancelImportButton = New System.Windows.Forms.Button()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.CheckSubFoldersCheckBox = New System.Windows.Forms.CheckBox()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.ImportTreeView = New System.Windows.Forms.TreeView()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.DelayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(12, 9)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(395, 26)
        Me.MessageLabel.TabIndex = 0
        Me.MessageLabel.Text = "Check the items that you want to import to data."
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelImportButton
        '
        Me.CancelImportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelImportButton.Location = New System.Drawing.Point(303, 454)
        Me.CancelImportButton.Name = "CancelImportButton"
        Me.CancelImportButton.Size = New System.Drawing.Size(104, 38)
        Me.CancelImportButton.TabIndex = 6
        Me.CancelImportButton.Text = "Cancel"
        Me.CancelImportButton.UseVisualStyleBackColor = True
        '
        'ImportButton
        '
        Me.ImportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Location = New System.Drawing.Point(12, 454)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(104, 38)
        Me.ImportButton.TabIndex = 5
        Me.ImportButton.Text = "&Import &Files"
        Me.ImportButton.UseVisualStyleBackColor = True
        '
        'CheckSubFoldersCheckBox
        '
        Me.CheckSubFoldersCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSubFoldersCheckBox.Location = New System.Drawing.Point(15, 99)
        Me.CheckSubFoldersCheckBox.Name = "CheckSubFoldersCheckBox"
        Me.CheckSubFoldersCheckBox.Size = New System.Drawing.Size(392, 24)
        Me.CheckSubFoldersCheckBox.TabIndex = 3
        Me.CheckSubFoldersCheckBox.Text = "&Check Sub Folders"
        Me.CheckSubFoldersCheckBox.UseVisualStyleBackColor = True
        Me.CheckSubFoldersCheckBox.Visible = False
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.Location = New System.Drawing.Point(12, 49)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(295, 26)
        Me.SearchTextBox.TabIndex = 2
        '
        'ImportTreeView
        '
        Me.ImportTreeView.CheckBoxes = True
        Me.ImportTreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportTreeView.Location = New System.Drawing.Point(12, 38)
        Me.ImportTreeView.Name = "ImportTreeView"
        Me.ImportTreeView.Size = New System.Drawing.Size(395, 410)
        Me.ImportTreeView.TabIndex = 7
        '
        'SearchButton
        '
        Me.SearchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Location = New System.Drawing.Point(313, 49)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(94, 26)
        Me.SearchButton.TabIndex = 8
        Me.SearchButton.Text = "&Search"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'DelayTimer
        '
        Me.DelayTimer.Interval = 1000
        '
        'ImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 501)
        Me.Controls.Add(Me.ImportTreeView)
        Me.Controls.Add(Me.SearchTextBox)
        Me.Controls.Add(Me.CheckSubFoldersCheckBox)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.CancelImportButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.SearchButton)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "ImportForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Import Files"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents CancelImportButton As System.Windows.Forms.Button
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents CheckSubFoldersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportTreeView As System.Windows.Forms.TreeView
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents DelayTimer As System.Windows.Forms.Timer
End Class
