Partial Class Listview1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Listview1))
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.FirstTab = New System.Windows.Forms.TabPage
        Me.SetWarningLabel = New System.Windows.Forms.Label
        Me.SetStatusLabel = New System.Windows.Forms.Label
        Me.SetLoadProgress = New System.Windows.Forms.ProgressBar
        Me.NotesGroup = New System.Windows.Forms.GroupBox
        Me.DownloadButton = New System.Windows.Forms.Button
        Me.FolderList = New System.Windows.Forms.ListBox
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.UploadButton = New System.Windows.Forms.Button
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.FileList = New System.Windows.Forms.ListBox
        Me.PathGroup = New System.Windows.Forms.GroupBox
        Me.ClearButton = New System.Windows.Forms.Button
        Me.RemoveItemButton = New System.Windows.Forms.Button
        Me.AddItemButton = New System.Windows.Forms.Button
        Me.SecondTab = New System.Windows.Forms.TabPage
        Me.SetCountLabel = New System.Windows.Forms.Label
        Me.SetCaptionLabel = New System.Windows.Forms.Label
        Me.SetDelayNumeric = New System.Windows.Forms.NumericUpDown
        Me.SetHintLabel = New System.Windows.Forms.Label
        Me.SortGroup = New System.Windows.Forms.GroupBox
        Me.SetModeRadio = New System.Windows.Forms.RadioButton
        Me.SortAscending = New System.Windows.Forms.RadioButton
        Me.SortDescending = New System.Windows.Forms.RadioButton
        Me.FilterGroup = New System.Windows.Forms.GroupBox
        Me.FilterFirst = New System.Windows.Forms.RadioButton
        Me.FilterSecond = New System.Windows.Forms.RadioButton
        Me.FilterThird = New System.Windows.Forms.RadioButton
        Me.ListGroup = New System.Windows.Forms.GroupBox
        Me.OptionCustom = New System.Windows.Forms.RadioButton
        Me.OptionLocal = New System.Windows.Forms.RadioButton
        Me.OptionRemote = New System.Windows.Forms.RadioButton
        Me.OptionTemp = New System.Windows.Forms.RadioButton
        Me.OptionArchive = New System.Windows.Forms.RadioButton
        Me.OptionShared = New System.Windows.Forms.RadioButton
        Me.OptionRecent = New System.Windows.Forms.RadioButton
        Me.OptionFavorite = New System.Windows.Forms.RadioButton
        Me.OptionAll = New System.Windows.Forms.RadioButton
        Me.OptionSelected = New System.Windows.Forms.RadioButton
        Me.OptionNone = New System.Windows.Forms.RadioButton
        Me.ThirdTab = New System.Windows.Forms.TabPage
        Me.SetLinkLabel = New System.Windows.Forms.Label
        Me.DetailsGroup = New System.Windows.Forms.GroupBox
        Me.ReadOnlyCheck = New System.Windows.Forms.CheckBox
        Me.ShowHiddenCheck = New System.Windows.Forms.CheckBox
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.HintLabel = New System.Windows.Forms.Label
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.WidthSpin = New System.Windows.Forms.NumericUpDown
        Me.HeightSpin = New System.Windows.Forms.NumericUpDown
        Me.DepthSpin = New System.Windows.Forms.NumericUpDown
        Me.OffsetSpin = New System.Windows.Forms.NumericUpDown
        Me.ViewGrid = New System.Windows.Forms.RadioButton
        Me.ViewList = New System.Windows.Forms.RadioButton
        Me.ViewDetails = New System.Windows.Forms.RadioButton
        Me.ModeGroup = New System.Windows.Forms.GroupBox
        Me.EnableCheck = New System.Windows.Forms.CheckBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ModeRadio = New System.Windows.Forms.RadioButton
        Me.LimitSpin = New System.Windows.Forms.NumericUpDown
        Me.ModeAlternate = New System.Windows.Forms.RadioButton
        Me.NotesTab = New System.Windows.Forms.TabPage
        Me.SetShowHiddenCheck = New System.Windows.Forms.CheckBox
        Me.SetLogCheck = New System.Windows.Forms.CheckBox
        Me.SetAutoStartCheck = New System.Windows.Forms.CheckBox
        Me.SetOptionsGroup = New System.Windows.Forms.GroupBox
        Me.SetClearButton = New System.Windows.Forms.Button
        Me.SetProgramList = New System.Windows.Forms.ListBox
        Me.SetSourceGroup = New System.Windows.Forms.GroupBox
        Me.SetRemoveButton = New System.Windows.Forms.Button
        Me.SetResultList = New System.Windows.Forms.ListBox
        Me.SummaryGroup = New System.Windows.Forms.GroupBox
        Me.SetAddButton = New System.Windows.Forms.Button
        Me.SetFileList = New System.Windows.Forms.ListBox
        Me.SummaryTab = New System.Windows.Forms.TabPage
        Me.SetNotesTextBox = New System.Windows.Forms.RichTextBox
        Me.SetDetailsGroup = New System.Windows.Forms.GroupBox
        Me.SetSerialTextBox = New System.Windows.Forms.TextBox
        Me.SetKeyTextBox = New System.Windows.Forms.TextBox
        Me.SetInfoLabel = New System.Windows.Forms.Label
        Me.SetAuthorLabel = New System.Windows.Forms.Label
        Me.SetVersionLabel = New System.Windows.Forms.Label
        Me.SetTitleLabel = New System.Windows.Forms.Label
        Me.SetApplyButton = New System.Windows.Forms.Button
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.SetRefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.MainTabs.SuspendLayout()
        Me.FirstTab.SuspendLayout()
        Me.NotesGroup.SuspendLayout()
        Me.PathGroup.SuspendLayout()
        Me.SecondTab.SuspendLayout()
        CType(Me.SetDelayNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SortGroup.SuspendLayout()
        Me.FilterGroup.SuspendLayout()
        Me.ListGroup.SuspendLayout()
        Me.ThirdTab.SuspendLayout()
        Me.DetailsGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.WidthSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeightSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepthSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffsetSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModeGroup.SuspendLayout()
        CType(Me.LimitSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NotesTab.SuspendLayout()
        Me.SetOptionsGroup.SuspendLayout()
        Me.SetSourceGroup.SuspendLayout()
        Me.SummaryGroup.SuspendLayout()
        Me.SummaryTab.SuspendLayout()
        Me.SetDetailsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.FirstTab)
        Me.MainTabs.Controls.Add(Me.SecondTab)
        Me.MainTabs.Controls.Add(Me.ThirdTab)
        Me.MainTabs.Controls.Add(Me.NotesTab)
        Me.MainTabs.Controls.Add(Me.SummaryTab)
        Me.MainTabs.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainTabs.Location = New System.Drawing.Point(3, 0)
        Me.MainTabs.Name = "TabControl1"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(491, 340)
        Me.MainTabs.TabIndex = 0
        '
        'FirstTab
        '
        Me.FirstTab.BackColor = System.Drawing.Color.White
        Me.FirstTab.Controls.Add(Me.SetWarningLabel)
        Me.FirstTab.Controls.Add(Me.SetStatusLabel)
        Me.FirstTab.Controls.Add(Me.SetLoadProgress)
        Me.FirstTab.Controls.Add(Me.NotesGroup)
        Me.FirstTab.Controls.Add(Me.RefreshButton)
        Me.FirstTab.Controls.Add(Me.UploadButton)
        Me.FirstTab.Controls.Add(Me.BrowseButton)
        Me.FirstTab.Controls.Add(Me.FileList)
        Me.FirstTab.Controls.Add(Me.PathGroup)
        Me.FirstTab.Controls.Add(Me.AddItemButton)
        Me.FirstTab.Location = New System.Drawing.Point(4, 22)
        Me.FirstTab.Name = "TabPage1"
        Me.FirstTab.Padding = New System.Windows.Forms.Padding(3)
        Me.FirstTab.Size = New System.Drawing.Size(483, 314)
        Me.FirstTab.TabIndex = 0
        Me.FirstTab.Text = "Source/Output"
        Me.FirstTab.UseVisualStyleBackColor = True
        '
        'SetWarningLabel
        '
        Me.SetWarningLabel.AutoSize = True
        Me.SetWarningLabel.Enabled = False
        Me.SetWarningLabel.Location = New System.Drawing.Point(104, 3)
        Me.SetWarningLabel.Name = "Label4"
        Me.SetWarningLabel.Size = New System.Drawing.Size(297, 13)
        Me.SetWarningLabel.TabIndex = 20
        Me.SetWarningLabel.Text = "Select source folder where .m2ts files are located. Not filtering."
        '
        'SetStatusLabel
        '
        Me.SetStatusLabel.AutoSize = True
        Me.SetStatusLabel.Location = New System.Drawing.Point(197, 268)
        Me.SetStatusLabel.Name = "Label3"
        Me.SetStatusLabel.Size = New System.Drawing.Size(0, 13)
        Me.SetStatusLabel.TabIndex = 19
        '
        'SetLoadProgress
        '
        Me.SetLoadProgress.Location = New System.Drawing.Point(12, 287)
        Me.SetLoadProgress.Name = "lbar"
        Me.SetLoadProgress.Size = New System.Drawing.Size(458, 21)
        Me.SetLoadProgress.Step = 1
        Me.SetLoadProgress.TabIndex = 18
        Me.SetLoadProgress.Visible = False
        '
        'NotesGroup
        '
        Me.NotesGroup.Controls.Add(Me.DownloadButton)
        Me.NotesGroup.Controls.Add(Me.FolderList)
        Me.NotesGroup.Location = New System.Drawing.Point(6, 182)
        Me.NotesGroup.Name = "GroupBox3"
        Me.NotesGroup.Size = New System.Drawing.Size(470, 43)
        Me.NotesGroup.TabIndex = 15
        Me.NotesGroup.TabStop = False
        Me.NotesGroup.Text = "2. Output path (remember to double check path!):"
        '
        'DownloadButton
        '
        Me.DownloadButton.Location = New System.Drawing.Point(6, 16)
        Me.DownloadButton.Name = "Button7"
        Me.DownloadButton.Size = New System.Drawing.Size(76, 20)
        Me.DownloadButton.TabIndex = 8
        Me.DownloadButton.Text = "Add Output"
        Me.DownloadButton.UseVisualStyleBackColor = True
        '
        'FolderList
        '
        Me.FolderList.FormattingEnabled = True
        Me.FolderList.HorizontalScrollbar = True
        Me.FolderList.Location = New System.Drawing.Point(101, 16)
        Me.FolderList.Name = "ListBox2"
        Me.FolderList.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.FolderList.Size = New System.Drawing.Size(363, 17)
        Me.FolderList.TabIndex = 9
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(12, 244)
        Me.RefreshButton.Name = "Button6"
        Me.RefreshButton.Size = New System.Drawing.Size(82, 37)
        Me.RefreshButton.TabIndex = 11
        Me.RefreshButton.Text = "REMOVE FILES!!!"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'UploadButton
        '
        Me.UploadButton.Location = New System.Drawing.Point(15, 43)
        Me.UploadButton.Name = "Button4"
        Me.UploadButton.Size = New System.Drawing.Size(76, 20)
        Me.UploadButton.TabIndex = 7
        Me.UploadButton.Text = "Add Source"
        Me.UploadButton.UseVisualStyleBackColor = True
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(15, 69)
        Me.BrowseButton.Name = "Button3"
        Me.BrowseButton.Size = New System.Drawing.Size(76, 20)
        Me.BrowseButton.TabIndex = 6
        Me.BrowseButton.Text = "Remove"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'FileList
        '
        Me.FileList.Cursor = System.Windows.Forms.Cursors.Default
        Me.FileList.FormattingEnabled = True
        Me.FileList.HorizontalScrollbar = True
        Me.FileList.Location = New System.Drawing.Point(107, 16)
        Me.FileList.Name = "ListBox1"
        Me.FileList.Size = New System.Drawing.Size(363, 160)
        Me.FileList.TabIndex = 5
        '
        'PathGroup
        '
        Me.PathGroup.Controls.Add(Me.ClearButton)
        Me.PathGroup.Controls.Add(Me.RemoveItemButton)
        Me.PathGroup.Location = New System.Drawing.Point(6, 99)
        Me.PathGroup.Name = "GroupBox2"
        Me.PathGroup.Size = New System.Drawing.Size(88, 77)
        Me.PathGroup.TabIndex = 4
        Me.PathGroup.TabStop = False
        Me.PathGroup.Text = "1. Source:"
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(6, 19)
        Me.ClearButton.Name = "Button2"
        Me.ClearButton.Size = New System.Drawing.Size(76, 20)
        Me.ClearButton.TabIndex = 1
        Me.ClearButton.Text = "Add Files"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'RemoveItemButton
        '
        Me.RemoveItemButton.Location = New System.Drawing.Point(6, 45)
        Me.RemoveItemButton.Name = "Button1"
        Me.RemoveItemButton.Size = New System.Drawing.Size(76, 20)
        Me.RemoveItemButton.TabIndex = 2
        Me.RemoveItemButton.Text = "Add Folder"
        Me.RemoveItemButton.UseVisualStyleBackColor = True
        '
        'AddItemButton
        '
        Me.AddItemButton.Location = New System.Drawing.Point(15, 17)
        Me.AddItemButton.Name = "Button5"
        Me.AddItemButton.Size = New System.Drawing.Size(76, 20)
        Me.AddItemButton.TabIndex = 0
        Me.AddItemButton.Text = "Clear list"
        Me.AddItemButton.UseVisualStyleBackColor = True
        '
        'SecondTab
        '
        Me.SecondTab.Controls.Add(Me.SetCountLabel)
        Me.SecondTab.Controls.Add(Me.SetCaptionLabel)
        Me.SecondTab.Controls.Add(Me.SetDelayNumeric)
        Me.SecondTab.Controls.Add(Me.SetHintLabel)
        Me.SecondTab.Controls.Add(Me.SortGroup)
        Me.SecondTab.Controls.Add(Me.FilterGroup)
        Me.SecondTab.Controls.Add(Me.ListGroup)
        Me.SecondTab.Location = New System.Drawing.Point(4, 22)
        Me.SecondTab.Name = "TabPage2"
        Me.SecondTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondTab.Size = New System.Drawing.Size(483, 314)
        Me.SecondTab.TabIndex = 1
        Me.SecondTab.Text = "Output codecs"
        Me.SecondTab.UseVisualStyleBackColor = True
        '
        'SetCountLabel
        '
        Me.SetCountLabel.AutoSize = True
        Me.SetCountLabel.Location = New System.Drawing.Point(265, 102)
        Me.SetCountLabel.Name = "Label14"
        Me.SetCountLabel.Size = New System.Drawing.Size(78, 13)
        Me.SetCountLabel.TabIndex = 7
        Me.SetCountLabel.Text = "Default is 12000"
        '
        'SetCaptionLabel
        '
        Me.SetCaptionLabel.AutoSize = True
        Me.SetCaptionLabel.Location = New System.Drawing.Point(84, 102)
        Me.SetCaptionLabel.Name = "Label11"
        Me.SetCaptionLabel.Size = New System.Drawing.Size(117, 13)
        Me.SetCaptionLabel.TabIndex = 6
        Me.SetCaptionLabel.Text = "Batch qmax interval (kb):"
        '
        'SetDelayNumeric
        '
        Me.SetDelayNumeric.Location = New System.Drawing.Point(207, 100)
        Me.SetDelayNumeric.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.SetDelayNumeric.Name = "NumericUpDown2"
        Me.SetDelayNumeric.Size = New System.Drawing.Size(52, 20)
        Me.SetDelayNumeric.TabIndex = 5
        Me.SetDelayNumeric.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'SetHintLabel
        '
        Me.SetHintLabel.AutoSize = True
        Me.SetHintLabel.Enabled = False
        Me.SetHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHintLabel.Location = New System.Drawing.Point(143, 28)
        Me.SetHintLabel.Name = "Label16"
        Me.SetHintLabel.Size = New System.Drawing.Size(212, 13)
        Me.SetHintLabel.TabIndex = 4
        Me.SetHintLabel.Text = "(These options are not currently in use)"
        '
        'SortGroup
        '
        Me.SortGroup.Controls.Add(Me.SetModeRadio)
        Me.SortGroup.Controls.Add(Me.SortAscending)
        Me.SortGroup.Controls.Add(Me.SortDescending)
        Me.SortGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.SortGroup.Location = New System.Drawing.Point(76, 126)
        Me.SortGroup.Name = "GroupBox9"
        Me.SortGroup.Size = New System.Drawing.Size(338, 50)
        Me.SortGroup.TabIndex = 3
        Me.SortGroup.TabStop = False
        Me.SortGroup.Text = "Audio:"
        '
        'SetModeRadio
        '
        Me.SetModeRadio.AutoSize = True
        Me.SetModeRadio.Location = New System.Drawing.Point(128, 19)
        Me.SetModeRadio.Name = "RadioButton26"
        Me.SetModeRadio.Size = New System.Drawing.Size(55, 17)
        Me.SetModeRadio.TabIndex = 2
        Me.SetModeRadio.Text = "WAV"
        Me.SetModeRadio.UseVisualStyleBackColor = True
        '
        'SortAscending
        '
        Me.SortAscending.AutoSize = True
        Me.SortAscending.Checked = True
        Me.SortAscending.Location = New System.Drawing.Point(239, 19)
        Me.SortAscending.Name = "RadioButton25"
        Me.SortAscending.Size = New System.Drawing.Size(96, 17)
        Me.SortAscending.TabIndex = 1
        Me.SortAscending.TabStop = True
        Me.SortAscending.Text = "Different types"
        Me.SortAscending.UseVisualStyleBackColor = True
        '
        'SortDescending
        '
        Me.SortDescending.AutoSize = True
        Me.SortDescending.Location = New System.Drawing.Point(29, 19)
        Me.SortDescending.Name = "RadioButton24"
        Me.SortDescending.Size = New System.Drawing.Size(55, 17)
        Me.SortDescending.TabIndex = 0
        Me.SortDescending.Text = "AC3"
        Me.SortDescending.UseVisualStyleBackColor = True
        '
        'FilterGroup
        '
        Me.FilterGroup.Controls.Add(Me.FilterFirst)
        Me.FilterGroup.Controls.Add(Me.FilterSecond)
        Me.FilterGroup.Controls.Add(Me.FilterThird)
        Me.FilterGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.FilterGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterGroup.Location = New System.Drawing.Point(76, 44)
        Me.FilterGroup.Name = "GroupBox5"
        Me.FilterGroup.Size = New System.Drawing.Size(338, 50)
        Me.FilterGroup.TabIndex = 1
        Me.FilterGroup.TabStop = False
        Me.FilterGroup.Text = "Video:"
        '
        'FilterFirst
        '
        Me.FilterFirst.AutoSize = True
        Me.FilterFirst.Location = New System.Drawing.Point(239, 19)
        Me.FilterFirst.Name = "RadioButton12"
        Me.FilterFirst.Size = New System.Drawing.Size(40, 17)
        Me.FilterFirst.TabIndex = 2
        Me.FilterFirst.TabStop = True
        Me.FilterFirst.Text = "Raw"
        Me.FilterFirst.UseVisualStyleBackColor = True
        '
        'FilterSecond
        '
        Me.FilterSecond.AutoSize = True
        Me.FilterSecond.Checked = True
        Me.FilterSecond.Location = New System.Drawing.Point(128, 19)
        Me.FilterSecond.Name = "RadioButton11"
        Me.FilterSecond.Size = New System.Drawing.Size(106, 17)
        Me.FilterSecond.TabIndex = 1
        Me.FilterSecond.TabStop = True
        Me.FilterSecond.Text = "Huffy - Lossless"
        Me.FilterSecond.UseVisualStyleBackColor = True
        '
        'FilterThird
        '
        Me.FilterThird.AutoSize = True
        Me.FilterThird.Location = New System.Drawing.Point(27, 19)
        Me.FilterThird.Name = "RadioButton10"
        Me.FilterThird.Size = New System.Drawing.Size(66, 17)
        Me.FilterThird.TabIndex = 0
        Me.FilterThird.Text = "MPEG4"
        Me.FilterThird.UseVisualStyleBackColor = True
        '
        'ListGroup
        '
        Me.ListGroup.Controls.Add(Me.OptionCustom)
        Me.ListGroup.Controls.Add(Me.OptionLocal)
        Me.ListGroup.Controls.Add(Me.OptionRemote)
        Me.ListGroup.Controls.Add(Me.OptionTemp)
        Me.ListGroup.Controls.Add(Me.OptionArchive)
        Me.ListGroup.Controls.Add(Me.OptionShared)
        Me.ListGroup.Controls.Add(Me.OptionRecent)
        Me.ListGroup.Controls.Add(Me.OptionFavorite)
        Me.ListGroup.Controls.Add(Me.OptionAll)
        Me.ListGroup.Controls.Add(Me.OptionSelected)
        Me.ListGroup.Controls.Add(Me.OptionNone)
        Me.ListGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListGroup.Location = New System.Drawing.Point(76, 182)
        Me.ListGroup.Name = "GroupBox1"
        Me.ListGroup.Size = New System.Drawing.Size(338, 114)
        Me.ListGroup.TabIndex = 0
        Me.ListGroup.TabStop = False
        Me.ListGroup.Text = "Audio sampling frequency:"
        '
        'OptionCustom
        '
        Me.OptionCustom.AutoSize = True
        Me.OptionCustom.Location = New System.Drawing.Point(236, 65)
        Me.OptionCustom.Name = "RadioButton9"
        Me.OptionCustom.Size = New System.Drawing.Size(69, 17)
        Me.OptionCustom.TabIndex = 10
        Me.OptionCustom.TabStop = True
        Me.OptionCustom.Text = "48000Hz"
        Me.OptionCustom.UseVisualStyleBackColor = True
        '
        'OptionLocal
        '
        Me.OptionLocal.AutoSize = True
        Me.OptionLocal.Location = New System.Drawing.Point(236, 42)
        Me.OptionLocal.Name = "RadioButton8"
        Me.OptionLocal.Size = New System.Drawing.Size(69, 17)
        Me.OptionLocal.TabIndex = 9
        Me.OptionLocal.TabStop = True
        Me.OptionLocal.Text = "44100Hz"
        Me.OptionLocal.UseVisualStyleBackColor = True
        '
        'OptionRemote
        '
        Me.OptionRemote.AutoSize = True
        Me.OptionRemote.Location = New System.Drawing.Point(236, 19)
        Me.OptionRemote.Name = "RadioButton7"
        Me.OptionRemote.Size = New System.Drawing.Size(69, 17)
        Me.OptionRemote.TabIndex = 8
        Me.OptionRemote.TabStop = True
        Me.OptionRemote.Text = "32000Hz"
        Me.OptionRemote.UseVisualStyleBackColor = True
        '
        'OptionTemp
        '
        Me.OptionTemp.AutoSize = True
        Me.OptionTemp.Location = New System.Drawing.Point(128, 88)
        Me.OptionTemp.Name = "RadioButton6"
        Me.OptionTemp.Size = New System.Drawing.Size(69, 17)
        Me.OptionTemp.TabIndex = 7
        Me.OptionTemp.TabStop = True
        Me.OptionTemp.Text = "16000Hz"
        Me.OptionTemp.UseVisualStyleBackColor = True
        '
        'OptionArchive
        '
        Me.OptionArchive.AutoSize = True
        Me.OptionArchive.Location = New System.Drawing.Point(128, 65)
        Me.OptionArchive.Name = "RadioButton5"
        Me.OptionArchive.Size = New System.Drawing.Size(69, 17)
        Me.OptionArchive.TabIndex = 6
        Me.OptionArchive.TabStop = True
        Me.OptionArchive.Text = "22050Hz"
        Me.OptionArchive.UseVisualStyleBackColor = True
        '
        'OptionShared
        '
        Me.OptionShared.AutoSize = True
        Me.OptionShared.Location = New System.Drawing.Point(128, 42)
        Me.OptionShared.Name = "RadioButton4"
        Me.OptionShared.Size = New System.Drawing.Size(69, 17)
        Me.OptionShared.TabIndex = 5
        Me.OptionShared.TabStop = True
        Me.OptionShared.Text = "11025Hz"
        Me.OptionShared.UseVisualStyleBackColor = True
        '
        'OptionRecent
        '
        Me.OptionRecent.AutoSize = True
        Me.OptionRecent.Location = New System.Drawing.Point(128, 19)
        Me.OptionRecent.Name = "RadioButton3"
        Me.OptionRecent.Size = New System.Drawing.Size(69, 17)
        Me.OptionRecent.TabIndex = 4
        Me.OptionRecent.TabStop = True
        Me.OptionRecent.Text = "8000Hz"
        Me.OptionRecent.UseVisualStyleBackColor = True
        '
        'OptionFavorite
        '
        Me.OptionFavorite.AutoSize = True
        Me.OptionFavorite.Location = New System.Drawing.Point(26, 88)
        Me.OptionFavorite.Name = "RadioButton2"
        Me.OptionFavorite.Size = New System.Drawing.Size(69, 17)
        Me.OptionFavorite.TabIndex = 3
        Me.OptionFavorite.TabStop = True
        Me.OptionFavorite.Text = "4000Hz"
        Me.OptionFavorite.UseVisualStyleBackColor = True
        '
        'OptionAll
        '
        Me.OptionAll.AutoSize = True
        Me.OptionAll.Location = New System.Drawing.Point(26, 65)
        Me.OptionAll.Name = "RadioButton17"
        Me.OptionAll.Size = New System.Drawing.Size(69, 17)
        Me.OptionAll.TabIndex = 2
        Me.OptionAll.TabStop = True
        Me.OptionAll.Text = "2000Hz"
        Me.OptionAll.UseVisualStyleBackColor = True
        '
        'OptionSelected
        '
        Me.OptionSelected.AutoSize = True
        Me.OptionSelected.Checked = True
        Me.OptionSelected.Location = New System.Drawing.Point(26, 42)
        Me.OptionSelected.Name = "RadioButton16"
        Me.OptionSelected.Size = New System.Drawing.Size(63, 17)
        Me.OptionSelected.TabIndex = 1
        Me.OptionSelected.TabStop = True
        Me.OptionSelected.Text = "1000Hz"
        Me.OptionSelected.UseVisualStyleBackColor = True
        '
        'OptionNone
        '
        Me.OptionNone.AutoSize = True
        Me.OptionNone.Location = New System.Drawing.Point(26, 19)
        Me.OptionNone.Name = "RadioButton18"
        Me.OptionNone.Size = New System.Drawing.Size(63, 17)
        Me.OptionNone.TabIndex = 0
        Me.OptionNone.TabStop = True
        Me.OptionNone.Text = "500Hz"
        Me.OptionNone.UseVisualStyleBackColor = True
        '
        'ThirdTab
        '
        Me.ThirdTab.Controls.Add(Me.SetLinkLabel)
        Me.ThirdTab.Controls.Add(Me.DetailsGroup)
        Me.ThirdTab.Controls.Add(Me.OptionsGroup)
        Me.ThirdTab.Controls.Add(Me.ModeGroup)
        Me.ThirdTab.Location = New System.Drawing.Point(4, 22)
        Me.ThirdTab.Name = "TabPage3"
        Me.ThirdTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ThirdTab.Size = New System.Drawing.Size(483, 314)
        Me.ThirdTab.TabIndex = 2
        Me.ThirdTab.Text = "Bitrate control"
        Me.ThirdTab.UseVisualStyleBackColor = True
        '
        'SetLinkLabel
        '
        Me.SetLinkLabel.AutoSize = True
        Me.SetLinkLabel.Enabled = False
        Me.SetLinkLabel.Location = New System.Drawing.Point(10, 201)
        Me.SetLinkLabel.Name = "Label18"
        Me.SetLinkLabel.Size = New System.Drawing.Size(265, 65)
        Me.SetLinkLabel.TabIndex = 6
        Me.SetLinkLabel.Text = resources.GetString("Label18.Text")
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Controls.Add(Me.ReadOnlyCheck)
        Me.DetailsGroup.Controls.Add(Me.ShowHiddenCheck)
        Me.DetailsGroup.Location = New System.Drawing.Point(7, 121)
        Me.DetailsGroup.Name = "GroupBox12"
        Me.DetailsGroup.Size = New System.Drawing.Size(175, 68)
        Me.DetailsGroup.TabIndex = 5
        Me.DetailsGroup.TabStop = False
        Me.DetailsGroup.Text = "Options"
        '
        'ReadOnlyCheck
        '
        Me.ReadOnlyCheck.AutoSize = True
        Me.ReadOnlyCheck.Checked = True
        Me.ReadOnlyCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReadOnlyCheck.Location = New System.Drawing.Point(6, 40)
        Me.ReadOnlyCheck.Name = "CheckBox2"
        Me.ReadOnlyCheck.Size = New System.Drawing.Size(112, 17)
        Me.ReadOnlyCheck.TabIndex = 6
        Me.ReadOnlyCheck.Text = "Enable max rate"
        Me.ReadOnlyCheck.UseVisualStyleBackColor = True
        '
        'ShowHiddenCheck
        '
        Me.ShowHiddenCheck.AutoSize = True
        Me.ShowHiddenCheck.Checked = True
        Me.ShowHiddenCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowHiddenCheck.Location = New System.Drawing.Point(6, 19)
        Me.ShowHiddenCheck.Name = "CheckBox1"
        Me.ShowHiddenCheck.Size = New System.Drawing.Size(95, 17)
        Me.ShowHiddenCheck.TabIndex = 6
        Me.ShowHiddenCheck.Text = "Accurate rate"
        Me.ShowHiddenCheck.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.CaptionLabel)
        Me.OptionsGroup.Controls.Add(Me.HintLabel)
        Me.OptionsGroup.Controls.Add(Me.FooterLabel)
        Me.OptionsGroup.Controls.Add(Me.TitleLabel)
        Me.OptionsGroup.Controls.Add(Me.WidthSpin)
        Me.OptionsGroup.Controls.Add(Me.HeightSpin)
        Me.OptionsGroup.Controls.Add(Me.DepthSpin)
        Me.OptionsGroup.Controls.Add(Me.OffsetSpin)
        Me.OptionsGroup.Controls.Add(Me.ViewGrid)
        Me.OptionsGroup.Controls.Add(Me.ViewList)
        Me.OptionsGroup.Controls.Add(Me.ViewDetails)
        Me.OptionsGroup.Location = New System.Drawing.Point(197, 19)
        Me.OptionsGroup.Name = "GroupBox4"
        Me.OptionsGroup.Size = New System.Drawing.Size(279, 170)
        Me.OptionsGroup.TabIndex = 4
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Quantizer Control"
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Location = New System.Drawing.Point(15, 93)
        Me.CaptionLabel.Name = "Label6"
        Me.CaptionLabel.Size = New System.Drawing.Size(86, 13)
        Me.CaptionLabel.TabIndex = 9
        Me.CaptionLabel.Text = "Max quantization:"
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Location = New System.Drawing.Point(15, 67)
        Me.HintLabel.Name = "Label9"
        Me.HintLabel.Size = New System.Drawing.Size(89, 13)
        Me.HintLabel.TabIndex = 8
        Me.HintLabel.Text = "Min quantization:"
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Location = New System.Drawing.Point(35, 142)
        Me.FooterLabel.Name = "Label10"
        Me.FooterLabel.Size = New System.Drawing.Size(66, 13)
        Me.FooterLabel.TabIndex = 7
        Me.FooterLabel.Text = "Constant Q:"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(83, 21)
        Me.TitleLabel.Name = "Label13"
        Me.TitleLabel.Size = New System.Drawing.Size(103, 13)
        Me.TitleLabel.TabIndex = 5
        Me.TitleLabel.Text = "Quant change (I/P):"
        '
        'WidthSpin
        '
        Me.WidthSpin.DecimalPlaces = 3
        Me.WidthSpin.Location = New System.Drawing.Point(110, 91)
        Me.WidthSpin.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.WidthSpin.Name = "NumericUpDown5"
        Me.WidthSpin.Size = New System.Drawing.Size(84, 20)
        Me.WidthSpin.TabIndex = 6
        '
        'HeightSpin
        '
        Me.HeightSpin.DecimalPlaces = 3
        Me.HeightSpin.Location = New System.Drawing.Point(110, 65)
        Me.HeightSpin.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.HeightSpin.Name = "NumericUpDown4"
        Me.HeightSpin.Size = New System.Drawing.Size(84, 20)
        Me.HeightSpin.TabIndex = 5
        Me.HeightSpin.Value = New Decimal(New Integer() {99999, 0, 0, 196608})
        '
        'DepthSpin
        '
        Me.DepthSpin.DecimalPlaces = 3
        Me.DepthSpin.Location = New System.Drawing.Point(190, 19)
        Me.DepthSpin.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.DepthSpin.Name = "NumericUpDown3"
        Me.DepthSpin.Size = New System.Drawing.Size(70, 20)
        Me.DepthSpin.TabIndex = 4
        Me.DepthSpin.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'OffsetSpin
        '
        Me.OffsetSpin.DecimalPlaces = 3
        Me.OffsetSpin.Location = New System.Drawing.Point(107, 139)
        Me.OffsetSpin.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.OffsetSpin.Name = "NumericUpDown1"
        Me.OffsetSpin.Size = New System.Drawing.Size(84, 20)
        Me.OffsetSpin.TabIndex = 3
        Me.OffsetSpin.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'ViewGrid
        '
        Me.ViewGrid.AutoSize = True
        Me.ViewGrid.Location = New System.Drawing.Point(6, 42)
        Me.ViewGrid.Name = "RadioButton31"
        Me.ViewGrid.Size = New System.Drawing.Size(98, 17)
        Me.ViewGrid.TabIndex = 2
        Me.ViewGrid.Text = "Target Quality"
        Me.ViewGrid.UseVisualStyleBackColor = True
        '
        'ViewList
        '
        Me.ViewList.AutoSize = True
        Me.ViewList.Location = New System.Drawing.Point(6, 120)
        Me.ViewList.Name = "RadioButton32"
        Me.ViewList.Size = New System.Drawing.Size(70, 17)
        Me.ViewList.TabIndex = 1
        Me.ViewList.Text = "Const Q"
        Me.ViewList.UseVisualStyleBackColor = True
        '
        'ViewDetails
        '
        Me.ViewDetails.AutoSize = True
        Me.ViewDetails.Checked = True
        Me.ViewDetails.Location = New System.Drawing.Point(7, 19)
        Me.ViewDetails.Name = "RadioButton34"
        Me.ViewDetails.Size = New System.Drawing.Size(70, 17)
        Me.ViewDetails.TabIndex = 0
        Me.ViewDetails.TabStop = True
        Me.ViewDetails.Text = "Quantizer"
        Me.ViewDetails.UseVisualStyleBackColor = True
        '
        'ModeGroup
        '
        Me.ModeGroup.Controls.Add(Me.EnableCheck)
        Me.ModeGroup.Controls.Add(Me.StatusLabel)
        Me.ModeGroup.Controls.Add(Me.ModeRadio)
        Me.ModeGroup.Controls.Add(Me.LimitSpin)
        Me.ModeGroup.Controls.Add(Me.ModeAlternate)
        Me.ModeGroup.Location = New System.Drawing.Point(7, 19)
        Me.ModeGroup.Name = "GroupBox14"
        Me.ModeGroup.Size = New System.Drawing.Size(175, 96)
        Me.ModeGroup.TabIndex = 3
        Me.ModeGroup.TabStop = False
        Me.ModeGroup.Text = "Constant mode"
        '
        'EnableCheck
        '
        Me.EnableCheck.AutoSize = True
        Me.EnableCheck.Checked = True
        Me.EnableCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableCheck.Enabled = False
        Me.EnableCheck.Location = New System.Drawing.Point(6, 69)
        Me.EnableCheck.Name = "CheckBox4"
        Me.EnableCheck.Size = New System.Drawing.Size(164, 17)
        Me.EnableCheck.TabIndex = 4
        Me.EnableCheck.Text = "Hack B-frames when using Q"
        Me.EnableCheck.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(143, 47)
        Me.StatusLabel.Name = "Label20"
        Me.StatusLabel.Size = New System.Drawing.Size(27, 13)
        Me.StatusLabel.TabIndex = 3
        Me.StatusLabel.Text = "Max"
        '
        'ModeRadio
        '
        Me.ModeRadio.AutoSize = True
        Me.ModeRadio.Location = New System.Drawing.Point(6, 19)
        Me.ModeRadio.Name = "RadioButton38"
        Me.ModeRadio.Size = New System.Drawing.Size(84, 17)
        Me.ModeRadio.TabIndex = 0
        Me.ModeRadio.Text = "Q constant:"
        Me.ModeRadio.UseVisualStyleBackColor = True
        '
        'LimitSpin
        '
        Me.LimitSpin.Location = New System.Drawing.Point(100, 43)
        Me.LimitSpin.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.LimitSpin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitSpin.Name = "NumericUpDown6"
        Me.LimitSpin.Size = New System.Drawing.Size(37, 20)
        Me.LimitSpin.TabIndex = 2
        Me.LimitSpin.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ModeAlternate
        '
        Me.ModeAlternate.AutoSize = True
        Me.ModeAlternate.Checked = True
        Me.ModeAlternate.Location = New System.Drawing.Point(6, 43)
        Me.ModeAlternate.Name = "RadioButton37"
        Me.ModeAlternate.Size = New System.Drawing.Size(97, 17)
        Me.ModeAlternate.TabIndex = 1
        Me.ModeAlternate.TabStop = True
        Me.ModeAlternate.Text = "Variable Qmax"
        Me.ModeAlternate.UseVisualStyleBackColor = True
        '
        'NotesTab
        '
        Me.NotesTab.Controls.Add(Me.SetShowHiddenCheck)
        Me.NotesTab.Controls.Add(Me.SetLogCheck)
        Me.NotesTab.Controls.Add(Me.SetAutoStartCheck)
        Me.NotesTab.Controls.Add(Me.SetOptionsGroup)
        Me.NotesTab.Controls.Add(Me.SetSourceGroup)
        Me.NotesTab.Controls.Add(Me.SummaryGroup)
        Me.NotesTab.Cursor = System.Windows.Forms.Cursors.Default
        Me.NotesTab.Location = New System.Drawing.Point(4, 22)
        Me.NotesTab.Name = "TabPage9"
        Me.NotesTab.Padding = New System.Windows.Forms.Padding(3)
        Me.NotesTab.Size = New System.Drawing.Size(483, 314)
        Me.NotesTab.TabIndex = 4
        Me.NotesTab.Text = "Output"
        Me.NotesTab.UseVisualStyleBackColor = True
        '
        'SetShowHiddenCheck
        '
        Me.SetShowHiddenCheck.AutoSize = True
        Me.SetShowHiddenCheck.Checked = True
        Me.SetShowHiddenCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SetShowHiddenCheck.Location = New System.Drawing.Point(118, 278)
        Me.SetShowHiddenCheck.Name = "CheckBox11"
        Me.SetShowHiddenCheck.Size = New System.Drawing.Size(208, 17)
        Me.SetShowHiddenCheck.TabIndex = 21
        Me.SetShowHiddenCheck.Text = "Manually specify number of worker threads"
        Me.SetShowHiddenCheck.UseVisualStyleBackColor = True
        '
        'SetLogCheck
        '
        Me.SetLogCheck.AutoSize = True
        Me.SetLogCheck.Checked = True
        Me.SetLogCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SetLogCheck.Location = New System.Drawing.Point(118, 255)
        Me.SetLogCheck.Name = "CheckBox10"
        Me.SetLogCheck.Size = New System.Drawing.Size(183, 17)
        Me.SetLogCheck.TabIndex = 20
        Me.SetLogCheck.Text = "Enable D2V files during encoding"
        Me.SetLogCheck.UseVisualStyleBackColor = True
        '
        'SetAutoStartCheck
        '
        Me.SetAutoStartCheck.AutoSize = True
        Me.SetAutoStartCheck.Checked = True
        Me.SetAutoStartCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SetAutoStartCheck.Location = New System.Drawing.Point(118, 232)
        Me.SetAutoStartCheck.Name = "CheckBox9"
        Me.SetAutoStartCheck.Size = New System.Drawing.Size(152, 17)
        Me.SetAutoStartCheck.TabIndex = 19
        Me.SetAutoStartCheck.Text = "Save project file automatically"
        Me.SetAutoStartCheck.UseVisualStyleBackColor = True
        '
        'SetOptionsGroup
        '
        Me.SetOptionsGroup.Controls.Add(Me.SetClearButton)
        Me.SetOptionsGroup.Controls.Add(Me.SetProgramList)
        Me.SetOptionsGroup.Location = New System.Drawing.Point(10, 163)
        Me.SetOptionsGroup.Name = "GroupBox15"
        Me.SetOptionsGroup.Size = New System.Drawing.Size(470, 47)
        Me.SetOptionsGroup.TabIndex = 18
        Me.SetOptionsGroup.TabStop = False
        Me.SetOptionsGroup.Text = "Frameserver 2 path:"
        '
        'SetClearButton
        '
        Me.SetClearButton.Location = New System.Drawing.Point(6, 16)
        Me.SetClearButton.Name = "Button10"
        Me.SetClearButton.Size = New System.Drawing.Size(76, 20)
        Me.SetClearButton.TabIndex = 8
        Me.SetClearButton.Text = "Add Output"
        Me.SetClearButton.UseVisualStyleBackColor = True
        '
        'SetProgramList
        '
        Me.SetProgramList.FormattingEnabled = True
        Me.SetProgramList.HorizontalScrollbar = True
        Me.SetProgramList.Location = New System.Drawing.Point(104, 19)
        Me.SetProgramList.Name = "ListBox8"
        Me.SetProgramList.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.SetProgramList.Size = New System.Drawing.Size(360, 17)
        Me.SetProgramList.TabIndex = 9
        '
        'SetSourceGroup
        '
        Me.SetSourceGroup.Controls.Add(Me.SetRemoveButton)
        Me.SetSourceGroup.Controls.Add(Me.SetResultList)
        Me.SetSourceGroup.Location = New System.Drawing.Point(10, 97)
        Me.SetSourceGroup.Name = "GroupBox16"
        Me.SetSourceGroup.Size = New System.Drawing.Size(470, 47)
        Me.SetSourceGroup.TabIndex = 17
        Me.SetSourceGroup.TabStop = False
        Me.SetSourceGroup.Text = "Temp directory for indexing and D2V files:"
        '
        'SetRemoveButton
        '
        Me.SetRemoveButton.Location = New System.Drawing.Point(6, 16)
        Me.SetRemoveButton.Name = "Button11"
        Me.SetRemoveButton.Size = New System.Drawing.Size(76, 20)
        Me.SetRemoveButton.TabIndex = 8
        Me.SetRemoveButton.Text = "Add Output"
        Me.SetRemoveButton.UseVisualStyleBackColor = True
        '
        'SetResultList
        '
        Me.SetResultList.FormattingEnabled = True
        Me.SetResultList.HorizontalScrollbar = True
        Me.SetResultList.Location = New System.Drawing.Point(104, 19)
        Me.SetResultList.Name = "ListBox9"
        Me.SetResultList.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.SetResultList.Size = New System.Drawing.Size(360, 17)
        Me.SetResultList.TabIndex = 9
        '
        'SummaryGroup
        '
        Me.SummaryGroup.Controls.Add(Me.SetAddButton)
        Me.SummaryGroup.Controls.Add(Me.SetFileList)
        Me.SummaryGroup.Location = New System.Drawing.Point(10, 29)
        Me.SummaryGroup.Name = "GroupBox17"
        Me.SummaryGroup.Size = New System.Drawing.Size(470, 47)
        Me.SummaryGroup.TabIndex = 16
        Me.SummaryGroup.TabStop = False
        Me.SummaryGroup.Text = "Frameserver 1 path:"
        '
        'SetAddButton
        '
        Me.SetAddButton.Location = New System.Drawing.Point(6, 16)
        Me.SetAddButton.Name = "Button12"
        Me.SetAddButton.Size = New System.Drawing.Size(76, 20)
        Me.SetAddButton.TabIndex = 8
        Me.SetAddButton.Text = "Add Output"
        Me.SetAddButton.UseVisualStyleBackColor = True
        '
        'SetFileList
        '
        Me.SetFileList.FormattingEnabled = True
        Me.SetFileList.HorizontalScrollbar = True
        Me.SetFileList.Location = New System.Drawing.Point(104, 19)
        Me.SetFileList.Name = "ListBox10"
        Me.SetFileList.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.SetFileList.Size = New System.Drawing.Size(360, 17)
        Me.SetFileList.TabIndex = 9
        '
        'SummaryTab
        '
        Me.SummaryTab.Controls.Add(Me.SetNotesTextBox)
        Me.SummaryTab.Controls.Add(Me.SetDetailsGroup)
        Me.SummaryTab.Location = New System.Drawing.Point(4, 22)
        Me.SummaryTab.Name = "TabPage4"
        Me.SummaryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SummaryTab.Size = New System.Drawing.Size(483, 314)
        Me.SummaryTab.TabIndex = 5
        Me.SummaryTab.Text = "Log"
        Me.SummaryTab.UseVisualStyleBackColor = True
        '
        'SetNotesTextBox
        '
        Me.SetNotesTextBox.Location = New System.Drawing.Point(10, 17)
        Me.SetNotesTextBox.Name = "Log"
        Me.SetNotesTextBox.ReadOnly = True
        Me.SetNotesTextBox.Size = New System.Drawing.Size(462, 152)
        Me.SetNotesTextBox.TabIndex = 2
        Me.SetNotesTextBox.Text = resources.GetString("Log.Text")
        '
        'SetDetailsGroup
        '
        Me.SetDetailsGroup.BackColor = System.Drawing.Color.Transparent
        Me.SetDetailsGroup.Controls.Add(Me.SetSerialTextBox)
        Me.SetDetailsGroup.Controls.Add(Me.SetKeyTextBox)
        Me.SetDetailsGroup.Controls.Add(Me.SetInfoLabel)
        Me.SetDetailsGroup.Controls.Add(Me.SetAuthorLabel)
        Me.SetDetailsGroup.Controls.Add(Me.SetVersionLabel)
        Me.SetDetailsGroup.Controls.Add(Me.SetTitleLabel)
        Me.SetDetailsGroup.Controls.Add(Me.SetApplyButton)
        Me.SetDetailsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetDetailsGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetDetailsGroup.Location = New System.Drawing.Point(10, 175)
        Me.SetDetailsGroup.Name = "GroupBox10"
        Me.SetDetailsGroup.Size = New System.Drawing.Size(462, 130)
        Me.SetDetailsGroup.TabIndex = 1
        Me.SetDetailsGroup.TabStop = False
        Me.SetDetailsGroup.Text = "Donate for a better program. Thanks....."
        '
        'SetSerialTextBox
        '
        Me.SetSerialTextBox.Location = New System.Drawing.Point(102, 65)
        Me.SetSerialTextBox.Name = "TextBox4"
        Me.SetSerialTextBox.Size = New System.Drawing.Size(334, 23)
        Me.SetSerialTextBox.TabIndex = 11
        '
        'SetKeyTextBox
        '
        Me.SetKeyTextBox.Location = New System.Drawing.Point(102, 27)
        Me.SetKeyTextBox.Name = "TextBox3"
        Me.SetKeyTextBox.Size = New System.Drawing.Size(334, 23)
        Me.SetKeyTextBox.TabIndex = 10
        '
        'SetInfoLabel
        '
        Me.SetInfoLabel.AutoSize = True
        Me.SetInfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetInfoLabel.Location = New System.Drawing.Point(304, 104)
        Me.SetInfoLabel.Name = "Label25"
        Me.SetInfoLabel.Size = New System.Drawing.Size(32, 13)
        Me.SetInfoLabel.TabIndex = 9
        Me.SetInfoLabel.Text = "E-mail"
        '
        'SetAuthorLabel
        '
        Me.SetAuthorLabel.AutoSize = True
        Me.SetAuthorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetAuthorLabel.Location = New System.Drawing.Point(190, 104)
        Me.SetAuthorLabel.Name = "Label24"
        Me.SetAuthorLabel.Size = New System.Drawing.Size(108, 13)
        Me.SetAuthorLabel.TabIndex = 8
        Me.SetAuthorLabel.Text = "Paypal account name:"
        '
        'SetVersionLabel
        '
        Me.SetVersionLabel.AutoSize = True
        Me.SetVersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetVersionLabel.Location = New System.Drawing.Point(12, 30)
        Me.SetVersionLabel.Name = "Label23"
        Me.SetVersionLabel.Size = New System.Drawing.Size(78, 17)
        Me.SetVersionLabel.TabIndex = 7
        Me.SetVersionLabel.Text = "Paypal link:"
        '
        'SetTitleLabel
        '
        Me.SetTitleLabel.AutoSize = True
        Me.SetTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetTitleLabel.Location = New System.Drawing.Point(12, 65)
        Me.SetTitleLabel.Name = "Label21"
        Me.SetTitleLabel.Size = New System.Drawing.Size(89, 17)
        Me.SetTitleLabel.TabIndex = 6
        Me.SetTitleLabel.Text = "Credit Card:"
        '
        'SetApplyButton
        '
        Me.SetApplyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetApplyButton.Location = New System.Drawing.Point(15, 96)
        Me.SetApplyButton.Name = "Button13"
        Me.SetApplyButton.Size = New System.Drawing.Size(125, 28)
        Me.SetApplyButton.TabIndex = 5
        Me.SetApplyButton.Text = "DONATE"
        Me.SetApplyButton.UseVisualStyleBackColor = True
        '
        'Listview1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Menu
        Me.ClientSize = New System.Drawing.Size(495, 339)
        Me.Controls.Add(Me.MainTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Listview1"
        Me.Text = "ActionBlu AVCHD"
        Me.MainTabs.ResumeLayout(False)
        Me.FirstTab.ResumeLayout(False)
        Me.FirstTab.PerformLayout()
        Me.NotesGroup.ResumeLayout(False)
        Me.PathGroup.ResumeLayout(False)
        Me.SecondTab.ResumeLayout(False)
        Me.SecondTab.PerformLayout()
        CType(Me.SetDelayNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SortGroup.ResumeLayout(False)
        Me.SortGroup.PerformLayout()
        Me.FilterGroup.ResumeLayout(False)
        Me.FilterGroup.PerformLayout()
        Me.ListGroup.ResumeLayout(False)
        Me.ListGroup.PerformLayout()
        Me.ThirdTab.ResumeLayout(False)
        Me.ThirdTab.PerformLayout()
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.WidthSpin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeightSpin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepthSpin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffsetSpin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModeGroup.ResumeLayout(False)
        Me.ModeGroup.PerformLayout()
        CType(Me.LimitSpin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NotesTab.ResumeLayout(False)
        Me.NotesTab.PerformLayout()
        Me.SetOptionsGroup.ResumeLayout(False)
        Me.SetSourceGroup.ResumeLayout(False)
        Me.SummaryGroup.ResumeLayout(False)
        Me.SummaryTab.ResumeLayout(False)
        Me.SetDetailsGroup.ResumeLayout(False)
        Me.SetDetailsGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
