''' <summary>
''' Splash window that, on load, starts the wuauserv service if it is stopped or stopping, then
''' advances a progress bar by one percent every 100 ms. At 100 the timer stops. The activation code
''' read from Activate_auth.xml is used to stamp the current time into LastUsed on the matching
''' User_Registeration row. The window then closes and MainWindow opens. Any exception during a tick
''' also closes the splash and opens MainWindow, so a failed database or file step does not block
''' startup.
''' </summary>
Public Class Splashs
    Dim dpTimer As Windows.Threading.DispatcherTimer
    Public count = 0
    Private Sub Window_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)

        Dim sc As New ServiceProcess.ServiceController("wuauserv")
        If (sc.Status.Equals(ServiceProcess.ServiceControllerStatus.Stopped) _
                OrElse sc.Status.Equals(ServiceProcess.ServiceControllerStatus.StopPending)) Then
            sc.Start()
        End If
        dpTimer = New Windows.Threading.DispatcherTimer
        dpTimer.Interval = TimeSpan.FromMilliseconds(100)
        AddHandler dpTimer.Tick, AddressOf TickMe
        dpTimer.Start()
    End Sub

    Private Sub TickMe()
        Try
            count += 1
            PBar.Value = count
            percent.Text = Convert.ToString(count) & "%"
            If count = 100 Then
                dpTimer.Stop()
                Using con As New System.Data.SqlClient.SqlConnection("Data Source=203.0.113.10;Initial Catalog=norronex;User ID=<db-user>;Password=<db-password>;  pooling='true';Max Pool Size=1024; MultipleActiveResultSets=True")
                    con.Open()
                    Dim doc As New Xml.XmlDocument()
                    doc.Load(System.AppDomain.CurrentDomain.BaseDirectory & "Activate_auth.xml")
                    Dim Update_Date As New SqlClient.SqlCommand("Update User_Registeration set LastUsed=@LastUsed where Keys=@Keys", con)
                    ' CStr formats the timestamp as text using the current culture.
                    Update_Date.Parameters.AddWithValue("@LastUsed", CStr(DateTime.Now))
                    Update_Date.Parameters.AddWithValue("@Keys", doc.SelectSingleNode("Record/Code/ActivationCode").InnerText)
                    Update_Date.ExecuteNonQuery()
                    con.Close()
                End Using
                Dim MW As New MainWindow
                Close()
                MW.Show()
            End If
        Catch ex As Exception
            Dim MW As New MainWindow
            Close()
            MW.Show()
        End Try
    End Sub
End Class
