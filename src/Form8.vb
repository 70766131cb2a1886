Public Class Form8

    ''' <summary>
    ''' Deletes the files and folders in the user's temp folder, skipping each one that cannot be
    ''' deleted; the folder itself stays.
    ''' </summary>
    Friend Shared Sub CleanTemp()
        For Each entry As String In System.IO.Directory.GetFileSystemEntries(System.IO.Path.GetTempPath())
            Try
                If System.IO.Directory.Exists(entry) Then
                    System.IO.Directory.Delete(entry, True)
                Else
                    System.IO.File.Delete(entry)
                End If
            Catch ex As System.IO.IOException
            Catch ex As System.UnauthorizedAccessException
            End Try
        Next
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        CleanTemp()
    End Sub
End Class
