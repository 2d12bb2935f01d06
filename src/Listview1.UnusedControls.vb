' Declares the controls that make up the Listview1 form's interface: tabs, a clip list with add,
' remove, reorder and clear buttons, AC3 audio option groups, chapter and mux-rate settings, an
' output-folder picker and a go button. Each field is Friend WithEvents, so any handler in this
' partial class that names a field in a Handles clause is attached to whatever control instance
' that field currently holds. Every field stays Nothing until a control is assigned to it.
Option Explicit On
Imports System
Imports System.Media
Imports System.IO.Path
Imports Microsoft.Win32

Partial Public Class Listview1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new TabControl to this field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one. The same applies to every WithEvents field below.
    ''' </summary>
    Friend WithEvents _tabs As System.Windows.Forms.TabControl
    Friend WithEvents _fileTab As System.Windows.Forms.TabPage
    Friend WithEvents _audioTab As System.Windows.Forms.TabPage
    Friend WithEvents _avchdTab As System.Windows.Forms.TabPage
    Friend WithEvents _addClipButton As System.Windows.Forms.Button
    Friend WithEvents _moveDownButton As System.Windows.Forms.Button
    Friend WithEvents _moveUpButton As System.Windows.Forms.Button
    ''' <summary>
    ''' With default AutoCheck, radio buttons that share this GroupBox as their parent uncheck each
    ''' other, so at most one bitrate is selected at a time.
    ''' </summary>
    Friend WithEvents _ac3BitrateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _abr128kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr96kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr64kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr192kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr160kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr288kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr256kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr224kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr352kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr320kRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _abr384kRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Radio buttons in this group are exclusive only among themselves, apart from the bitrate and
    ''' sample-rate groups, provided each is parented to its own GroupBox.
    ''' </summary>
    Friend WithEvents _ac3ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _ac351Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _ac32Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _ac31Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _audioSampleRateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _asr48000Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _asr42000Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _clipSortingGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Dialog components are not visible controls. They can still raise events through WithEvents,
    ''' such as the OpenFileDialog FileOk event.
    ''' </summary>
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _clipListBox As System.Windows.Forms.ListBox
    Friend WithEvents _clearClipsButton As System.Windows.Forms.Button
    Friend WithEvents _removeClipButton As System.Windows.Forms.Button
    Friend WithEvents _outFolderButton As System.Windows.Forms.Button
    Friend WithEvents _folderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _outputListBox As System.Windows.Forms.ListBox
    Friend WithEvents _goButton As System.Windows.Forms.Button
    Friend WithEvents _noChaptersRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A NumericUpDown holds a Decimal Value clamped to its Minimum and Maximum, so code that reads
    ''' this count must convert it to an integer type.
    ''' </summary>
    Friend WithEvents _chaptersNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _instChapRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _chapterTimesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _chapEaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _vbrGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _restrictVbrRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _muxCbrRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _muxVbrRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The minimum and maximum spinners are independent controls. Nothing here enforces that the
    ''' minimum stays at or below the maximum.
    ''' </summary>
    Friend WithEvents _resVbrMinNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _resVbrMaxNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _vbrBufMsNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _cbrKbpsNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _generalSettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _asyncCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _brayAudPesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _dirGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _configTab As System.Windows.Forms.TabPage
    Friend WithEvents _helpTab As System.Windows.Forms.TabPage
    Friend WithEvents _ffmpegPathGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Named generically, this button's purpose can only be read from the handlers that reference
    ''' it.
    ''' </summary>
    Friend WithEvents _button1 As System.Windows.Forms.Button
End Class
