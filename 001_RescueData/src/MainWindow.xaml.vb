Imports System.IO
Class MainWindow

    Private Sub btnregister_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        Dim obj As New Register
        obj.Show()
    End Sub

    Private Sub btnupdate_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        Dim obj As New Versionupdate
        obj.Show()
    End Sub

    Private Sub btnpreview_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        Dim dlg As New Microsoft.Win32.OpenFileDialog
        If dlg.ShowDialog() = True Then
            Dim obj As New Preview
            ' Lowercasing makes ".JPG" and ".jpg" choose the same branch.
            Dim ext As String = Path.GetExtension(dlg.FileName).ToLower()
            ' Each case sets a different Preview property: text files pass their content and
            ' extension, audio and video files pass the path as url, images pass it as imagepath,
            ' and any other type passes only the extension.
            Select Case ext
                Case ".txt"
                    ' The whole file is read into memory before the Preview window opens.
                    obj.txt = File.ReadAllText(dlg.FileName)
                    obj.extension = ext
                Case ".mp3", ".wav", ".wma", ".mp4", ".avi", ".wmv"
                    obj.url = dlg.FileName
                Case ".bmp", ".gif", ".ico", ".jpg", ".jpeg", ".png", ".tif", ".tiff"
                    obj.imagepath = dlg.FileName
                Case Else
                    obj.extension = ext
            End Select
            obj.Show()
        End If
    End Sub

    Private Sub Window_Closed(sender As Object, e As EventArgs)
        ' Ending the process closes every other open window along with this one.
        Environment.Exit(0)
    End Sub
End Class
