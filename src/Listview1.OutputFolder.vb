' Lets the user pick a folder through FolderDialog when DownloadButton is clicked, and shows the
' selected path in FolderList in place of anything listed before. The form's other methods have
' event-handler signatures but empty bodies.
Partial Public Class Listview1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the chosen folder's path as the only item in FolderList; a cancelled dialog leaves the
    ''' list unchanged.
    ''' </summary>
    Private Sub ChooseFolderAndList(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadButton.Click
        ' Set again on every click, so the dialog's tree always starts at the user's Personal
        ' folder, and folders outside it cannot be browsed to.
        FolderDialog.RootFolder = Environment.SpecialFolder.Personal
        If FolderDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Clearing first keeps FolderList at one entry, so picking the same folder twice still
            ' shows it once.
            FolderList.Items.Clear()
            FolderList.Items.Add(FolderDialog.SelectedPath)
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub EmptyHandler1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler2(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub EmptyHandler3(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler4(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler5(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler6(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler7(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler8(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler9(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler10(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler11(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
