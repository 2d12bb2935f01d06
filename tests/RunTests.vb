Public Class RunTests

    Private Shared Function BigEndian(ByVal value As Integer) As Byte()
        Dim bytes() As Byte = BitConverter.GetBytes(value)
        Array.Reverse(bytes)
        Return bytes
    End Function

    ''' <summary>An atom: its size and name, then each part, a number as four big-endian bytes.</summary>
    Private Shared Function Atom(ByVal name As String, ParamArray parts() As Object) As Byte()
        Dim body As New List(Of Byte)
        For Each part In parts
            body.AddRange(If(TypeOf part Is Integer, BigEndian(part), part))
        Next
        Return BigEndian(body.Count + 8).Concat(Text.Encoding.ASCII.GetBytes(name)).Concat(body).ToArray()
    End Function

    ''' <summary>
    ''' A clip laid out as BuildOutputFiles walks it: ftyp, then moov holding mvhd (timescale 258,
    ''' so 00 00 01 02), an empty stss and trak (an empty tkhd, mdia with its timescale, stbl with
    ''' the keyframe count), then mdat.
    ''' </summary>
    Private Shared Function WriteClip(ByVal name As String, ByVal seconds As Integer, ByVal timescale As Integer, ByVal keyframes As Integer) As String
        Dim clip As String = Path.Combine(Work, name)
        Dim trak = Atom("trak", Atom("tkhd"), Atom("mdia", 0, 1, 90, timescale), Atom("stbl", 0, 1, keyframes))
        File.WriteAllBytes(clip, Atom("ftyp", 0).Concat(Atom("moov", Atom("mvhd", 0, 0, 0, 258, 258 * seconds), Atom("stss"), trak)).Concat(Atom("mdat", New Byte(99) {})).ToArray())
        Return clip
    End Function

    <Fact>
    Public Sub RunWritesScriptsFromClipHeadersStartsFrameserverCleansUpAndSavesPaths()
        Dim scripts As String = Directory.CreateDirectory(Path.Combine(Work, "scripts")).FullName
        Dim paths() As String = {Path.Combine(Work, "out"), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Frameserver.exe"), Path.Combine(Work, "temp"), scripts}
        Using window As New Listview1, answers As New DialogAnswers
            window.Show()
            ' 261 keyframes is 00 00 01 05: each byte must keep its two hex digits.
            window.FileList.Items.AddRange({WriteClip("first.mp4", 3, 129, 261), WriteClip("second.mp4", 2, 86, 121)})
            window.FolderList.Items.Add(paths(0))
            window.SetFileList.Items.Add(paths(1))
            window.SetResultList.Items.Add(paths(2))
            window.SetProgramList.Items.Add(paths(3))
            ' A leftover temporary folder with a file in it.
            File.WriteAllText(Path.Combine(Directory.CreateDirectory(Path.Combine(paths(0), "indexout")).FullName, "index.d2v"), "")
            Try
                Click(window, window.RefreshButton)

                Assert.StartsWith("Transscode Time:: Transcode Time = 00 minutes and ", Assert.Single(answers.Messages))
                Assert.False(Directory.Exists(Path.Combine(paths(0), "indexout")))
                ' Each statement stands on its own line.
                Dim first() As String = File.ReadAllLines(Path.Combine(scripts, "CHDScript.txt"))
                Assert.Contains("keyframecount=""260", first)
                Assert.Contains("keyframecount=""120", first)
                Assert.Equal("j=0", File.ReadLines(Path.Combine(scripts, "CHDScript_second.txt")).First())
                ' The frame time is mvhd's timescale over mdia's, here from the last clip: 258 / 86.
                Assert.Contains(StringLookup.ac(1682746056) & "3" & StringLookup.ac(1682746077), File.ReadAllText(Path.Combine(scripts, "CHDScript_second.txt")))
                Assert.Contains("Videofile =", File.ReadAllText(Path.Combine(scripts, "head")))
                Assert.False(File.Exists(Path.Combine(scripts, "first.mp4")) Or File.Exists(Path.Combine(scripts, "second.mp4")))
                Assert.Empty(window.FileList.Items)
                Assert.Equal(paths, File.ReadAllLines(SavedPaths))

                ' The log's finish lines name their files, and the first is not its last line: the run
                ' must still see it and close the log, so a second run can open its clip.
                window.FileList.Items.Add(WriteClip("third.mp4", 1, 258, 2))
                Click(window, window.RefreshButton)
                Assert.Equal(2, answers.Messages.Count)
            Finally
                File.Delete(SavedPaths)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EachMissingInputStopsTheRunWithItsMessage()
        Using window As New Listview1, answers As New DialogAnswers
            window.Show()
            Click(window, window.RefreshButton)
            window.FileList.Items.Add(Path.Combine(Work, "huge.mp4"))
            Click(window, window.RefreshButton)
            Assert.Same(window.NotesTab, window.MainTabs.SelectedTab)
            window.SetFileList.Items.Add(Path.Combine(Work, "Frameserver.exe"))
            Click(window, window.RefreshButton)
            window.SetResultList.Items.Add(Path.Combine(Work, "temp"))
            Click(window, window.RefreshButton)
            window.FolderList.Items.Add(Path.Combine(Work, "out"))
            ' Sparse: as long as the free space, so twice it does not fit.
            Using huge As FileStream = File.Create(Path.Combine(Work, "huge.mp4"))
                huge.SetLength(New DriveInfo(Path.GetPathRoot(Work)).AvailableFreeSpace)
            End Using
            Click(window, window.RefreshButton)

            Assert.Equal({StringLookup.ac(1682745391) & ": " & StringLookup.ac(1682745589),
                          "Error: Run Avisynth has no files--start over",
                          "Error: AVCHD Files box has no files--start over",
                          "Error: m2ts box has no files--start over",
                          "error: Insufficient DiskSpace--need to free some space"}, answers.Messages)
            Assert.True(window.RefreshButton.Enabled)
            Assert.Single(window.FileList.Items)
        End Using
        File.Delete(Path.Combine(Work, "huge.mp4"))
    End Sub
End Class
