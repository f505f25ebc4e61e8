Imports System.Xml
Class Versionupdate
    Dim dpTimer As Windows.Threading.DispatcherTimer
    Public counts = 0

    ''' <summary>
    ''' The DispatcherTimer raises Tick on the UI thread, so TickMe can update the controls
    ''' directly.
    ''' </summary>
    Private Sub Window_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        dpTimer = New Windows.Threading.DispatcherTimer
        dpTimer.Interval = TimeSpan.FromMilliseconds(100)
        AddHandler dpTimer.Tick, AddressOf TickMe
        dpTimer.Start()
    End Sub
    ''' <summary>
    ''' Each tick adds one percent, so the bar reaches 100 after roughly ten seconds. Only at that
    ''' point is the database queried.
    ''' </summary>
    Private Sub TickMe()
        Try
            counts += 1
            PBar.Value = counts
            percent.Text = Convert.ToString(counts) & "%"
            If counts = 100 Then
                dpTimer.Stop()
                Using con As New System.Data.SqlClient.SqlConnection("Data Source=203.0.113.10;Initial Catalog=norronex;User ID=<db-user>;Password=<db-password>; Connect Timeout=20000; pooling='true';Max Pool Size=1024; MultipleActiveResultSets=True")
                    Dim ds As New DataSet
                    con.Open()
                    ' Loads every registration row with IsStatus 0, newest Datetime first, into
                    ' the data set's first table.
                    Using cmd As New System.Data.SqlClient.SqlCommand("Select * from User_Registeration where IsStatus=0 order by Datetime desc", con)
                        Dim da As New System.Data.SqlClient.SqlDataAdapter(cmd)
                        da.Fill(ds)
                        con.Close()
                        Dim activatefilename As String = System.AppDomain.CurrentDomain.BaseDirectory & "Activate_auth.xml"
                        If ds.Tables(0).Rows.Count > 0 Then
                            For B = 0 To ds.Tables(0).Rows.Count - 1
                                Dim doc As New XmlDocument()
                                doc.Load(activatefilename)
                                Dim nodeList As Xml.XmlNodeList = doc.SelectNodes("Record/Code")
                                For Each element As Xml.XmlElement In nodeList
                                    Dim _Activate_code As String = element.SelectSingleNode("ActivationCode").InnerText
                                Next
                                doc.Save(activatefilename)
                            Next
                        End If
                    End Using

                End Using
                ' Once the query and file work finish, the progress display is swapped for the
                ' upgrade button.
                PBar.Visibility = Windows.Visibility.Hidden
                percent.Visibility = Windows.Visibility.Hidden
                txtupdate.Visibility = Windows.Visibility.Hidden
                btnupgrade.Visibility = Windows.Visibility.Visible
            End If
        Catch ex As Exception
            ' On failure the exception message replaces the status text, and the upgrade button
            ' stays hidden.
            txtupdate.Text = ex.Message
        End Try
    End Sub

    Private Sub Window_MouseLeftButtonDown(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseButtonEventArgs)
        ' Lets the user move the window by dragging from wherever this handler is attached.
        DragMove()
    End Sub

    Private Sub close_MouseLeftButtonDown(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseButtonEventArgs)
        ' Hides rather than closes, so this window instance stays alive.
        Me.Hide()
    End Sub

    Private Sub btnupgrade_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        ' Launches UpdatePanel.exe from the application directory, then ends this process
        ' immediately with exit code 0.
        Process.Start(System.AppDomain.CurrentDomain.BaseDirectory & "UpdatePanel.exe")
        Environment.Exit(0)
    End Sub
End Class
