' A WPF window that previews one item, chosen by whichever of four string properties the caller
' sets before the window loads: text, a media URL, a file extension shown as a type icon, or an
' image path. Window_Loaded reads those properties once, picks a single branch and switches the
' visibility of the picture boxes, text box, media element and media buttons to match. Media
' playback starts when the source opens and is then driven by the play, pause and stop handlers.
' Closing releases the media, hides the window and empties the Mediafile folder under the
' application base directory.
Imports System.IO
Imports System.Windows
Imports System.Windows.Input
Public Class Preview

    ''' <summary>
    ''' The four properties are only read in Window_Loaded, so they must be set before the window
    ''' loads, and changing them afterwards does not change what is shown.
    ''' </summary>
    Private _imagepath As String
    Public Property imagepath() As String
        Get
            Return _imagepath
        End Get
        Set(ByVal value As String)
            _imagepath = value
        End Set
    End Property
    Private _txt As String
    Public Property txt() As String
        Get
            Return _txt
        End Get
        Set(ByVal value As String)
            _txt = value
        End Set
    End Property
    Private _url As String
    Public Property url() As String
        Get
            Return _url
        End Get
        Set(ByVal value As String)
            _url = value
        End Set
    End Property
    Private _extension As String
    Public Property extension() As String
        Get
            Return _extension
        End Get
        Set(ByVal value As String)
            _extension = value
        End Set
    End Property

    Private Sub Window_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs)
        ' DragMove moves the window while the left button stays pressed, and WPF only allows it
        ' from a left-button-down handler such as this one.
        Me.DragMove()
    End Sub

    Private Sub McMediaElement_MediaOpened(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        ' MediaOpened fires once the source has actually loaded, so playback starts here even if
        ' the Play calls in Window_Loaded ran before the media was ready.
        McMediaElement.Play()
    End Sub

    Private Sub McMediaElement_MediaEnded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)

        ' Stop rewinds to the start when playback ends, so the next Play begins from the beginning
        ' instead of sitting at the end.
        McMediaElement.Stop()
    End Sub

    Private Sub mini_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs)
        Me.WindowState = Windows.WindowState.Minimized
    End Sub

    Private Sub close_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs)
        ' Closing the media element first releases the file it was playing, because a file still
        ' held open would make File.Delete throw and end the cleanup early.
        McMediaElement.Close()
        Me.Hide()
        ' No separator is added, so this relies on BaseDirectory ending with one.
        Dim path As String = AppDomain.CurrentDomain.BaseDirectory + "Mediafile"
        DeleteDirectory(path)
    End Sub

    ''' <summary>
    ''' Only files directly in the folder are deleted; subfolders and the folder itself stay. The
    ''' first file that fails, for example one still open elsewhere, ends the loop silently and
    ''' leaves the remaining files in place.
    ''' </summary>
    Private Sub DeleteDirectory(ByVal path As String)
        Try
            If (Directory.Exists(path)) Then

                For Each filePath As String In Directory.GetFiles(path)
                    System.IO.File.Delete(filePath)

                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The first non-empty property wins, in the order txt, url, extension, imagepath. VB compares a
    ''' String to Nothing as if it were "", so an empty string also falls through to the next case.
    ''' </summary>
    Private Sub Window_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)

        Select Case txt

            Case Is <> Nothing
                Bindtxt(txt)
                ' The text is written to TextBox1, but TextBox1 is then hidden, and PictureBox2
                ' shows the no_image placeholder instead.
                PictureBox1.Visibility = Visibility.Hidden
                TextBox1.Visibility = Visibility.Hidden
                Dim previewImage As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/no_image.png", UriKind.Relative))
                PictureBox2.Source = previewImage
                McMediaElement.Visibility = Visibility.Hidden
                PictureBox2.Visibility = Visibility.Visible
            Case Else

                Select Case url

                    Case Is <> Nothing
                        PictureBox1.Visibility = Visibility.Hidden
                        TextBox1.Visibility = Visibility.Hidden
                        McMediaElement.Visibility = Visibility.Visible
                        mediabuttons.Visibility = Visibility.Visible
                        PictureBox2.Visibility = Visibility.Hidden
                        ' New Uri(url) needs an absolute URI, such as a full file path or a web
                        ' address; a relative string throws UriFormatException before playback is
                        ' set up.
                        McMediaElement.Source = New Uri(url)
                        McMediaElement.Play()
                        McMediaElement.Width = 700
                        McMediaElement.Height = 405
                        McMediaElement.Play()

                    Case Else
                        Select Case extension

                            Case Is <> Nothing
                                PictureBox2.Visibility = Visibility.Visible
                                ' Extensions are matched as exact strings that include the leading
                                ' dot. For example, ".docx" gets word.png, but "docx" without the
                                ' dot falls to Case Else and gets no_image.png.
                                Select Case extension
                                    Case ".pdf"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/pdico.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case ".xls"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/exel.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case ".xlsx"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/exel.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case ".doc"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/word.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case ".docx"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/word.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case ".ppt"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/pptf.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case ".ppts", ".pptx"
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/pptf.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                    Case Else
                                        Dim preview1 As New System.Windows.Media.Imaging.BitmapImage(New Uri("Resources/no_image.png", UriKind.Relative))
                                        PictureBox2.Source = preview1
                                End Select

                            Case Else
                                ' This is the fallback when txt, url and extension are all empty, so
                                ' imagepath must then hold an image path or URI; the Uri constructor
                                ' throws on Nothing.
                                bindimg(imagepath)
                                PictureBox1.Visibility = Visibility.Visible
                                TextBox1.Visibility = Visibility.Hidden
                                McMediaElement.Visibility = Visibility.Hidden
                                mediabuttons.Visibility = Visibility.Hidden
                                PictureBox2.Visibility = Visibility.Hidden
                        End Select
                End Select
        End Select
    End Sub


    ''' <summary>
    ''' Hides Play, shows Pause and pauses playback, which keeps the current position.
    ''' </summary>
    Private Sub OnMouseDownPlayMedia(ByVal sender As Object, ByVal args As MouseButtonEventArgs)

        Play.Visibility = Visibility.Hidden
        Pause.Visibility = Visibility.Visible
        McMediaElement.Pause()

    End Sub

    ''' <summary>
    ''' Does the reverse of the handler above: it shows Play, hides Pause and resumes playback from
    ''' the paused position.
    ''' </summary>
    Private Sub OnMouseDownPauseMedia(ByVal sender As Object, ByVal args As MouseButtonEventArgs)
        Play.Visibility = Visibility.Visible
        Pause.Visibility = Visibility.Hidden
        McMediaElement.Play()

    End Sub

    Private Sub OnMouseDownStopMedia(ByVal sender As Object, ByVal args As MouseButtonEventArgs)

        ' Stop returns the position to the start and leaves the Play and Pause elements as they
        ' are.
        McMediaElement.Stop()


    End Sub

    Private Sub ChangeMediaVolume(ByVal sender As Object, ByVal args As RoutedPropertyChangedEventArgs(Of Double))
    End Sub


    Private Sub ChangeMediaSpeedRatio(ByVal sender As Object, ByVal args As RoutedPropertyChangedEventArgs(Of Double))
    End Sub
    Private Sub bindimg(ByVal dimgdata As String)
        Dim oBmp As New System.Windows.Media.Imaging.BitmapImage
        ' UriSource can only be set between BeginInit and EndInit, and EndInit throws if no source
        ' was given. A relative dimgdata is accepted because of RelativeOrAbsolute.
        oBmp.BeginInit()
        oBmp.UriSource = New System.Uri(dimgdata, System.UriKind.RelativeOrAbsolute)
        oBmp.EndInit()
        PictureBox1.Source = oBmp
    End Sub
    Private Sub Bindtxt(ByVal txtdata As String)
        ' Replaces any earlier text in TextBox1 and does not change its visibility.
        TextBox1.Text = txtdata
    End Sub
End Class
