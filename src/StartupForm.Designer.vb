<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupForm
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
        Me.AfterLoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AdministartorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LoginButton = New System.Windows.Forms.Button()
        Me.LoginPanel = New System.Windows.Forms.Panel()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.CancelLoginButton = New System.Windows.Forms.Button()
        Me.PasswordTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ErrorComboBox = New System.Windows.Forms.ComboBox()
        Me.FormLoadComboBox = New System.Windows.Forms.ComboBox()
        Me.FormCloseComboBox = New System.Windows.Forms.ComboBox()
        Me.ModelActionsComboBox = New System.Windows.Forms.ComboBox()
        Me.ViewActionsComboBox = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1.SuspendLayout()
        Me.LoginPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'AfterLoadTimer
        '
        Me.AfterLoadTimer.Enabled = True
        Me.AfterLoadTimer.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdministartorToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'AdministartorToolStripMenuItem
        '
        Me.AdministartorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogInToolStripMenuItem})
        Me.AdministartorToolStripMenuItem.Name = "AdministartorToolStripMenuItem"
        Me.AdministartorToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.AdministartorToolStripMenuItem.Text = "Administartor"
        '
        'LogInToolStripMenuItem
        '
        Me.LogInToolStripMenuItem.Name = "LogInToolStripMenuItem"
        Me.LogInToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.F7 Or System.Windows.Forms.Keys.Shift), System.Windows.Forms.Keys)
        Me.LogInToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.LogInToolStripMenuItem.Text = "Log In"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "UserName:"
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameTextBox.Location = New System.Drawing.Point(7, 31)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(643, 26)
        Me.UsernameTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Password:"
        '
        'LoginButton
        '
        Me.LoginButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginButton.Location = New System.Drawing.Point(7, 118)
        Me.LoginButton.Name = "LoginButton"
        Me.LoginButton.Size = New System.Drawing.Size(84, 30)
        Me.LoginButton.TabIndex = 4
        Me.LoginButton.Text = "Login"
        Me.LoginButton.UseVisualStyleBackColor = True
        '
        'LoginPanel
        '
        Me.LoginPanel.Controls.Add(Me.ClearButton)
        Me.LoginPanel.Controls.Add(Me.CancelLoginButton)
        Me.LoginPanel.Controls.Add(Me.PasswordTextBox)
        Me.LoginPanel.Controls.Add(Me.Label1)
        Me.LoginPanel.Controls.Add(Me.UsernameTextBox)
        Me.LoginPanel.Controls.Add(Me.LoginButton)
        Me.LoginPanel.Controls.Add(Me.Label2)
        Me.LoginPanel.Location = New System.Drawing.Point(-2, -2)
        Me.LoginPanel.Name = "LoginPanel"
        Me.LoginPanel.Size = New System.Drawing.Size(666, 167)
        Me.LoginPanel.TabIndex = 6
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(245, 118)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(174, 30)
        Me.ClearButton.TabIndex = 6
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'CancelLoginButton
        '
        Me.CancelLoginButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLoginButton.Location = New System.Drawing.Point(566, 118)
        Me.CancelLoginButton.Name = "CancelLoginButton"
        Me.CancelLoginButton.Size = New System.Drawing.Size(84, 30)
        Me.CancelLoginButton.TabIndex = 5
        Me.CancelLoginButton.Text = "Cancel"
        Me.CancelLoginButton.UseVisualStyleBackColor = True
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(7, 86)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(643, 26)
        Me.PasswordTextBox.TabIndex = 3
        '
        'ErrorComboBox
        '
        Me.ErrorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorComboBox.FormattingEnabled = True
        Me.ErrorComboBox.Items.AddRange(New Object() {"Error Messages:", "DefaultError", "GetIconFromFile", "ModifyProcess", "RefreshListViewGetIcon", "RefreshListView", "TrimURL", "NewProcessSetRunCounter", "MainFormExit", "MainFormLoad", "DropURL", "DropFiles", "DropListViewItem", "DragDrop", "OpenProcessFileNotFound", "OpenProcess", "DeleteSelected", "ExitToolStripMenuItem", "SelectAll", "DeleteAll", "RenameSelected", "ImportChooseFolder", "ImportWebsite", "AutoSaveBackupData", "AutoSizeForm", "OverwriteData", "LoadData", "WriteData", "ImportFindAllFiles", "ImportFormLoad", "ImportFiles", "RenameFormLoad", "SaveNameChange", "MainFormSizeChanged", "SetView", "ModelSaveAll", "SaveAll", "ChangeLogToolStripMenuItem", "HelpToolStripMenuItem", "AboutToolStripMenuItem", "WriteDataToolStripMenuItem", "OverwriteDataToolStripMenuItem", "LoadDataToolStripMenuItem"})
        Me.ErrorComboBox.Location = New System.Drawing.Point(12, 64)
        Me.ErrorComboBox.Name = "ErrorComboBox"
        Me.ErrorComboBox.Size = New System.Drawing.Size(260, 28)
        Me.ErrorComboBox.TabIndex = 7
        '
        'FormLoadComboBox
        '
        Me.FormLoadComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormLoadComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormLoadComboBox.FormattingEnabled = True
        Me.FormLoadComboBox.Items.AddRange(New Object() {"Form Open Actions:", "ExitForm", "IntroForm", "ErrorForm", "OverwriteLoadForm", "AboutForm", "ChangeLogForm", "HelpForm", "WriteDataForm", "ImportForm", "ImportWebsiteForm", "ProgressBarForm", "InternalDataForm", "RenameForm", "MainForm", "SettingsForm"})
        Me.FormLoadComboBox.Location = New System.Drawing.Point(12, 5)
        Me.FormLoadComboBox.Name = "FormLoadComboBox"
        Me.FormLoadComboBox.Size = New System.Drawing.Size(260, 28)
        Me.FormLoadComboBox.TabIndex = 8
        '
        'FormCloseComboBox
        '
        Me.FormCloseComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormCloseComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormCloseComboBox.FormattingEnabled = True
        Me.FormCloseComboBox.Items.AddRange(New Object() {"Form Close Actions:", "ExitForm", "IntroForm", "ErrorForm", "OverwriteLoadForm", "AboutForm", "ChangeLogForm", "HelpForm", "WriteDataForm", "ImportForm", "ImportWebsiteForm", "ProgressBarForm", "InternalDataForm", "RenameForm", "MainForm", "SettingsForm"})
        Me.FormCloseComboBox.Location = New System.Drawing.Point(12, 35)
        Me.FormCloseComboBox.Name = "FormCloseComboBox"
        Me.FormCloseComboBox.Size = New System.Drawing.Size(260, 28)
        Me.FormCloseComboBox.TabIndex = 9
        '
        'ModelActionsComboBox
        '
        Me.ModelActionsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModelActionsComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelActionsComboBox.FormattingEnabled = True
        Me.ModelActionsComboBox.Items.AddRange(New Object() {"Model Actions:", "Delete All", "Save All", "Load All", "View Model Data"})
        Me.ModelActionsComboBox.Location = New System.Drawing.Point(12, 95)
        Me.ModelActionsComboBox.Name = "ModelActionsComboBox"
        Me.ModelActionsComboBox.Size = New System.Drawing.Size(260, 28)
        Me.ModelActionsComboBox.TabIndex = 10
        '
        'ViewActionsComboBox
        '
        Me.ViewActionsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ViewActionsComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewActionsComboBox.FormattingEnabled = True
        Me.ViewActionsComboBox.Items.AddRange(New Object() {"View Actions:", "Set View: AlphabeticalViewClass", "Set View: CustomViewClass", "Set View: FileTypeViewClass", "Set View: FrequencyViewClass", "Set View: StandardViewClass", "Set Model"})
        Me.ViewActionsComboBox.Location = New System.Drawing.Point(12, 125)
        Me.ViewActionsComboBox.Name = "ViewActionsComboBox"
        Me.ViewActionsComboBox.Size = New System.Drawing.Size(260, 28)
        Me.ViewActionsComboBox.TabIndex = 11
        '
        'StartupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 162)
        Me.ControlBox = False
        Me.Controls.Add(Me.LoginPanel)
        Me.Controls.Add(Me.ErrorComboBox)
        Me.Controls.Add(Me.FormLoadComboBox)
        Me.Controls.Add(Me.FormCloseComboBox)
        Me.Controls.Add(Me.ViewActionsComboBox)
        Me.Controls.Add(Me.ModelActionsComboBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(678, 200)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 38)
        Me.Name = "StartupForm"
        Me.Opacity = 0.0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder Organizer - Startup Form"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.LoginPanel.ResumeLayout(False)
        Me.LoginPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AfterLoadTimer As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AdministartorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LoginButton As System.Windows.Forms.Button
    Friend WithEvents LoginPanel As System.Windows.Forms.Panel
    Friend WithEvents PasswordTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CancelLoginButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ErrorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FormLoadComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FormCloseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModelActionsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ViewActionsComboBox As System.Windows.Forms.ComboBox
End Class
