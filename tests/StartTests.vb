''' <summary>
''' Builds the main window the way the program does, through a subclass of the application class
''' that calls the protected OnCreateMainForm and returns MainForm, then checks the window's title,
''' its five tab captions in order and its 16-pixel icon.
''' </summary>
Public Class StartTests

    ''' <summary>The program's start, as far as the main window it creates.</summary>
    Private NotInheritable Class Start
        Inherits Global.WindowsApplication1.My.MyApplication

        Friend Function CreateMainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainWindowOpensWithItsFiveTabsAndIcon()
        Using window As Form = New Start().CreateMainWindow()
            window.Show()
            Dim main As Listview1 = Assert.IsType(Of Listview1)(window)
            Assert.Equal("ActionBlu AVCHD", main.Text)
            Assert.Equal({"Source/Output", "Output codecs", "Bitrate control", "Output", "Log"},
                         main.MainTabs.TabPages.Cast(Of TabPage)().Select(Function(tab) tab.Text))
            Assert.Equal(16, main.Icon.Width)
        End Using
    End Sub
End Class
