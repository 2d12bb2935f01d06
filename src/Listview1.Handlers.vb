' Fills list boxes with paths from shared file and folder dialogs, restores four saved paths when
' the form loads, stores an entered key in the registry, and reads four-byte fields from a file
' opened by VB file number. GetAtom and ReadHex turn four bytes into an eight-digit, zero-padded
' hex string, and GetAtom also converts it to a length and reads the next four bytes as text.
' WaitSeconds and the SetRefreshTimer tick handler work as a pair: WaitSeconds starts the timer
' and pumps messages, and each tick counts StallTime down until it reaches zero.
Partial Public Class Listview1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads bytes at positions FileOff+1 to FileOff+4 as a hex length, then bytes FileOff+5 to
    ''' FileOff+8 as a four-character name, reusing AtomName for both steps.
    ''' </summary>
    Public Sub GetAtom(ByVal FileNum As Byte, ByRef FileByte As Byte, ByRef AtomName As String, ByVal FileOff As Long, ByRef AtomLength As Long)
        ' Gets the Atom name at the given file offset
        Dim Count As Integer
        AtomName = String.Empty
        For Count = 1 To 4
            FileGet(FileNum, FileByte, FileOff + Count)
            ' Pads single-digit bytes so every byte adds two digits; bytes 00 00 01 0C give
            ' "0000010C", which becomes 268.
            If Len(Hex(FileByte)) < 2 Then
                AtomName = AtomName & "0" & Hex(FileByte)
            Else
                AtomName = AtomName & Hex(FileByte)
            End If
        Next
        AtomLength = CLng("&H" & AtomName)
        AtomName = String.Empty
        ' Each byte becomes one character, so bytes 61 62 63 64 give "abcd".
        For Count = 5 To 8
            FileGet(FileNum, FileByte, FileOff + Count)
            AtomName = AtomName & Chr(FileByte)
        Next
    End Sub
    ''' <summary>
    ''' Passes no position to FileGet, so the four bytes come from wherever the previous read left
    ''' the file pointer.
    ''' </summary>
    Public Sub ReadAtomText(ByVal FileNum As Byte, ByRef FileByte As Byte, ByRef TempString As String, ByRef FileOff As Long)
        Dim Index As Integer
        TempString = String.Empty
        For Index = 1 To 4
            FileGet(FileNum, FileByte)
            TempString = TempString & Chr(FileByte)
        Next
    End Sub
    ''' <summary>
    ''' Builds the same padded hex string as the first loop of GetAtom but leaves it as text.
    ''' </summary>
    Public Sub ReadHex(ByVal FileNum As Byte, ByRef FileByte As Byte, ByRef TempString As String, ByRef FileOff As Long)
        Dim Index As Integer
        TempString = String.Empty
        For Index = 1 To 4
            FileGet(FileNum, FileByte, FileOff + Index)
            If Len(Hex(FileByte)) < 2 Then
                TempString = TempString & "0" & Hex(FileByte)
            Else
                TempString = TempString & Hex(FileByte)
            End If
        Next
    End Sub
    Private Sub NoOpHandler1(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler2(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler3(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler4(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub BrowseFileForFirstList(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAddButton.Click
        FileDialog.Filter = "Executable Files (*.exe) | *.exe"
        FileDialog.InitialDirectory = ProgDir
        ' The dialog is shared with AddFilesToList, which turns Multiselect on, so each
        ' single-path handler turns it off again.
        FileDialog.Multiselect = False
        If FileDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' A cancelled dialog exits before this point, so the list keeps its old path; otherwise it
        ' holds exactly one.
        SetFileList.Items.Clear()
        SetFileList.Items.Add(FileDialog.FileName)
    End Sub
    Private Sub BrowseFileForSecondList(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetRemoveButton.Click
        FileDialog.Filter = "Executable Files (*.png) | *.png"
        FileDialog.InitialDirectory = ProgDir
        FileDialog.Multiselect = False
        If FileDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        SetResultList.Items.Clear()
        SetResultList.Items.Add(FileDialog.FileName)
    End Sub
    Private Sub BrowseFolder(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetClearButton.Click
        ' Browsing is limited to this folder and what lies below it.
        FolderDialog.RootFolder = Environment.SpecialFolder.LocalApplicationData
        If FolderDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        SetProgramList.Items.Clear()
        SetProgramList.Items.Add(FolderDialog.SelectedPath)
    End Sub
    Private Sub AddFilesToList(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click, UploadButton.Click
        FileDialog.Filter = "All Files (*.*)|*.*"
        ' Appends to whatever is already listed, so choosing the same file twice adds it twice.
        FileDialog.Multiselect = True
        If FileDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        FileList.Items.AddRange(FileDialog.FileNames)
    End Sub
    Private Sub AddFolderToList(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveItemButton.Click
        If FolderDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' GetFiles returns only files directly in the folder, not those in subfolders.
        FileList.Items.AddRange(IO.Directory.GetFiles(FolderDialog.SelectedPath))
    End Sub
    Private Sub RemoveSelectedClip(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        ' SelectedIndex is -1 when nothing is selected, so the click does nothing.
        If FileList.SelectedIndex < 0 Then Exit Sub
        FileList.Items.RemoveAt(FileList.SelectedIndex)
    End Sub
    Private Sub ClearClipList(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddItemButton.Click
        FileList.Items.Clear()
    End Sub
    ''' <summary>
    ''' Reads back the paths that BuildOutputFiles saved, one line each, in the order it wrote them.
    ''' </summary>
    Private Sub LoadSavedPaths(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file is looked for in the parent of the per-user application data folder.
        Dim saved As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.LocalUserAppDataPath), "EvnoNiaonHomeDefault.txt")
        If Not IO.File.Exists(saved) Then Exit Sub
        Dim lines() As String = IO.File.ReadAllLines(saved)
        Dim lists() As ListBox = {FolderList, SetFileList, SetResultList, SetProgramList}
        For index = 0 To lists.Length - 1
            lists(index).Items.Clear()
            lists(index).Items.Add(lines(index))
        Next
    End Sub
    Private Sub NoOpHandler5(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler6(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler7(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub WaitSeconds(ByRef StalledTime As Double)
        ' A fraction becomes one short tick: 0.25 gives a 250 ms interval and a count of 1. Whole
        ' values tick once per second.
        If StalledTime < 1 Then
            SetRefreshTimer.Interval = CInt(StalledTime * 1000)
            StalledTime = 1
        Else
            SetRefreshTimer.Interval = 1000
        End If
        SetRefreshTimer.Start()

        ' Pumps messages so the form stays responsive. The loop can only end once StalledTime
        ' drops below 1, which the tick handler does to StallTime.
        While Not StalledTime < 1
            Application.DoEvents()
        End While
    End Sub
    Private Sub OnStallTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles SetRefreshTimer.Tick
        ' Starting from 3, ticks take StallTime to 2, 1 and 0, and the fourth tick stops the
        ' timer.
        If StallTime = 0 Then
            SetRefreshTimer.Stop()
        Else
            StallTime -= 1
        End If
    End Sub
    Private Sub NoOpHandler8(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler9(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler10(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler11(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler12(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler13(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler14(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler15(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler16(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub SaveToRegistry(ByVal sender As Object, ByVal e As EventArgs) Handles SetApplyButton.Click
        Dim KeyNum As String = String.Empty
        Dim KN As String
        Dim KV As Byte
        Dim Count As Integer
        ' An empty box shows the message and stores nothing.
        If Len(SetSerialTextBox.Text) = 0 Then
            MsgBox("Enter key to activate", vbExclamation, "Error")
            Exit Sub
        End If
        If Debugger.IsAttached Then End
        For Count = 1 To Len(SetSerialTextBox.Text) Step 2
            If Count + 1 > Len(SetSerialTextBox.Text) Then
                KN = "0"
            Else
                KN = Mid(SetSerialTextBox.Text, Count + 1, 1)
            End If
            KV = "&H" & KN & Mid(SetSerialTextBox.Text, Count, 1)
            KV = KV << (KV And 7)
            KV = (Count * 2) Xor KV
            KV = KV >> (KV And 7)
            KeyNum = KeyNum & KV.ToString
        Next
        ' Stores the text exactly as typed under the current user's hive, then End closes the
        ' application at once.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\EvnoNiae AVCHD", "Key", SetSerialTextBox.Text)
        End
    End Sub
    Private Sub NoOpHandler17(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler18(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler19(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler20(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler21(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub NoOpHandler22(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
