Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedSortMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpTopicsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GettingStartedMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HowToPrintMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CheckForUpdatesMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DonateMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpreadsheetTextBox = New System.Windows.Forms.TextBox
        Me.SpreadsheetLabel = New System.Windows.Forms.Label
        Me.ReferralFolderLabel = New System.Windows.Forms.Label
        Me.OutputFolderLabel = New System.Windows.Forms.Label
        Me.OutputFolderTextBox = New System.Windows.Forms.TextBox
        Me.BrowseSpreadsheetButton = New System.Windows.Forms.Button
        Me.BrowseOutputFolderButton = New System.Windows.Forms.Button
        Me.OpenSpreadsheetDialog = New System.Windows.Forms.OpenFileDialog
        Me.SortFilesLabel = New System.Windows.Forms.Label
        Me.FolderNoteLabel = New System.Windows.Forms.Label
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.StartButton = New System.Windows.Forms.Button
        Me.SortWorker = New System.ComponentModel.BackgroundWorker
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.SettingsTab = New System.Windows.Forms.TabPage
        Me.YearBasisGroup = New System.Windows.Forms.GroupBox
        Me.YearBasisComboBox = New System.Windows.Forms.ComboBox
        Me.PatternWarningLabel = New System.Windows.Forms.Label
        Me.WarningPictureBox = New System.Windows.Forms.PictureBox
        Me.UnknownFilesGroup = New System.Windows.Forms.GroupBox
        Me.UnknownNoneRadio = New System.Windows.Forms.RadioButton
        Me.UnknownMoveRadio = New System.Windows.Forms.RadioButton
        Me.UnknownDeleteRadio = New System.Windows.Forms.RadioButton
        Me.IterateGroup = New System.Windows.Forms.GroupBox
        Me.IterateNoneRadio = New System.Windows.Forms.RadioButton
        Me.IterateManifestRadio = New System.Windows.Forms.RadioButton
        Me.IterateDriverRadio = New System.Windows.Forms.RadioButton
        Me.IterateCustRadio = New System.Windows.Forms.RadioButton
        Me.IterateFilterTextBox = New System.Windows.Forms.TextBox
        Me.IterateFilterLabel = New System.Windows.Forms.Label
        Me.SheetTypeGroup = New System.Windows.Forms.GroupBox
        Me.FacilityRadio = New System.Windows.Forms.RadioButton
        Me.FlightSchedulesRadio = New System.Windows.Forms.RadioButton
        Me.RoutingManifestsRadio = New System.Windows.Forms.RadioButton
        Me.CustomersRadio = New System.Windows.Forms.RadioButton
        Me.BookRadio = New System.Windows.Forms.RadioButton
        Me.FaceSheetFrontRadio = New System.Windows.Forms.RadioButton
        Me.FaceSheetBackRadio = New System.Windows.Forms.RadioButton
        Me.LoadingManifestsRadio = New System.Windows.Forms.RadioButton
        Me.ZipsRadio = New System.Windows.Forms.RadioButton
        Me.DoubleEnterBooksRadio = New System.Windows.Forms.RadioButton
        Me.CellsRadio = New System.Windows.Forms.RadioButton
        Me.ManifestRadio = New System.Windows.Forms.RadioButton
        Me.ConflictsGroup = New System.Windows.Forms.GroupBox
        Me.AddExtensionCheckBox = New System.Windows.Forms.CheckBox
        Me.IgnoreMovedCheckBox = New System.Windows.Forms.CheckBox
        Me.ImitateExplorerCheckBox = New System.Windows.Forms.CheckBox
        Me.GoToPersonCheckBox = New System.Windows.Forms.CheckBox
        Me.DeleteMovedCheckBox = New System.Windows.Forms.CheckBox
        Me.OverwriteCheckBox = New System.Windows.Forms.CheckBox
        Me.RenameCheckBox = New System.Windows.Forms.CheckBox
        Me.MoveFileCheckBox = New System.Windows.Forms.CheckBox
        Me.RecycleBinCheckBox = New System.Windows.Forms.CheckBox
        Me.HighlightBookCheckBox = New System.Windows.Forms.CheckBox
        Me.GoToBookCheckBox = New System.Windows.Forms.CheckBox
        Me.SkipIdenticalCheckBox = New System.Windows.Forms.CheckBox
        Me.SettingsSelectAllCheckBox = New System.Windows.Forms.CheckBox
        Me.UtilitiesTab = New System.Windows.Forms.TabPage
        Me.PreviousYearLabel = New System.Windows.Forms.Label
        Me.UtilitiesDatePicker = New System.Windows.Forms.DateTimePicker
        Me.ConsolidateLabel = New System.Windows.Forms.Label
        Me.UtilitiesPictureBox = New System.Windows.Forms.PictureBox
        Me.UtilitiesSelectAllCheckBox = New System.Windows.Forms.CheckBox
        Me.UtilitiesIterateGroup = New System.Windows.Forms.GroupBox
        Me.UtilitiesCustRadio = New System.Windows.Forms.RadioButton
        Me.DatesLabel = New System.Windows.Forms.Label
        Me.UtilitiesNoneRadio = New System.Windows.Forms.RadioButton
        Me.UtilitiesManifestRadio = New System.Windows.Forms.RadioButton
        Me.UtilitiesDriverRadio = New System.Windows.Forms.RadioButton
        Me.UtilitiesDatesTextBox = New System.Windows.Forms.TextBox
        Me.UtilitiesSheetGroup = New System.Windows.Forms.GroupBox
        Me.UtilitiesListRadio = New System.Windows.Forms.RadioButton
        Me.DriverSheetsRadio = New System.Windows.Forms.RadioButton
        Me.FaceSheetsRadio = New System.Windows.Forms.RadioButton
        Me.ManifestSheetsRadio = New System.Windows.Forms.RadioButton
        Me.UtilitiesDoubleEnterRadio = New System.Windows.Forms.RadioButton
        Me.SortColumnGroup = New System.Windows.Forms.GroupBox
        Me.SortNoneRadio = New System.Windows.Forms.RadioButton
        Me.SortMoveRadio = New System.Windows.Forms.RadioButton
        Me.SortDeleteRadio = New System.Windows.Forms.RadioButton
        Me.AbbreviationsGroup = New System.Windows.Forms.GroupBox
        Me.AbbreviateHotelsCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateMunicipalitiesCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateCountriesCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateStatesCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateSuitesCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateDaysCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateBuildingsCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateCompaniesCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateDirectionsCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateMonthsCheckBox = New System.Windows.Forms.CheckBox
        Me.AbbreviateStreetsCheckBox = New System.Windows.Forms.CheckBox
        Me.AddressListTab = New System.Windows.Forms.TabPage
        Me.LabelOptionsGroup = New System.Windows.Forms.GroupBox
        Me.IncludePhoneCheckBox = New System.Windows.Forms.CheckBox
        Me.DateFormatGroup = New System.Windows.Forms.GroupBox
        Me.DateNumericRadio = New System.Windows.Forms.RadioButton
        Me.DateLongRadio = New System.Windows.Forms.RadioButton
        Me.DateShortRadio = New System.Windows.Forms.RadioButton
        Me.WeightUnitLabel = New System.Windows.Forms.Label
        Me.TimeFormatGroup = New System.Windows.Forms.GroupBox
        Me.TimeRangeRadio = New System.Windows.Forms.RadioButton
        Me.TimeShortRadio = New System.Windows.Forms.RadioButton
        Me.PhoneUnitLabel = New System.Windows.Forms.Label
        Me.DatesUnitLabel = New System.Windows.Forms.Label
        Me.WeightTextBox = New System.Windows.Forms.TextBox
        Me.WeightLabel = New System.Windows.Forms.Label
        Me.DatesTextBox = New System.Windows.Forms.TextBox
        Me.DatesCaptionLabel = New System.Windows.Forms.Label
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.ColumnWidthsCheckBox = New System.Windows.Forms.CheckBox
        Me.PanelsGroup = New System.Windows.Forms.GroupBox
        Me.PanelsWithQuantitiesRadio = New System.Windows.Forms.RadioButton
        Me.PanelsInCellsRadio = New System.Windows.Forms.RadioButton
        Me.PanelsOwnColumnRadio = New System.Windows.Forms.RadioButton
        Me.LineLengthTextBox = New System.Windows.Forms.TextBox
        Me.LineLengthLabel = New System.Windows.Forms.Label
        Me.LimitLineCheckBox = New System.Windows.Forms.CheckBox
        Me.FontSizeTextBox = New System.Windows.Forms.TextBox
        Me.FontSizeLabel = New System.Windows.Forms.Label
        Me.FontCheckBox = New System.Windows.Forms.CheckBox
        Me.IncludeNameCheckBox = New System.Windows.Forms.CheckBox
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.AutomaticUpdater = New wyDay.Controls.AutomaticUpdater
        Me.MainMenu.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.YearBasisGroup.SuspendLayout()
        CType(Me.WarningPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnknownFilesGroup.SuspendLayout()
        Me.IterateGroup.SuspendLayout()
        Me.SheetTypeGroup.SuspendLayout()
        Me.ConflictsGroup.SuspendLayout()
        Me.UtilitiesTab.SuspendLayout()
        CType(Me.UtilitiesPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UtilitiesIterateGroup.SuspendLayout()
        Me.UtilitiesSheetGroup.SuspendLayout()
        Me.SortColumnGroup.SuspendLayout()
        Me.AbbreviationsGroup.SuspendLayout()
        Me.AddressListTab.SuspendLayout()
        Me.LabelOptionsGroup.SuspendLayout()
        Me.DateFormatGroup.SuspendLayout()
        Me.TimeFormatGroup.SuspendLayout()
        Me.PanelsGroup.SuspendLayout()
        CType(Me.AutomaticUpdater, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.OptionsMenuItem, Me.HelpMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(537, 24)
        Me.MainMenu.TabIndex = 0
        Me.MainMenu.Text = "MainMenu"
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitMenuItem})
        Me.FileMenuItem.Name = "FileMenuItem"
        Me.FileMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileMenuItem.Text = "&File"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "ExitMenuItem"
        Me.ExitMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitMenuItem.Text = "&Exit"
        '
        'OptionsMenuItem
        '
        Me.OptionsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedSortMenuItem})
        Me.OptionsMenuItem.Name = "OptionsMenuItem"
        Me.OptionsMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.OptionsMenuItem.Text = "&Options"
        '
        'AdvancedSortMenuItem
        '
        Me.AdvancedSortMenuItem.Name = "AdvancedSortMenuItem"
        Me.AdvancedSortMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AdvancedSortMenuItem.Text = "&Advanced Sort"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpTopicsMenuItem, Me.GettingStartedMenuItem, Me.HowToPrintMenuItem, Me.HelpSeparator, Me.CheckForUpdatesMenuItem, Me.AboutMenuItem, Me.DonateMenuItem})
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenuItem.Text = "Hel&p"
        '
        'HelpTopicsMenuItem
        '
        Me.HelpTopicsMenuItem.Name = "HelpTopicsMenuItem"
        Me.HelpTopicsMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.HelpTopicsMenuItem.Text = "Hel&p"
        '
        'GettingStartedMenuItem
        '
        Me.GettingStartedMenuItem.Name = "GettingStartedMenuItem"
        Me.GettingStartedMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.GettingStartedMenuItem.Text = "Getting Started"
        '
        'HowToPrintMenuItem
        '
        Me.HowToPrintMenuItem.Name = "HowToPrintMenuItem"
        Me.HowToPrintMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.HowToPrintMenuItem.Text = "How to Print"
        '
        'HelpSeparator
        '
        Me.HelpSeparator.Name = "HelpSeparator"
        Me.HelpSeparator.Size = New System.Drawing.Size(175, 6)
        '
        'CheckForUpdatesMenuItem
        '
        Me.CheckForUpdatesMenuItem.Name = "CheckForUpdatesMenuItem"
        Me.CheckForUpdatesMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CheckForUpdatesMenuItem.Text = "Check For Updates"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Name = "AboutMenuItem"
        Me.AboutMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AboutMenuItem.Text = "About ElnoLin"
        '
        'DonateMenuItem
        '
        Me.DonateMenuItem.Name = "DonateMenuItem"
        Me.DonateMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DonateMenuItem.Text = "Donate"
        '
        'SpreadsheetTextBox
        '
        Me.SpreadsheetTextBox.AllowDrop = True
        Me.SpreadsheetTextBox.Location = New System.Drawing.Point(40, 68)
        Me.SpreadsheetTextBox.Name = "SpreadsheetTextBox"
        Me.SpreadsheetTextBox.Size = New System.Drawing.Size(436, 20)
        Me.SpreadsheetTextBox.TabIndex = 2
        '
        'SpreadsheetLabel
        '
        Me.SpreadsheetLabel.AutoSize = True
        Me.SpreadsheetLabel.Location = New System.Drawing.Point(27, 52)
        Me.SpreadsheetLabel.Name = "SpreadsheetLabel"
        Me.SpreadsheetLabel.Size = New System.Drawing.Size(123, 13)
        Me.SpreadsheetLabel.TabIndex = 9
        Me.SpreadsheetLabel.Text = "All Orders Spreadsheet"
        '
        'ReferralFolderLabel
        '
        Me.ReferralFolderLabel.AutoSize = True
        Me.ReferralFolderLabel.Location = New System.Drawing.Point(27, 107)
        Me.ReferralFolderLabel.Name = "ReferralFolderLabel"
        Me.ReferralFolderLabel.Size = New System.Drawing.Size(226, 13)
        Me.ReferralFolderLabel.TabIndex = 10
        Me.ReferralFolderLabel.Text = "Folder to Save Individual Referral Sheets"
        '
        'OutputFolderLabel
        '
        Me.OutputFolderLabel.AutoSize = True
        Me.OutputFolderLabel.Location = New System.Drawing.Point(26, 594)
        Me.OutputFolderLabel.Name = "OutputFolderLabel"
        Me.OutputFolderLabel.Size = New System.Drawing.Size(165, 13)
        Me.OutputFolderLabel.TabIndex = 13
        Me.OutputFolderLabel.Text = "Folder to Save Orders Spreadsheet"
        '
        'OutputFolderTextBox
        '
        Me.OutputFolderTextBox.Location = New System.Drawing.Point(40, 610)
        Me.OutputFolderTextBox.Name = "OutputFolderTextBox"
        Me.OutputFolderTextBox.Size = New System.Drawing.Size(436, 20)
        Me.OutputFolderTextBox.TabIndex = 12
        '
        'BrowseSpreadsheetButton
        '
        Me.BrowseSpreadsheetButton.Location = New System.Drawing.Point(482, 65)
        Me.BrowseSpreadsheetButton.Name = "BrowseSpreadsheetButton"
        Me.BrowseSpreadsheetButton.Size = New System.Drawing.Size(32, 23)
        Me.BrowseSpreadsheetButton.TabIndex = 15
        Me.BrowseSpreadsheetButton.Text = "..."
        Me.BrowseSpreadsheetButton.UseVisualStyleBackColor = True
        '
        'BrowseOutputFolderButton
        '
        Me.BrowseOutputFolderButton.Location = New System.Drawing.Point(482, 608)
        Me.BrowseOutputFolderButton.Name = "BrowseOutputFolderButton"
        Me.BrowseOutputFolderButton.Size = New System.Drawing.Size(32, 23)
        Me.BrowseOutputFolderButton.TabIndex = 16
        Me.BrowseOutputFolderButton.Text = "..."
        Me.BrowseOutputFolderButton.UseVisualStyleBackColor = True
        '
        'OpenSpreadsheetDialog
        '
        Me.OpenSpreadsheetDialog.FileName = "sss"
        '
        'SortFilesLabel
        '
        Me.SortFilesLabel.AutoSize = True
        Me.SortFilesLabel.ForeColor = System.Drawing.Color.Silver
        Me.SortFilesLabel.Location = New System.Drawing.Point(12, 639)
        Me.SortFilesLabel.Name = "SortFilesLabel"
        Me.SortFilesLabel.Size = New System.Drawing.Size(146, 13)
        Me.SortFilesLabel.TabIndex = 17
        Me.SortFilesLabel.Text = "Sort Files and Create Folders"
        '
        'FolderNoteLabel
        '
        Me.FolderNoteLabel.AutoSize = True
        Me.FolderNoteLabel.ForeColor = System.Drawing.Color.Silver
        Me.FolderNoteLabel.Location = New System.Drawing.Point(12, 652)
        Me.FolderNoteLabel.Name = "FolderNoteLabel"
        Me.FolderNoteLabel.Size = New System.Drawing.Size(290, 13)
        Me.FolderNoteLabel.TabIndex = 18
        Me.FolderNoteLabel.Text = "(will be created in the orders spreadsheet folder, if possible)"
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(436, 645)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(88, 26)
        Me.StartButton.TabIndex = 26
        Me.StartButton.Text = "Start"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'SortWorker
        '
        Me.SortWorker.WorkerReportsProgress = True
        Me.SortWorker.WorkerSupportsCancellation = True
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.SettingsTab)
        Me.MainTabs.Controls.Add(Me.UtilitiesTab)
        Me.MainTabs.Controls.Add(Me.AddressListTab)
        Me.MainTabs.Location = New System.Drawing.Point(29, 123)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(485, 456)
        Me.MainTabs.TabIndex = 27
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.YearBasisGroup)
        Me.SettingsTab.Controls.Add(Me.PatternWarningLabel)
        Me.SettingsTab.Controls.Add(Me.WarningPictureBox)
        Me.SettingsTab.Controls.Add(Me.UnknownFilesGroup)
        Me.SettingsTab.Controls.Add(Me.IterateGroup)
        Me.SettingsTab.Controls.Add(Me.SheetTypeGroup)
        Me.SettingsTab.Controls.Add(Me.ConflictsGroup)
        Me.SettingsTab.Controls.Add(Me.SettingsSelectAllCheckBox)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 22)
        Me.SettingsTab.Name = "SettingsTab"
        Me.SettingsTab.Size = New System.Drawing.Size(477, 430)
        Me.SettingsTab.TabIndex = 2
        Me.SettingsTab.Text = "Settings"
        Me.SettingsTab.UseVisualStyleBackColor = True
        '
        'YearBasisGroup
        '
        Me.YearBasisGroup.Controls.Add(Me.YearBasisComboBox)
        Me.YearBasisGroup.Location = New System.Drawing.Point(344, 281)
        Me.YearBasisGroup.Name = "YearBasisGroup"
        Me.YearBasisGroup.Size = New System.Drawing.Size(120, 46)
        Me.YearBasisGroup.TabIndex = 43
        Me.YearBasisGroup.TabStop = False
        Me.YearBasisGroup.Text = "Sort on year based on"
        '
        'YearBasisComboBox
        '
        Me.YearBasisComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.YearBasisComboBox.FormattingEnabled = True
        Me.YearBasisComboBox.Location = New System.Drawing.Point(6, 19)
        Me.YearBasisComboBox.Name = "YearBasisComboBox"
        Me.YearBasisComboBox.Size = New System.Drawing.Size(108, 21)
        Me.YearBasisComboBox.TabIndex = 42
        '
        'PatternWarningLabel
        '
        Me.PatternWarningLabel.AutoSize = True
        Me.PatternWarningLabel.ForeColor = System.Drawing.Color.DarkGray
        Me.PatternWarningLabel.Location = New System.Drawing.Point(79, 372)
        Me.PatternWarningLabel.Name = "PatternWarningLabel"
        Me.PatternWarningLabel.Size = New System.Drawing.Size(383, 26)
        Me.PatternWarningLabel.TabIndex = 41
        Me.PatternWarningLabel.Text = "Some patterns may incorrectly rely on the first row or first column to determine " & _
            "a name for the entire sheet."
        '
        'WarningPictureBox
        '
        Me.WarningPictureBox.Image = CType(resources.GetObject("WarningPictureBox.Image"), System.Drawing.Image)
        Me.WarningPictureBox.Location = New System.Drawing.Point(20, 353)
        Me.WarningPictureBox.Name = "WarningPictureBox"
        Me.WarningPictureBox.Size = New System.Drawing.Size(49, 59)
        Me.WarningPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WarningPictureBox.TabIndex = 40
        Me.WarningPictureBox.TabStop = False
        '
        'UnknownFilesGroup
        '
        Me.UnknownFilesGroup.Controls.Add(Me.UnknownNoneRadio)
        Me.UnknownFilesGroup.Controls.Add(Me.UnknownMoveRadio)
        Me.UnknownFilesGroup.Controls.Add(Me.UnknownDeleteRadio)
        Me.UnknownFilesGroup.Location = New System.Drawing.Point(344, 17)
        Me.UnknownFilesGroup.Name = "UnknownFilesGroup"
        Me.UnknownFilesGroup.Size = New System.Drawing.Size(120, 90)
        Me.UnknownFilesGroup.TabIndex = 39
        Me.UnknownFilesGroup.TabStop = False
        Me.UnknownFilesGroup.Text = "Unknown"
        '
        'UnknownNoneRadio
        '
        Me.UnknownNoneRadio.AutoSize = True
        Me.UnknownNoneRadio.Checked = True
        Me.UnknownNoneRadio.Location = New System.Drawing.Point(6, 65)
        Me.UnknownNoneRadio.Name = "UnknownNoneRadio"
        Me.UnknownNoneRadio.Size = New System.Drawing.Size(47, 17)
        Me.UnknownNoneRadio.TabIndex = 2
        Me.UnknownNoneRadio.TabStop = True
        Me.UnknownNoneRadio.Text = "None"
        Me.UnknownNoneRadio.UseVisualStyleBackColor = True
        '
        'UnknownMoveRadio
        '
        Me.UnknownMoveRadio.AutoSize = True
        Me.UnknownMoveRadio.Location = New System.Drawing.Point(6, 42)
        Me.UnknownMoveRadio.Name = "UnknownMoveRadio"
        Me.UnknownMoveRadio.Size = New System.Drawing.Size(77, 17)
        Me.UnknownMoveRadio.TabIndex = 1
        Me.UnknownMoveRadio.TabStop = True
        Me.UnknownMoveRadio.Text = "Move File"
        Me.UnknownMoveRadio.UseVisualStyleBackColor = True
        '
        'UnknownDeleteRadio
        '
        Me.UnknownDeleteRadio.AutoSize = True
        Me.UnknownDeleteRadio.Location = New System.Drawing.Point(6, 19)
        Me.UnknownDeleteRadio.Name = "UnknownDeleteRadio"
        Me.UnknownDeleteRadio.Size = New System.Drawing.Size(79, 17)
        Me.UnknownDeleteRadio.TabIndex = 0
        Me.UnknownDeleteRadio.TabStop = True
        Me.UnknownDeleteRadio.Text = "Delete File"
        Me.UnknownDeleteRadio.UseVisualStyleBackColor = True
        '
        'IterateGroup
        '
        Me.IterateGroup.Controls.Add(Me.IterateNoneRadio)
        Me.IterateGroup.Controls.Add(Me.IterateManifestRadio)
        Me.IterateGroup.Controls.Add(Me.IterateDriverRadio)
        Me.IterateGroup.Controls.Add(Me.IterateCustRadio)
        Me.IterateGroup.Controls.Add(Me.IterateFilterTextBox)
        Me.IterateGroup.Controls.Add(Me.IterateFilterLabel)
        Me.IterateGroup.Location = New System.Drawing.Point(344, 113)
        Me.IterateGroup.Name = "IterateGroup"
        Me.IterateGroup.Size = New System.Drawing.Size(120, 143)
        Me.IterateGroup.TabIndex = 38
        Me.IterateGroup.TabStop = False
        Me.IterateGroup.Text = "Iterate through"
        '
        'IterateNoneRadio
        '
        Me.IterateNoneRadio.AutoSize = True
        Me.IterateNoneRadio.Checked = True
        Me.IterateNoneRadio.Location = New System.Drawing.Point(14, 93)
        Me.IterateNoneRadio.Name = "IterateNoneRadio"
        Me.IterateNoneRadio.Size = New System.Drawing.Size(47, 17)
        Me.IterateNoneRadio.TabIndex = 5
        Me.IterateNoneRadio.TabStop = True
        Me.IterateNoneRadio.Text = "None"
        Me.IterateNoneRadio.UseVisualStyleBackColor = True
        '
        'IterateManifestRadio
        '
        Me.IterateManifestRadio.AutoSize = True
        Me.IterateManifestRadio.Location = New System.Drawing.Point(14, 70)
        Me.IterateManifestRadio.Name = "IterateManifestRadio"
        Me.IterateManifestRadio.Size = New System.Drawing.Size(71, 17)
        Me.IterateManifestRadio.TabIndex = 4
        Me.IterateManifestRadio.Text = "Manifest"
        Me.IterateManifestRadio.UseVisualStyleBackColor = True
        '
        'IterateDriverRadio
        '
        Me.IterateDriverRadio.AutoSize = True
        Me.IterateDriverRadio.Location = New System.Drawing.Point(14, 47)
        Me.IterateDriverRadio.Name = "IterateDriverRadio"
        Me.IterateDriverRadio.Size = New System.Drawing.Size(65, 17)
        Me.IterateDriverRadio.TabIndex = 3
        Me.IterateDriverRadio.Text = "Driver#"
        Me.IterateDriverRadio.UseVisualStyleBackColor = True
        '
        'IterateCustRadio
        '
        Me.IterateCustRadio.AutoSize = True
        Me.IterateCustRadio.Location = New System.Drawing.Point(14, 23)
        Me.IterateCustRadio.Name = "IterateCustRadio"
        Me.IterateCustRadio.Size = New System.Drawing.Size(39, 17)
        Me.IterateCustRadio.TabIndex = 2
        Me.IterateCustRadio.Text = "Cust"
        Me.IterateCustRadio.UseVisualStyleBackColor = True
        '
        'IterateFilterTextBox
        '
        Me.IterateFilterTextBox.Location = New System.Drawing.Point(62, 114)
        Me.IterateFilterTextBox.Name = "IterateFilterTextBox"
        Me.IterateFilterTextBox.Size = New System.Drawing.Size(47, 20)
        Me.IterateFilterTextBox.TabIndex = 1
        Me.IterateFilterTextBox.Text = "..."
        '
        'IterateFilterLabel
        '
        Me.IterateFilterLabel.AutoSize = True
        Me.IterateFilterLabel.Location = New System.Drawing.Point(11, 117)
        Me.IterateFilterLabel.Name = "IterateFilterLabel"
        Me.IterateFilterLabel.Size = New System.Drawing.Size(50, 13)
        Me.IterateFilterLabel.TabIndex = 0
        Me.IterateFilterLabel.Text = "Filter:"
        '
        'SheetTypeGroup
        '
        Me.SheetTypeGroup.Controls.Add(Me.FacilityRadio)
        Me.SheetTypeGroup.Controls.Add(Me.FlightSchedulesRadio)
        Me.SheetTypeGroup.Controls.Add(Me.RoutingManifestsRadio)
        Me.SheetTypeGroup.Controls.Add(Me.CustomersRadio)
        Me.SheetTypeGroup.Controls.Add(Me.BookRadio)
        Me.SheetTypeGroup.Controls.Add(Me.FaceSheetFrontRadio)
        Me.SheetTypeGroup.Controls.Add(Me.FaceSheetBackRadio)
        Me.SheetTypeGroup.Controls.Add(Me.LoadingManifestsRadio)
        Me.SheetTypeGroup.Controls.Add(Me.ZipsRadio)
        Me.SheetTypeGroup.Controls.Add(Me.DoubleEnterBooksRadio)
        Me.SheetTypeGroup.Controls.Add(Me.CellsRadio)
        Me.SheetTypeGroup.Controls.Add(Me.ManifestRadio)
        Me.SheetTypeGroup.Location = New System.Drawing.Point(209, 17)
        Me.SheetTypeGroup.Name = "SheetTypeGroup"
        Me.SheetTypeGroup.Size = New System.Drawing.Size(129, 310)
        Me.SheetTypeGroup.TabIndex = 37
        Me.SheetTypeGroup.TabStop = False
        Me.SheetTypeGroup.Text = "Iterate through"
        '
        'FacilityRadio
        '
        Me.FacilityRadio.AutoSize = True
        Me.FacilityRadio.Location = New System.Drawing.Point(6, 225)
        Me.FacilityRadio.Name = "FacilityRadio"
        Me.FacilityRadio.Size = New System.Drawing.Size(69, 17)
        Me.FacilityRadio.TabIndex = 16
        Me.FacilityRadio.Text = "Facility"
        Me.FacilityRadio.UseVisualStyleBackColor = True
        '
        'FlightSchedulesRadio
        '
        Me.FlightSchedulesRadio.AutoSize = True
        Me.FlightSchedulesRadio.Location = New System.Drawing.Point(6, 202)
        Me.FlightSchedulesRadio.Name = "FlightSchedulesRadio"
        Me.FlightSchedulesRadio.Size = New System.Drawing.Size(113, 17)
        Me.FlightSchedulesRadio.TabIndex = 10
        Me.FlightSchedulesRadio.Text = "Flight Schedules"
        Me.FlightSchedulesRadio.UseVisualStyleBackColor = True
        '
        'RoutingManifestsRadio
        '
        Me.RoutingManifestsRadio.AutoSize = True
        Me.RoutingManifestsRadio.Location = New System.Drawing.Point(6, 179)
        Me.RoutingManifestsRadio.Name = "RoutingManifestsRadio"
        Me.RoutingManifestsRadio.Size = New System.Drawing.Size(123, 17)
        Me.RoutingManifestsRadio.TabIndex = 9
        Me.RoutingManifestsRadio.Text = "Routing Manifests"
        Me.RoutingManifestsRadio.UseVisualStyleBackColor = True
        '
        'CustomersRadio
        '
        Me.CustomersRadio.AutoSize = True
        Me.CustomersRadio.Location = New System.Drawing.Point(6, 156)
        Me.CustomersRadio.Name = "CustomersRadio"
        Me.CustomersRadio.Size = New System.Drawing.Size(111, 17)
        Me.CustomersRadio.TabIndex = 8
        Me.CustomersRadio.Text = "Customers"
        Me.CustomersRadio.UseVisualStyleBackColor = True
        '
        'BookRadio
        '
        Me.BookRadio.AutoSize = True
        Me.BookRadio.Location = New System.Drawing.Point(6, 133)
        Me.BookRadio.Name = "BookRadio"
        Me.BookRadio.Size = New System.Drawing.Size(51, 17)
        Me.BookRadio.TabIndex = 7
        Me.BookRadio.Text = "Book"
        Me.BookRadio.UseVisualStyleBackColor = True
        '
        'FaceSheetFrontRadio
        '
        Me.FaceSheetFrontRadio.AutoSize = True
        Me.FaceSheetFrontRadio.Location = New System.Drawing.Point(6, 110)
        Me.FaceSheetFrontRadio.Name = "FaceSheetFrontRadio"
        Me.FaceSheetFrontRadio.Size = New System.Drawing.Size(109, 17)
        Me.FaceSheetFrontRadio.TabIndex = 6
        Me.FaceSheetFrontRadio.Text = "Face Sheet Front"
        Me.FaceSheetFrontRadio.UseVisualStyleBackColor = True
        '
        'FaceSheetBackRadio
        '
        Me.FaceSheetBackRadio.AutoSize = True
        Me.FaceSheetBackRadio.Location = New System.Drawing.Point(6, 87)
        Me.FaceSheetBackRadio.Name = "FaceSheetBackRadio"
        Me.FaceSheetBackRadio.Size = New System.Drawing.Size(109, 17)
        Me.FaceSheetBackRadio.TabIndex = 5
        Me.FaceSheetBackRadio.Text = "Face Sheet Back"
        Me.FaceSheetBackRadio.UseVisualStyleBackColor = True
        '
        'LoadingManifestsRadio
        '
        Me.LoadingManifestsRadio.AutoSize = True
        Me.LoadingManifestsRadio.Location = New System.Drawing.Point(6, 292)
        Me.LoadingManifestsRadio.Name = "LoadingManifestsRadio"
        Me.LoadingManifestsRadio.Size = New System.Drawing.Size(108, 17)
        Me.LoadingManifestsRadio.TabIndex = 4
        Me.LoadingManifestsRadio.TabStop = True
        Me.LoadingManifestsRadio.Text = "Loading Manifests"
        Me.LoadingManifestsRadio.UseVisualStyleBackColor = True
        Me.LoadingManifestsRadio.Visible = False
        '
        'ZipsRadio
        '
        Me.ZipsRadio.AutoSize = True
        Me.ZipsRadio.Location = New System.Drawing.Point(6, 64)
        Me.ZipsRadio.Name = "ZipsRadio"
        Me.ZipsRadio.Size = New System.Drawing.Size(50, 17)
        Me.ZipsRadio.TabIndex = 3
        Me.ZipsRadio.Text = "Zips"
        Me.ZipsRadio.UseVisualStyleBackColor = True
        '
        'DoubleEnterBooksRadio
        '
        Me.DoubleEnterBooksRadio.AutoSize = True
        Me.DoubleEnterBooksRadio.Checked = True
        Me.DoubleEnterBooksRadio.Location = New System.Drawing.Point(6, 19)
        Me.DoubleEnterBooksRadio.Name = "DoubleEnterBooksRadio"
        Me.DoubleEnterBooksRadio.Size = New System.Drawing.Size(123, 17)
        Me.DoubleEnterBooksRadio.TabIndex = 2
        Me.DoubleEnterBooksRadio.TabStop = True
        Me.DoubleEnterBooksRadio.Text = "Double-Enter Books"
        Me.DoubleEnterBooksRadio.UseVisualStyleBackColor = True
        '
        'CellsRadio
        '
        Me.CellsRadio.AutoSize = True
        Me.CellsRadio.Location = New System.Drawing.Point(6, 42)
        Me.CellsRadio.Name = "CellsRadio"
        Me.CellsRadio.Size = New System.Drawing.Size(52, 17)
        Me.CellsRadio.TabIndex = 1
        Me.CellsRadio.TabStop = True
        Me.CellsRadio.Text = "Cells"
        Me.CellsRadio.UseVisualStyleBackColor = True
        '
        'ManifestRadio
        '
        Me.ManifestRadio.AutoSize = True
        Me.ManifestRadio.Location = New System.Drawing.Point(6, 272)
        Me.ManifestRadio.Name = "ManifestRadio"
        Me.ManifestRadio.Size = New System.Drawing.Size(71, 17)
        Me.ManifestRadio.TabIndex = 0
        Me.ManifestRadio.Text = "Manifest"
        Me.ManifestRadio.UseVisualStyleBackColor = True
        Me.ManifestRadio.Visible = False
        '
        'ConflictsGroup
        '
        Me.ConflictsGroup.Controls.Add(Me.AddExtensionCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.IgnoreMovedCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.ImitateExplorerCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.GoToPersonCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.DeleteMovedCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.OverwriteCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.RenameCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.MoveFileCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.RecycleBinCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.HighlightBookCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.GoToBookCheckBox)
        Me.ConflictsGroup.Controls.Add(Me.SkipIdenticalCheckBox)
        Me.ConflictsGroup.Location = New System.Drawing.Point(18, 17)
        Me.ConflictsGroup.Name = "ConflictsGroup"
        Me.ConflictsGroup.Size = New System.Drawing.Size(185, 291)
        Me.ConflictsGroup.TabIndex = 27
        Me.ConflictsGroup.TabStop = False
        Me.ConflictsGroup.Text = "Options"
        '
        'AddExtensionCheckBox
        '
        Me.AddExtensionCheckBox.AutoSize = True
        Me.AddExtensionCheckBox.Location = New System.Drawing.Point(11, 224)
        Me.AddExtensionCheckBox.Name = "AddExtensionCheckBox"
        Me.AddExtensionCheckBox.Size = New System.Drawing.Size(172, 17)
        Me.AddExtensionCheckBox.TabIndex = 11
        Me.AddExtensionCheckBox.Text = "Add *.* to end of non-book files"
        Me.AddExtensionCheckBox.UseVisualStyleBackColor = True
        '
        'IgnoreMovedCheckBox
        '
        Me.IgnoreMovedCheckBox.AutoSize = True
        Me.IgnoreMovedCheckBox.Location = New System.Drawing.Point(11, 155)
        Me.IgnoreMovedCheckBox.Name = "IgnoreMovedCheckBox"
        Me.IgnoreMovedCheckBox.Size = New System.Drawing.Size(169, 17)
        Me.IgnoreMovedCheckBox.TabIndex = 9
        Me.IgnoreMovedCheckBox.Text = "Ignore file if already moved here"
        Me.IgnoreMovedCheckBox.UseVisualStyleBackColor = True
        '
        'ImitateExplorerCheckBox
        '
        Me.ImitateExplorerCheckBox.AutoSize = True
        Me.ImitateExplorerCheckBox.Location = New System.Drawing.Point(11, 270)
        Me.ImitateExplorerCheckBox.Name = "ImitateExplorerCheckBox"
        Me.ImitateExplorerCheckBox.Size = New System.Drawing.Size(140, 17)
        Me.ImitateExplorerCheckBox.TabIndex = 8
        Me.ImitateExplorerCheckBox.Text = "Imitate Windows Explorer"
        Me.ImitateExplorerCheckBox.UseVisualStyleBackColor = True
        '
        'GoToPersonCheckBox
        '
        Me.GoToPersonCheckBox.AutoSize = True
        Me.GoToPersonCheckBox.Location = New System.Drawing.Point(11, 88)
        Me.GoToPersonCheckBox.Name = "GoToPersonCheckBox"
        Me.GoToPersonCheckBox.Size = New System.Drawing.Size(139, 17)
        Me.GoToPersonCheckBox.TabIndex = 10
        Me.GoToPersonCheckBox.Text = "Go to person if already moved here"
        Me.GoToPersonCheckBox.UseVisualStyleBackColor = True
        '
        'DeleteMovedCheckBox
        '
        Me.DeleteMovedCheckBox.AutoSize = True
        Me.DeleteMovedCheckBox.Location = New System.Drawing.Point(11, 247)
        Me.DeleteMovedCheckBox.Name = "DeleteMovedCheckBox"
        Me.DeleteMovedCheckBox.Size = New System.Drawing.Size(159, 17)
        Me.DeleteMovedCheckBox.TabIndex = 7
        Me.DeleteMovedCheckBox.Text = "Delete file if already moved here"
        Me.DeleteMovedCheckBox.UseVisualStyleBackColor = True
        '
        'OverwriteCheckBox
        '
        Me.OverwriteCheckBox.AutoSize = True
        Me.OverwriteCheckBox.Location = New System.Drawing.Point(11, 201)
        Me.OverwriteCheckBox.Name = "OverwriteCheckBox"
        Me.OverwriteCheckBox.Size = New System.Drawing.Size(149, 17)
        Me.OverwriteCheckBox.TabIndex = 6
        Me.OverwriteCheckBox.Text = "Overwrite File with Same Title"
        Me.OverwriteCheckBox.UseVisualStyleBackColor = True
        '
        'RenameCheckBox
        '
        Me.RenameCheckBox.AutoSize = True
        Me.RenameCheckBox.Location = New System.Drawing.Point(11, 178)
        Me.RenameCheckBox.Name = "RenameCheckBox"
        Me.RenameCheckBox.Size = New System.Drawing.Size(94, 17)
        Me.RenameCheckBox.TabIndex = 5
        Me.RenameCheckBox.Text = "Rename File"
        Me.RenameCheckBox.UseVisualStyleBackColor = True
        '
        'MoveFileCheckBox
        '
        Me.MoveFileCheckBox.AutoSize = True
        Me.MoveFileCheckBox.Location = New System.Drawing.Point(11, 20)
        Me.MoveFileCheckBox.Name = "MoveFileCheckBox"
        Me.MoveFileCheckBox.Size = New System.Drawing.Size(86, 17)
        Me.MoveFileCheckBox.TabIndex = 4
        Me.MoveFileCheckBox.Text = "Move File"
        Me.MoveFileCheckBox.UseVisualStyleBackColor = True
        '
        'RecycleBinCheckBox
        '
        Me.RecycleBinCheckBox.AutoSize = True
        Me.RecycleBinCheckBox.Location = New System.Drawing.Point(11, 134)
        Me.RecycleBinCheckBox.Name = "RecycleBinCheckBox"
        Me.RecycleBinCheckBox.Size = New System.Drawing.Size(118, 17)
        Me.RecycleBinCheckBox.TabIndex = 0
        Me.RecycleBinCheckBox.Text = "Send To Recycle Bin"
        Me.RecycleBinCheckBox.UseVisualStyleBackColor = True
        '
        'HighlightBookCheckBox
        '
        Me.HighlightBookCheckBox.AutoSize = True
        Me.HighlightBookCheckBox.Location = New System.Drawing.Point(11, 42)
        Me.HighlightBookCheckBox.Name = "HighlightBookCheckBox"
        Me.HighlightBookCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.HighlightBookCheckBox.TabIndex = 2
        Me.HighlightBookCheckBox.Text = "Highlight Book File"
        Me.HighlightBookCheckBox.UseVisualStyleBackColor = True
        '
        'GoToBookCheckBox
        '
        Me.GoToBookCheckBox.AutoSize = True
        Me.GoToBookCheckBox.Location = New System.Drawing.Point(11, 111)
        Me.GoToBookCheckBox.Name = "GoToBookCheckBox"
        Me.GoToBookCheckBox.Size = New System.Drawing.Size(149, 17)
        Me.GoToBookCheckBox.TabIndex = 1
        Me.GoToBookCheckBox.Text = "Go to book file if already open"
        Me.GoToBookCheckBox.UseVisualStyleBackColor = True
        '
        'SkipIdenticalCheckBox
        '
        Me.SkipIdenticalCheckBox.AutoSize = True
        Me.SkipIdenticalCheckBox.Location = New System.Drawing.Point(11, 65)
        Me.SkipIdenticalCheckBox.Name = "SkipIdenticalCheckBox"
        Me.SkipIdenticalCheckBox.Size = New System.Drawing.Size(120, 17)
        Me.SkipIdenticalCheckBox.TabIndex = 3
        Me.SkipIdenticalCheckBox.Text = "Skip Identical Files"
        Me.SkipIdenticalCheckBox.UseVisualStyleBackColor = True
        '
        'SettingsSelectAllCheckBox
        '
        Me.SettingsSelectAllCheckBox.AutoSize = True
        Me.SettingsSelectAllCheckBox.Location = New System.Drawing.Point(29, 310)
        Me.SettingsSelectAllCheckBox.Name = "SettingsSelectAllCheckBox"
        Me.SettingsSelectAllCheckBox.Size = New System.Drawing.Size(148, 17)
        Me.SettingsSelectAllCheckBox.TabIndex = 11
        Me.SettingsSelectAllCheckBox.Text = "Selected 0 of 13"
        Me.SettingsSelectAllCheckBox.UseVisualStyleBackColor = True
        '
        'UtilitiesTab
        '
        Me.UtilitiesTab.Controls.Add(Me.PreviousYearLabel)
        Me.UtilitiesTab.Controls.Add(Me.UtilitiesDatePicker)
        Me.UtilitiesTab.Controls.Add(Me.ConsolidateLabel)
        Me.UtilitiesTab.Controls.Add(Me.UtilitiesPictureBox)
        Me.UtilitiesTab.Controls.Add(Me.UtilitiesSelectAllCheckBox)
        Me.UtilitiesTab.Controls.Add(Me.UtilitiesIterateGroup)
        Me.UtilitiesTab.Controls.Add(Me.UtilitiesSheetGroup)
        Me.UtilitiesTab.Controls.Add(Me.SortColumnGroup)
        Me.UtilitiesTab.Controls.Add(Me.AbbreviationsGroup)
        Me.UtilitiesTab.Location = New System.Drawing.Point(4, 22)
        Me.UtilitiesTab.Name = "UtilitiesTab"
        Me.UtilitiesTab.Padding = New System.Windows.Forms.Padding(3)
        Me.UtilitiesTab.Size = New System.Drawing.Size(477, 430)
        Me.UtilitiesTab.TabIndex = 0
        Me.UtilitiesTab.Text = "Utilities"
        Me.UtilitiesTab.UseVisualStyleBackColor = True
        '
        'PreviousYearLabel
        '
        Me.PreviousYearLabel.AutoSize = True
        Me.PreviousYearLabel.ForeColor = System.Drawing.Color.DarkGray
        Me.PreviousYearLabel.Location = New System.Drawing.Point(288, 384)
        Me.PreviousYearLabel.Name = "PreviousYearLabel"
        Me.PreviousYearLabel.Size = New System.Drawing.Size(167, 13)
        Me.PreviousYearLabel.TabIndex = 84
        Me.PreviousYearLabel.Text = "If left blank, it will be the previous year."
        '
        'UtilitiesDatePicker
        '
        Me.UtilitiesDatePicker.Location = New System.Drawing.Point(18, 319)
        Me.UtilitiesDatePicker.Name = "UtilitiesDatePicker"
        Me.UtilitiesDatePicker.Size = New System.Drawing.Size(192, 20)
        Me.UtilitiesDatePicker.TabIndex = 80
        '
        'ConsolidateLabel
        '
        Me.ConsolidateLabel.AutoSize = True
        Me.ConsolidateLabel.ForeColor = System.Drawing.Color.DarkGray
        Me.ConsolidateLabel.Location = New System.Drawing.Point(124, 371)
        Me.ConsolidateLabel.Name = "ConsolidateLabel"
        Me.ConsolidateLabel.Size = New System.Drawing.Size(316, 26)
        Me.ConsolidateLabel.TabIndex = 83
        Me.ConsolidateLabel.Text = "Using the above, it will all the orders consolidated into one spreadsheet. It wil" & _
            "l combine customers and their addresses into one entry and lead time."
        '
        'UtilitiesPictureBox
        '
        Me.UtilitiesPictureBox.Image = CType(resources.GetObject("UtilitiesPictureBox.Image"), System.Drawing.Image)
        Me.UtilitiesPictureBox.Location = New System.Drawing.Point(18, 368)
        Me.UtilitiesPictureBox.Name = "UtilitiesPictureBox"
        Me.UtilitiesPictureBox.Size = New System.Drawing.Size(100, 29)
        Me.UtilitiesPictureBox.TabIndex = 82
        Me.UtilitiesPictureBox.TabStop = False
        '
        'UtilitiesSelectAllCheckBox
        '
        Me.UtilitiesSelectAllCheckBox.AutoSize = True
        Me.UtilitiesSelectAllCheckBox.Location = New System.Drawing.Point(42, 294)
        Me.UtilitiesSelectAllCheckBox.Name = "UtilitiesSelectAllCheckBox"
        Me.UtilitiesSelectAllCheckBox.Size = New System.Drawing.Size(148, 17)
        Me.UtilitiesSelectAllCheckBox.TabIndex = 12
        Me.UtilitiesSelectAllCheckBox.Text = "Selected 0 of 13"
        Me.UtilitiesSelectAllCheckBox.UseVisualStyleBackColor = True
        '
        'UtilitiesIterateGroup
        '
        Me.UtilitiesIterateGroup.Controls.Add(Me.UtilitiesCustRadio)
        Me.UtilitiesIterateGroup.Controls.Add(Me.DatesLabel)
        Me.UtilitiesIterateGroup.Controls.Add(Me.UtilitiesNoneRadio)
        Me.UtilitiesIterateGroup.Controls.Add(Me.UtilitiesManifestRadio)
        Me.UtilitiesIterateGroup.Controls.Add(Me.UtilitiesDriverRadio)
        Me.UtilitiesIterateGroup.Controls.Add(Me.UtilitiesDatesTextBox)
        Me.UtilitiesIterateGroup.Location = New System.Drawing.Point(216, 266)
        Me.UtilitiesIterateGroup.Name = "UtilitiesIterateGroup"
        Me.UtilitiesIterateGroup.Size = New System.Drawing.Size(238, 73)
        Me.UtilitiesIterateGroup.TabIndex = 29
        Me.UtilitiesIterateGroup.TabStop = False
        Me.UtilitiesIterateGroup.Text = "Iterate through"
        '
        'UtilitiesCustRadio
        '
        Me.UtilitiesCustRadio.AutoSize = True
        Me.UtilitiesCustRadio.Location = New System.Drawing.Point(159, 19)
        Me.UtilitiesCustRadio.Name = "UtilitiesCustRadio"
        Me.UtilitiesCustRadio.Size = New System.Drawing.Size(39, 17)
        Me.UtilitiesCustRadio.TabIndex = 5
        Me.UtilitiesCustRadio.Text = "Cust"
        Me.UtilitiesCustRadio.UseVisualStyleBackColor = True
        '
        'DatesLabel
        '
        Me.DatesLabel.AutoSize = True
        Me.DatesLabel.Location = New System.Drawing.Point(6, 21)
        Me.DatesLabel.Name = "DatesLabel"
        Me.DatesLabel.Size = New System.Drawing.Size(41, 13)
        Me.DatesLabel.TabIndex = 4
        Me.DatesLabel.Text = "Dates:"
        '
        'UtilitiesNoneRadio
        '
        Me.UtilitiesNoneRadio.AutoSize = True
        Me.UtilitiesNoneRadio.Checked = True
        Me.UtilitiesNoneRadio.Location = New System.Drawing.Point(159, 41)
        Me.UtilitiesNoneRadio.Name = "UtilitiesNoneRadio"
        Me.UtilitiesNoneRadio.Size = New System.Drawing.Size(47, 17)
        Me.UtilitiesNoneRadio.TabIndex = 3
        Me.UtilitiesNoneRadio.TabStop = True
        Me.UtilitiesNoneRadio.Text = "None"
        Me.UtilitiesNoneRadio.UseVisualStyleBackColor = True
        '
        'UtilitiesManifestRadio
        '
        Me.UtilitiesManifestRadio.AutoSize = True
        Me.UtilitiesManifestRadio.Location = New System.Drawing.Point(75, 41)
        Me.UtilitiesManifestRadio.Name = "UtilitiesManifestRadio"
        Me.UtilitiesManifestRadio.Size = New System.Drawing.Size(71, 17)
        Me.UtilitiesManifestRadio.TabIndex = 2
        Me.UtilitiesManifestRadio.Text = "Manifest"
        Me.UtilitiesManifestRadio.UseVisualStyleBackColor = True
        '
        'UtilitiesDriverRadio
        '
        Me.UtilitiesDriverRadio.AutoSize = True
        Me.UtilitiesDriverRadio.Location = New System.Drawing.Point(5, 41)
        Me.UtilitiesDriverRadio.Name = "UtilitiesDriverRadio"
        Me.UtilitiesDriverRadio.Size = New System.Drawing.Size(65, 17)
        Me.UtilitiesDriverRadio.TabIndex = 1
        Me.UtilitiesDriverRadio.Text = "Driver#"
        Me.UtilitiesDriverRadio.UseVisualStyleBackColor = True
        '
        'UtilitiesDatesTextBox
        '
        Me.UtilitiesDatesTextBox.Location = New System.Drawing.Point(53, 18)
        Me.UtilitiesDatesTextBox.Name = "UtilitiesDatesTextBox"
        Me.UtilitiesDatesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UtilitiesDatesTextBox.TabIndex = 0
        Me.UtilitiesDatesTextBox.Text = "..."
        '
        'UtilitiesSheetGroup
        '
        Me.UtilitiesSheetGroup.Controls.Add(Me.UtilitiesListRadio)
        Me.UtilitiesSheetGroup.Controls.Add(Me.DriverSheetsRadio)
        Me.UtilitiesSheetGroup.Controls.Add(Me.FaceSheetsRadio)
        Me.UtilitiesSheetGroup.Controls.Add(Me.ManifestSheetsRadio)
        Me.UtilitiesSheetGroup.Controls.Add(Me.UtilitiesDoubleEnterRadio)
        Me.UtilitiesSheetGroup.Location = New System.Drawing.Point(216, 114)
        Me.UtilitiesSheetGroup.Name = "UtilitiesSheetGroup"
        Me.UtilitiesSheetGroup.Size = New System.Drawing.Size(238, 150)
        Me.UtilitiesSheetGroup.TabIndex = 28
        Me.UtilitiesSheetGroup.TabStop = False
        Me.UtilitiesSheetGroup.Text = "Iterate through"
        '
        'UtilitiesListRadio
        '
        Me.UtilitiesListRadio.AutoSize = True
        Me.UtilitiesListRadio.Location = New System.Drawing.Point(20, 115)
        Me.UtilitiesListRadio.Name = "UtilitiesListRadio"
        Me.UtilitiesListRadio.Size = New System.Drawing.Size(84, 17)
        Me.UtilitiesListRadio.TabIndex = 6
        Me.UtilitiesListRadio.Text = "Utilities List"
        Me.UtilitiesListRadio.UseVisualStyleBackColor = True
        '
        'DriverSheetsRadio
        '
        Me.DriverSheetsRadio.AutoSize = True
        Me.DriverSheetsRadio.Location = New System.Drawing.Point(20, 92)
        Me.DriverSheetsRadio.Name = "DriverSheetsRadio"
        Me.DriverSheetsRadio.Size = New System.Drawing.Size(85, 17)
        Me.DriverSheetsRadio.TabIndex = 5
        Me.DriverSheetsRadio.Text = "Driver Sheets"
        Me.DriverSheetsRadio.UseVisualStyleBackColor = True
        '
        'FaceSheetsRadio
        '
        Me.FaceSheetsRadio.AutoSize = True
        Me.FaceSheetsRadio.Location = New System.Drawing.Point(20, 69)
        Me.FaceSheetsRadio.Name = "FaceSheetsRadio"
        Me.FaceSheetsRadio.Size = New System.Drawing.Size(91, 17)
        Me.FaceSheetsRadio.TabIndex = 4
        Me.FaceSheetsRadio.Text = "Face Sheets"
        Me.FaceSheetsRadio.UseVisualStyleBackColor = True
        '
        'ManifestSheetsRadio
        '
        Me.ManifestSheetsRadio.AutoSize = True
        Me.ManifestSheetsRadio.Location = New System.Drawing.Point(20, 46)
        Me.ManifestSheetsRadio.Name = "ManifestSheetsRadio"
        Me.ManifestSheetsRadio.Size = New System.Drawing.Size(111, 17)
        Me.ManifestSheetsRadio.TabIndex = 3
        Me.ManifestSheetsRadio.Text = "Manifest Sheets"
        Me.ManifestSheetsRadio.UseVisualStyleBackColor = True
        '
        'UtilitiesDoubleEnterRadio
        '
        Me.UtilitiesDoubleEnterRadio.AutoSize = True
        Me.UtilitiesDoubleEnterRadio.Checked = True
        Me.UtilitiesDoubleEnterRadio.Location = New System.Drawing.Point(20, 23)
        Me.UtilitiesDoubleEnterRadio.Name = "UtilitiesDoubleEnterRadio"
        Me.UtilitiesDoubleEnterRadio.Size = New System.Drawing.Size(123, 17)
        Me.UtilitiesDoubleEnterRadio.TabIndex = 0
        Me.UtilitiesDoubleEnterRadio.TabStop = True
        Me.UtilitiesDoubleEnterRadio.Text = "Double-Enter Books"
        Me.UtilitiesDoubleEnterRadio.UseVisualStyleBackColor = True
        '
        'SortColumnGroup
        '
        Me.SortColumnGroup.Controls.Add(Me.SortNoneRadio)
        Me.SortColumnGroup.Controls.Add(Me.SortMoveRadio)
        Me.SortColumnGroup.Controls.Add(Me.SortDeleteRadio)
        Me.SortColumnGroup.Location = New System.Drawing.Point(216, 17)
        Me.SortColumnGroup.Name = "SortColumnGroup"
        Me.SortColumnGroup.Size = New System.Drawing.Size(238, 91)
        Me.SortColumnGroup.TabIndex = 27
        Me.SortColumnGroup.TabStop = False
        Me.SortColumnGroup.Text = "Sort on column"
        '
        'SortNoneRadio
        '
        Me.SortNoneRadio.AutoSize = True
        Me.SortNoneRadio.Checked = True
        Me.SortNoneRadio.Location = New System.Drawing.Point(20, 65)
        Me.SortNoneRadio.Name = "SortNoneRadio"
        Me.SortNoneRadio.Size = New System.Drawing.Size(47, 17)
        Me.SortNoneRadio.TabIndex = 2
        Me.SortNoneRadio.TabStop = True
        Me.SortNoneRadio.Text = "None"
        Me.SortNoneRadio.UseVisualStyleBackColor = True
        '
        'SortMoveRadio
        '
        Me.SortMoveRadio.AutoSize = True
        Me.SortMoveRadio.Location = New System.Drawing.Point(20, 42)
        Me.SortMoveRadio.Name = "SortMoveRadio"
        Me.SortMoveRadio.Size = New System.Drawing.Size(77, 17)
        Me.SortMoveRadio.TabIndex = 1
        Me.SortMoveRadio.Text = "Move File"
        Me.SortMoveRadio.UseVisualStyleBackColor = True
        '
        'SortDeleteRadio
        '
        Me.SortDeleteRadio.AutoSize = True
        Me.SortDeleteRadio.Location = New System.Drawing.Point(20, 19)
        Me.SortDeleteRadio.Name = "SortDeleteRadio"
        Me.SortDeleteRadio.Size = New System.Drawing.Size(79, 17)
        Me.SortDeleteRadio.TabIndex = 0
        Me.SortDeleteRadio.Text = "Delete File"
        Me.SortDeleteRadio.UseVisualStyleBackColor = True
        '
        'AbbreviationsGroup
        '
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateHotelsCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateMunicipalitiesCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateCountriesCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateStatesCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateSuitesCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateDaysCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateBuildingsCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateCompaniesCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateDirectionsCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateMonthsCheckBox)
        Me.AbbreviationsGroup.Controls.Add(Me.AbbreviateStreetsCheckBox)
        Me.AbbreviationsGroup.Location = New System.Drawing.Point(18, 17)
        Me.AbbreviationsGroup.Name = "AbbreviationsGroup"
        Me.AbbreviationsGroup.Size = New System.Drawing.Size(192, 274)
        Me.AbbreviationsGroup.TabIndex = 26
        Me.AbbreviationsGroup.TabStop = False
        Me.AbbreviationsGroup.Text = "Options"
        '
        'AbbreviateHotelsCheckBox
        '
        Me.AbbreviateHotelsCheckBox.AutoSize = True
        Me.AbbreviateHotelsCheckBox.Location = New System.Drawing.Point(24, 65)
        Me.AbbreviateHotelsCheckBox.Name = "AbbreviateHotelsCheckBox"
        Me.AbbreviateHotelsCheckBox.Size = New System.Drawing.Size(117, 17)
        Me.AbbreviateHotelsCheckBox.TabIndex = 25
        Me.AbbreviateHotelsCheckBox.Text = "Abbreviate Hotels"
        Me.AbbreviateHotelsCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateMunicipalitiesCheckBox
        '
        Me.AbbreviateMunicipalitiesCheckBox.AutoSize = True
        Me.AbbreviateMunicipalitiesCheckBox.Location = New System.Drawing.Point(24, 180)
        Me.AbbreviateMunicipalitiesCheckBox.Name = "AbbreviateMunicipalitiesCheckBox"
        Me.AbbreviateMunicipalitiesCheckBox.Size = New System.Drawing.Size(147, 17)
        Me.AbbreviateMunicipalitiesCheckBox.TabIndex = 14
        Me.AbbreviateMunicipalitiesCheckBox.Text = "Abbreviate Municipalities"
        Me.AbbreviateMunicipalitiesCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateCountriesCheckBox
        '
        Me.AbbreviateCountriesCheckBox.AutoSize = True
        Me.AbbreviateCountriesCheckBox.Location = New System.Drawing.Point(24, 157)
        Me.AbbreviateCountriesCheckBox.Name = "AbbreviateCountriesCheckBox"
        Me.AbbreviateCountriesCheckBox.Size = New System.Drawing.Size(135, 17)
        Me.AbbreviateCountriesCheckBox.TabIndex = 13
        Me.AbbreviateCountriesCheckBox.Text = "Abbreviate Countries"
        Me.AbbreviateCountriesCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateStatesCheckBox
        '
        Me.AbbreviateStatesCheckBox.AutoSize = True
        Me.AbbreviateStatesCheckBox.Location = New System.Drawing.Point(24, 135)
        Me.AbbreviateStatesCheckBox.Name = "AbbreviateStatesCheckBox"
        Me.AbbreviateStatesCheckBox.Size = New System.Drawing.Size(147, 17)
        Me.AbbreviateStatesCheckBox.TabIndex = 11
        Me.AbbreviateStatesCheckBox.Text = "Abbreviate States/Provinces"
        Me.AbbreviateStatesCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateSuitesCheckBox
        '
        Me.AbbreviateSuitesCheckBox.AutoSize = True
        Me.AbbreviateSuitesCheckBox.Location = New System.Drawing.Point(24, 249)
        Me.AbbreviateSuitesCheckBox.Name = "AbbreviateSuitesCheckBox"
        Me.AbbreviateSuitesCheckBox.Size = New System.Drawing.Size(135, 17)
        Me.AbbreviateSuitesCheckBox.TabIndex = 8
        Me.AbbreviateSuitesCheckBox.Text = "Abbreviate Suites"
        Me.AbbreviateSuitesCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateDaysCheckBox
        '
        Me.AbbreviateDaysCheckBox.AutoSize = True
        Me.AbbreviateDaysCheckBox.Location = New System.Drawing.Point(24, 42)
        Me.AbbreviateDaysCheckBox.Name = "AbbreviateDaysCheckBox"
        Me.AbbreviateDaysCheckBox.Size = New System.Drawing.Size(92, 17)
        Me.AbbreviateDaysCheckBox.TabIndex = 1
        Me.AbbreviateDaysCheckBox.Text = "Abbreviate Days"
        Me.AbbreviateDaysCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateBuildingsCheckBox
        '
        Me.AbbreviateBuildingsCheckBox.AutoSize = True
        Me.AbbreviateBuildingsCheckBox.Location = New System.Drawing.Point(24, 227)
        Me.AbbreviateBuildingsCheckBox.Name = "AbbreviateBuildingsCheckBox"
        Me.AbbreviateBuildingsCheckBox.Size = New System.Drawing.Size(159, 17)
        Me.AbbreviateBuildingsCheckBox.TabIndex = 7
        Me.AbbreviateBuildingsCheckBox.Text = "Abbreviate Building Names"
        Me.AbbreviateBuildingsCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateCompaniesCheckBox
        '
        Me.AbbreviateCompaniesCheckBox.AutoSize = True
        Me.AbbreviateCompaniesCheckBox.Location = New System.Drawing.Point(24, 88)
        Me.AbbreviateCompaniesCheckBox.Name = "AbbreviateCompaniesCheckBox"
        Me.AbbreviateCompaniesCheckBox.Size = New System.Drawing.Size(135, 17)
        Me.AbbreviateCompaniesCheckBox.TabIndex = 3
        Me.AbbreviateCompaniesCheckBox.Text = "Abbreviate Companies"
        Me.AbbreviateCompaniesCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateDirectionsCheckBox
        '
        Me.AbbreviateDirectionsCheckBox.AutoSize = True
        Me.AbbreviateDirectionsCheckBox.Location = New System.Drawing.Point(24, 203)
        Me.AbbreviateDirectionsCheckBox.Name = "AbbreviateDirectionsCheckBox"
        Me.AbbreviateDirectionsCheckBox.Size = New System.Drawing.Size(172, 17)
        Me.AbbreviateDirectionsCheckBox.TabIndex = 6
        Me.AbbreviateDirectionsCheckBox.Text = "Abbreviate Compass Directions"
        Me.AbbreviateDirectionsCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateMonthsCheckBox
        '
        Me.AbbreviateMonthsCheckBox.AutoSize = True
        Me.AbbreviateMonthsCheckBox.Location = New System.Drawing.Point(24, 19)
        Me.AbbreviateMonthsCheckBox.Name = "AbbreviateMonthsCheckBox"
        Me.AbbreviateMonthsCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.AbbreviateMonthsCheckBox.TabIndex = 4
        Me.AbbreviateMonthsCheckBox.Text = "Abbreviate Months"
        Me.AbbreviateMonthsCheckBox.UseVisualStyleBackColor = True
        '
        'AbbreviateStreetsCheckBox
        '
        Me.AbbreviateStreetsCheckBox.AutoSize = True
        Me.AbbreviateStreetsCheckBox.Location = New System.Drawing.Point(24, 112)
        Me.AbbreviateStreetsCheckBox.Name = "AbbreviateStreetsCheckBox"
        Me.AbbreviateStreetsCheckBox.Size = New System.Drawing.Size(159, 17)
        Me.AbbreviateStreetsCheckBox.TabIndex = 5
        Me.AbbreviateStreetsCheckBox.Text = "Abbreviate Street Suffixes"
        Me.AbbreviateStreetsCheckBox.UseVisualStyleBackColor = True
        '
        'AddressListTab
        '
        Me.AddressListTab.Controls.Add(Me.LabelOptionsGroup)
        Me.AddressListTab.Location = New System.Drawing.Point(4, 22)
        Me.AddressListTab.Name = "AddressListTab"
        Me.AddressListTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AddressListTab.Size = New System.Drawing.Size(477, 430)
        Me.AddressListTab.TabIndex = 1
        Me.AddressListTab.Text = "Address List"
        Me.AddressListTab.UseVisualStyleBackColor = True
        '
        'LabelOptionsGroup
        '
        Me.LabelOptionsGroup.Controls.Add(Me.IncludePhoneCheckBox)
        Me.LabelOptionsGroup.Controls.Add(Me.DateFormatGroup)
        Me.LabelOptionsGroup.Controls.Add(Me.WeightUnitLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.TimeFormatGroup)
        Me.LabelOptionsGroup.Controls.Add(Me.PhoneUnitLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.DatesUnitLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.WeightTextBox)
        Me.LabelOptionsGroup.Controls.Add(Me.WeightLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.DatesTextBox)
        Me.LabelOptionsGroup.Controls.Add(Me.DatesCaptionLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.PhoneTextBox)
        Me.LabelOptionsGroup.Controls.Add(Me.PhoneLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.ColumnWidthsCheckBox)
        Me.LabelOptionsGroup.Controls.Add(Me.PanelsGroup)
        Me.LabelOptionsGroup.Controls.Add(Me.LineLengthTextBox)
        Me.LabelOptionsGroup.Controls.Add(Me.LineLengthLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.LimitLineCheckBox)
        Me.LabelOptionsGroup.Controls.Add(Me.FontSizeTextBox)
        Me.LabelOptionsGroup.Controls.Add(Me.FontSizeLabel)
        Me.LabelOptionsGroup.Controls.Add(Me.FontCheckBox)
        Me.LabelOptionsGroup.Controls.Add(Me.IncludeNameCheckBox)
        Me.LabelOptionsGroup.Location = New System.Drawing.Point(11, 6)
        Me.LabelOptionsGroup.Name = "LabelOptionsGroup"
        Me.LabelOptionsGroup.Size = New System.Drawing.Size(460, 386)
        Me.LabelOptionsGroup.TabIndex = 62
        Me.LabelOptionsGroup.TabStop = False
        Me.LabelOptionsGroup.Text = "Label Options"
        '
        'IncludePhoneCheckBox
        '
        Me.IncludePhoneCheckBox.AutoSize = True
        Me.IncludePhoneCheckBox.Location = New System.Drawing.Point(18, 46)
        Me.IncludePhoneCheckBox.Name = "IncludePhoneCheckBox"
        Me.IncludePhoneCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.IncludePhoneCheckBox.TabIndex = 109
        Me.IncludePhoneCheckBox.Text = "Include Telephone Number"
        Me.IncludePhoneCheckBox.UseVisualStyleBackColor = True
        '
        'DateFormatGroup
        '
        Me.DateFormatGroup.Controls.Add(Me.DateNumericRadio)
        Me.DateFormatGroup.Controls.Add(Me.DateLongRadio)
        Me.DateFormatGroup.Controls.Add(Me.DateShortRadio)
        Me.DateFormatGroup.Location = New System.Drawing.Point(18, 268)
        Me.DateFormatGroup.Name = "DateFormatGroup"
        Me.DateFormatGroup.Size = New System.Drawing.Size(435, 50)
        Me.DateFormatGroup.TabIndex = 92
        Me.DateFormatGroup.TabStop = False
        Me.DateFormatGroup.Text = "Date Format"
        '
        'DateNumericRadio
        '
        Me.DateNumericRadio.AutoSize = True
        Me.DateNumericRadio.Location = New System.Drawing.Point(332, 19)
        Me.DateNumericRadio.Name = "DateNumericRadio"
        Me.DateNumericRadio.Size = New System.Drawing.Size(78, 17)
        Me.DateNumericRadio.TabIndex = 2
        Me.DateNumericRadio.TabStop = True
        Me.DateNumericRadio.Text = "2008/08/08"
        Me.DateNumericRadio.UseVisualStyleBackColor = True
        '
        'DateLongRadio
        '
        Me.DateLongRadio.AutoSize = True
        Me.DateLongRadio.Location = New System.Drawing.Point(110, 19)
        Me.DateLongRadio.Name = "DateLongRadio"
        Me.DateLongRadio.Size = New System.Drawing.Size(216, 17)
        Me.DateLongRadio.TabIndex = 1
        Me.DateLongRadio.TabStop = True
        Me.DateLongRadio.Text = "Friday, August 8, 2008 (Tuesdays removed)"
        Me.DateLongRadio.UseVisualStyleBackColor = True
        '
        'DateShortRadio
        '
        Me.DateShortRadio.AutoSize = True
        Me.DateShortRadio.Checked = True
        Me.DateShortRadio.Location = New System.Drawing.Point(6, 19)
        Me.DateShortRadio.Name = "DateShortRadio"
        Me.DateShortRadio.Size = New System.Drawing.Size(84, 17)
        Me.DateShortRadio.TabIndex = 0
        Me.DateShortRadio.TabStop = True
        Me.DateShortRadio.Text = "Default"
        Me.DateShortRadio.UseVisualStyleBackColor = True
        '
        'WeightUnitLabel
        '
        Me.WeightUnitLabel.AutoSize = True
        Me.WeightUnitLabel.Location = New System.Drawing.Point(411, 185)
        Me.WeightUnitLabel.Name = "WeightUnitLabel"
        Me.WeightUnitLabel.Size = New System.Drawing.Size(12, 13)
        Me.WeightUnitLabel.TabIndex = 108
        Me.WeightUnitLabel.Text = " "
        '
        'TimeFormatGroup
        '
        Me.TimeFormatGroup.Controls.Add(Me.TimeRangeRadio)
        Me.TimeFormatGroup.Controls.Add(Me.TimeShortRadio)
        Me.TimeFormatGroup.Location = New System.Drawing.Point(18, 324)
        Me.TimeFormatGroup.Name = "TimeFormatGroup"
        Me.TimeFormatGroup.Size = New System.Drawing.Size(435, 47)
        Me.TimeFormatGroup.TabIndex = 91
        Me.TimeFormatGroup.TabStop = False
        Me.TimeFormatGroup.Text = "Time Format"
        '
        'TimeRangeRadio
        '
        Me.TimeRangeRadio.AutoSize = True
        Me.TimeRangeRadio.Location = New System.Drawing.Point(110, 19)
        Me.TimeRangeRadio.Name = "TimeRangeRadio"
        Me.TimeRangeRadio.Size = New System.Drawing.Size(114, 17)
        Me.TimeRangeRadio.TabIndex = 1
        Me.TimeRangeRadio.TabStop = True
        Me.TimeRangeRadio.Text = "3:00 PM to 5:15 PM"
        Me.TimeRangeRadio.UseVisualStyleBackColor = True
        '
        'TimeShortRadio
        '
        Me.TimeShortRadio.AutoSize = True
        Me.TimeShortRadio.Checked = True
        Me.TimeShortRadio.Location = New System.Drawing.Point(6, 19)
        Me.TimeShortRadio.Name = "TimeShortRadio"
        Me.TimeShortRadio.Size = New System.Drawing.Size(84, 17)
        Me.TimeShortRadio.TabIndex = 0
        Me.TimeShortRadio.TabStop = True
        Me.TimeShortRadio.Text = "Default"
        Me.TimeShortRadio.UseVisualStyleBackColor = True
        '
        'PhoneUnitLabel
        '
        Me.PhoneUnitLabel.AutoSize = True
        Me.PhoneUnitLabel.Location = New System.Drawing.Point(146, 184)
        Me.PhoneUnitLabel.Name = "PhoneUnitLabel"
        Me.PhoneUnitLabel.Size = New System.Drawing.Size(12, 13)
        Me.PhoneUnitLabel.TabIndex = 107
        Me.PhoneUnitLabel.Text = " "
        '
        'DatesUnitLabel
        '
        Me.DatesUnitLabel.AutoSize = True
        Me.DatesUnitLabel.Location = New System.Drawing.Point(278, 185)
        Me.DatesUnitLabel.Name = "DatesUnitLabel"
        Me.DatesUnitLabel.Size = New System.Drawing.Size(12, 13)
        Me.DatesUnitLabel.TabIndex = 106
        Me.DatesUnitLabel.Text = " "
        '
        'WeightTextBox
        '
        Me.WeightTextBox.Location = New System.Drawing.Point(351, 185)
        Me.WeightTextBox.Name = "WeightTextBox"
        Me.WeightTextBox.Size = New System.Drawing.Size(54, 20)
        Me.WeightTextBox.TabIndex = 105
        '
        'WeightLabel
        '
        Me.WeightLabel.AutoSize = True
        Me.WeightLabel.Location = New System.Drawing.Point(311, 188)
        Me.WeightLabel.Name = "WeightLabel"
        Me.WeightLabel.Size = New System.Drawing.Size(38, 13)
        Me.WeightLabel.TabIndex = 104
        Me.WeightLabel.Text = "Weight"
        '
        'DatesTextBox
        '
        Me.DatesTextBox.Location = New System.Drawing.Point(218, 185)
        Me.DatesTextBox.Name = "DatesTextBox"
        Me.DatesTextBox.Size = New System.Drawing.Size(54, 20)
        Me.DatesTextBox.TabIndex = 103
        '
        'DatesCaptionLabel
        '
        Me.DatesCaptionLabel.AutoSize = True
        Me.DatesCaptionLabel.Location = New System.Drawing.Point(177, 188)
        Me.DatesCaptionLabel.Name = "DatesCaptionLabel"
        Me.DatesCaptionLabel.Size = New System.Drawing.Size(35, 13)
        Me.DatesCaptionLabel.TabIndex = 102
        Me.DatesCaptionLabel.Text = "Dates"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(89, 185)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(54, 20)
        Me.PhoneTextBox.TabIndex = 101
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(44, 188)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(40, 13)
        Me.PhoneLabel.TabIndex = 100
        Me.PhoneLabel.Text = "Phone"
        '
        'ColumnWidthsCheckBox
        '
        Me.ColumnWidthsCheckBox.AutoSize = True
        Me.ColumnWidthsCheckBox.Location = New System.Drawing.Point(18, 168)
        Me.ColumnWidthsCheckBox.Name = "ColumnWidthsCheckBox"
        Me.ColumnWidthsCheckBox.Size = New System.Drawing.Size(147, 17)
        Me.ColumnWidthsCheckBox.TabIndex = 99
        Me.ColumnWidthsCheckBox.Text = "Set Column Widths"
        Me.ColumnWidthsCheckBox.UseVisualStyleBackColor = True
        '
        'PanelsGroup
        '
        Me.PanelsGroup.Controls.Add(Me.PanelsWithQuantitiesRadio)
        Me.PanelsGroup.Controls.Add(Me.PanelsInCellsRadio)
        Me.PanelsGroup.Controls.Add(Me.PanelsOwnColumnRadio)
        Me.PanelsGroup.Location = New System.Drawing.Point(18, 215)
        Me.PanelsGroup.Name = "PanelsGroup"
        Me.PanelsGroup.Size = New System.Drawing.Size(435, 47)
        Me.PanelsGroup.TabIndex = 98
        Me.PanelsGroup.TabStop = False
        Me.PanelsGroup.Text = "Panels Will Be Entered"
        '
        'PanelsWithQuantitiesRadio
        '
        Me.PanelsWithQuantitiesRadio.AutoSize = True
        Me.PanelsWithQuantitiesRadio.Location = New System.Drawing.Point(145, 19)
        Me.PanelsWithQuantitiesRadio.Name = "PanelsWithQuantitiesRadio"
        Me.PanelsWithQuantitiesRadio.Size = New System.Drawing.Size(141, 17)
        Me.PanelsWithQuantitiesRadio.TabIndex = 2
        Me.PanelsWithQuantitiesRadio.TabStop = True
        Me.PanelsWithQuantitiesRadio.Text = "With the book quantities"
        Me.PanelsWithQuantitiesRadio.UseVisualStyleBackColor = True
        '
        'PanelsInCellsRadio
        '
        Me.PanelsInCellsRadio.AutoSize = True
        Me.PanelsInCellsRadio.Location = New System.Drawing.Point(292, 19)
        Me.PanelsInCellsRadio.Name = "PanelsInCellsRadio"
        Me.PanelsInCellsRadio.Size = New System.Drawing.Size(137, 17)
        Me.PanelsInCellsRadio.TabIndex = 1
        Me.PanelsInCellsRadio.TabStop = True
        Me.PanelsInCellsRadio.Text = "In the referral sheet cells"
        Me.PanelsInCellsRadio.UseVisualStyleBackColor = True
        '
        'PanelsOwnColumnRadio
        '
        Me.PanelsOwnColumnRadio.AutoSize = True
        Me.PanelsOwnColumnRadio.Checked = True
        Me.PanelsOwnColumnRadio.Location = New System.Drawing.Point(6, 19)
        Me.PanelsOwnColumnRadio.Name = "PanelsOwnColumnRadio"
        Me.PanelsOwnColumnRadio.Size = New System.Drawing.Size(133, 17)
        Me.PanelsOwnColumnRadio.TabIndex = 0
        Me.PanelsOwnColumnRadio.TabStop = True
        Me.PanelsOwnColumnRadio.Text = "On their own column"
        Me.PanelsOwnColumnRadio.UseVisualStyleBackColor = True
        '
        'LineLengthTextBox
        '
        Me.LineLengthTextBox.Location = New System.Drawing.Point(89, 143)
        Me.LineLengthTextBox.Name = "LineLengthTextBox"
        Me.LineLengthTextBox.Size = New System.Drawing.Size(54, 20)
        Me.LineLengthTextBox.TabIndex = 97
        '
        'LineLengthLabel
        '
        Me.LineLengthLabel.AutoSize = True
        Me.LineLengthLabel.Location = New System.Drawing.Point(37, 146)
        Me.LineLengthLabel.Name = "LineLengthLabel"
        Me.LineLengthLabel.Size = New System.Drawing.Size(46, 13)
        Me.LineLengthLabel.TabIndex = 96
        Me.LineLengthLabel.Text = "Length"
        '
        'LimitLineCheckBox
        '
        Me.LimitLineCheckBox.AutoSize = True
        Me.LimitLineCheckBox.Location = New System.Drawing.Point(18, 123)
        Me.LimitLineCheckBox.Name = "LimitLineCheckBox"
        Me.LimitLineCheckBox.Size = New System.Drawing.Size(169, 17)
        Me.LimitLineCheckBox.TabIndex = 95
        Me.LimitLineCheckBox.Text = "Limit Characters Per Line"
        Me.LimitLineCheckBox.UseVisualStyleBackColor = True
        '
        'FontSizeTextBox
        '
        Me.FontSizeTextBox.Location = New System.Drawing.Point(90, 96)
        Me.FontSizeTextBox.Name = "FontSizeTextBox"
        Me.FontSizeTextBox.Size = New System.Drawing.Size(54, 20)
        Me.FontSizeTextBox.TabIndex = 94
        '
        'FontSizeLabel
        '
        Me.FontSizeLabel.AutoSize = True
        Me.FontSizeLabel.Location = New System.Drawing.Point(36, 99)
        Me.FontSizeLabel.Name = "FontSizeLabel"
        Me.FontSizeLabel.Size = New System.Drawing.Size(48, 13)
        Me.FontSizeLabel.TabIndex = 93
        Me.FontSizeLabel.Text = "Size"
        '
        'FontCheckBox
        '
        Me.FontCheckBox.AutoSize = True
        Me.FontCheckBox.Location = New System.Drawing.Point(18, 79)
        Me.FontCheckBox.Name = "FontCheckBox"
        Me.FontCheckBox.Size = New System.Drawing.Size(49, 17)
        Me.FontCheckBox.TabIndex = 92
        Me.FontCheckBox.Text = "Font"
        Me.FontCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeNameCheckBox
        '
        Me.IncludeNameCheckBox.AutoSize = True
        Me.IncludeNameCheckBox.Location = New System.Drawing.Point(18, 19)
        Me.IncludeNameCheckBox.Name = "IncludeNameCheckBox"
        Me.IncludeNameCheckBox.Size = New System.Drawing.Size(119, 17)
        Me.IncludeNameCheckBox.TabIndex = 75
        Me.IncludeNameCheckBox.Text = "Include Full Name"
        Me.IncludeNameCheckBox.UseVisualStyleBackColor = True
        '
        'ClockTimer
        '
        Me.ClockTimer.Enabled = True
        Me.ClockTimer.Interval = 1000
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(19, 641)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 13)
        Me.StatusLabel.TabIndex = 28
        '
        'AutomaticUpdater
        '
        Me.AutomaticUpdater.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutomaticUpdater.ContainerForm = Me
        Me.AutomaticUpdater.DaysBetweenChecks = 7
        Me.AutomaticUpdater.GUID = "1f0aedf3-a156-4088-ada9-1c61c41f6e00"
        Me.AutomaticUpdater.Location = New System.Drawing.Point(509, 33)
        Me.AutomaticUpdater.Name = "AutomaticUpdater"
        Me.AutomaticUpdater.Size = New System.Drawing.Size(16, 16)
        Me.AutomaticUpdater.TabIndex = 30
        Me.AutomaticUpdater.ToolStripItem = Me.CheckForUpdatesMenuItem
        Me.AutomaticUpdater.wyUpdateCommandline = Nothing
        Me.AutomaticUpdater.wyUpdateLocation = "http://updates.example/courier/version.txt"
        ' The FedEx options, the job sheet, the UPS rate options and the pictures: controls that
        ' the code uses and that no designer part built.
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radioAuto = New System.Windows.Forms.RadioButton
        Me.radioResidential = New System.Windows.Forms.RadioButton
        Me.radioCommercial = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.radioRegularPickup = New System.Windows.Forms.RadioButton
        Me.RadioOccasionialPickup = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.radioNoSignature = New System.Windows.Forms.RadioButton
        Me.radioSignature = New System.Windows.Forms.RadioButton
        Me.radioAdultSignature = New System.Windows.Forms.RadioButton
        Me.CheckSaturday = New System.Windows.Forms.CheckBox
        Me.checkCOD = New System.Windows.Forms.CheckBox
        Me.txtCODCollect = New System.Windows.Forms.TextBox
        Me.checkExceed100 = New System.Windows.Forms.CheckBox
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.checkDimensions = New System.Windows.Forms.CheckBox
        Me.txtDimensionLength = New System.Windows.Forms.TextBox
        Me.txtDimensionWidth = New System.Windows.Forms.TextBox
        Me.txtDimensionHeight = New System.Windows.Forms.TextBox
        Me.JobSheetTab = New System.Windows.Forms.TabPage
        Me.txtAccount1 = New System.Windows.Forms.TextBox
        Me.ExcludeGroup = New System.Windows.Forms.GroupBox
        Me.rbExcludeName = New System.Windows.Forms.RadioButton
        Me.rbExcludePrefix = New System.Windows.Forms.RadioButton
        Me.rbExcludeHouseNo = New System.Windows.Forms.RadioButton
        Me.rbExcludeNewest = New System.Windows.Forms.RadioButton
        Me.FooterPhoneGroup = New System.Windows.Forms.GroupBox
        Me.rbFooterPhoneUs = New System.Windows.Forms.RadioButton
        Me.rbFooterPhoneLocal = New System.Windows.Forms.RadioButton
        Me.LogoGroup = New System.Windows.Forms.GroupBox
        Me.rbLogoYes = New System.Windows.Forms.RadioButton
        Me.rbLogoNo = New System.Windows.Forms.RadioButton
        Me.rbLogoPe = New System.Windows.Forms.RadioButton
        Me.tabPageOld = New System.Windows.Forms.TabPage
        Me.txtAccount2 = New System.Windows.Forms.TextBox
        Me.ExcludeGroup2 = New System.Windows.Forms.GroupBox
        Me.rbExcludeName2 = New System.Windows.Forms.RadioButton
        Me.rbExcludePrefix2 = New System.Windows.Forms.RadioButton
        Me.rbExcludeHouseNo2 = New System.Windows.Forms.RadioButton
        Me.rbExcludeNewest2 = New System.Windows.Forms.RadioButton
        Me.UpsRateTab = New System.Windows.Forms.TabPage
        Me.__nb56f51d34faa9224876d9cd6 = New System.Windows.Forms.CheckBox
        Me.__n0c1c9834399b35eb419513bd = New System.Windows.Forms.CheckBox
        Me.__n55a1ccfcd6970912a506db07 = New System.Windows.Forms.CheckBox
        Me.__n34076af207f959f0a3b08650 = New System.Windows.Forms.CheckBox
        Me.__n5304e0d40fe0fc9cc62b1019 = New System.Windows.Forms.CheckBox
        Me.upsCheckDimensions = New System.Windows.Forms.CheckBox
        Me.txtUpsDimension1 = New System.Windows.Forms.TextBox
        Me.txtUpsDimension2 = New System.Windows.Forms.TextBox
        Me.txtUpsDimension3 = New System.Windows.Forms.TextBox
        Me.__n2044ceb4efae82bd5e0361af = New System.Windows.Forms.CheckBox
        Me.__nf650a220e2a5ead5ddeaba39 = New System.Windows.Forms.CheckBox
        Me.__n3609e86e30c5a5b25f6a7659 = New System.Windows.Forms.CheckBox
        Me.__n6dfa3ab5f8ebc7a6db76777b = New System.Windows.Forms.CheckBox
        Me.__nc09b516b37a93ebab6dd484a = New System.Windows.Forms.CheckBox
        Me.__nfe941df1147175d532b6ffc3 = New System.Windows.Forms.CheckBox
        Me.__n0e4a37d2f830abe9b9494c58 = New System.Windows.Forms.CheckBox
        Me.__needeccbea64470c785a00225 = New System.Windows.Forms.CheckBox
        Me.__n347ef2977e2b0b98fee647e8 = New System.Windows.Forms.CheckBox
        Me.__n84dafba38439e915a16674c8 = New System.Windows.Forms.CheckBox
        Me.__n0c355341c4bf3ad2447cfb8b = New System.Windows.Forms.CheckBox
        Me.__n4d9a63d93622350e0243b95e = New System.Windows.Forms.CheckBox
        Me.__n9fd4c7267411c4ac680a26ed = New System.Windows.Forms.CheckBox
        Me.__n8eb594f0f2a086eadb98ce66 = New System.Windows.Forms.CheckBox
        Me.__n2073afd4511719f52ebd23b7 = New System.Windows.Forms.CheckBox
        Me.__n729af4c0a07af7c33b29955f = New System.Windows.Forms.CheckBox
        Me.__n3cb211d338ddd9bfe56347c3 = New System.Windows.Forms.TextBox
        Me.__n12cbadaf17b2525bd5fa8728 = New System.Windows.Forms.TextBox
        Me.__n55e2e1158d2dfb275623ca27 = New System.Windows.Forms.CheckBox
        Me.PicturesTab = New System.Windows.Forms.TabPage
        Me.MouseNone = New System.Windows.Forms.CheckBox
        Me.MouseImg = New System.Windows.Forms.CheckBox
        Me.BearNone = New System.Windows.Forms.CheckBox
        Me.BirdNone = New System.Windows.Forms.CheckBox
        Me.CatNone = New System.Windows.Forms.CheckBox
        Me.ClownfishNone = New System.Windows.Forms.CheckBox
        Me.Doge = New System.Windows.Forms.CheckBox
        Me.DolphinNone = New System.Windows.Forms.CheckBox
        Me.FishNone = New System.Windows.Forms.CheckBox
        Me.KittyImg = New System.Windows.Forms.CheckBox
        Me.MonkeyNone = New System.Windows.Forms.CheckBox
        Me.PandaNone = New System.Windows.Forms.CheckBox
        Me.Watermarkcheck = New System.Windows.Forms.CheckBox
        Me.NoneImg = New System.Windows.Forms.CheckBox
        Me.NormalMover = New System.Windows.Forms.CheckBox
        Me.WatermarkChecker = New System.Windows.Forms.CheckBox
        Me.BrowseBtn = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.JobSheetTab.SuspendLayout()
        Me.ExcludeGroup.SuspendLayout()
        Me.FooterPhoneGroup.SuspendLayout()
        Me.LogoGroup.SuspendLayout()
        Me.tabPageOld.SuspendLayout()
        Me.ExcludeGroup2.SuspendLayout()
        Me.UpsRateTab.SuspendLayout()
        Me.PicturesTab.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.CheckSaturday)
        Me.TabPage1.Controls.Add(Me.checkCOD)
        Me.TabPage1.Controls.Add(Me.txtCODCollect)
        Me.TabPage1.Controls.Add(Me.checkExceed100)
        Me.TabPage1.Controls.Add(Me.txtValue)
        Me.TabPage1.Controls.Add(Me.checkDimensions)
        Me.TabPage1.Controls.Add(Me.txtDimensionLength)
        Me.TabPage1.Controls.Add(Me.txtDimensionWidth)
        Me.TabPage1.Controls.Add(Me.txtDimensionHeight)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(477, 430)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "FedEx"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radioAuto)
        Me.GroupBox2.Controls.Add(Me.radioResidential)
        Me.GroupBox2.Controls.Add(Me.radioCommercial)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 95)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Destination"
        '
        'radioAuto
        '
        Me.radioAuto.AutoSize = True
        Me.radioAuto.Location = New System.Drawing.Point(12, 20)
        Me.radioAuto.Name = "radioAuto"
        Me.radioAuto.Size = New System.Drawing.Size(120, 17)
        Me.radioAuto.TabIndex = 2
        Me.radioAuto.Text = "Auto"
        Me.radioAuto.UseVisualStyleBackColor = True
        '
        'radioResidential
        '
        Me.radioResidential.AutoSize = True
        Me.radioResidential.Location = New System.Drawing.Point(12, 43)
        Me.radioResidential.Name = "radioResidential"
        Me.radioResidential.Size = New System.Drawing.Size(120, 17)
        Me.radioResidential.TabIndex = 3
        Me.radioResidential.Text = "Residential"
        Me.radioResidential.UseVisualStyleBackColor = True
        '
        'radioCommercial
        '
        Me.radioCommercial.AutoSize = True
        Me.radioCommercial.Location = New System.Drawing.Point(12, 66)
        Me.radioCommercial.Name = "radioCommercial"
        Me.radioCommercial.Size = New System.Drawing.Size(120, 17)
        Me.radioCommercial.TabIndex = 4
        Me.radioCommercial.Text = "Commercial"
        Me.radioCommercial.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.radioRegularPickup)
        Me.GroupBox7.Controls.Add(Me.RadioOccasionialPickup)
        Me.GroupBox7.Location = New System.Drawing.Point(240, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(220, 72)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.Text = "Pickup"
        '
        'radioRegularPickup
        '
        Me.radioRegularPickup.AutoSize = True
        Me.radioRegularPickup.Location = New System.Drawing.Point(12, 20)
        Me.radioRegularPickup.Name = "radioRegularPickup"
        Me.radioRegularPickup.Size = New System.Drawing.Size(150, 17)
        Me.radioRegularPickup.TabIndex = 6
        Me.radioRegularPickup.Text = "Regular Pickup"
        Me.radioRegularPickup.UseVisualStyleBackColor = True
        '
        'RadioOccasionialPickup
        '
        Me.RadioOccasionialPickup.AutoSize = True
        Me.RadioOccasionialPickup.Location = New System.Drawing.Point(12, 43)
        Me.RadioOccasionialPickup.Name = "RadioOccasionialPickup"
        Me.RadioOccasionialPickup.Size = New System.Drawing.Size(190, 17)
        Me.RadioOccasionialPickup.TabIndex = 7
        Me.RadioOccasionialPickup.Text = "Occasional Pickup (Request Courier)"
        Me.RadioOccasionialPickup.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.radioNoSignature)
        Me.GroupBox10.Controls.Add(Me.radioSignature)
        Me.GroupBox10.Controls.Add(Me.radioAdultSignature)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 118)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(210, 95)
        Me.GroupBox10.TabIndex = 8
        Me.GroupBox10.Text = "Signature"
        '
        'radioNoSignature
        '
        Me.radioNoSignature.AutoSize = True
        Me.radioNoSignature.Location = New System.Drawing.Point(12, 20)
        Me.radioNoSignature.Name = "radioNoSignature"
        Me.radioNoSignature.Size = New System.Drawing.Size(150, 17)
        Me.radioNoSignature.TabIndex = 9
        Me.radioNoSignature.Text = "No Signature"
        Me.radioNoSignature.UseVisualStyleBackColor = True
        '
        'radioSignature
        '
        Me.radioSignature.AutoSize = True
        Me.radioSignature.Location = New System.Drawing.Point(12, 43)
        Me.radioSignature.Name = "radioSignature"
        Me.radioSignature.Size = New System.Drawing.Size(150, 17)
        Me.radioSignature.TabIndex = 10
        Me.radioSignature.Text = "Direct Signature"
        Me.radioSignature.UseVisualStyleBackColor = True
        '
        'radioAdultSignature
        '
        Me.radioAdultSignature.AutoSize = True
        Me.radioAdultSignature.Location = New System.Drawing.Point(12, 66)
        Me.radioAdultSignature.Name = "radioAdultSignature"
        Me.radioAdultSignature.Size = New System.Drawing.Size(150, 17)
        Me.radioAdultSignature.TabIndex = 11
        Me.radioAdultSignature.Text = "Adult Signature"
        Me.radioAdultSignature.UseVisualStyleBackColor = True
        '
        'CheckSaturday
        '
        Me.CheckSaturday.AutoSize = True
        Me.CheckSaturday.Location = New System.Drawing.Point(240, 100)
        Me.CheckSaturday.Name = "CheckSaturday"
        Me.CheckSaturday.Size = New System.Drawing.Size(150, 17)
        Me.CheckSaturday.TabIndex = 12
        Me.CheckSaturday.Text = "Saturday Delivery"
        Me.CheckSaturday.UseVisualStyleBackColor = True
        '
        'checkCOD
        '
        Me.checkCOD.AutoSize = True
        Me.checkCOD.Location = New System.Drawing.Point(240, 128)
        Me.checkCOD.Name = "checkCOD"
        Me.checkCOD.Size = New System.Drawing.Size(110, 17)
        Me.checkCOD.TabIndex = 13
        Me.checkCOD.Text = "COD Amount"
        Me.checkCOD.UseVisualStyleBackColor = True
        '
        'txtCODCollect
        '
        Me.txtCODCollect.Location = New System.Drawing.Point(360, 126)
        Me.txtCODCollect.Name = "txtCODCollect"
        Me.txtCODCollect.Size = New System.Drawing.Size(100, 20)
        Me.txtCODCollect.TabIndex = 14
        '
        'checkExceed100
        '
        Me.checkExceed100.AutoSize = True
        Me.checkExceed100.Location = New System.Drawing.Point(240, 156)
        Me.checkExceed100.Name = "checkExceed100"
        Me.checkExceed100.Size = New System.Drawing.Size(110, 17)
        Me.checkExceed100.TabIndex = 15
        Me.checkExceed100.Text = "Insured Value"
        Me.checkExceed100.UseVisualStyleBackColor = True
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(360, 154)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(100, 20)
        Me.txtValue.TabIndex = 16
        '
        'checkDimensions
        '
        Me.checkDimensions.AutoSize = True
        Me.checkDimensions.Location = New System.Drawing.Point(12, 228)
        Me.checkDimensions.Name = "checkDimensions"
        Me.checkDimensions.Size = New System.Drawing.Size(200, 17)
        Me.checkDimensions.TabIndex = 17
        Me.checkDimensions.Text = "Dimensions (L x W x H, in)"
        Me.checkDimensions.UseVisualStyleBackColor = True
        '
        'txtDimensionLength
        '
        Me.txtDimensionLength.Location = New System.Drawing.Point(12, 251)
        Me.txtDimensionLength.Name = "txtDimensionLength"
        Me.txtDimensionLength.Size = New System.Drawing.Size(60, 20)
        Me.txtDimensionLength.TabIndex = 18
        '
        'txtDimensionWidth
        '
        Me.txtDimensionWidth.Location = New System.Drawing.Point(82, 251)
        Me.txtDimensionWidth.Name = "txtDimensionWidth"
        Me.txtDimensionWidth.Size = New System.Drawing.Size(60, 20)
        Me.txtDimensionWidth.TabIndex = 19
        '
        'txtDimensionHeight
        '
        Me.txtDimensionHeight.Location = New System.Drawing.Point(152, 251)
        Me.txtDimensionHeight.Name = "txtDimensionHeight"
        Me.txtDimensionHeight.Size = New System.Drawing.Size(60, 20)
        Me.txtDimensionHeight.TabIndex = 20
        '
        'JobSheetTab
        '
        Me.JobSheetTab.Controls.Add(Me.txtAccount1)
        Me.JobSheetTab.Controls.Add(Me.ExcludeGroup)
        Me.JobSheetTab.Controls.Add(Me.FooterPhoneGroup)
        Me.JobSheetTab.Controls.Add(Me.LogoGroup)
        Me.JobSheetTab.Location = New System.Drawing.Point(4, 22)
        Me.JobSheetTab.Name = "JobSheetTab"
        Me.JobSheetTab.Size = New System.Drawing.Size(477, 430)
        Me.JobSheetTab.TabIndex = 21
        Me.JobSheetTab.Text = "Job Sheet"
        Me.JobSheetTab.UseVisualStyleBackColor = True
        '
        'txtAccount1
        '
        Me.txtAccount1.Location = New System.Drawing.Point(12, 12)
        Me.txtAccount1.Name = "txtAccount1"
        Me.txtAccount1.Size = New System.Drawing.Size(150, 20)
        Me.txtAccount1.TabIndex = 22
        '
        'ExcludeGroup
        '
        Me.ExcludeGroup.Controls.Add(Me.rbExcludeName)
        Me.ExcludeGroup.Controls.Add(Me.rbExcludePrefix)
        Me.ExcludeGroup.Controls.Add(Me.rbExcludeHouseNo)
        Me.ExcludeGroup.Controls.Add(Me.rbExcludeNewest)
        Me.ExcludeGroup.Location = New System.Drawing.Point(12, 44)
        Me.ExcludeGroup.Name = "ExcludeGroup"
        Me.ExcludeGroup.Size = New System.Drawing.Size(440, 118)
        Me.ExcludeGroup.TabIndex = 23
        Me.ExcludeGroup.Text = "New Address"
        '
        'rbExcludeName
        '
        Me.rbExcludeName.AutoSize = True
        Me.rbExcludeName.Location = New System.Drawing.Point(12, 20)
        Me.rbExcludeName.Name = "rbExcludeName"
        Me.rbExcludeName.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludeName.TabIndex = 24
        Me.rbExcludeName.Text = "Exclude Name"
        Me.rbExcludeName.UseVisualStyleBackColor = True
        '
        'rbExcludePrefix
        '
        Me.rbExcludePrefix.AutoSize = True
        Me.rbExcludePrefix.Location = New System.Drawing.Point(12, 43)
        Me.rbExcludePrefix.Name = "rbExcludePrefix"
        Me.rbExcludePrefix.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludePrefix.TabIndex = 25
        Me.rbExcludePrefix.Text = "Exclude Prefix House No + Street"
        Me.rbExcludePrefix.UseVisualStyleBackColor = True
        '
        'rbExcludeHouseNo
        '
        Me.rbExcludeHouseNo.AutoSize = True
        Me.rbExcludeHouseNo.Location = New System.Drawing.Point(12, 66)
        Me.rbExcludeHouseNo.Name = "rbExcludeHouseNo"
        Me.rbExcludeHouseNo.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludeHouseNo.TabIndex = 26
        Me.rbExcludeHouseNo.Text = "Exclude House No + 1 Street Prefix"
        Me.rbExcludeHouseNo.UseVisualStyleBackColor = True
        '
        'rbExcludeNewest
        '
        Me.rbExcludeNewest.AutoSize = True
        Me.rbExcludeNewest.Location = New System.Drawing.Point(12, 89)
        Me.rbExcludeNewest.Name = "rbExcludeNewest"
        Me.rbExcludeNewest.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludeNewest.TabIndex = 27
        Me.rbExcludeNewest.Text = "Exclude Newest House No + 1 Street Prefix"
        Me.rbExcludeNewest.UseVisualStyleBackColor = True
        '
        'FooterPhoneGroup
        '
        Me.FooterPhoneGroup.Controls.Add(Me.rbFooterPhoneUs)
        Me.FooterPhoneGroup.Controls.Add(Me.rbFooterPhoneLocal)
        Me.FooterPhoneGroup.Location = New System.Drawing.Point(12, 172)
        Me.FooterPhoneGroup.Name = "FooterPhoneGroup"
        Me.FooterPhoneGroup.Size = New System.Drawing.Size(210, 72)
        Me.FooterPhoneGroup.TabIndex = 28
        Me.FooterPhoneGroup.Text = "Footer Phone"
        '
        'rbFooterPhoneUs
        '
        Me.rbFooterPhoneUs.AutoSize = True
        Me.rbFooterPhoneUs.Location = New System.Drawing.Point(12, 20)
        Me.rbFooterPhoneUs.Name = "rbFooterPhoneUs"
        Me.rbFooterPhoneUs.Size = New System.Drawing.Size(100, 17)
        Me.rbFooterPhoneUs.TabIndex = 29
        Me.rbFooterPhoneUs.Text = "US"
        Me.rbFooterPhoneUs.UseVisualStyleBackColor = True
        '
        'rbFooterPhoneLocal
        '
        Me.rbFooterPhoneLocal.AutoSize = True
        Me.rbFooterPhoneLocal.Location = New System.Drawing.Point(12, 43)
        Me.rbFooterPhoneLocal.Name = "rbFooterPhoneLocal"
        Me.rbFooterPhoneLocal.Size = New System.Drawing.Size(100, 17)
        Me.rbFooterPhoneLocal.TabIndex = 30
        Me.rbFooterPhoneLocal.Text = "Local"
        Me.rbFooterPhoneLocal.UseVisualStyleBackColor = True
        '
        'LogoGroup
        '
        Me.LogoGroup.Controls.Add(Me.rbLogoYes)
        Me.LogoGroup.Controls.Add(Me.rbLogoNo)
        Me.LogoGroup.Controls.Add(Me.rbLogoPe)
        Me.LogoGroup.Location = New System.Drawing.Point(240, 172)
        Me.LogoGroup.Name = "LogoGroup"
        Me.LogoGroup.Size = New System.Drawing.Size(210, 95)
        Me.LogoGroup.TabIndex = 31
        Me.LogoGroup.Text = "Logo"
        '
        'rbLogoYes
        '
        Me.rbLogoYes.AutoSize = True
        Me.rbLogoYes.Location = New System.Drawing.Point(12, 20)
        Me.rbLogoYes.Name = "rbLogoYes"
        Me.rbLogoYes.Size = New System.Drawing.Size(100, 17)
        Me.rbLogoYes.TabIndex = 32
        Me.rbLogoYes.Text = "Yes"
        Me.rbLogoYes.UseVisualStyleBackColor = True
        '
        'rbLogoNo
        '
        Me.rbLogoNo.AutoSize = True
        Me.rbLogoNo.Location = New System.Drawing.Point(12, 43)
        Me.rbLogoNo.Name = "rbLogoNo"
        Me.rbLogoNo.Size = New System.Drawing.Size(100, 17)
        Me.rbLogoNo.TabIndex = 33
        Me.rbLogoNo.Text = "No"
        Me.rbLogoNo.UseVisualStyleBackColor = True
        '
        'rbLogoPe
        '
        Me.rbLogoPe.AutoSize = True
        Me.rbLogoPe.Location = New System.Drawing.Point(12, 66)
        Me.rbLogoPe.Name = "rbLogoPe"
        Me.rbLogoPe.Size = New System.Drawing.Size(100, 17)
        Me.rbLogoPe.TabIndex = 34
        Me.rbLogoPe.Text = "PE"
        Me.rbLogoPe.UseVisualStyleBackColor = True
        '
        'tabPageOld
        '
        Me.tabPageOld.Controls.Add(Me.txtAccount2)
        Me.tabPageOld.Controls.Add(Me.ExcludeGroup2)
        Me.tabPageOld.Location = New System.Drawing.Point(4, 22)
        Me.tabPageOld.Name = "tabPageOld"
        Me.tabPageOld.Size = New System.Drawing.Size(477, 430)
        Me.tabPageOld.TabIndex = 35
        Me.tabPageOld.Text = "Job Sheet (Old)"
        Me.tabPageOld.UseVisualStyleBackColor = True
        '
        'txtAccount2
        '
        Me.txtAccount2.Location = New System.Drawing.Point(12, 12)
        Me.txtAccount2.Name = "txtAccount2"
        Me.txtAccount2.Size = New System.Drawing.Size(150, 20)
        Me.txtAccount2.TabIndex = 36
        '
        'ExcludeGroup2
        '
        Me.ExcludeGroup2.Controls.Add(Me.rbExcludeName2)
        Me.ExcludeGroup2.Controls.Add(Me.rbExcludePrefix2)
        Me.ExcludeGroup2.Controls.Add(Me.rbExcludeHouseNo2)
        Me.ExcludeGroup2.Controls.Add(Me.rbExcludeNewest2)
        Me.ExcludeGroup2.Location = New System.Drawing.Point(12, 44)
        Me.ExcludeGroup2.Name = "ExcludeGroup2"
        Me.ExcludeGroup2.Size = New System.Drawing.Size(440, 118)
        Me.ExcludeGroup2.TabIndex = 37
        Me.ExcludeGroup2.Text = "New Address"
        '
        'rbExcludeName2
        '
        Me.rbExcludeName2.AutoSize = True
        Me.rbExcludeName2.Location = New System.Drawing.Point(12, 20)
        Me.rbExcludeName2.Name = "rbExcludeName2"
        Me.rbExcludeName2.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludeName2.TabIndex = 38
        Me.rbExcludeName2.Text = "Exclude Name"
        Me.rbExcludeName2.UseVisualStyleBackColor = True
        '
        'rbExcludePrefix2
        '
        Me.rbExcludePrefix2.AutoSize = True
        Me.rbExcludePrefix2.Location = New System.Drawing.Point(12, 43)
        Me.rbExcludePrefix2.Name = "rbExcludePrefix2"
        Me.rbExcludePrefix2.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludePrefix2.TabIndex = 39
        Me.rbExcludePrefix2.Text = "Exclude Prefix House No + Street"
        Me.rbExcludePrefix2.UseVisualStyleBackColor = True
        '
        'rbExcludeHouseNo2
        '
        Me.rbExcludeHouseNo2.AutoSize = True
        Me.rbExcludeHouseNo2.Location = New System.Drawing.Point(12, 66)
        Me.rbExcludeHouseNo2.Name = "rbExcludeHouseNo2"
        Me.rbExcludeHouseNo2.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludeHouseNo2.TabIndex = 40
        Me.rbExcludeHouseNo2.Text = "Exclude House No + 1 Street Prefix"
        Me.rbExcludeHouseNo2.UseVisualStyleBackColor = True
        '
        'rbExcludeNewest2
        '
        Me.rbExcludeNewest2.AutoSize = True
        Me.rbExcludeNewest2.Location = New System.Drawing.Point(12, 89)
        Me.rbExcludeNewest2.Name = "rbExcludeNewest2"
        Me.rbExcludeNewest2.Size = New System.Drawing.Size(300, 17)
        Me.rbExcludeNewest2.TabIndex = 41
        Me.rbExcludeNewest2.Text = "Exclude Newest House No + 1 Street Prefix"
        Me.rbExcludeNewest2.UseVisualStyleBackColor = True
        '
        'UpsRateTab
        '
        Me.UpsRateTab.Controls.Add(Me.__nb56f51d34faa9224876d9cd6)
        Me.UpsRateTab.Controls.Add(Me.__n0c1c9834399b35eb419513bd)
        Me.UpsRateTab.Controls.Add(Me.__n55a1ccfcd6970912a506db07)
        Me.UpsRateTab.Controls.Add(Me.__n34076af207f959f0a3b08650)
        Me.UpsRateTab.Controls.Add(Me.__n5304e0d40fe0fc9cc62b1019)
        Me.UpsRateTab.Controls.Add(Me.upsCheckDimensions)
        Me.UpsRateTab.Controls.Add(Me.txtUpsDimension1)
        Me.UpsRateTab.Controls.Add(Me.txtUpsDimension2)
        Me.UpsRateTab.Controls.Add(Me.txtUpsDimension3)
        Me.UpsRateTab.Controls.Add(Me.__n2044ceb4efae82bd5e0361af)
        Me.UpsRateTab.Controls.Add(Me.__nf650a220e2a5ead5ddeaba39)
        Me.UpsRateTab.Controls.Add(Me.__n3609e86e30c5a5b25f6a7659)
        Me.UpsRateTab.Controls.Add(Me.__n6dfa3ab5f8ebc7a6db76777b)
        Me.UpsRateTab.Controls.Add(Me.__nc09b516b37a93ebab6dd484a)
        Me.UpsRateTab.Controls.Add(Me.__nfe941df1147175d532b6ffc3)
        Me.UpsRateTab.Controls.Add(Me.__n0e4a37d2f830abe9b9494c58)
        Me.UpsRateTab.Controls.Add(Me.__needeccbea64470c785a00225)
        Me.UpsRateTab.Controls.Add(Me.__n347ef2977e2b0b98fee647e8)
        Me.UpsRateTab.Controls.Add(Me.__n84dafba38439e915a16674c8)
        Me.UpsRateTab.Controls.Add(Me.__n0c355341c4bf3ad2447cfb8b)
        Me.UpsRateTab.Controls.Add(Me.__n4d9a63d93622350e0243b95e)
        Me.UpsRateTab.Controls.Add(Me.__n9fd4c7267411c4ac680a26ed)
        Me.UpsRateTab.Controls.Add(Me.__n8eb594f0f2a086eadb98ce66)
        Me.UpsRateTab.Controls.Add(Me.__n2073afd4511719f52ebd23b7)
        Me.UpsRateTab.Controls.Add(Me.__n729af4c0a07af7c33b29955f)
        Me.UpsRateTab.Controls.Add(Me.__n3cb211d338ddd9bfe56347c3)
        Me.UpsRateTab.Controls.Add(Me.__n12cbadaf17b2525bd5fa8728)
        Me.UpsRateTab.Controls.Add(Me.__n55e2e1158d2dfb275623ca27)
        Me.UpsRateTab.Location = New System.Drawing.Point(4, 22)
        Me.UpsRateTab.Name = "UpsRateTab"
        Me.UpsRateTab.Size = New System.Drawing.Size(477, 430)
        Me.UpsRateTab.TabIndex = 42
        Me.UpsRateTab.Text = "UPS Rate Options"
        Me.UpsRateTab.UseVisualStyleBackColor = True
        '
        '__nb56f51d34faa9224876d9cd6
        '
        Me.__nb56f51d34faa9224876d9cd6.AutoSize = True
        Me.__nb56f51d34faa9224876d9cd6.Location = New System.Drawing.Point(12, 12)
        Me.__nb56f51d34faa9224876d9cd6.Name = "__nb56f51d34faa9224876d9cd6"
        Me.__nb56f51d34faa9224876d9cd6.Size = New System.Drawing.Size(20, 17)
        Me.__nb56f51d34faa9224876d9cd6.TabIndex = 43
        Me.__nb56f51d34faa9224876d9cd6.UseVisualStyleBackColor = True
        '
        '__n0c1c9834399b35eb419513bd
        '
        Me.__n0c1c9834399b35eb419513bd.AutoSize = True
        Me.__n0c1c9834399b35eb419513bd.Location = New System.Drawing.Point(127, 12)
        Me.__n0c1c9834399b35eb419513bd.Name = "__n0c1c9834399b35eb419513bd"
        Me.__n0c1c9834399b35eb419513bd.Size = New System.Drawing.Size(20, 17)
        Me.__n0c1c9834399b35eb419513bd.TabIndex = 44
        Me.__n0c1c9834399b35eb419513bd.UseVisualStyleBackColor = True
        '
        '__n55a1ccfcd6970912a506db07
        '
        Me.__n55a1ccfcd6970912a506db07.AutoSize = True
        Me.__n55a1ccfcd6970912a506db07.Location = New System.Drawing.Point(242, 12)
        Me.__n55a1ccfcd6970912a506db07.Name = "__n55a1ccfcd6970912a506db07"
        Me.__n55a1ccfcd6970912a506db07.Size = New System.Drawing.Size(20, 17)
        Me.__n55a1ccfcd6970912a506db07.TabIndex = 45
        Me.__n55a1ccfcd6970912a506db07.UseVisualStyleBackColor = True
        '
        '__n34076af207f959f0a3b08650
        '
        Me.__n34076af207f959f0a3b08650.AutoSize = True
        Me.__n34076af207f959f0a3b08650.Location = New System.Drawing.Point(357, 12)
        Me.__n34076af207f959f0a3b08650.Name = "__n34076af207f959f0a3b08650"
        Me.__n34076af207f959f0a3b08650.Size = New System.Drawing.Size(20, 17)
        Me.__n34076af207f959f0a3b08650.TabIndex = 46
        Me.__n34076af207f959f0a3b08650.UseVisualStyleBackColor = True
        '
        '__n5304e0d40fe0fc9cc62b1019
        '
        Me.__n5304e0d40fe0fc9cc62b1019.AutoSize = True
        Me.__n5304e0d40fe0fc9cc62b1019.Location = New System.Drawing.Point(12, 40)
        Me.__n5304e0d40fe0fc9cc62b1019.Name = "__n5304e0d40fe0fc9cc62b1019"
        Me.__n5304e0d40fe0fc9cc62b1019.Size = New System.Drawing.Size(20, 17)
        Me.__n5304e0d40fe0fc9cc62b1019.TabIndex = 47
        Me.__n5304e0d40fe0fc9cc62b1019.UseVisualStyleBackColor = True
        '
        'upsCheckDimensions
        '
        Me.upsCheckDimensions.AutoSize = True
        Me.upsCheckDimensions.Location = New System.Drawing.Point(127, 40)
        Me.upsCheckDimensions.Name = "upsCheckDimensions"
        Me.upsCheckDimensions.Size = New System.Drawing.Size(20, 17)
        Me.upsCheckDimensions.TabIndex = 48
        Me.upsCheckDimensions.UseVisualStyleBackColor = True
        '
        'txtUpsDimension1
        '
        Me.txtUpsDimension1.Location = New System.Drawing.Point(242, 40)
        Me.txtUpsDimension1.Name = "txtUpsDimension1"
        Me.txtUpsDimension1.Size = New System.Drawing.Size(100, 20)
        Me.txtUpsDimension1.TabIndex = 49
        '
        'txtUpsDimension2
        '
        Me.txtUpsDimension2.Location = New System.Drawing.Point(357, 40)
        Me.txtUpsDimension2.Name = "txtUpsDimension2"
        Me.txtUpsDimension2.Size = New System.Drawing.Size(100, 20)
        Me.txtUpsDimension2.TabIndex = 50
        '
        'txtUpsDimension3
        '
        Me.txtUpsDimension3.Location = New System.Drawing.Point(12, 68)
        Me.txtUpsDimension3.Name = "txtUpsDimension3"
        Me.txtUpsDimension3.Size = New System.Drawing.Size(100, 20)
        Me.txtUpsDimension3.TabIndex = 51
        '
        '__n2044ceb4efae82bd5e0361af
        '
        Me.__n2044ceb4efae82bd5e0361af.AutoSize = True
        Me.__n2044ceb4efae82bd5e0361af.Location = New System.Drawing.Point(127, 68)
        Me.__n2044ceb4efae82bd5e0361af.Name = "__n2044ceb4efae82bd5e0361af"
        Me.__n2044ceb4efae82bd5e0361af.Size = New System.Drawing.Size(20, 17)
        Me.__n2044ceb4efae82bd5e0361af.TabIndex = 52
        Me.__n2044ceb4efae82bd5e0361af.UseVisualStyleBackColor = True
        '
        '__nf650a220e2a5ead5ddeaba39
        '
        Me.__nf650a220e2a5ead5ddeaba39.AutoSize = True
        Me.__nf650a220e2a5ead5ddeaba39.Location = New System.Drawing.Point(242, 68)
        Me.__nf650a220e2a5ead5ddeaba39.Name = "__nf650a220e2a5ead5ddeaba39"
        Me.__nf650a220e2a5ead5ddeaba39.Size = New System.Drawing.Size(20, 17)
        Me.__nf650a220e2a5ead5ddeaba39.TabIndex = 53
        Me.__nf650a220e2a5ead5ddeaba39.UseVisualStyleBackColor = True
        '
        '__n3609e86e30c5a5b25f6a7659
        '
        Me.__n3609e86e30c5a5b25f6a7659.AutoSize = True
        Me.__n3609e86e30c5a5b25f6a7659.Location = New System.Drawing.Point(357, 68)
        Me.__n3609e86e30c5a5b25f6a7659.Name = "__n3609e86e30c5a5b25f6a7659"
        Me.__n3609e86e30c5a5b25f6a7659.Size = New System.Drawing.Size(20, 17)
        Me.__n3609e86e30c5a5b25f6a7659.TabIndex = 54
        Me.__n3609e86e30c5a5b25f6a7659.UseVisualStyleBackColor = True
        '
        '__n6dfa3ab5f8ebc7a6db76777b
        '
        Me.__n6dfa3ab5f8ebc7a6db76777b.AutoSize = True
        Me.__n6dfa3ab5f8ebc7a6db76777b.Location = New System.Drawing.Point(12, 96)
        Me.__n6dfa3ab5f8ebc7a6db76777b.Name = "__n6dfa3ab5f8ebc7a6db76777b"
        Me.__n6dfa3ab5f8ebc7a6db76777b.Size = New System.Drawing.Size(20, 17)
        Me.__n6dfa3ab5f8ebc7a6db76777b.TabIndex = 55
        Me.__n6dfa3ab5f8ebc7a6db76777b.UseVisualStyleBackColor = True
        '
        '__nc09b516b37a93ebab6dd484a
        '
        Me.__nc09b516b37a93ebab6dd484a.AutoSize = True
        Me.__nc09b516b37a93ebab6dd484a.Location = New System.Drawing.Point(127, 96)
        Me.__nc09b516b37a93ebab6dd484a.Name = "__nc09b516b37a93ebab6dd484a"
        Me.__nc09b516b37a93ebab6dd484a.Size = New System.Drawing.Size(20, 17)
        Me.__nc09b516b37a93ebab6dd484a.TabIndex = 56
        Me.__nc09b516b37a93ebab6dd484a.UseVisualStyleBackColor = True
        '
        '__nfe941df1147175d532b6ffc3
        '
        Me.__nfe941df1147175d532b6ffc3.AutoSize = True
        Me.__nfe941df1147175d532b6ffc3.Location = New System.Drawing.Point(242, 96)
        Me.__nfe941df1147175d532b6ffc3.Name = "__nfe941df1147175d532b6ffc3"
        Me.__nfe941df1147175d532b6ffc3.Size = New System.Drawing.Size(20, 17)
        Me.__nfe941df1147175d532b6ffc3.TabIndex = 57
        Me.__nfe941df1147175d532b6ffc3.UseVisualStyleBackColor = True
        '
        '__n0e4a37d2f830abe9b9494c58
        '
        Me.__n0e4a37d2f830abe9b9494c58.AutoSize = True
        Me.__n0e4a37d2f830abe9b9494c58.Location = New System.Drawing.Point(357, 96)
        Me.__n0e4a37d2f830abe9b9494c58.Name = "__n0e4a37d2f830abe9b9494c58"
        Me.__n0e4a37d2f830abe9b9494c58.Size = New System.Drawing.Size(20, 17)
        Me.__n0e4a37d2f830abe9b9494c58.TabIndex = 58
        Me.__n0e4a37d2f830abe9b9494c58.UseVisualStyleBackColor = True
        '
        '__needeccbea64470c785a00225
        '
        Me.__needeccbea64470c785a00225.AutoSize = True
        Me.__needeccbea64470c785a00225.Location = New System.Drawing.Point(12, 124)
        Me.__needeccbea64470c785a00225.Name = "__needeccbea64470c785a00225"
        Me.__needeccbea64470c785a00225.Size = New System.Drawing.Size(20, 17)
        Me.__needeccbea64470c785a00225.TabIndex = 59
        Me.__needeccbea64470c785a00225.UseVisualStyleBackColor = True
        '
        '__n347ef2977e2b0b98fee647e8
        '
        Me.__n347ef2977e2b0b98fee647e8.AutoSize = True
        Me.__n347ef2977e2b0b98fee647e8.Location = New System.Drawing.Point(127, 124)
        Me.__n347ef2977e2b0b98fee647e8.Name = "__n347ef2977e2b0b98fee647e8"
        Me.__n347ef2977e2b0b98fee647e8.Size = New System.Drawing.Size(20, 17)
        Me.__n347ef2977e2b0b98fee647e8.TabIndex = 60
        Me.__n347ef2977e2b0b98fee647e8.UseVisualStyleBackColor = True
        '
        '__n84dafba38439e915a16674c8
        '
        Me.__n84dafba38439e915a16674c8.AutoSize = True
        Me.__n84dafba38439e915a16674c8.Location = New System.Drawing.Point(242, 124)
        Me.__n84dafba38439e915a16674c8.Name = "__n84dafba38439e915a16674c8"
        Me.__n84dafba38439e915a16674c8.Size = New System.Drawing.Size(20, 17)
        Me.__n84dafba38439e915a16674c8.TabIndex = 61
        Me.__n84dafba38439e915a16674c8.UseVisualStyleBackColor = True
        '
        '__n0c355341c4bf3ad2447cfb8b
        '
        Me.__n0c355341c4bf3ad2447cfb8b.AutoSize = True
        Me.__n0c355341c4bf3ad2447cfb8b.Location = New System.Drawing.Point(357, 124)
        Me.__n0c355341c4bf3ad2447cfb8b.Name = "__n0c355341c4bf3ad2447cfb8b"
        Me.__n0c355341c4bf3ad2447cfb8b.Size = New System.Drawing.Size(20, 17)
        Me.__n0c355341c4bf3ad2447cfb8b.TabIndex = 62
        Me.__n0c355341c4bf3ad2447cfb8b.UseVisualStyleBackColor = True
        '
        '__n4d9a63d93622350e0243b95e
        '
        Me.__n4d9a63d93622350e0243b95e.AutoSize = True
        Me.__n4d9a63d93622350e0243b95e.Location = New System.Drawing.Point(12, 152)
        Me.__n4d9a63d93622350e0243b95e.Name = "__n4d9a63d93622350e0243b95e"
        Me.__n4d9a63d93622350e0243b95e.Size = New System.Drawing.Size(20, 17)
        Me.__n4d9a63d93622350e0243b95e.TabIndex = 63
        Me.__n4d9a63d93622350e0243b95e.UseVisualStyleBackColor = True
        '
        '__n9fd4c7267411c4ac680a26ed
        '
        Me.__n9fd4c7267411c4ac680a26ed.AutoSize = True
        Me.__n9fd4c7267411c4ac680a26ed.Location = New System.Drawing.Point(127, 152)
        Me.__n9fd4c7267411c4ac680a26ed.Name = "__n9fd4c7267411c4ac680a26ed"
        Me.__n9fd4c7267411c4ac680a26ed.Size = New System.Drawing.Size(20, 17)
        Me.__n9fd4c7267411c4ac680a26ed.TabIndex = 64
        Me.__n9fd4c7267411c4ac680a26ed.UseVisualStyleBackColor = True
        '
        '__n8eb594f0f2a086eadb98ce66
        '
        Me.__n8eb594f0f2a086eadb98ce66.AutoSize = True
        Me.__n8eb594f0f2a086eadb98ce66.Location = New System.Drawing.Point(242, 152)
        Me.__n8eb594f0f2a086eadb98ce66.Name = "__n8eb594f0f2a086eadb98ce66"
        Me.__n8eb594f0f2a086eadb98ce66.Size = New System.Drawing.Size(20, 17)
        Me.__n8eb594f0f2a086eadb98ce66.TabIndex = 65
        Me.__n8eb594f0f2a086eadb98ce66.UseVisualStyleBackColor = True
        '
        '__n2073afd4511719f52ebd23b7
        '
        Me.__n2073afd4511719f52ebd23b7.AutoSize = True
        Me.__n2073afd4511719f52ebd23b7.Location = New System.Drawing.Point(357, 152)
        Me.__n2073afd4511719f52ebd23b7.Name = "__n2073afd4511719f52ebd23b7"
        Me.__n2073afd4511719f52ebd23b7.Size = New System.Drawing.Size(20, 17)
        Me.__n2073afd4511719f52ebd23b7.TabIndex = 66
        Me.__n2073afd4511719f52ebd23b7.UseVisualStyleBackColor = True
        '
        '__n729af4c0a07af7c33b29955f
        '
        Me.__n729af4c0a07af7c33b29955f.AutoSize = True
        Me.__n729af4c0a07af7c33b29955f.Location = New System.Drawing.Point(12, 180)
        Me.__n729af4c0a07af7c33b29955f.Name = "__n729af4c0a07af7c33b29955f"
        Me.__n729af4c0a07af7c33b29955f.Size = New System.Drawing.Size(20, 17)
        Me.__n729af4c0a07af7c33b29955f.TabIndex = 67
        Me.__n729af4c0a07af7c33b29955f.UseVisualStyleBackColor = True
        '
        '__n3cb211d338ddd9bfe56347c3
        '
        Me.__n3cb211d338ddd9bfe56347c3.Location = New System.Drawing.Point(127, 180)
        Me.__n3cb211d338ddd9bfe56347c3.Name = "__n3cb211d338ddd9bfe56347c3"
        Me.__n3cb211d338ddd9bfe56347c3.Size = New System.Drawing.Size(100, 20)
        Me.__n3cb211d338ddd9bfe56347c3.TabIndex = 68
        '
        '__n12cbadaf17b2525bd5fa8728
        '
        Me.__n12cbadaf17b2525bd5fa8728.Location = New System.Drawing.Point(242, 180)
        Me.__n12cbadaf17b2525bd5fa8728.Name = "__n12cbadaf17b2525bd5fa8728"
        Me.__n12cbadaf17b2525bd5fa8728.Size = New System.Drawing.Size(100, 20)
        Me.__n12cbadaf17b2525bd5fa8728.TabIndex = 69
        '
        '__n55e2e1158d2dfb275623ca27
        '
        Me.__n55e2e1158d2dfb275623ca27.AutoSize = True
        Me.__n55e2e1158d2dfb275623ca27.Location = New System.Drawing.Point(357, 180)
        Me.__n55e2e1158d2dfb275623ca27.Name = "__n55e2e1158d2dfb275623ca27"
        Me.__n55e2e1158d2dfb275623ca27.Size = New System.Drawing.Size(20, 17)
        Me.__n55e2e1158d2dfb275623ca27.TabIndex = 70
        Me.__n55e2e1158d2dfb275623ca27.UseVisualStyleBackColor = True
        '
        'PicturesTab
        '
        Me.PicturesTab.Controls.Add(Me.MouseNone)
        Me.PicturesTab.Controls.Add(Me.MouseImg)
        Me.PicturesTab.Controls.Add(Me.BearNone)
        Me.PicturesTab.Controls.Add(Me.BirdNone)
        Me.PicturesTab.Controls.Add(Me.CatNone)
        Me.PicturesTab.Controls.Add(Me.ClownfishNone)
        Me.PicturesTab.Controls.Add(Me.Doge)
        Me.PicturesTab.Controls.Add(Me.DolphinNone)
        Me.PicturesTab.Controls.Add(Me.FishNone)
        Me.PicturesTab.Controls.Add(Me.KittyImg)
        Me.PicturesTab.Controls.Add(Me.MonkeyNone)
        Me.PicturesTab.Controls.Add(Me.PandaNone)
        Me.PicturesTab.Controls.Add(Me.Watermarkcheck)
        Me.PicturesTab.Controls.Add(Me.NoneImg)
        Me.PicturesTab.Controls.Add(Me.NormalMover)
        Me.PicturesTab.Controls.Add(Me.WatermarkChecker)
        Me.PicturesTab.Controls.Add(Me.BrowseBtn)
        Me.PicturesTab.Controls.Add(Me.LinkLabel1)
        Me.PicturesTab.Controls.Add(Me.ComboBox5)
        Me.PicturesTab.Location = New System.Drawing.Point(4, 22)
        Me.PicturesTab.Name = "PicturesTab"
        Me.PicturesTab.Size = New System.Drawing.Size(477, 430)
        Me.PicturesTab.TabIndex = 71
        Me.PicturesTab.Text = "Pictures"
        Me.PicturesTab.UseVisualStyleBackColor = True
        '
        'MouseNone
        '
        Me.MouseNone.AutoSize = True
        Me.MouseNone.Location = New System.Drawing.Point(12, 12)
        Me.MouseNone.Name = "MouseNone"
        Me.MouseNone.Size = New System.Drawing.Size(140, 17)
        Me.MouseNone.TabIndex = 72
        Me.MouseNone.Text = "None"
        Me.MouseNone.UseVisualStyleBackColor = True
        '
        'MouseImg
        '
        Me.MouseImg.AutoSize = True
        Me.MouseImg.Location = New System.Drawing.Point(162, 12)
        Me.MouseImg.Name = "MouseImg"
        Me.MouseImg.Size = New System.Drawing.Size(140, 17)
        Me.MouseImg.TabIndex = 73
        Me.MouseImg.Text = "Mouse"
        Me.MouseImg.UseVisualStyleBackColor = True
        '
        'BearNone
        '
        Me.BearNone.AutoSize = True
        Me.BearNone.Location = New System.Drawing.Point(312, 12)
        Me.BearNone.Name = "BearNone"
        Me.BearNone.Size = New System.Drawing.Size(140, 17)
        Me.BearNone.TabIndex = 74
        Me.BearNone.Text = "Bear"
        Me.BearNone.UseVisualStyleBackColor = True
        '
        'BirdNone
        '
        Me.BirdNone.AutoSize = True
        Me.BirdNone.Location = New System.Drawing.Point(12, 38)
        Me.BirdNone.Name = "BirdNone"
        Me.BirdNone.Size = New System.Drawing.Size(140, 17)
        Me.BirdNone.TabIndex = 75
        Me.BirdNone.Text = "Bird"
        Me.BirdNone.UseVisualStyleBackColor = True
        '
        'CatNone
        '
        Me.CatNone.AutoSize = True
        Me.CatNone.Location = New System.Drawing.Point(162, 38)
        Me.CatNone.Name = "CatNone"
        Me.CatNone.Size = New System.Drawing.Size(140, 17)
        Me.CatNone.TabIndex = 76
        Me.CatNone.Text = "Cat"
        Me.CatNone.UseVisualStyleBackColor = True
        '
        'ClownfishNone
        '
        Me.ClownfishNone.AutoSize = True
        Me.ClownfishNone.Location = New System.Drawing.Point(312, 38)
        Me.ClownfishNone.Name = "ClownfishNone"
        Me.ClownfishNone.Size = New System.Drawing.Size(140, 17)
        Me.ClownfishNone.TabIndex = 77
        Me.ClownfishNone.Text = "Clownfish"
        Me.ClownfishNone.UseVisualStyleBackColor = True
        '
        'Doge
        '
        Me.Doge.AutoSize = True
        Me.Doge.Location = New System.Drawing.Point(12, 64)
        Me.Doge.Name = "Doge"
        Me.Doge.Size = New System.Drawing.Size(140, 17)
        Me.Doge.TabIndex = 78
        Me.Doge.Text = "Doge"
        Me.Doge.UseVisualStyleBackColor = True
        '
        'DolphinNone
        '
        Me.DolphinNone.AutoSize = True
        Me.DolphinNone.Location = New System.Drawing.Point(162, 64)
        Me.DolphinNone.Name = "DolphinNone"
        Me.DolphinNone.Size = New System.Drawing.Size(140, 17)
        Me.DolphinNone.TabIndex = 79
        Me.DolphinNone.Text = "Dolphin"
        Me.DolphinNone.UseVisualStyleBackColor = True
        '
        'FishNone
        '
        Me.FishNone.AutoSize = True
        Me.FishNone.Location = New System.Drawing.Point(312, 64)
        Me.FishNone.Name = "FishNone"
        Me.FishNone.Size = New System.Drawing.Size(140, 17)
        Me.FishNone.TabIndex = 80
        Me.FishNone.Text = "Fish"
        Me.FishNone.UseVisualStyleBackColor = True
        '
        'KittyImg
        '
        Me.KittyImg.AutoSize = True
        Me.KittyImg.Location = New System.Drawing.Point(12, 90)
        Me.KittyImg.Name = "KittyImg"
        Me.KittyImg.Size = New System.Drawing.Size(140, 17)
        Me.KittyImg.TabIndex = 81
        Me.KittyImg.Text = "Kitty"
        Me.KittyImg.UseVisualStyleBackColor = True
        '
        'MonkeyNone
        '
        Me.MonkeyNone.AutoSize = True
        Me.MonkeyNone.Location = New System.Drawing.Point(162, 90)
        Me.MonkeyNone.Name = "MonkeyNone"
        Me.MonkeyNone.Size = New System.Drawing.Size(140, 17)
        Me.MonkeyNone.TabIndex = 82
        Me.MonkeyNone.Text = "Monkey"
        Me.MonkeyNone.UseVisualStyleBackColor = True
        '
        'PandaNone
        '
        Me.PandaNone.AutoSize = True
        Me.PandaNone.Location = New System.Drawing.Point(312, 90)
        Me.PandaNone.Name = "PandaNone"
        Me.PandaNone.Size = New System.Drawing.Size(140, 17)
        Me.PandaNone.TabIndex = 83
        Me.PandaNone.Text = "Panda"
        Me.PandaNone.UseVisualStyleBackColor = True
        '
        'Watermarkcheck
        '
        Me.Watermarkcheck.AutoSize = True
        Me.Watermarkcheck.Location = New System.Drawing.Point(12, 116)
        Me.Watermarkcheck.Name = "Watermarkcheck"
        Me.Watermarkcheck.Size = New System.Drawing.Size(140, 17)
        Me.Watermarkcheck.TabIndex = 84
        Me.Watermarkcheck.Text = "Watermark"
        Me.Watermarkcheck.UseVisualStyleBackColor = True
        '
        'NoneImg
        '
        Me.NoneImg.AutoSize = True
        Me.NoneImg.Location = New System.Drawing.Point(162, 116)
        Me.NoneImg.Name = "NoneImg"
        Me.NoneImg.Size = New System.Drawing.Size(140, 17)
        Me.NoneImg.TabIndex = 85
        Me.NoneImg.Text = "No Image"
        Me.NoneImg.UseVisualStyleBackColor = True
        '
        'NormalMover
        '
        Me.NormalMover.AutoSize = True
        Me.NormalMover.Location = New System.Drawing.Point(312, 116)
        Me.NormalMover.Name = "NormalMover"
        Me.NormalMover.Size = New System.Drawing.Size(140, 17)
        Me.NormalMover.TabIndex = 86
        Me.NormalMover.Text = "Normal Mover"
        Me.NormalMover.UseVisualStyleBackColor = True
        '
        'WatermarkChecker
        '
        Me.WatermarkChecker.AutoSize = True
        Me.WatermarkChecker.Location = New System.Drawing.Point(12, 142)
        Me.WatermarkChecker.Name = "WatermarkChecker"
        Me.WatermarkChecker.Size = New System.Drawing.Size(140, 17)
        Me.WatermarkChecker.TabIndex = 87
        Me.WatermarkChecker.Text = "Watermark Mover"
        Me.WatermarkChecker.UseVisualStyleBackColor = True
        '
        'BrowseBtn
        '
        Me.BrowseBtn.Location = New System.Drawing.Point(12, 180)
        Me.BrowseBtn.Name = "BrowseBtn"
        Me.BrowseBtn.Size = New System.Drawing.Size(100, 23)
        Me.BrowseBtn.TabIndex = 88
        Me.BrowseBtn.Text = "Browse..."
        Me.BrowseBtn.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(130, 185)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(120, 13)
        Me.LinkLabel1.TabIndex = 89
        Me.LinkLabel1.Text = "More Pictures"
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(12, 215)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox5.TabIndex = 90
        Me.MainTabs.Controls.Add(Me.TabPage1)
        Me.MainTabs.Controls.Add(Me.JobSheetTab)
        Me.MainTabs.Controls.Add(Me.tabPageOld)
        Me.MainTabs.Controls.Add(Me.UpsRateTab)
        Me.MainTabs.Controls.Add(Me.PicturesTab)
        Me.PicturesTab.ResumeLayout(False)
        Me.PicturesTab.PerformLayout()
        Me.UpsRateTab.ResumeLayout(False)
        Me.UpsRateTab.PerformLayout()
        Me.ExcludeGroup2.ResumeLayout(False)
        Me.ExcludeGroup2.PerformLayout()
        Me.tabPageOld.ResumeLayout(False)
        Me.tabPageOld.PerformLayout()
        Me.LogoGroup.ResumeLayout(False)
        Me.LogoGroup.PerformLayout()
        Me.FooterPhoneGroup.ResumeLayout(False)
        Me.FooterPhoneGroup.PerformLayout()
        Me.ExcludeGroup.ResumeLayout(False)
        Me.ExcludeGroup.PerformLayout()
        Me.JobSheetTab.ResumeLayout(False)
        Me.JobSheetTab.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.radioUPSDaily = New System.Windows.Forms.RadioButton
        Me.radioUPSOccasional = New System.Windows.Forms.RadioButton
        Me.radioUPSRetail = New System.Windows.Forms.RadioButton
        Me.GroupBox11.SuspendLayout()
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.radioUPSDaily)
        Me.GroupBox11.Controls.Add(Me.radioUPSOccasional)
        Me.GroupBox11.Controls.Add(Me.radioUPSRetail)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 215)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(300, 95)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.Text = "UPS Pickup"
        '
        'radioUPSDaily
        '
        Me.radioUPSDaily.AutoSize = True
        Me.radioUPSDaily.Location = New System.Drawing.Point(12, 20)
        Me.radioUPSDaily.Name = "radioUPSDaily"
        Me.radioUPSDaily.Size = New System.Drawing.Size(150, 17)
        Me.radioUPSDaily.TabIndex = 1
        Me.radioUPSDaily.Text = "Daily Pickup"
        Me.radioUPSDaily.UseVisualStyleBackColor = True
        '
        'radioUPSOccasional
        '
        Me.radioUPSOccasional.AutoSize = True
        Me.radioUPSOccasional.Location = New System.Drawing.Point(12, 43)
        Me.radioUPSOccasional.Name = "radioUPSOccasional"
        Me.radioUPSOccasional.Size = New System.Drawing.Size(150, 17)
        Me.radioUPSOccasional.TabIndex = 2
        Me.radioUPSOccasional.Text = "Occasional Pickup"
        Me.radioUPSOccasional.UseVisualStyleBackColor = True
        '
        'radioUPSRetail
        '
        Me.radioUPSRetail.AutoSize = True
        Me.radioUPSRetail.Location = New System.Drawing.Point(12, 66)
        Me.radioUPSRetail.Name = "radioUPSRetail"
        Me.radioUPSRetail.Size = New System.Drawing.Size(150, 17)
        Me.radioUPSRetail.TabIndex = 3
        Me.radioUPSRetail.Text = "Retail"
        Me.radioUPSRetail.UseVisualStyleBackColor = True
        Me.UpsRateTab.Controls.Add(Me.GroupBox11)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ComboUPSAcct = New System.Windows.Forms.ComboBox
        Me.GroupBox12.SuspendLayout()
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ComboUPSAcct)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 318)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(300, 55)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.Text = "UPS Account"
        '
        'ComboUPSAcct
        '
        Me.ComboUPSAcct.Location = New System.Drawing.Point(12, 20)
        Me.ComboUPSAcct.Name = "ComboUPSAcct"
        Me.ComboUPSAcct.Size = New System.Drawing.Size(270, 21)
        Me.ComboUPSAcct.TabIndex = 1
        Me.UpsRateTab.Controls.Add(Me.GroupBox12)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(537, 678)
        Me.Controls.Add(Me.AutomaticUpdater)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.FolderNoteLabel)
        Me.Controls.Add(Me.SortFilesLabel)
        Me.Controls.Add(Me.BrowseOutputFolderButton)
        Me.Controls.Add(Me.BrowseSpreadsheetButton)
        Me.Controls.Add(Me.OutputFolderLabel)
        Me.Controls.Add(Me.OutputFolderTextBox)
        Me.Controls.Add(Me.ReferralFolderLabel)
        Me.Controls.Add(Me.SpreadsheetLabel)
        Me.Controls.Add(Me.SpreadsheetTextBox)
        Me.Controls.Add(Me.MainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ElnoLin"
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.SettingsTab.ResumeLayout(False)
        Me.SettingsTab.PerformLayout()
        Me.YearBasisGroup.ResumeLayout(False)
        CType(Me.WarningPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnknownFilesGroup.ResumeLayout(False)
        Me.UnknownFilesGroup.PerformLayout()
        Me.IterateGroup.ResumeLayout(False)
        Me.IterateGroup.PerformLayout()
        Me.SheetTypeGroup.ResumeLayout(False)
        Me.SheetTypeGroup.PerformLayout()
        Me.ConflictsGroup.ResumeLayout(False)
        Me.ConflictsGroup.PerformLayout()
        Me.UtilitiesTab.ResumeLayout(False)
        Me.UtilitiesTab.PerformLayout()
        CType(Me.UtilitiesPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UtilitiesIterateGroup.ResumeLayout(False)
        Me.UtilitiesIterateGroup.PerformLayout()
        Me.UtilitiesSheetGroup.ResumeLayout(False)
        Me.UtilitiesSheetGroup.PerformLayout()
        Me.SortColumnGroup.ResumeLayout(False)
        Me.SortColumnGroup.PerformLayout()
        Me.AbbreviationsGroup.ResumeLayout(False)
        Me.AbbreviationsGroup.PerformLayout()
        Me.AddressListTab.ResumeLayout(False)
        Me.LabelOptionsGroup.ResumeLayout(False)
        Me.LabelOptionsGroup.PerformLayout()
        Me.DateFormatGroup.ResumeLayout(False)
        Me.DateFormatGroup.PerformLayout()
        Me.TimeFormatGroup.ResumeLayout(False)
        Me.TimeFormatGroup.PerformLayout()
        Me.PanelsGroup.ResumeLayout(False)
        Me.PanelsGroup.PerformLayout()
        CType(Me.AutomaticUpdater, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedSortMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpTopicsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GettingStartedMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToPrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadsheetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpreadsheetLabel As System.Windows.Forms.Label
    Friend WithEvents ReferralFolderLabel As System.Windows.Forms.Label
    Friend WithEvents OutputFolderLabel As System.Windows.Forms.Label
    Friend WithEvents OutputFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseSpreadsheetButton As System.Windows.Forms.Button
    Friend WithEvents BrowseOutputFolderButton As System.Windows.Forms.Button
    Friend WithEvents OpenSpreadsheetDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SortFilesLabel As System.Windows.Forms.Label
    Friend WithEvents FolderNoteLabel As System.Windows.Forms.Label
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents SortWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents YearBasisGroup As System.Windows.Forms.GroupBox
    Friend WithEvents YearBasisComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PatternWarningLabel As System.Windows.Forms.Label
    Friend WithEvents WarningPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UnknownFilesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents UnknownNoneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UnknownMoveRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UnknownDeleteRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IterateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IterateNoneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IterateManifestRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IterateDriverRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IterateCustRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IterateFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IterateFilterLabel As System.Windows.Forms.Label
    Friend WithEvents SheetTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FacilityRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FlightSchedulesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RoutingManifestsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CustomersRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BookRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FaceSheetFrontRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FaceSheetBackRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LoadingManifestsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ZipsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DoubleEnterBooksRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CellsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ManifestRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ConflictsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AddExtensionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IgnoreMovedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ImitateExplorerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GoToPersonCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DeleteMovedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OverwriteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RenameCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MoveFileCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RecycleBinCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HighlightBookCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GoToBookCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SkipIdenticalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SettingsSelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UtilitiesTab As System.Windows.Forms.TabPage
    Friend WithEvents PreviousYearLabel As System.Windows.Forms.Label
    Friend WithEvents UtilitiesDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ConsolidateLabel As System.Windows.Forms.Label
    Friend WithEvents UtilitiesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UtilitiesSelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UtilitiesIterateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents UtilitiesCustRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DatesLabel As System.Windows.Forms.Label
    Friend WithEvents UtilitiesNoneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UtilitiesManifestRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UtilitiesDriverRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UtilitiesDatesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UtilitiesSheetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents UtilitiesListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DriverSheetsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FaceSheetsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ManifestSheetsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UtilitiesDoubleEnterRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SortColumnGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SortNoneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SortMoveRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SortDeleteRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AbbreviationsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AbbreviateHotelsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateMunicipalitiesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateCountriesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateStatesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateSuitesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateDaysCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateBuildingsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateCompaniesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateDirectionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateMonthsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AbbreviateStreetsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AddressListTab As System.Windows.Forms.TabPage
    Friend WithEvents LabelOptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IncludePhoneCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DateFormatGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DateNumericRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DateLongRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DateShortRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TimeFormatGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TimeRangeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TimeShortRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PhoneUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DatesUnitLabel As System.Windows.Forms.Label
    Friend WithEvents WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeightLabel As System.Windows.Forms.Label
    Friend WithEvents DatesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents ColumnWidthsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PanelsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PanelsWithQuantitiesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PanelsInCellsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PanelsOwnColumnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LineLengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LineLengthLabel As System.Windows.Forms.Label
    Friend WithEvents LimitLineCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FontSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FontSizeLabel As System.Windows.Forms.Label
    Friend WithEvents FontCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeNameCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents AutomaticUpdater As wyDay.Controls.AutomaticUpdater
    Friend WithEvents JobSheetTab As System.Windows.Forms.TabPage
    Friend WithEvents txtAccount1 As System.Windows.Forms.TextBox
    Friend WithEvents ExcludeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents rbExcludeName As System.Windows.Forms.RadioButton
    Friend WithEvents rbExcludePrefix As System.Windows.Forms.RadioButton
    Friend WithEvents rbExcludeHouseNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbExcludeNewest As System.Windows.Forms.RadioButton
    Friend WithEvents FooterPhoneGroup As System.Windows.Forms.GroupBox
    Friend WithEvents rbFooterPhoneUs As System.Windows.Forms.RadioButton
    Friend WithEvents rbFooterPhoneLocal As System.Windows.Forms.RadioButton
    Friend WithEvents LogoGroup As System.Windows.Forms.GroupBox
    Friend WithEvents rbLogoYes As System.Windows.Forms.RadioButton
    Friend WithEvents rbLogoNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbLogoPe As System.Windows.Forms.RadioButton
    Friend WithEvents tabPageOld As System.Windows.Forms.TabPage
    Friend WithEvents txtAccount2 As System.Windows.Forms.TextBox
    Friend WithEvents ExcludeGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbExcludeName2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbExcludePrefix2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbExcludeHouseNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbExcludeNewest2 As System.Windows.Forms.RadioButton
    Friend WithEvents UpsRateTab As System.Windows.Forms.TabPage
    Friend WithEvents __nb56f51d34faa9224876d9cd6 As System.Windows.Forms.CheckBox
    Friend WithEvents __n0c1c9834399b35eb419513bd As System.Windows.Forms.CheckBox
    Friend WithEvents __n55a1ccfcd6970912a506db07 As System.Windows.Forms.CheckBox
    Friend WithEvents __n34076af207f959f0a3b08650 As System.Windows.Forms.CheckBox
    Friend WithEvents __n5304e0d40fe0fc9cc62b1019 As System.Windows.Forms.CheckBox
    Friend WithEvents upsCheckDimensions As System.Windows.Forms.CheckBox
    Friend WithEvents txtUpsDimension1 As System.Windows.Forms.TextBox
    Friend WithEvents txtUpsDimension2 As System.Windows.Forms.TextBox
    Friend WithEvents txtUpsDimension3 As System.Windows.Forms.TextBox
    Friend WithEvents __n2044ceb4efae82bd5e0361af As System.Windows.Forms.CheckBox
    Friend WithEvents __nf650a220e2a5ead5ddeaba39 As System.Windows.Forms.CheckBox
    Friend WithEvents __n3609e86e30c5a5b25f6a7659 As System.Windows.Forms.CheckBox
    Friend WithEvents __n6dfa3ab5f8ebc7a6db76777b As System.Windows.Forms.CheckBox
    Friend WithEvents __nc09b516b37a93ebab6dd484a As System.Windows.Forms.CheckBox
    Friend WithEvents __nfe941df1147175d532b6ffc3 As System.Windows.Forms.CheckBox
    Friend WithEvents __n0e4a37d2f830abe9b9494c58 As System.Windows.Forms.CheckBox
    Friend WithEvents __needeccbea64470c785a00225 As System.Windows.Forms.CheckBox
    Friend WithEvents __n347ef2977e2b0b98fee647e8 As System.Windows.Forms.CheckBox
    Friend WithEvents __n84dafba38439e915a16674c8 As System.Windows.Forms.CheckBox
    Friend WithEvents __n0c355341c4bf3ad2447cfb8b As System.Windows.Forms.CheckBox
    Friend WithEvents __n4d9a63d93622350e0243b95e As System.Windows.Forms.CheckBox
    Friend WithEvents __n9fd4c7267411c4ac680a26ed As System.Windows.Forms.CheckBox
    Friend WithEvents __n8eb594f0f2a086eadb98ce66 As System.Windows.Forms.CheckBox
    Friend WithEvents __n2073afd4511719f52ebd23b7 As System.Windows.Forms.CheckBox
    Friend WithEvents __n729af4c0a07af7c33b29955f As System.Windows.Forms.CheckBox
    Friend WithEvents __n3cb211d338ddd9bfe56347c3 As System.Windows.Forms.TextBox
    Friend WithEvents __n12cbadaf17b2525bd5fa8728 As System.Windows.Forms.TextBox
    Friend WithEvents __n55e2e1158d2dfb275623ca27 As System.Windows.Forms.CheckBox
    Friend WithEvents PicturesTab As System.Windows.Forms.TabPage
    Friend WithEvents MouseNone As System.Windows.Forms.CheckBox
    Friend WithEvents MouseImg As System.Windows.Forms.CheckBox
    Friend WithEvents BearNone As System.Windows.Forms.CheckBox
    Friend WithEvents BirdNone As System.Windows.Forms.CheckBox
    Friend WithEvents CatNone As System.Windows.Forms.CheckBox
    Friend WithEvents ClownfishNone As System.Windows.Forms.CheckBox
    Friend WithEvents Doge As System.Windows.Forms.CheckBox
    Friend WithEvents DolphinNone As System.Windows.Forms.CheckBox
    Friend WithEvents FishNone As System.Windows.Forms.CheckBox
    Friend WithEvents KittyImg As System.Windows.Forms.CheckBox
    Friend WithEvents MonkeyNone As System.Windows.Forms.CheckBox
    Friend WithEvents PandaNone As System.Windows.Forms.CheckBox
    Friend WithEvents Watermarkcheck As System.Windows.Forms.CheckBox
    Friend WithEvents NoneImg As System.Windows.Forms.CheckBox
    Friend WithEvents NormalMover As System.Windows.Forms.CheckBox
    Friend WithEvents WatermarkChecker As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseBtn As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
End Class
