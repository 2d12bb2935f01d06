' Turns the listed video files into two text scripts, runs an external program on them, and
' follows its progress until its log reports the end. For each input it walks the MP4 box tree
' with GetAtom and ReadHex to read durations, timescales and entry counts. Those values go into
' the first script and also set how much each file weighs in the progress bar. The bar has two
' halves: the first 50 percent tracks each output file until its length stops changing, and the
' rest comes from "percent complete" lines in a log. Afterwards it can delete outputs and temp
' folders, shows the elapsed time, and saves four list entries to a settings file for the next
' run.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Listview1
    Inherits Form

    'starts the convert if everything is legit
    '*************************************************************
    Private Sub BuildOutputFiles(sender As Object, e As System.EventArgs) Handles RefreshButton.Click
        ' The button stays disabled while the handler runs, because its wait loops call DoEvents
        ' and would otherwise let a second click start another run.
        RefreshButton.Enabled = False

        ' InFile and OutFile are file numbers for the VB FileOpen API. InFile is the video being
        ' read, and later the log. OutFile is the script being written, and later the settings
        ' file. Each must be closed before its number is opened again.
        Const InFile As Byte = 1
        Const OutFile As Byte = 2
        Dim avchdfile As String = String.Empty
        Dim script As String = String.Empty

        Dim atom As String = String.Empty
        Dim value As String = String.Empty

        Dim logname As String = "head" 'the log that Frameserver 1 writes beside the scripts
        Dim j As Long = 0 'used in several places for streams position
        ' This is the last index, not the count, so every loop below runs 0 To lastindex inclusive.
        Dim lastindex As Short = FileList.Items.Count - 1 'index of the last file to convert
        ' sample holds one weight per file for the progress bar, and spf holds keyframes divided
        ' by tpf, added into spfsum.
        Dim sample(lastindex) As Double
        Dim spf(lastindex) As Double
        Dim spfsum As Double = 0.0
        ' The search loops treat del as the step from one box header at j to the next one to
        ' inspect.
        Dim del As Long 'change in stream position when reading atoms
        Dim success As Boolean = False
        Dim fincheck As Boolean = False
        Dim flepos As Long = 0
        Dim flelen(lastindex) As Long
        ' HD's free space is compared with twice the total size of the inputs.
        Dim HD As IO.DriveInfo = My.Computer.FileSystem.GetDriveInfo(StringLookup.ac(1682741012))
        Dim tbytes As Long = 0
        Dim B As Byte
        Dim block3 As Long
        Dim newlength As Long
        Dim tframes As Integer
        Dim timescale As Integer
        ' Despite the names, bytesdone and allbytes hold scaled sample weights, not bytes.
        ' allbytes starts at zero and grows by sample(x) as each output completes.
        Dim bytesdone As Integer
        Dim allbytes As Integer
        Dim percentdone As Byte
        Dim logpercent As Byte
        ' lastpercent starts at zero, so the first log percentage above zero moves the bar.
        Dim lastpercent As Byte
        Dim progress As Integer
        Dim fstart As Date = Now
        Dim fend As Date
        Dim runtime As TimeSpan
        Dim tpf As Double
        Dim framesizevalue As Integer
        Dim allframes As Long
        Dim keyframes As Long

        Dim mintext As String
        Dim summary As String
        Dim sumpos As Integer
        Dim pos As Integer = 0
        Dim temp As String

        'begins avs script here********************************************************************
        If lastindex > 4 And SetInfoLabel.Text = "MP4" Then
            lastindex = 4
        End If

        If FileList.Items.Count > 0 Then

            ' The lists are checked in order and only the first empty one is reported. No
            ' conversion starts in that case, and the m2ts case leaves the tab unchanged.
            If SetFileList.Items.Count = 0 Then
                MsgBox("Run Avisynth has no files--start over", MsgBoxStyle.Critical, "Error")
                MainTabs.SelectTab(NotesTab)
            ElseIf SetResultList.Items.Count = 0 Then
                MsgBox("AVCHD Files box has no files--start over", MsgBoxStyle.Critical, "Error")
                MainTabs.SelectTab(NotesTab)
            ElseIf FolderList.Items.Count = 0 Then
                MsgBox("m2ts box has no files--start over", MsgBoxStyle.Critical, "Error")
            Else

                'creates the output folder if needed
                If Not Directory.Exists(FolderList.Items(0)) Then
                    Directory.CreateDirectory(FolderList.Items(0))
                End If

                'Code below checks for enough diskspace to convert files
                '******************************************************************************
                For count = 0 To lastindex
                    avchdfile = FileList.Items(count)
                    flelen(count) = FileLen(avchdfile)
                    tbytes = tbytes + flelen(count)
                Next

                'necessary disk space is twice the original file size
                If 2 * tbytes > HD.AvailableFreeSpace Then
                    MsgBox("Insufficient DiskSpace--need to free some space", MsgBoxStyle.Critical, "error")
                Else

                    'opening the avs script file with name CHDScript.txt for writing
                    script = SetProgramList.Items(0)
                    ' Output mode creates the script, or empties it if it exists, so each run
                    ' starts from a blank file.
                    FileOpen(OutFile, script & "\CHDScript.txt", OpenMode.Output)

                    SetStatusLabel.Text = "Creating Progress bar"
                    SetStatusLabel.Visible = True

                    'finds information for each file loaded in box and writes it to CHDScript.txt
                    For ad = 0 To lastindex
                        avchdfile = FileList.Items(ad)
                        ' PrintLine ends each statement with a line break. Print adds none, so
                        ' the next call continues its line.
                        PrintLine(OutFile, Chr(34) & SetFileList.Items(0) & Chr(34))

                        'writes frame rate to script
                        '**************************************************************************************************
                        value = SetDelayNumeric.Value / 1000
                        ' The control value is divided by 1000 before it is written, so 25000
                        ' becomes 25.
                        value = "FPS=" & value

                        PrintLine(OutFile, "Import(" & value & "," & Chr(34) & FileList.Items(ad) & Chr(34))

                        PrintLine(OutFile, "FN=" & Chr(34) & FileList.Items(ad) & Chr(34))

                        'prints constant string expander to the script
                        PrintLine(OutFile, "SE = " & Chr(34) & "%" & Chr(34))

                        'finds number of samples and time per frame in the file
                        '*****************************************************************************************
                        FileOpen(InFile, avchdfile, OpenMode.Binary, OpenAccess.Read, OpenShare.LockWrite)

                        j = 0 'used in several places for streams position
                        ' The first box is read at offset 0, and the loop then hops box by box
                        ' until moov is found.
                        GetAtom(InFile, B, atom, j, del)

                        Do While atom <> "moov"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop
                        ' flepos keeps the start of moov as the anchor for the keyframe search
                        ' below.
                        flepos = j

                        'the following lines of code read the size of the samples or frames from the header
                        j = j + 28
                        ReadHex(InFile, B, value, j)
                        ' ReadHex returns hex text, and the "&H" prefix makes CInt parse it as a
                        ' hexadecimal number.
                        sumpos = CInt("&H" & value)

                        j = j + 4
                        ReadHex(InFile, B, value, j)
                        allframes = CLng("&H" & value)

                        sample(ad) = allframes / sumpos

                        'following code looks for keyframes in the AVCHD file
                        '**************************************************************************************************
                        j = flepos 'j is anchor
                        ' Resetting del to 8 makes the first step move just past the 8-byte header
                        ' of the current box into its first child, instead of over the whole box.
                        del = 8
                        Do While atom <> "stss"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop

                        del = 8
                        Do While atom <> "stss"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop

                        ' Each search continues forward from where the previous one stopped, so
                        ' the order of these loops decides which boxes are found.
                        del = 8
                        Do While atom <> "trak"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop

                        del = 8
                        Do While atom <> "tkhd"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop

                        del = 8
                        Do While atom <> "mdia"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop

                        ' flepos now marks mdia, and the stbl search below restarts from here.
                        flepos = j
                        j = j + 12
                        ReadHex(InFile, B, value, j)
                        block3 = CLng("&H" & value)
                        ' block3 is an entry count read at mdia plus 12. The code skips 4 bytes
                        ' plus (block3 - 1) entries of 8 bytes each, then reads tframes and
                        ' timescale from consecutive 4-byte fields. For example, block3 = 3 skips
                        ' 20 bytes.
                        j = j + 4 + ((block3 - 1) * 8)
                        ReadHex(InFile, B, value, j)
                        tframes = CInt("&H" & value)
                        j = j + 4
                        ReadHex(InFile, B, value, j)
                        timescale = CInt("&H" & value)

                        ' With SetLinkLabel visible, files after index 5 use a fixed 25 instead of
                        ' the header ratio.
                        If ad > 5 And SetLinkLabel.Visible Then
                            tpf = 25
                        Else : tpf = sumpos / timescale
                        End If

                        j = flepos
                        Do While atom <> "stbl"
                            j = j + del
                            GetAtom(InFile, B, atom, j, del)
                        Loop

                        'the "framesizevalue" is the number of entries to skip
                        '*********************************************************************
                        j = j + 12
                        ReadHex(InFile, B, value, j)
                        framesizevalue = CInt("&H" & value)
                        j = j + (framesizevalue * 4)
                        ReadHex(InFile, B, value, j)

                        keyframes = CLng("&H" & value)
                        keyframes = keyframes - 1

                        ' spf(ad) divides the keyframe count by tpf, so the fixed 25 above changes
                        ' this result for files past index 5.
                        spf(ad) = keyframes / tpf

                        'writes actual number of keyframes in AVCHD file
                        PrintLine(OutFile, "keyframecount=" & Chr(34) & keyframes)

                        ' The doubled quotes inside the literal write a single quote character
                        ' around the index pattern.
                        PrintLine(OutFile, "EXIST(FN,""%.ffindex"") ? NOP : " & _
                              Chr(34) & "" & Chr(34) & "(FN " & _
                              " — *.mp4)")

                        spfsum = spf(ad) + spfsum

                        'prints keyframe text to script
                        If ad > 5 And SetLinkLabel.Visible Then
                            PrintLine(OutFile, "Keyframes=" & Chr(34) & Chr(34))
                        Else
                            ' The three checks are independent, so the Keyframes line is written
                            ' once per checked control, and possibly not at all.
                            If SortDescending.Checked Then
                                PrintLine(OutFile, "Keyframes=" & Chr(34) & Chr(34))
                            End If

                            If SetModeRadio.Checked Then
                                PrintLine(OutFile, "Keyframes=" & Chr(34) & Chr(34))
                            End If

                            If SortAscending.Checked Then
                                PrintLine(OutFile, "Keyframes=" & Chr(34) & Chr(34))
                            End If
                        End If

                        ' These lines are written for the first six files, or for all files when
                        ' SetLinkLabel is hidden. Otherwise "br" and "sr" are always written. Each
                        ' checked box writes its own line, so several Normalize entries can
                        ' appear.
                        If Not SetLinkLabel.Visible Or ad <= 5 Then

                            If OptionNone.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "br" & Chr(34))
                            End If

                            If OptionSelected.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "vr" & Chr(34))
                            End If

                            If OptionAll.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "bv" & Chr(34))
                            End If

                            If OptionFavorite.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "er" & Chr(34))
                            End If

                            If OptionRecent.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "wv" & Chr(34))
                            End If

                            If OptionShared.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "wr" & Chr(34))
                            End If

                            If OptionArchive.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "bc2" & Chr(34))
                            End If

                            If OptionTemp.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "bc" & Chr(34))
                            End If

                            If OptionRemote.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "vc2" & Chr(34))
                            End If

                            If OptionLocal.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "vc" & Chr(34))
                            End If

                            If OptionCustom.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "ec2" & Chr(34))
                            End If
                        Else
                            PrintLine(OutFile, "Normalize=" & Chr(34) & "br" & Chr(34))
                        End If

                        If Not SetLinkLabel.Visible Or ad <= 5 Then
                            If FilterThird.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "sr" & Chr(34))
                            End If

                            If FilterSecond.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "sv" & Chr(34))
                            End If

                            If FilterFirst.Checked Then
                                PrintLine(OutFile, "Normalize=" & Chr(34) & "sc" & Chr(34))
                            End If
                        Else
                            PrintLine(OutFile, "Normalize=" & Chr(34) & "sr" & Chr(34))
                        End If

                        'writes the overscan =off string
                        PrintLine(OutFile, "Normalize=" & Chr(34) & "o" & Chr(34))

                        ' Print leaves the line open, so the next PrintLine finishes it. For
                        ' example, folder\clip1 comes from the script folder and the input name
                        ' without its extension.
                        Print(OutFile, Chr(34) & script & "\")
                        PrintLine(OutFile, Path.GetFileNameWithoutExtension(FileList.Items(ad)))

                        PrintLine(OutFile, "Videofile=videofile")

                        PrintLine(OutFile, "FileClose(%f)")

                        ' The input is closed per file, so InFile is free to be opened again for the
                        ' next file.
                        FileClose(InFile)

                    Next 'moving on to next file in list

                    'Writes final part of the avsscript to file
                    PrintLine(OutFile, "FileClose(%f)")
                    ' These final pieces use Print, so together they form one last line with no
                    ' line break after it.
                    Print(OutFile, Chr(34) & SetResultList.Items(0) & Chr(34) & StringLookup.ac(1682746257))
                    Print(OutFile, Chr(34) & script & StringLookup.ac(1682746345))
                    Print(OutFile, Chr(34) & FolderList.Items(0) & Chr(34))

                    ' OutFile must be closed here because the same file number is reopened next
                    ' for the second script.
                    FileClose(OutFile)
                    '****************************************************

                    'this next part writes the second script
                    '***************************************************
                    FileOpen(OutFile, script & "\CHDScript_second.txt", OpenMode.Output)
                    ' The second script is built mostly from fragments that Print places on one
                    ' line. Its contents depend on the view, mode and check controls.
                    PrintLine(OutFile, "j=0")

                    If ViewDetails.Checked Then
                        PrintLine(OutFile, "#audio=Eval" & _
                        Chr(34) & "$f; FrameAndAudioDetailToFile" & Chr(34))
                    End If

                    If ViewGrid.Checked Then
                        Print(OutFile, "audio=Eval" & _
                        Chr(34) & "$f; stereo detail" & Chr(34) & _
                        " \ Combine additional audio detail with f string")
                        ' The height, a separator fragment and the width are written one after
                        ' another on the same line.
                        value = HeightSpin.Value
                        Print(OutFile, value)
                        Print(OutFile, StringLookup.ac(1682746236))
                        value = WidthSpin.Value
                        Print(OutFile, value)
                    End If

                    If ViewList.Checked Then
                        Print(OutFile, "audio=Eval" & _
                        Chr(34) & "$f; quick look" & Chr(34) & _
                        " \ Combine additional audio detail with f string")
                        value = OffsetSpin.Value
                        Print(OutFile, value)
                    End If

                    If ModeAlternate.Checked Then
                        Print(OutFile, StringLookup.ac(1682746192))
                        value = LimitSpin.Value
                    End If

                    ' This writes value whether or not ModeAlternate is checked. When it is
                    ' unchecked, value keeps its last assignment: OffsetSpin, WidthSpin, or the
                    ' text left over from the first script.
                    Print(OutFile, value)
                    Print(OutFile, StringLookup.ac(1682746040))
                    value = DepthSpin.Value
                    Print(OutFile, value)
                    Print(OutFile, StringLookup.ac(1682745994))
                    Print(OutFile, StringLookup.ac(1682745986))

                    ' Each output path is written in quotes. Every entry except the last is
                    ' followed by a separator fragment, and the last by a closing fragment; three
                    ' files give separators after indexes 0 and 1.
                    For fileindex = 0 To lastindex
                        Print(OutFile, Chr(34))
                        Print(OutFile, script & "\")
                        Print(OutFile, Path.GetFileNameWithoutExtension(FileList.Items(fileindex)))
                        Print(OutFile, ".mp4")
                        If fileindex <> lastindex Then
                            Print(OutFile, StringLookup.ac(1682746111))
                        Else
                            Print(OutFile, StringLookup.ac(1682746102))
                        End If
                    Next

                    Print(OutFile, StringLookup.ac(1682746056) & tpf & StringLookup.ac(1682746077))

                    If ShowHiddenCheck.Checked Then
                        Print(OutFile, StringLookup.ac(1682746068))
                    End If

                    If ReadOnlyCheck.Checked Then
                        Print(OutFile, StringLookup.ac(1682745894))
                    End If

                    Print(OutFile, StringLookup.ac(1682745910))
                    Print(OutFile, StringLookup.ac(1682745994))
                    Print(OutFile, StringLookup.ac(1682745886))

                    ' The same list of output paths is written a second time, with the same
                    ' separator rule.
                    For fileindex = 0 To lastindex
                        Print(OutFile, Chr(34))
                        Print(OutFile, script & "\")
                        Print(OutFile, Path.GetFileNameWithoutExtension(FileList.Items(fileindex)))
                        Print(OutFile, ".mp4")
                        If fileindex <> lastindex Then
                            Print(OutFile, StringLookup.ac(1682746111))
                        Else
                            Print(OutFile, StringLookup.ac(1682746102))
                        End If
                    Next

                    Print(OutFile, StringLookup.ac(1682745964))
                    FileClose(OutFile)

                    SetStatusLabel.Text = "Creating Progress bar"

                    'runs the Frameserver 1 program on the two scripts
                    '**************************************************************
                    Shell(Chr(34) & SetFileList.Items(0) & Chr(34) & " " & Chr(34) & script & "\CHDScript.txt" & Chr(34) & " " & _
                          Chr(34) & script & "\CHDScript_second.txt" & Chr(34), AppWinStyle.Hide, False)

                    ' progress becomes the denominator for the first half of the bar. Int drops
                    ' the fraction of each file's weight.
                    progress = 0
                    'starts the progress bar
                    SetLoadProgress.Value = 0
                    SetLoadProgress.Visible = True

                    'adds up the sample count of all files
                    For xx = 0 To lastindex
                        progress = progress + Int(sample(xx))
                    Next

                    'need to allow entire progress bar to be created before proceeding
                    StallTime = 0.25
                    ' StallTime is set before each WaitSeconds call, and this short pause lets the
                    ' bar appear before polling starts.
                    WaitSeconds(StallTime)

                    'reports percent progress on the progress bar
                    '******************************************************************
                    percentdone = 0
                    For x = 0 To lastindex

                        ' The expected output is the input's base name with .mp4 in the script
                        ' folder, which matches the paths written into the second script.
                        avchdfile = script & "\" & _
                               Path.GetFileNameWithoutExtension(FileList.Items(x)) & _
                               ".mp4"

                        'this waits for the output file to come on line--delays occur on a network wire
                        Do While File.Exists(avchdfile) = False
                            ' DoEvents keeps the form responsive while the loop spins. It only
                            ' ends once the file exists.
                            Application.DoEvents()
                        Loop

                        success = False

                        ' Every 2 seconds the length is read again, and two equal readings in a
                        ' row mark the file as finished. block3 is reused here to hold the
                        ' previous reading.
                        Do While success = False
                            Application.DoEvents()
                            StallTime = 2
                            WaitSeconds(StallTime)

                            'compares the current length of the output file with the previous one--when they agree,
                            'the file is complete and it goes to the next file.
                            newlength = FileLen(avchdfile)
                            If block3 = newlength Then success = True
                            block3 = newlength

                            'updates "bytesdone" to keep track of the progress
                            If block3 < flelen(x) Then
                                ' This scales the file's weight by how far the output has grown.
                                ' For example, weight 90 with an output at half the input length
                                ' gives 45.
                                bytesdone = sample(x) * block3 / flelen(x)
                            Else
                                bytesdone = sample(x)
                                ' An output at least as long as its input counts as complete right
                                ' away.
                                success = True
                            End If

                            ' This fills 0 to 50 percent. With weights 90 and 30, progress is 120,
                            ' and the first file at 45 gives 50*45/120 = 18.75, stored in a Byte
                            ' as 19. When both are done the bar reaches 50.
                            percentdone = (50 * (bytesdone + allbytes)) / progress
                            SetLoadProgress.Value = percentdone
                        Loop

                        allbytes = allbytes + sample(x)
                    Next

                    SetStatusLabel.Text = "Running Script"

                    'reads the percentage complete from the log file
                    fincheck = False
                    logpercent = 0

                    ' The log is reopened and read from the start on each pass, every 2 seconds,
                    ' until a line starting with "Videofile =" appears.
                    Do While fincheck = False
                        Application.DoEvents()
                        StallTime = 2
                        WaitSeconds(StallTime)
                        FileOpen(InFile, script & "\" & logname, _
                                OpenMode.Input, OpenAccess.Default, OpenShare.Shared)

                        Do While (Not (EOF(InFile)) And Not (fincheck))
                            Application.DoEvents()
                            temp = LineInput(InFile)
                            If Strings.Left(temp, 11) = "Videofile =" Then fincheck = True
                            pos = temp.IndexOf("percent complete")

                            If pos <> -1 Then
                                ' The text before "percent complete" is converted to a Byte and
                                ' mapped onto 49 to 99. For example, 42 gives 50*42/100+49 = 70,
                                ' and 100 gives 99.
                                logpercent = Strings.Left(temp, pos)
                                ' The log is reread from its first line each pass, so only values
                                ' above the last pass's final value move the bar.
                                If (logpercent > lastpercent) Then
                                    percentdone = 50 * logpercent / 100 + 49
                                    SetLoadProgress.Value = percentdone
                                    If logpercent = 100 Then
                                        SetStatusLabel.Text = "Almost Done"
                                    End If
                                End If
                            End If
                        Loop

                        ' this code closes the file at its end or at the finish line
                        If EOF(InFile) Or fincheck Then
                            ' The file number is freed before the next pass reopens it.
                            ' lastpercent records the highest value seen so far.
                            FileClose(InFile)
                            lastpercent = logpercent
                        End If
                    Loop

                    ' When checked, the .mp4 outputs named after each input are deleted
                    ' permanently, skipping the recycle bin.
                    If SetLogCheck.Checked Then
                        SetStatusLabel.Text = "Deleting Indexes"

                        For q = 0 To lastindex
                            My.Computer.FileSystem.DeleteFile(script & "\" _
                            & Path.GetFileNameWithoutExtension(FileList.Items(q)) _
                            & ".mp4", UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
                        Next
                    End If

                    'cleanup section--deletes temporary folders
                    If SetShowHiddenCheck.Checked Then

                        ' Each folder is deleted with its contents.
                        If Directory.Exists(FolderList.Items(0) & "\indexout") Then
                            ' The True argument deletes each folder together with its contents.
                            Directory.Delete(FolderList.Items(0) & "\indexout", True)
                        End If

                        If Directory.Exists(FolderList.Items(0) & "\_AVCHD") Then
                            Directory.Delete(FolderList.Items(0) & "\_AVCHD", True)
                        End If

                        If Directory.Exists(FolderList.Items(0) & "\_audio") Then
                            Directory.Delete(FolderList.Items(0) & "\_audio", True)
                        End If

                        If Directory.Exists(FolderList.Items(0) & "\_other") Then
                            Directory.Delete(FolderList.Items(0) & "\_other", True)
                        End If

                        If Directory.Exists(FolderList.Items(0) & "\_video") Then
                            Directory.Delete(FolderList.Items(0) & "\_video", True)
                        End If

                    End If

                    fend = Now
                    ' Setting the bar to 100 marks completion, because the log phase alone stops
                    ' at 99.
                    SetLoadProgress.Value = 100
                    SetStatusLabel.Text = "Finished!!"

                    'times the process
                    runtime = fend - fstart
                    ' The default TimeSpan text is cut at its last dot. Minutes come from
                    ' characters 4 and 5 and seconds from the last two characters, so 00:03:27.5
                    ' gives "03" and "27". Hours are not shown.
                    summary = runtime.ToString
                    sumpos = summary.LastIndexOf(".")
                    summary = Strings.Left(summary, sumpos)
                    mintext = Mid(summary, 4, 2)
                    summary = Strings.Right(summary, 2)

                    ' ProgDir is the folder where the code expects START.WAV. The sound plays in
                    ' the background, so the message box appears at once.
                    If SetAutoStartCheck.Checked Then My.Computer.Audio.Play(ProgDir & _
                                                                             "\START.WAV", AudioPlayMode.Background)

                    '   Display Information
                    MsgBox("Transcode Time = " & mintext & _
                           " minutes and " & summary & " seconds", _
                           MsgBoxStyle.Information, "Transscode Time:")

                    SetLoadProgress.Value = 0
                    SetLoadProgress.Visible = False
                    ' Clearing FileList means the next click without new files goes to the
                    ' empty-list message.
                    FileList.Items.Clear()
                    SetStatusLabel.Text = String.Empty
                    SetStatusLabel.Visible = False

                    'writes values for future runs to the file
                    'thus saving the current set of changes between runs
                    '*****************************************************
                    mintext = Application.LocalUserAppDataPath
                    ' Cutting at the last separator drops the final folder, so the settings file
                    ' is written one level above LocalUserAppDataPath.
                    sumpos = mintext.LastIndexOf(Path.DirectorySeparatorChar)
                    summary = Strings.Left(mintext, sumpos)
                    FileOpen(OutFile, summary & "\EvnoNiaonHomeDefault.txt", _
                             OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)

                    ' The four paths are written one per line in a fixed order, and any reader of
                    ' this file must use the same order.
                    PrintLine(OutFile, FolderList.Items(0))
                    PrintLine(OutFile, SetFileList.Items(0))
                    PrintLine(OutFile, SetResultList.Items(0))
                    PrintLine(OutFile, SetProgramList.Items(0))
                    FileClose(OutFile)
                End If
            End If
        Else
            ' With no files listed, the handler only shows this message and then re-enables the
            ' button.
            MsgBox(StringLookup.ac(1682745589), MsgBoxStyle.OkOnly, StringLookup.ac(1682745391))
        End If

        ' This runs on every path through the handler, so the button is enabled again after an
        ' error message or a finished run.
        RefreshButton.Enabled = True
    End Sub

End Class
