' Stand-in for the outside frameserver that the run starts with its two scripts. It can't encode:
' for each clip named FN="..." in the first script it copies the clip to the .mp4 path that the
' second script lists, and as it goes it writes the log "head" beside the scripts, which the run
' reads for its progress, and closes it with a "Videofile = ..." line for each file written.
Module Frameserver

    Sub Main(ByVal args() As String)
        Dim clips As MatchCollection = Regex.Matches(File.ReadAllText(args(0)), "FN=""([^""]*)""")
        Dim outputs As MatchCollection = Regex.Matches(File.ReadAllText(args(1)), """([^""]+?\.mp4)")
        Dim log As String = args(0).Substring(0, args(0).LastIndexOfAny({"\"c, "/"c})) & "\head"
        File.WriteAllText(log, String.Empty)
        For index = 0 To clips.Count - 1
            File.Copy(clips(index).Groups(1).Value, outputs(index).Groups(1).Value, True)
            File.AppendAllText(log, 100 * (index + 1) \ clips.Count & " percent complete" & Environment.NewLine)
        Next
        For index = 0 To clips.Count - 1
            File.AppendAllText(log, "Videofile = " & outputs(index).Groups(1).Value & Environment.NewLine)
        Next
    End Sub

End Module
