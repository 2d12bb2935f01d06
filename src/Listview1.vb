' Holds the designer-side half of a Windows Forms window: the control fields the layout works
' with, a few public values shared with other code, the constructor and disposal. The constructor
' must run InitializeComponent before anything touches a control field, because every WithEvents
' field stays Nothing until it is assigned there. Dispose runs in the other direction, releasing
' the components container first and then letting the base Form tear down its controls and window
' handle.
Imports System.IO 'For file handling
Imports System.Reflection
Imports System.Text 'For string handling
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Listview1
    Inherits System.Windows.Forms.Form

    'Form Related Variables
    Dim _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents means any Handles clause in this class attaches to whatever control is currently
    ''' stored in the field. Assigning a new instance moves those handlers to it automatically, and
    ''' a field that is still Nothing raises nothing.
    ''' </summary>
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents FirstTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondTab As System.Windows.Forms.TabPage
    Friend WithEvents ThirdTab As System.Windows.Forms.TabPage
    Friend WithEvents UploadButton As System.Windows.Forms.Button
    Friend WithEvents RemoveItemButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ListGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionAll As System.Windows.Forms.RadioButton
    Friend WithEvents OptionSelected As System.Windows.Forms.RadioButton
    Friend WithEvents OptionNone As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRecent As System.Windows.Forms.RadioButton
    Friend WithEvents OptionFavorite As System.Windows.Forms.RadioButton
    Friend WithEvents OptionTemp As System.Windows.Forms.RadioButton
    Friend WithEvents OptionArchive As System.Windows.Forms.RadioButton
    Friend WithEvents OptionShared As System.Windows.Forms.RadioButton
    Friend WithEvents OptionLocal As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRemote As System.Windows.Forms.RadioButton
    Friend WithEvents OptionCustom As System.Windows.Forms.RadioButton
    Friend WithEvents SortGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SortAscending As System.Windows.Forms.RadioButton
    Friend WithEvents SetModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SortDescending As System.Windows.Forms.RadioButton
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FilterFirst As System.Windows.Forms.RadioButton
    Friend WithEvents FilterThird As System.Windows.Forms.RadioButton
    Friend WithEvents PathGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FileList As System.Windows.Forms.ListBox
    Friend WithEvents AddItemButton As System.Windows.Forms.Button
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents DownloadButton As System.Windows.Forms.Button
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderList As System.Windows.Forms.ListBox
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents ModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LimitSpin As System.Windows.Forms.NumericUpDown
    Friend WithEvents ModeAlternate As System.Windows.Forms.RadioButton
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ViewDetails As System.Windows.Forms.RadioButton
    Friend WithEvents ViewList As System.Windows.Forms.RadioButton
    Friend WithEvents ViewGrid As System.Windows.Forms.RadioButton
    Friend WithEvents HeightSpin As System.Windows.Forms.NumericUpDown
    Friend WithEvents WidthSpin As System.Windows.Forms.NumericUpDown
    Friend WithEvents DepthSpin As System.Windows.Forms.NumericUpDown
    Friend WithEvents OffsetSpin As System.Windows.Forms.NumericUpDown
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents DetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ShowHiddenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ReadOnlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NotesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NotesTab As System.Windows.Forms.TabPage
    Friend WithEvents SummaryTab As System.Windows.Forms.TabPage
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SetAddButton As System.Windows.Forms.Button
    Friend WithEvents SetFileList As System.Windows.Forms.ListBox
    Friend WithEvents SetSourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SetRemoveButton As System.Windows.Forms.Button
    Friend WithEvents SetResultList As System.Windows.Forms.ListBox
    Friend WithEvents SetOptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SetClearButton As System.Windows.Forms.Button
    Friend WithEvents SetProgramList As System.Windows.Forms.ListBox
    Friend WithEvents SetAutoStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SetShowHiddenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FilterSecond As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick event runs on the UI thread and fires only while
    ''' Enabled is True.
    ''' </summary>
    Friend WithEvents SetRefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents SetLoadProgress As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' Public and uninitialised, so it starts at 0 and holds whatever value other code last
    ''' assigned.
    ''' </summary>
    Public StallTime As Double
    Friend WithEvents SetStatusLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this is computed once per instance,
    ''' before InitializeComponent. Location is the full file path of the assembly containing this
    ''' code, and GetDirectoryName drops the file name, so X:\dir\app.exe gives X:\dir.
    ''' </summary>
    Public ProgDir As String = Path.GetDirectoryName([Assembly].GetExecutingAssembly.Location)
    Friend WithEvents SetLogCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SetDetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SetApplyButton As System.Windows.Forms.Button
    Friend WithEvents SetVersionLabel As System.Windows.Forms.Label
    Friend WithEvents SetTitleLabel As System.Windows.Forms.Label
    Friend WithEvents SetAuthorLabel As System.Windows.Forms.Label
    Friend WithEvents SetInfoLabel As System.Windows.Forms.Label
    Friend WithEvents SetKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SetSerialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SetNotesTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SetLinkLabel As System.Windows.Forms.Label
    Friend WithEvents SetHintLabel As System.Windows.Forms.Label
    Friend WithEvents SetWarningLabel As System.Windows.Forms.Label
    Friend WithEvents SetCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SetDelayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetCountLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Const is fixed at compile time and copied into every place that uses it. The trailing
    ''' space lets text be appended directly after it.
    ''' </summary>
    Public Const FormHeader As String = "ActionBlu "

    ''' <summary>
    ''' Nothing else happens here, so any setup that needs the controls must come after this call or
    ''' in a later event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' With Just My Code enabled, the debugger steps over this method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees that the base Form is disposed even if disposing the components
        ' container throws.
        Try
            ' disposing is True only for an explicit Dispose call, not for finalisation, and only
            ' then is it valid to touch other managed objects. The Nothing check covers a form
            ' that never created a components container.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and releases the window handle, so this
            ' call must always run, whatever disposing is.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
