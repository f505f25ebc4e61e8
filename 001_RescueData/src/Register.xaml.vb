Imports System.Xml
Imports System.Windows
Imports System.Data.SqlClient
Imports System.Windows.Input
Imports System.Net.NetworkInformation
''' <summary>
''' Activates the software from a license key typed into Keys. Each submit handler opens a SQL
''' Server connection and loads every User_Registeration row whose IsStatus is 0 into a DataSet. It
''' then looks for a row whose key matches; Submit_Click also requires a matching Email. On the
''' first match it writes that key, the row's Created_on date and IsUsed=1 into each Record/Code
''' element of Activate_auth.xml in the application base directory. It then sets IsStatus to 1 for
''' that key, so later queries no longer return it. Outcomes and errors are reported through
''' messagesbox windows.
''' </summary>
Class Register
#Region "Activate Software"
    ''' <summary>
    ''' Matches on the key alone and records only the status change, with no machine details. The
    ''' empty check trims the input, but the match compares Keys.Text untrimmed, so " ABC " passes
    ''' the check yet cannot equal a stored "ABC".
    ''' </summary>
    Private Sub Submit_MouseLeftButtonDown(sender As Object, e As MouseButtonEventArgs)
        Try
            Using Con As New SqlConnection("Data Source=203.0.113.10;Initial Catalog=mindinsider;User ID=YOUR_USER_ID;Password=YOUR_PASSWORD; Connect Timeout=20000; pooling='true';Max Pool Size=1024; MultipleActiveResultSets=True")
                Dim MindInsiderFolder As String = System.AppDomain.CurrentDomain.BaseDirectory
                Dim AuthFilePath As String = MindInsiderFolder + "Activate_auth.xml"
                Dim Date_Expiration As Date = DateTime.Now.AddYears(1)
                If Keys.Text.Trim() = "" Then
                    Dim obj As New messagesbox
                    obj.msg = "Please enter license key! For license key contact Rescue Data support centre"
                    obj.Show()
                    Return
                End If
                Dim dt As New DataSet
                Dim Finder As Integer = 0
                ' The connection is open only for the fill and is closed before the XML work. It
                ' is reopened later just for the update, and the Using block disposes it on every
                ' exit path.
                Con.Open()
                ' Rows come newest first by Datetime, so if several unactivated rows carry the
                ' same key, the newest one is the one whose Created_on goes into the file.
                Using cmd As New SqlCommand("Select * from User_Registeration where IsStatus=0 order by Datetime desc", Con)
                    Dim sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                    Con.Close()
                    Dim path As String = System.AppDomain.CurrentDomain.BaseDirectory + "Activate_auth.xml"
                    If dt.Tables(0).Rows.Count > 0 Then

                        For i As Integer = 0 To dt.Tables(0).Rows.Count - 1
                            If Keys.Text = dt.Tables(0).Rows(i)("Keys").ToString() And dt.Tables(0).Rows(i)("IsStatus").ToString() = "0" Then

                                Dim document As New XmlDocument
                                ' A missing or malformed Activate_auth.xml throws here and lands
                                ' in the Catch. Because this happens before the update, the row
                                ' keeps IsStatus 0.
                                document.Load(path)
                                ' The relative path selects Code children of a root element named
                                ' Record. Each one needs ActivationCode, Date and IsUsed children,
                                ' otherwise SelectSingleNode returns Nothing and setting InnerText
                                ' throws.
                                Dim nodelist As XmlNodeList = document.SelectNodes("Record/Code")
                                For Each node As XmlElement In nodelist
                                    node.SelectSingleNode("ActivationCode").InnerText = dt.Tables(0).Rows(i)("Keys").ToString()
                                    ' Written as day, abbreviated month name and four-digit year;
                                    ' the month name follows the current culture.
                                    node.SelectSingleNode("Date").InnerText = Convert.ToDateTime(dt.Tables(0).Rows(i)("Created_on")).ToString("dd-MMM-yyyy")
                                    node.SelectSingleNode("IsUsed").InnerText = "1"
                                Next
                                ' The file is saved before the database update. If the update then
                                ' fails, the file already reads as activated while the row stays
                                ' at IsStatus 0.
                                document.Save(path)
                                Con.Open()
                                ' The WHERE clause uses Keys only, so every row sharing this key
                                ' is marked activated, not just row i.
                                Dim ss As New SqlCommand("Update User_Registeration set IsStatus=1 where Keys=@Keys ", Con)
                                ss.Parameters.AddWithValue("@Keys", dt.Tables(0).Rows(i)("Keys").ToString())
                                ss.ExecuteNonQuery()
                                Finder = 1
                                Con.Close()
                                Dim obj As New messagesbox()
                                obj.FormName = "Registration"
                                obj.Header = "Your submission has been received."
                                obj.msg = "Your Data recovery Software is activated."
                                obj.Show()
                                ' Only the first matching row is processed.
                                Exit For
                            End If
                        Next
                    Else
                        Dim obj As New messagesbox()
                        obj.msg = "Invalid License key ! Please contact Rescue Data support centre"
                        obj.Show()
                    End If
                    'For Checking wheater Key is Already Activated Or Not.. end
                    If Finder = 0 Then
                        ' Reached whenever no row matched, including after a rejected key.
                        Dim obj As New messagesbox()
                        obj.msg = "Invalid License key ! Please contact Rescue Data support centre"
                        obj.Show()
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' Connection, XML and update failures all end here, and the exception detail is
            ' discarded.
            Dim obj As New messagesbox()
            obj.msg = "some problems occured ! Please contact Rescue Data support centre"
            obj.Show()
        End Try
    End Sub
    Private Sub close_MouseLeftButtonDown(sender As Object, e As MouseButtonEventArgs)
        ' Hiding keeps the window instance and its entered text, so it can be shown again.
        Me.Hide()
    End Sub
    Private Sub forgetpassword_MouseLeftButtonDown(sender As Object, e As MouseButtonEventArgs)
    End Sub
    ''' <summary>
    ''' Needs both a key and an email. It also stores the installing machine's name, first IP, first
    ''' adapter address, activation time and software name with the row.
    ''' </summary>
    Private Sub Submit_Click(sender As Object, e As RoutedEventArgs)
        Try
            ' Connects to a different database on the local default instance with Windows
            ' authentication.
            Using Con As New SqlConnection("Data Source = .; Initial Catalog = waredotcom;Integrated Security = True; Connect Timeout=20000; pooling='true';Max Pool Size=1024; MultipleActiveResultSets=True")
                Dim MindInsiderFolder As String = System.AppDomain.CurrentDomain.BaseDirectory
                Dim AuthFilePath As String = MindInsiderFolder + "Activate_auth.xml"
                Dim Date_Expiration As Date = DateTime.Now.AddYears(1)
                If Keys.Text.Trim() = "" Then
                    Dim obj As New messagesbox
                    obj.msg = "Please enter license key! For license key contact Rescue Data support centre"
                    obj.Show()
                    Return
                End If

                If serch.Text.Trim() = "" Then
                    Dim obj As New messagesbox
                    obj.msg = "Please enter Email! For license key contact Rescue Data support centre"
                    obj.Show()
                    Return
                End If
                Dim dt As New DataSet
                Dim Finder As Integer = 0
                Con.Open()
                ' Ordered by Created_on, newest first, so among duplicate key and email rows the
                ' newest is used.
                Using cmd As New SqlCommand("Select * from User_Registeration where IsStatus=0 order by Created_on desc", Con)
                    Dim sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                    Con.Close()
                    Dim path As String = System.AppDomain.CurrentDomain.BaseDirectory + "Activate_auth.xml"
                    If dt.Tables(0).Rows.Count > 0 Then

                        For i As Integer = 0 To dt.Tables(0).Rows.Count - 1
                            ' All three comparisons are exact and untrimmed, so extra spaces or a
                            ' different email make the key count as invalid.
                            If Keys.Text = dt.Tables(0).Rows(i)("Keys").ToString() And dt.Tables(0).Rows(i)("IsStatus").ToString() = "0" And serch.Text = dt.Tables(0).Rows(i)("Email").ToString() Then
                                Dim localMachine As String = System.Net.Dns.GetHostName()
                                ' Takes the first address the resolver returns for the host name.
                                ' An empty list throws and ends in the Catch.
                                Dim myIP As String = System.Net.Dns.GetHostByName(localMachine).AddressList(0).ToString()
                                Dim nics As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
                                Dim sMacAddress As String = String.Empty
                                ' Keeps the first adapter in enumeration order whose physical
                                ' address is non-empty, whether or not it is up. A loopback
                                ' adapter yields "", so the next adapter is tried.
                                For Each adapter As NetworkInterface In nics
                                    If sMacAddress = String.Empty Then
                                        Dim properties As IPInterfaceProperties = adapter.GetIPProperties()
                                        sMacAddress = adapter.GetPhysicalAddress().ToString()
                                    End If
                                Next
                                Dim SoftwareName As String = "Rescue Data Recovery"
                                ' One timestamp fills both Activate_on and LastUsed. CStr turns it
                                ' into current-culture text before it is sent.
                                Dim Onn As Date = Date.Now

                                ' update keys in xml file
                                Dim document As New XmlDocument
                                document.Load(path)
                                Dim nodelist As XmlNodeList = document.SelectNodes("Record/Code")
                                For Each node As XmlElement In nodelist
                                    node.SelectSingleNode("ActivationCode").InnerText = dt.Tables(0).Rows(i)("Keys").ToString()
                                    node.SelectSingleNode("Date").InnerText = Convert.ToDateTime(dt.Tables(0).Rows(i)("Created_on")).ToString("dd-MMM-yyyy")
                                    node.SelectSingleNode("IsUsed").InnerText = "1"
                                Next
                                document.Save(path)
                                Con.Open()
                                ' As in the mouse handler, the match is on Keys alone, so every
                                ' row with this key receives the same machine details.
                                Dim ss As New SqlCommand("Update User_Registeration set IsStatus=1,InstalsystemIP=@InstalsystemIP,installSystemName=@installSystemName,installSystemMacAddress=@installSystemMacAddress,Activate_on=@Activate_on,SoftwareName=@SoftwareName,LastUsed=@LastUsed where Keys=@Keys", Con)
                                ss.Parameters.AddWithValue("@InstalsystemIP", myIP)
                                ss.Parameters.AddWithValue("@installSystemName", localMachine)
                                ss.Parameters.AddWithValue("@installSystemMacAddress", sMacAddress)
                                ss.Parameters.AddWithValue("@Activate_on", CStr(Onn))
                                ss.Parameters.AddWithValue("@SoftwareName", SoftwareName)
                                ss.Parameters.AddWithValue("@LastUsed", CStr(Onn))
                                ss.Parameters.AddWithValue("@Keys", dt.Tables(0).Rows(i)("Keys").ToString())
                                ss.ExecuteNonQuery()
                                Finder = 1
                                Con.Close()
                                Dim obj As New messagesbox()
                                obj.FormName = "Registration"
                                obj.Header = "Your submission has been received."
                                obj.msg = "Your Data recovery Software is activated."
                                obj.Show()
                                Exit For
                            End If
                        Next
                    Else
                        Dim obj As New messagesbox()
                        obj.msg = "Invalid License key ! Please contact Rescue Data support centre"
                        obj.Show()
                    End If
                    'For Checking wheater Key is Already Activated Or Not.. end
                    If Finder = 0 Then
                        Dim obj As New messagesbox()
                        obj.msg = "Invalid License key ! Please contact Rescue Data support centre"
                        obj.Show()
                    End If

                End Using
            End Using

        Catch ex As Exception
            Dim obj As New messagesbox()
            obj.msg = "some problems occured ! Please contact Rescue Data support centre"
            obj.Show()
        End Try

    End Sub
#End Region
End Class
