Imports System.IO 'For file handling
Imports System.Reflection
Imports System.Text 'For string handling
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Listview1
    Inherits System.Windows.Forms.Form

    'Form Related Variables
    Dim _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Assigning a new object to a WithEvents field moves the Handles-clause handlers from the old
    ''' object to the new one.
    ''' </summary>
    Friend WithEvents TABS As System.Windows.Forms.TabControl
    Friend WithEvents FILE_TAB As System.Windows.Forms.TabPage
    Friend WithEvents AUDIO_TAB As System.Windows.Forms.TabPage
    Friend WithEvents AVCHD_TAB As System.Windows.Forms.TabPage
    Friend WithEvents AddClip As System.Windows.Forms.Button
    Friend WithEvents Move_dn As System.Windows.Forms.Button
    Friend WithEvents Move_up As System.Windows.Forms.Button
    Friend WithEvents AC3_Bitrate As System.Windows.Forms.GroupBox
    Friend WithEvents ABR_128k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_96k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_64k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_192k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_160k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_288k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_256k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_224k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_352k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_320k As System.Windows.Forms.RadioButton
    Friend WithEvents ABR_384k As System.Windows.Forms.RadioButton
    Friend WithEvents AC3_Mode As System.Windows.Forms.GroupBox
    Friend WithEvents AC3_51 As System.Windows.Forms.RadioButton
    Friend WithEvents AC3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents AC3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Audio_sample_rate As System.Windows.Forms.GroupBox
    Friend WithEvents ASR_48000 As System.Windows.Forms.RadioButton
    Friend WithEvents ASR_42000 As System.Windows.Forms.RadioButton
    Friend WithEvents ClipSorting As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ClrClips As System.Windows.Forms.Button
    Friend WithEvents RemoveClip As System.Windows.Forms.Button
    Friend WithEvents OutFolder As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GO As System.Windows.Forms.Button
    Friend WithEvents NoChapters As System.Windows.Forms.RadioButton
    Friend WithEvents Chapters As System.Windows.Forms.NumericUpDown
    Friend WithEvents InstChap As System.Windows.Forms.RadioButton
    Friend WithEvents ChapterTimes As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chap_ea_clp As System.Windows.Forms.CheckBox
    Friend WithEvents VBR As System.Windows.Forms.GroupBox
    Friend WithEvents RestrictVBR As System.Windows.Forms.RadioButton
    Friend WithEvents MuxCBR As System.Windows.Forms.RadioButton
    Friend WithEvents MuxVBR As System.Windows.Forms.RadioButton
    Friend WithEvents Res_VBR_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents Res_VBR_max As System.Windows.Forms.NumericUpDown
    Friend WithEvents VBR_Buf_ms As System.Windows.Forms.NumericUpDown
    Friend WithEvents CBR_kbps As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GeneralSettings As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The brackets stop the name being read as the Async keyword.
    ''' </summary>
    Friend WithEvents [async] As System.Windows.Forms.CheckBox
    Friend WithEvents Bray_aud_PES As System.Windows.Forms.CheckBox
    Friend WithEvents DirGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CONFIG_TAB As System.Windows.Forms.TabPage
    Friend WithEvents HELP_TAB As System.Windows.Forms.TabPage
    Friend WithEvents Path_to_FFmpeg As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents PathToTsMuxer As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents PlaySound As System.Windows.Forms.CheckBox
    Friend WithEvents Delete_TempFiles As System.Windows.Forms.CheckBox
    Friend WithEvents ASR_44100 As System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public StallTime As Double
    Friend WithEvents ProcLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Set by a field initializer, so it is filled in before the constructor calls
    ''' InitializeComponent. It holds the folder of the running executable rather than the current
    ''' directory, so it stays the same however the program is started. The brackets are needed
    ''' because Assembly is a Visual Basic keyword.
    ''' </summary>
    Public ProgDir As String = Path.GetDirectoryName([Assembly].GetExecutingAssembly.Location)
    Friend WithEvents AVCHD_Compat As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Help_Label As System.Windows.Forms.Label
    Friend WithEvents Soft_ID As System.Windows.Forms.TextBox
    Friend WithEvents Entry As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ChapLabel As System.Windows.Forms.Label
    Friend WithEvents Aud51Label As System.Windows.Forms.Label
    Friend WithEvents ClipLabel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AC3_DLY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' As a Public Const this value is copied into any code that uses it when that code is
    ''' compiled, so a change only takes effect once that code is rebuilt. The trailing space is
    ''' part of the value.
    ''' </summary>
    Public Const FormHeader As String = "ActionBlu "

    ''' <summary>
    ''' Every control field above stays Nothing until InitializeComponent runs, so code that reads
    ''' them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form still releases its handle and controls even if
        ' disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. The container can be Nothing when no component needed one.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
