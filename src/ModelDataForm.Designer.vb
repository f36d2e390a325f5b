<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModelDataForm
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
        Me.ProcessListView = New System.Windows.Forms.ListView
        Me.UIDColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.NameColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.PathColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.RunCounterColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.CustomOrderColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.PathTextBox = New System.Windows.Forms.TextBox
        Me.UIDNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.CONumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.RCNumericUpDown = New System.Windows.Forms.NumericUpDown
        CType(Me.UIDNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProcessListView
        '
        Me.ProcessListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.UIDColumnHeader, Me.NameColumnHeader, Me.PathColumnHeader, Me.RunCounterColumnHeader, Me.CustomOrderColumnHeader})
        Me.ProcessListView.FullRowSelect = True
        Me.ProcessListView.GridLines = True
        Me.ProcessListView.Location = New System.Drawing.Point(-1, -2)
        Me.ProcessListView.MultiSelect = False
        Me.ProcessListView.Name = "ProcessListView"
        Me.ProcessListView.Size = New System.Drawing.Size(685, 247)
        Me.ProcessListView.TabIndex = 1
        Me.ProcessListView.UseCompatibleStateImageBehavior = False
        Me.ProcessListView.View = System.Windows.Forms.View.Details
        '
        'UIDColumnHeader
        '
        Me.UIDColumnHeader.Text = "UID"
        '
        'NameColumnHeader
        '
        Me.NameColumnHeader.Text = "Name"
        Me.NameColumnHeader.Width = 139
        '
        'PathColumnHeader
        '
        Me.PathColumnHeader.Text = "Path"
        Me.PathColumnHeader.Width = 349
        '
        'RunCounterColumnHeader
        '
        Me.RunCounterColumnHeader.Text = "RC"
        Me.RunCounterColumnHeader.Width = 63
        '
        'CustomOrderColumnHeader
        '
        Me.CustomOrderColumnHeader.Text = "CO"
        Me.CustomOrderColumnHeader.Width = 46
        '
        'NameTextBox
        '
        Me.NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(12, 251)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(167, 26)
        Me.NameTextBox.TabIndex = 2
        '
        'PathTextBox
        '
        Me.PathTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathTextBox.Location = New System.Drawing.Point(185, 251)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(488, 26)
        Me.PathTextBox.TabIndex = 3
        '
        'UIDNumericUpDown
        '
        Me.UIDNumericUpDown.Location = New System.Drawing.Point(12, 283)
        Me.UIDNumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.UIDNumericUpDown.Name = "UIDNumericUpDown"
        Me.UIDNumericUpDown.Size = New System.Drawing.Size(120, 20)
        Me.UIDNumericUpDown.TabIndex = 4
        '
        'CONumericUpDown
        '
        Me.CONumericUpDown.Location = New System.Drawing.Point(553, 283)
        Me.CONumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.CONumericUpDown.Name = "CONumericUpDown"
        Me.CONumericUpDown.Size = New System.Drawing.Size(120, 20)
        Me.CONumericUpDown.TabIndex = 5
        '
        'RCNumericUpDown
        '
        Me.RCNumericUpDown.DecimalPlaces = 5
        Me.RCNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.RCNumericUpDown.Location = New System.Drawing.Point(427, 283)
        Me.RCNumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.RCNumericUpDown.Minimum = New Decimal(New Integer() {2147483647, 0, 0, -2147483648})
        Me.RCNumericUpDown.Name = "RCNumericUpDown"
        Me.RCNumericUpDown.Size = New System.Drawing.Size(120, 20)
        Me.RCNumericUpDown.TabIndex = 6
        '
        'ModelDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 328)
        Me.Controls.Add(Me.RCNumericUpDown)
        Me.Controls.Add(Me.CONumericUpDown)
        Me.Controls.Add(Me.UIDNumericUpDown)
        Me.Controls.Add(Me.PathTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.ProcessListView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "ModelDataForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Internal Model Data"
        Me.TopMost = True
        CType(Me.UIDNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProcessListView As System.Windows.Forms.ListView
    Friend WithEvents NameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents PathColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents RunCounterColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents CustomOrderColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents UIDColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UIDNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CONumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RCNumericUpDown As System.Windows.Forms.NumericUpDown
End Class
