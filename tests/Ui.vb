Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helpers: a temp folder, the saved-paths file, and a click as a user makes it.</summary>
Friend Module Ui

    Friend ReadOnly Work As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Friend ReadOnly SavedPaths As String = Path.Combine(Path.GetDirectoryName(Application.LocalUserAppDataPath), "EvnoNiaonHomeDefault.txt")

    ''' <summary>Clicks a button with its tab shown first.</summary>
    Friend Sub Click(ByVal window As Listview1, ByVal button As Button)
        Dim tab As Control = button
        Do Until TypeOf tab Is TabPage
            tab = tab.Parent
        Loop
        window.MainTabs.SelectedTab = tab
        button.PerformClick()
    End Sub
End Module

''' <summary>
''' Test helper: answers the windows that the code under test opens over the main window. A message
''' box is closed and its title and text are kept; a file dialog gets FileName typed in and its Open
''' button, a folder dialog its OK button, or either its Cancel button when Cancel is set.
''' </summary>
Friend NotInheritable Class DialogAnswers
    Implements IDisposable

    Friend ReadOnly Messages As New List(Of String)
    Friend FileName As String
    Friend Cancel As Boolean
    Private WithEvents Watch As New Timer With {.Interval = 100}

    Friend Sub New()
        Watch.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles Watch.Tick
        For Each window As Form In New ArrayList(Application.OpenForms)
            Dim text As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then
                Messages.Add(window.Text & ": " & text.GetValue(window))
                window.Close()
            ElseIf Not TypeOf window Is Listview1 Then
                For Each box In window.Controls.OfType(Of ComboBox)().Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    box.Text = FileName
                Next
                window.Controls.OfType(Of Button)().First(Function(b) If(Cancel, b.Text = "Cancel", b.Text = "Open" Or b.Text = "OK")).PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Dispose()
    End Sub
End Class
