''' <summary>
''' Drives the clip-list and single-path buttons through DialogAnswers, which types FileName or
''' presses OK or Cancel. Button names don't match actions: ClearButton and UploadButton add files,
''' RemoveItemButton adds a folder's files, BrowseButton removes the selected clip and AddItemButton
''' clears the list.
''' </summary>
Public Class ListTests

    Private Shared Function NewFile(ByVal folder As String, ByVal name As String) As String
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, name), name)
        Return Path.Combine(folder, name)
    End Function

    <Fact>
    Public Sub AddFilesAndAddSourceAppendTheChosenFilesAndCancelLeavesTheList()
        Dim first As String = NewFile(Work, "a.mts"), second As String = NewFile(Work, "b.mts")
        Using window As New Listview1, answers As New DialogAnswers
            window.Show()
            ' Two quoted names in one file box pick both files, since this dialog allows multiple
            ' selection.
            answers.FileName = """" & first & """ """ & second & """"
            Click(window, window.ClearButton)
            answers.FileName = first
            Click(window, window.UploadButton)
            answers.Cancel = True
            Click(window, window.UploadButton)
            ' The cancelled third click added nothing, so only the first two choices remain.
            Assert.Equal({first, second, first}, window.FileList.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub AddFolderAppendsEveryFileInTheChosenFolder()
        Dim folder As String = Path.Combine(Work, "folder")
        Dim files = {NewFile(folder, "c.mts"), NewFile(folder, "d.mts")}
        Using window As New Listview1, answers As New DialogAnswers
            window.Show()
            window.FileList.Items.Add("kept")
            window.FolderDialog.SelectedPath = folder
            Click(window, window.RemoveItemButton)
            ' Directory.GetFiles gives no fixed order, so items are sorted by length and then
            ' text, with the shorter "kept" first.
            Assert.Equal({"kept", files(0), files(1)}, window.FileList.Items.Cast(Of String)().OrderBy(Function(item) item.Length).ThenBy(Function(item) item))
        End Using
    End Sub

    <Fact>
    Public Sub RemoveTakesOutTheSelectedClipAndNothingWithoutOne()
        Using window As New Listview1
            window.Show()
            window.FileList.Items.AddRange({"a", "b", "c"})
            ' With no selection SelectedIndex is -1, so this click removes nothing.
            Click(window, window.BrowseButton)
            window.FileList.SelectedIndex = 1
            Click(window, window.BrowseButton)
            Assert.Equal({"a", "c"}, window.FileList.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub ClearListEmptiesTheClips()
        Using window As New Listview1
            window.Show()
            window.FileList.Items.AddRange({"a", "b"})
            Click(window, window.AddItemButton)
            Assert.Empty(window.FileList.Items)
        End Using
    End Sub

    <Theory>
    <InlineData("DownloadButton", "FolderList", True)>
    <InlineData("SetAddButton", "SetFileList", False)>
    <InlineData("SetRemoveButton", "SetResultList", False)>
    <InlineData("SetClearButton", "SetProgramList", True)>
    Public Sub EachAddOutputButtonPutsTheChosenPathAloneInItsList(ByVal button As String, ByVal list As String, ByVal folder As Boolean)
        ' Folder buttons receive the Work folder itself; file buttons receive a created tool.exe.
        Dim chosen As String = If(folder, Work, NewFile(Work, "tool.exe"))
        Using window As New Listview1, answers As New DialogAnswers
            ' Controls are looked up by name through reflection, so one theory covers all four
            ' button and list pairs.
            Dim control = Function(name As String) GetType(Listview1).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(window)
            Dim box As ListBox = control(list)
            window.Show()
            box.Items.Add("earlier")
            answers.FileName = chosen
            window.FolderDialog.SelectedPath = chosen
            Click(window, control(button))
            ' "earlier" is gone, since each handler clears its list before adding.
            Assert.Equal({chosen}, box.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub SavedPathsAreReadBackByANewWindow()
        ' The lines follow LoadSavedPaths' order of FolderList, SetFileList, SetResultList,
        ' SetProgramList, and are written before the window so its Load reads them.
        File.WriteAllLines(SavedPaths, {"out", "frameserver 1", "temp", "frameserver 2"})
        Try
            Using window As New Listview1
                window.Show()
                Assert.Equal({"out", "frameserver 1", "temp", "frameserver 2"},
                             {window.FolderList, window.SetFileList, window.SetResultList, window.SetProgramList}.Select(Function(box) Assert.Single(box.Items)))
            End Using
        Finally
            ' Deleted afterwards so windows in other tests do not load these paths.
            File.Delete(SavedPaths)
        End Try
    End Sub
End Class
