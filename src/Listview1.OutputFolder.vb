Partial Public Class Listview1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the chosen folder's path as the only item in FolderList; a cancelled dialog leaves the
    ''' list unchanged.
    ''' </summary>
    Private Sub ChooseFolderAndList(ByVal e As Object, ByVal as1 As System.EventArgs) Handles DownloadButton.Click
        ' RootFolder limits the browse tree to Documents and its subfolders, so folders outside it
        ' cannot be picked here.
        FolderDialog.RootFolder = Environment.SpecialFolder.Personal
        Dim result As DialogResult = FolderDialog.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            ' Clearing first keeps exactly one entry, the latest path.
            FolderList.Items.Clear()
            FolderList.Items.Add(FolderDialog.SelectedPath.ToString)
        End If
    End Sub

    Private Sub EmptyHandler1(ByVal e As Object, ByVal as2 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler2(ByVal e As Object, ByVal as3 As System.EventArgs)

    End Sub


    Private Sub EmptyHandler3(ByVal e As Object, ByVal as4 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler4(ByVal e As Object, ByVal as5 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler5(ByVal e As Object, ByVal as6 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler6(ByVal e As Object, ByVal as7 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler7(ByVal e As Object, ByVal as8 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler8(ByVal e As Object, ByVal as9 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler9(ByVal e As Object, ByVal as10 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler10(ByVal e As Object, ByVal as11 As System.EventArgs)

    End Sub

    Private Sub EmptyHandler11(ByVal e As Object, ByVal as12 As System.EventArgs)

    End Sub

End Class
