''' <summary>
''' Tests the apply button's key handling: the empty-key message runs in this process, but saving
''' ends its process with End, so that case runs in a child started from this assembly's Main with
''' HOME pointed at a fresh folder, and then looks for the stored value in a values.xml beneath it.
''' </summary>
Public Class DonateTests

    <Fact>
    Public Sub DonateWithAnEmptyKeyAsksForOneAndKeepsTheProgramOpen()
        Using window As New Listview1, answers As New DialogAnswers
            window.Show()
            Click(window, window.SetApplyButton)
            Assert.Equal({"Error: Enter key to activate"}, answers.Messages)
            ' The empty check exits before End, so the window stays open.
            Assert.True(window.Visible)
        End Using
    End Sub

    ''' <summary>The child process of the next test: DONATE with the key it is given.</summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim window As New Listview1
        window.Show()
        window.SetSerialTextBox.Text = args(0)
        ' SaveToRegistry ends this process with End, so nothing after the click runs.
        Click(window, window.SetApplyButton)
    End Sub

    <Fact>
    Public Sub DonateStoresTheKeyInTheRegistryAndEndsTheProgram()
        Dim home As String = Directory.CreateDirectory(Path.Combine(Work, "home")).FullName
        ' "0A1B" holds only hex digits, so the key loop cannot throw before saving.
        Dim child As New ProcessStartInfo(GetType(DonateTests).Assembly.Location, "0A1B") With {.UseShellExecute = False}
        child.EnvironmentVariables("HOME") = home
        Using run As Process = Process.Start(child)
            Assert.True(run.WaitForExit(60000))
            Assert.Equal(0, run.ExitCode)
        End Using
        Dim values As String = Assert.Single(Directory.GetFiles(home, "values.xml", SearchOption.AllDirectories))
        Assert.Contains("evnoniae avchd", values.ToLowerInvariant())
        Assert.Matches("name=""Key""\s+type=""string"">0A1B<", File.ReadAllText(values))
    End Sub
End Class
