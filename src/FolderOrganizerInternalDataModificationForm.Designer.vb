<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FolderOrganizerInternalDataModificationForm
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.DataFormatTabPage = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.SaveToDataFileButton = New System.Windows.Forms.Button
        Me.SaveToMySettingsDataButton = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.LoadDataFromFileButton = New System.Windows.Forms.Button
        Me.LoadMySettingsDataButton = New System.Windows.Forms.Button
        Me.ProcessDataTabPage = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ProcessListView = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.SaveProcessButton = New System.Windows.Forms.Button
        Me.DeleteProcessButton = New System.Windows.Forms.Button
        Me.ProcessCustomOrderNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ProcessRunCounterNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ProcessIDNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ProcessNameTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProcessPathTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SettingsDataTabPage = New System.Windows.Forms.TabPage
        Me.VersionTextBox = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ViewTextBox = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TryChangeSettingsDataButton = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.NewFormPositionRectangleShape = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.SavedFormPositionRectangleShape = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TotalPossibleResolutionRectangleShape = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ResolutionYTextBox = New System.Windows.Forms.TextBox
        Me.ResolutionXTextBox = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.SaveSettingsDataButton = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.UIDTextBox = New System.Windows.Forms.TextBox
        Me.ShowIntroCheckBox = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CustomOrderIntegerTextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.RunCounterDoubleTextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.MainFormRunCounterTextBox = New System.Windows.Forms.TextBox
        Me.LocationYTextBox = New System.Windows.Forms.TextBox
        Me.LocationXTextBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.SizeYTextBox = New System.Windows.Forms.TextBox
        Me.SizeXTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.AdditionalDataTabPage = New System.Windows.Forms.TabPage
        Me.AdditionalInformationTextBox = New System.Windows.Forms.TextBox
        Me.SimulatedProcessListBox = New System.Windows.Forms.ListBox
        Me.ErrorListBox = New System.Windows.Forms.ListBox
        Me.SaveAdditionalDataButton = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.ErrorStringTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CommentsTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ProcessStringTextBox = New System.Windows.Forms.TextBox
        Me.AdminControlPanelTabPage = New System.Windows.Forms.TabPage
        Me.GenerateErrorMessageButton = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.ErrorMessagesComboBox = New System.Windows.Forms.ComboBox
        Me.OpenCloseFormButton = New System.Windows.Forms.Button
        Me.FormActionComboBox = New System.Windows.Forms.ComboBox
        Me.SelectFormComboBox = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.OFD = New System.Windows.Forms.OpenFileDialog
        Me.SFD = New System.Windows.Forms.SaveFileDialog
        Me.TabControl1.SuspendLayout()
        Me.DataFormatTabPage.SuspendLayout()
        Me.ProcessDataTabPage.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ProcessCustomOrderNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessRunCounterNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessIDNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingsDataTabPage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.AdditionalDataTabPage.SuspendLayout()
        Me.AdminControlPanelTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.DataFormatTabPage)
        Me.TabControl1.Controls.Add(Me.ProcessDataTabPage)
        Me.TabControl1.Controls.Add(Me.SettingsDataTabPage)
        Me.TabControl1.Controls.Add(Me.AdditionalDataTabPage)
        Me.TabControl1.Controls.Add(Me.AdminControlPanelTabPage)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1342, 568)
        Me.TabControl1.TabIndex = 18
        '
        'DataFormatTabPage
        '
        Me.DataFormatTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.DataFormatTabPage.Controls.Add(Me.Label18)
        Me.DataFormatTabPage.Controls.Add(Me.SaveToDataFileButton)
        Me.DataFormatTabPage.Controls.Add(Me.SaveToMySettingsDataButton)
        Me.DataFormatTabPage.Controls.Add(Me.Label17)
        Me.DataFormatTabPage.Controls.Add(Me.LoadDataFromFileButton)
        Me.DataFormatTabPage.Controls.Add(Me.LoadMySettingsDataButton)
        Me.DataFormatTabPage.Location = New System.Drawing.Point(4, 29)
        Me.DataFormatTabPage.Name = "DataFormatTabPage"
        Me.DataFormatTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DataFormatTabPage.Size = New System.Drawing.Size(1334, 535)
        Me.DataFormatTabPage.TabIndex = 0
        Me.DataFormatTabPage.Text = "Data Formats"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(895, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(432, 26)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Choose a source to save data to:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveToDataFileButton
        '
        Me.SaveToDataFileButton.Location = New System.Drawing.Point(1114, 41)
        Me.SaveToDataFileButton.Name = "SaveToDataFileButton"
        Me.SaveToDataFileButton.Size = New System.Drawing.Size(213, 36)
        Me.SaveToDataFileButton.TabIndex = 7
        Me.SaveToDataFileButton.Text = "Data File"
        Me.SaveToDataFileButton.UseVisualStyleBackColor = True
        '
        'SaveToMySettingsDataButton
        '
        Me.SaveToMySettingsDataButton.Location = New System.Drawing.Point(895, 41)
        Me.SaveToMySettingsDataButton.Name = "SaveToMySettingsDataButton"
        Me.SaveToMySettingsDataButton.Size = New System.Drawing.Size(213, 36)
        Me.SaveToMySettingsDataButton.TabIndex = 6
        Me.SaveToMySettingsDataButton.Text = "My.Settings Data"
        Me.SaveToMySettingsDataButton.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(432, 26)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Choose a source to load data from:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LoadDataFromFileButton
        '
        Me.LoadDataFromFileButton.Location = New System.Drawing.Point(227, 41)
        Me.LoadDataFromFileButton.Name = "LoadDataFromFileButton"
        Me.LoadDataFromFileButton.Size = New System.Drawing.Size(213, 36)
        Me.LoadDataFromFileButton.TabIndex = 4
        Me.LoadDataFromFileButton.Text = "Data File"
        Me.LoadDataFromFileButton.UseVisualStyleBackColor = True
        '
        'LoadMySettingsDataButton
        '
        Me.LoadMySettingsDataButton.Location = New System.Drawing.Point(8, 41)
        Me.LoadMySettingsDataButton.Name = "LoadMySettingsDataButton"
        Me.LoadMySettingsDataButton.Size = New System.Drawing.Size(213, 36)
        Me.LoadMySettingsDataButton.TabIndex = 3
        Me.LoadMySettingsDataButton.Text = "My.Settings Data"
        Me.LoadMySettingsDataButton.UseVisualStyleBackColor = True
        '
        'ProcessDataTabPage
        '
        Me.ProcessDataTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.ProcessDataTabPage.Controls.Add(Me.Panel1)
        Me.ProcessDataTabPage.Location = New System.Drawing.Point(4, 29)
        Me.ProcessDataTabPage.Name = "ProcessDataTabPage"
        Me.ProcessDataTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ProcessDataTabPage.Size = New System.Drawing.Size(1334, 535)
        Me.ProcessDataTabPage.TabIndex = 1
        Me.ProcessDataTabPage.Text = "Process Data"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ProcessListView)
        Me.Panel1.Controls.Add(Me.SaveProcessButton)
        Me.Panel1.Controls.Add(Me.DeleteProcessButton)
        Me.Panel1.Controls.Add(Me.ProcessCustomOrderNumericUpDown)
        Me.Panel1.Controls.Add(Me.ProcessRunCounterNumericUpDown)
        Me.Panel1.Controls.Add(Me.ProcessIDNumericUpDown)
        Me.Panel1.Controls.Add(Me.ProcessNameTextBox)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ProcessPathTextBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1311, 511)
        Me.Panel1.TabIndex = 1
        '
        'ProcessListView
        '
        Me.ProcessListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ProcessListView.FullRowSelect = True
        Me.ProcessListView.GridLines = True
        Me.ProcessListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ProcessListView.HideSelection = False
        Me.ProcessListView.Location = New System.Drawing.Point(11, 3)
        Me.ProcessListView.MultiSelect = False
        Me.ProcessListView.Name = "ProcessListView"
        Me.ProcessListView.Size = New System.Drawing.Size(1281, 269)
        Me.ProcessListView.TabIndex = 19
        Me.ProcessListView.UseCompatibleStateImageBehavior = False
        Me.ProcessListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "UID"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 186
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Path"
        Me.ColumnHeader3.Width = 879
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "RC"
        Me.ColumnHeader4.Width = 78
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "CO"
        Me.ColumnHeader5.Width = 46
        '
        'SaveProcessButton
        '
        Me.SaveProcessButton.Location = New System.Drawing.Point(1091, 466)
        Me.SaveProcessButton.Name = "SaveProcessButton"
        Me.SaveProcessButton.Size = New System.Drawing.Size(213, 36)
        Me.SaveProcessButton.TabIndex = 18
        Me.SaveProcessButton.Text = "Save Selected Process"
        Me.SaveProcessButton.UseVisualStyleBackColor = True
        '
        'DeleteProcessButton
        '
        Me.DeleteProcessButton.Location = New System.Drawing.Point(11, 466)
        Me.DeleteProcessButton.Name = "DeleteProcessButton"
        Me.DeleteProcessButton.Size = New System.Drawing.Size(213, 36)
        Me.DeleteProcessButton.TabIndex = 2
        Me.DeleteProcessButton.Text = "Delete Selected Process"
        Me.DeleteProcessButton.UseVisualStyleBackColor = True
        '
        'ProcessCustomOrderNumericUpDown
        '
        Me.ProcessCustomOrderNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessCustomOrderNumericUpDown.Location = New System.Drawing.Point(188, 421)
        Me.ProcessCustomOrderNumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.ProcessCustomOrderNumericUpDown.Name = "ProcessCustomOrderNumericUpDown"
        Me.ProcessCustomOrderNumericUpDown.Size = New System.Drawing.Size(120, 26)
        Me.ProcessCustomOrderNumericUpDown.TabIndex = 17
        Me.ProcessCustomOrderNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessRunCounterNumericUpDown
        '
        Me.ProcessRunCounterNumericUpDown.DecimalPlaces = 5
        Me.ProcessRunCounterNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessRunCounterNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.ProcessRunCounterNumericUpDown.Location = New System.Drawing.Point(188, 389)
        Me.ProcessRunCounterNumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.ProcessRunCounterNumericUpDown.Minimum = New Decimal(New Integer() {2147483647, 0, 0, -2147483648})
        Me.ProcessRunCounterNumericUpDown.Name = "ProcessRunCounterNumericUpDown"
        Me.ProcessRunCounterNumericUpDown.Size = New System.Drawing.Size(120, 26)
        Me.ProcessRunCounterNumericUpDown.TabIndex = 16
        Me.ProcessRunCounterNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessIDNumericUpDown
        '
        Me.ProcessIDNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessIDNumericUpDown.Location = New System.Drawing.Point(188, 286)
        Me.ProcessIDNumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.ProcessIDNumericUpDown.Name = "ProcessIDNumericUpDown"
        Me.ProcessIDNumericUpDown.Size = New System.Drawing.Size(120, 26)
        Me.ProcessIDNumericUpDown.TabIndex = 15
        Me.ProcessIDNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessNameTextBox
        '
        Me.ProcessNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessNameTextBox.Location = New System.Drawing.Point(188, 320)
        Me.ProcessNameTextBox.Name = "ProcessNameTextBox"
        Me.ProcessNameTextBox.Size = New System.Drawing.Size(332, 26)
        Me.ProcessNameTextBox.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 422)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 26)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Process Custom Order"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 388)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 26)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Process Run Counter:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 354)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 26)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Process Path:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 26)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Process Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProcessPathTextBox
        '
        Me.ProcessPathTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessPathTextBox.Location = New System.Drawing.Point(188, 354)
        Me.ProcessPathTextBox.Name = "ProcessPathTextBox"
        Me.ProcessPathTextBox.Size = New System.Drawing.Size(1022, 26)
        Me.ProcessPathTextBox.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 286)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 26)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Process ID:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SettingsDataTabPage
        '
        Me.SettingsDataTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.SettingsDataTabPage.Controls.Add(Me.VersionTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label22)
        Me.SettingsDataTabPage.Controls.Add(Me.ViewTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label21)
        Me.SettingsDataTabPage.Controls.Add(Me.TryChangeSettingsDataButton)
        Me.SettingsDataTabPage.Controls.Add(Me.Panel2)
        Me.SettingsDataTabPage.Controls.Add(Me.ResolutionYTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.ResolutionXTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label16)
        Me.SettingsDataTabPage.Controls.Add(Me.Label15)
        Me.SettingsDataTabPage.Controls.Add(Me.SaveSettingsDataButton)
        Me.SettingsDataTabPage.Controls.Add(Me.Label8)
        Me.SettingsDataTabPage.Controls.Add(Me.UIDTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.ShowIntroCheckBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label6)
        Me.SettingsDataTabPage.Controls.Add(Me.CustomOrderIntegerTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label10)
        Me.SettingsDataTabPage.Controls.Add(Me.RunCounterDoubleTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label11)
        Me.SettingsDataTabPage.Controls.Add(Me.MainFormRunCounterTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.LocationYTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.LocationXTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label13)
        Me.SettingsDataTabPage.Controls.Add(Me.SizeYTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.SizeXTextBox)
        Me.SettingsDataTabPage.Controls.Add(Me.Label14)
        Me.SettingsDataTabPage.Location = New System.Drawing.Point(4, 29)
        Me.SettingsDataTabPage.Name = "SettingsDataTabPage"
        Me.SettingsDataTabPage.Size = New System.Drawing.Size(1334, 535)
        Me.SettingsDataTabPage.TabIndex = 2
        Me.SettingsDataTabPage.Text = "Settings Data"
        '
        'VersionTextBox
        '
        Me.VersionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionTextBox.Location = New System.Drawing.Point(58, 417)
        Me.VersionTextBox.MaxLength = 0
        Me.VersionTextBox.Name = "VersionTextBox"
        Me.VersionTextBox.Size = New System.Drawing.Size(185, 26)
        Me.VersionTextBox.TabIndex = 54
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(54, 391)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(189, 23)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Version"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ViewTextBox
        '
        Me.ViewTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewTextBox.Location = New System.Drawing.Point(62, 362)
        Me.ViewTextBox.MaxLength = 0
        Me.ViewTextBox.Name = "ViewTextBox"
        Me.ViewTextBox.Size = New System.Drawing.Size(181, 26)
        Me.ViewTextBox.TabIndex = 52
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(58, 336)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(185, 23)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "View"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TryChangeSettingsDataButton
        '
        Me.TryChangeSettingsDataButton.Location = New System.Drawing.Point(8, 493)
        Me.TryChangeSettingsDataButton.Name = "TryChangeSettingsDataButton"
        Me.TryChangeSettingsDataButton.Size = New System.Drawing.Size(129, 36)
        Me.TryChangeSettingsDataButton.TabIndex = 50
        Me.TryChangeSettingsDataButton.Text = "Try Changes"
        Me.TryChangeSettingsDataButton.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ShapeContainer2)
        Me.Panel2.Location = New System.Drawing.Point(329, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 500)
        Me.Panel2.TabIndex = 19
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.NewFormPositionRectangleShape, Me.SavedFormPositionRectangleShape, Me.TotalPossibleResolutionRectangleShape})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1000, 500)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'NewFormPositionRectangleShape
        '
        Me.NewFormPositionRectangleShape.FillColor = System.Drawing.Color.Blue
        Me.NewFormPositionRectangleShape.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.NewFormPositionRectangleShape.Location = New System.Drawing.Point(337, 111)
        Me.NewFormPositionRectangleShape.Name = "NewFormPositionRectangleShape"
        Me.NewFormPositionRectangleShape.Size = New System.Drawing.Size(75, 23)
        '
        'SavedFormPositionRectangleShape
        '
        Me.SavedFormPositionRectangleShape.FillColor = System.Drawing.Color.Red
        Me.SavedFormPositionRectangleShape.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.SavedFormPositionRectangleShape.Location = New System.Drawing.Point(519, 155)
        Me.SavedFormPositionRectangleShape.Name = "SavedFormPositionRectangleShape"
        Me.SavedFormPositionRectangleShape.Size = New System.Drawing.Size(75, 23)
        '
        'TotalPossibleResolutionRectangleShape
        '
        Me.TotalPossibleResolutionRectangleShape.FillColor = System.Drawing.Color.Lime
        Me.TotalPossibleResolutionRectangleShape.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.TotalPossibleResolutionRectangleShape.Location = New System.Drawing.Point(0, 0)
        Me.TotalPossibleResolutionRectangleShape.Name = "TotalPossibleResolutionRectangleShape"
        Me.TotalPossibleResolutionRectangleShape.Size = New System.Drawing.Size(75, 23)
        '
        'ResolutionYTextBox
        '
        Me.ResolutionYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResolutionYTextBox.Location = New System.Drawing.Point(156, 167)
        Me.ResolutionYTextBox.MaxLength = 5
        Me.ResolutionYTextBox.Name = "ResolutionYTextBox"
        Me.ResolutionYTextBox.Size = New System.Drawing.Size(58, 26)
        Me.ResolutionYTextBox.TabIndex = 49
        '
        'ResolutionXTextBox
        '
        Me.ResolutionXTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResolutionXTextBox.Location = New System.Drawing.Point(92, 167)
        Me.ResolutionXTextBox.MaxLength = 5
        Me.ResolutionXTextBox.Name = "ResolutionXTextBox"
        Me.ResolutionXTextBox.Size = New System.Drawing.Size(58, 26)
        Me.ResolutionXTextBox.TabIndex = 48
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(92, 141)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(122, 23)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Resolution"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(478, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(851, 23)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Saved Form Position (Red)    New Form Position (Blue)    Total Possible Resol" & _
            "ution (Green)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveSettingsDataButton
        '
        Me.SaveSettingsDataButton.Location = New System.Drawing.Point(197, 493)
        Me.SaveSettingsDataButton.Name = "SaveSettingsDataButton"
        Me.SaveSettingsDataButton.Size = New System.Drawing.Size(126, 36)
        Me.SaveSettingsDataButton.TabIndex = 44
        Me.SaveSettingsDataButton.Text = "Save Changes"
        Me.SaveSettingsDataButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(92, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 23)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "IDI"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIDTextBox
        '
        Me.UIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIDTextBox.Location = New System.Drawing.Point(92, 222)
        Me.UIDTextBox.MaxLength = 7
        Me.UIDTextBox.Name = "UIDTextBox"
        Me.UIDTextBox.Size = New System.Drawing.Size(58, 26)
        Me.UIDTextBox.TabIndex = 43
        '
        'ShowIntroCheckBox
        '
        Me.ShowIntroCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowIntroCheckBox.Location = New System.Drawing.Point(92, 309)
        Me.ShowIntroCheckBox.Name = "ShowIntroCheckBox"
        Me.ShowIntroCheckBox.Size = New System.Drawing.Size(122, 24)
        Me.ShowIntroCheckBox.TabIndex = 35
        Me.ShowIntroCheckBox.Text = "INTRO"
        Me.ShowIntroCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowIntroCheckBox.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(156, 251)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 23)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "COI"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomOrderIntegerTextBox
        '
        Me.CustomOrderIntegerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomOrderIntegerTextBox.Location = New System.Drawing.Point(156, 277)
        Me.CustomOrderIntegerTextBox.MaxLength = 7
        Me.CustomOrderIntegerTextBox.Name = "CustomOrderIntegerTextBox"
        Me.CustomOrderIntegerTextBox.Size = New System.Drawing.Size(58, 26)
        Me.CustomOrderIntegerTextBox.TabIndex = 34
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(156, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 23)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "RCD"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RunCounterDoubleTextBox
        '
        Me.RunCounterDoubleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunCounterDoubleTextBox.Location = New System.Drawing.Point(156, 222)
        Me.RunCounterDoubleTextBox.MaxLength = 7
        Me.RunCounterDoubleTextBox.Name = "RunCounterDoubleTextBox"
        Me.RunCounterDoubleTextBox.Size = New System.Drawing.Size(58, 26)
        Me.RunCounterDoubleTextBox.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(92, 251)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 23)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "MRC"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainFormRunCounterTextBox
        '
        Me.MainFormRunCounterTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainFormRunCounterTextBox.Location = New System.Drawing.Point(92, 277)
        Me.MainFormRunCounterTextBox.MaxLength = 7
        Me.MainFormRunCounterTextBox.Name = "MainFormRunCounterTextBox"
        Me.MainFormRunCounterTextBox.Size = New System.Drawing.Size(58, 26)
        Me.MainFormRunCounterTextBox.TabIndex = 30
        '
        'LocationYTextBox
        '
        Me.LocationYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationYTextBox.Location = New System.Drawing.Point(156, 112)
        Me.LocationYTextBox.MaxLength = 5
        Me.LocationYTextBox.Name = "LocationYTextBox"
        Me.LocationYTextBox.Size = New System.Drawing.Size(58, 26)
        Me.LocationYTextBox.TabIndex = 28
        '
        'LocationXTextBox
        '
        Me.LocationXTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationXTextBox.Location = New System.Drawing.Point(92, 112)
        Me.LocationXTextBox.MaxLength = 5
        Me.LocationXTextBox.Name = "LocationXTextBox"
        Me.LocationXTextBox.Size = New System.Drawing.Size(58, 26)
        Me.LocationXTextBox.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(92, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 23)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Location"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SizeYTextBox
        '
        Me.SizeYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeYTextBox.Location = New System.Drawing.Point(156, 57)
        Me.SizeYTextBox.MaxLength = 5
        Me.SizeYTextBox.Name = "SizeYTextBox"
        Me.SizeYTextBox.Size = New System.Drawing.Size(58, 26)
        Me.SizeYTextBox.TabIndex = 25
        '
        'SizeXTextBox
        '
        Me.SizeXTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeXTextBox.Location = New System.Drawing.Point(92, 57)
        Me.SizeXTextBox.MaxLength = 5
        Me.SizeXTextBox.Name = "SizeXTextBox"
        Me.SizeXTextBox.Size = New System.Drawing.Size(58, 26)
        Me.SizeXTextBox.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(92, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 23)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Size"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdditionalDataTabPage
        '
        Me.AdditionalDataTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.AdditionalDataTabPage.Controls.Add(Me.AdditionalInformationTextBox)
        Me.AdditionalDataTabPage.Controls.Add(Me.SimulatedProcessListBox)
        Me.AdditionalDataTabPage.Controls.Add(Me.ErrorListBox)
        Me.AdditionalDataTabPage.Controls.Add(Me.SaveAdditionalDataButton)
        Me.AdditionalDataTabPage.Controls.Add(Me.Label9)
        Me.AdditionalDataTabPage.Controls.Add(Me.ErrorStringTextBox)
        Me.AdditionalDataTabPage.Controls.Add(Me.Label7)
        Me.AdditionalDataTabPage.Controls.Add(Me.CommentsTextBox)
        Me.AdditionalDataTabPage.Controls.Add(Me.Label12)
        Me.AdditionalDataTabPage.Controls.Add(Me.ProcessStringTextBox)
        Me.AdditionalDataTabPage.Location = New System.Drawing.Point(4, 29)
        Me.AdditionalDataTabPage.Name = "AdditionalDataTabPage"
        Me.AdditionalDataTabPage.Size = New System.Drawing.Size(1334, 535)
        Me.AdditionalDataTabPage.TabIndex = 3
        Me.AdditionalDataTabPage.Text = "Additional Data"
        '
        'AdditionalInformationTextBox
        '
        Me.AdditionalInformationTextBox.Location = New System.Drawing.Point(652, 190)
        Me.AdditionalInformationTextBox.Multiline = True
        Me.AdditionalInformationTextBox.Name = "AdditionalInformationTextBox"
        Me.AdditionalInformationTextBox.Size = New System.Drawing.Size(378, 92)
        Me.AdditionalInformationTextBox.TabIndex = 32
        '
        'SimulatedProcessListBox
        '
        Me.SimulatedProcessListBox.FormattingEnabled = True
        Me.SimulatedProcessListBox.ItemHeight = 20
        Me.SimulatedProcessListBox.Location = New System.Drawing.Point(457, 38)
        Me.SimulatedProcessListBox.Name = "SimulatedProcessListBox"
        Me.SimulatedProcessListBox.Size = New System.Drawing.Size(189, 424)
        Me.SimulatedProcessListBox.TabIndex = 31
        '
        'ErrorListBox
        '
        Me.ErrorListBox.FormattingEnabled = True
        Me.ErrorListBox.ItemHeight = 20
        Me.ErrorListBox.Location = New System.Drawing.Point(1036, 38)
        Me.ErrorListBox.Name = "ErrorListBox"
        Me.ErrorListBox.Size = New System.Drawing.Size(291, 244)
        Me.ErrorListBox.TabIndex = 30
        '
        'SaveAdditionalDataButton
        '
        Me.SaveAdditionalDataButton.Location = New System.Drawing.Point(1154, 482)
        Me.SaveAdditionalDataButton.Name = "SaveAdditionalDataButton"
        Me.SaveAdditionalDataButton.Size = New System.Drawing.Size(173, 36)
        Me.SaveAdditionalDataButton.TabIndex = 29
        Me.SaveAdditionalDataButton.Text = "Save Changes"
        Me.SaveAdditionalDataButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(648, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(679, 23)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Error String / Error List / Additional Information"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorStringTextBox
        '
        Me.ErrorStringTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorStringTextBox.Location = New System.Drawing.Point(652, 38)
        Me.ErrorStringTextBox.Multiline = True
        Me.ErrorStringTextBox.Name = "ErrorStringTextBox"
        Me.ErrorStringTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorStringTextBox.Size = New System.Drawing.Size(378, 146)
        Me.ErrorStringTextBox.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(652, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(675, 23)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Comments (Internal Use Only)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsTextBox.Location = New System.Drawing.Point(652, 314)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommentsTextBox.Size = New System.Drawing.Size(675, 153)
        Me.CommentsTextBox.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(634, 23)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Process String / ProcessList (From String)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProcessStringTextBox
        '
        Me.ProcessStringTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessStringTextBox.Location = New System.Drawing.Point(8, 38)
        Me.ProcessStringTextBox.Multiline = True
        Me.ProcessStringTextBox.Name = "ProcessStringTextBox"
        Me.ProcessStringTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProcessStringTextBox.Size = New System.Drawing.Size(440, 429)
        Me.ProcessStringTextBox.TabIndex = 24
        '
        'AdminControlPanelTabPage
        '
        Me.AdminControlPanelTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.AdminControlPanelTabPage.Controls.Add(Me.GenerateErrorMessageButton)
        Me.AdminControlPanelTabPage.Controls.Add(Me.Label20)
        Me.AdminControlPanelTabPage.Controls.Add(Me.ErrorMessagesComboBox)
        Me.AdminControlPanelTabPage.Controls.Add(Me.OpenCloseFormButton)
        Me.AdminControlPanelTabPage.Controls.Add(Me.FormActionComboBox)
        Me.AdminControlPanelTabPage.Controls.Add(Me.SelectFormComboBox)
        Me.AdminControlPanelTabPage.Controls.Add(Me.Label19)
        Me.AdminControlPanelTabPage.Location = New System.Drawing.Point(4, 29)
        Me.AdminControlPanelTabPage.Name = "AdminControlPanelTabPage"
        Me.AdminControlPanelTabPage.Size = New System.Drawing.Size(1334, 535)
        Me.AdminControlPanelTabPage.TabIndex = 4
        Me.AdminControlPanelTabPage.Text = "Admin Control Panel"
        '
        'GenerateErrorMessageButton
        '
        Me.GenerateErrorMessageButton.Location = New System.Drawing.Point(305, 200)
        Me.GenerateErrorMessageButton.Name = "GenerateErrorMessageButton"
        Me.GenerateErrorMessageButton.Size = New System.Drawing.Size(241, 28)
        Me.GenerateErrorMessageButton.TabIndex = 6
        Me.GenerateErrorMessageButton.Text = "Generate Error Message"
        Me.GenerateErrorMessageButton.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 172)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(291, 26)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Errors / Error Messages"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorMessagesComboBox
        '
        Me.ErrorMessagesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorMessagesComboBox.FormattingEnabled = True
        Me.ErrorMessagesComboBox.Location = New System.Drawing.Point(12, 201)
        Me.ErrorMessagesComboBox.Name = "ErrorMessagesComboBox"
        Me.ErrorMessagesComboBox.Size = New System.Drawing.Size(287, 28)
        Me.ErrorMessagesComboBox.TabIndex = 4
        '
        'OpenCloseFormButton
        '
        Me.OpenCloseFormButton.Location = New System.Drawing.Point(432, 45)
        Me.OpenCloseFormButton.Name = "OpenCloseFormButton"
        Me.OpenCloseFormButton.Size = New System.Drawing.Size(114, 28)
        Me.OpenCloseFormButton.TabIndex = 3
        Me.OpenCloseFormButton.Text = "Go!"
        Me.OpenCloseFormButton.UseVisualStyleBackColor = True
        '
        'FormActionComboBox
        '
        Me.FormActionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormActionComboBox.FormattingEnabled = True
        Me.FormActionComboBox.Items.AddRange(New Object() {"Open", "Close"})
        Me.FormActionComboBox.Location = New System.Drawing.Point(305, 45)
        Me.FormActionComboBox.Name = "FormActionComboBox"
        Me.FormActionComboBox.Size = New System.Drawing.Size(121, 28)
        Me.FormActionComboBox.TabIndex = 2
        '
        'SelectFormComboBox
        '
        Me.SelectFormComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectFormComboBox.FormattingEnabled = True
        Me.SelectFormComboBox.Items.AddRange(New Object() {"ExitForm", "IntroMessageForm", "StartupForm", "ErrorForm", "OverwriteLoadDataForm", "DialogForm", "AboutForm", "ChangeLogForm", "HelpForm", "WriteDataForm", "ImportForm", "ImportWebsiteForm", "ProgressBarForm", "RenameForm", "MainForm"})
        Me.SelectFormComboBox.Location = New System.Drawing.Point(12, 45)
        Me.SelectFormComboBox.Name = "SelectFormComboBox"
        Me.SelectFormComboBox.Size = New System.Drawing.Size(287, 28)
        Me.SelectFormComboBox.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(291, 26)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Open / Close Selected Form"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'FolderOrganizerInternalDataModificationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1343, 570)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1359, 608)
        Me.Name = "FolderOrganizerInternalDataModificationForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FolderOrganizer - Internal Data Modification"
        Me.TabControl1.ResumeLayout(False)
        Me.DataFormatTabPage.ResumeLayout(False)
        Me.ProcessDataTabPage.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ProcessCustomOrderNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessRunCounterNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessIDNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsDataTabPage.ResumeLayout(False)
        Me.SettingsDataTabPage.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.AdditionalDataTabPage.ResumeLayout(False)
        Me.AdditionalDataTabPage.PerformLayout()
        Me.AdminControlPanelTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DataFormatTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ProcessDataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ProcessCustomOrderNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProcessRunCounterNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProcessIDNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProcessNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProcessPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SettingsDataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AdditionalDataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SaveProcessButton As System.Windows.Forms.Button
    Friend WithEvents DeleteProcessButton As System.Windows.Forms.Button
    Friend WithEvents ProcessListView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShowIntroCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustomOrderIntegerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RunCounterDoubleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MainFormRunCounterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SizeYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ErrorStringTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ProcessStringTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveAdditionalDataButton As System.Windows.Forms.Button
    Friend WithEvents ResolutionYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResolutionXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SaveSettingsDataButton As System.Windows.Forms.Button
    Friend WithEvents SavedFormPositionRectangleShape As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents TotalPossibleResolutionRectangleShape As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents NewFormPositionRectangleShape As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents SaveToDataFileButton As System.Windows.Forms.Button
    Friend WithEvents SaveToMySettingsDataButton As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LoadDataFromFileButton As System.Windows.Forms.Button
    Friend WithEvents LoadMySettingsDataButton As System.Windows.Forms.Button
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TryChangeSettingsDataButton As System.Windows.Forms.Button
    Friend WithEvents ErrorListBox As System.Windows.Forms.ListBox
    Friend WithEvents SimulatedProcessListBox As System.Windows.Forms.ListBox
    Friend WithEvents AdminControlPanelTabPage As System.Windows.Forms.TabPage
    Friend WithEvents OpenCloseFormButton As System.Windows.Forms.Button
    Friend WithEvents FormActionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelectFormComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ErrorMessagesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GenerateErrorMessageButton As System.Windows.Forms.Button
    Friend WithEvents AdditionalInformationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ViewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
