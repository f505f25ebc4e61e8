Imports System.Net.Http.Headers
Imports System.Xml
Imports System.IO
Imports System.Net.Http
Imports System.Data
Imports System.Text.RegularExpressions
Imports System.IO.Compression
Imports System.Net
Imports System.Windows
Imports System.Windows.Input
Imports System.Windows.Threading
Imports Newtonsoft.Json

''' <summary>
''' Runs a small update window that counts a progress bar from 1 to 100 on a 100 ms timer and then
''' runs the upgrade; clicking the upgrade button runs it at once instead. The upgrade empties the
''' Updates folder, downloads a zip archive into it, resets the Isupdate flag in Activate_auth.xml,
''' deletes the application's top-level files except a fixed keep-list, and extracts the archive
''' over the application folder. It then calls getversion, which reads the key, activation id and
''' version from the same XML, asks a licensing web API for the current version and stores a higher
''' one. Finally it starts the extracted executable and ends this process. The fields keys, regid
''' and offlineversion carry values from getversion's XML read to its API call and version
''' comparison.
''' </summary>
Public Class Update
    Dim dpTimer As DispatcherTimer
    ''' <summary>
    ''' Declared without a type and raised once per tick, so it is both the bar value and the
    ''' percentage; the upgrade starts after 100 ticks, about ten seconds.
    ''' </summary>
    Public counts = 0
    Dim keys As String
    Dim onlineversion As String
    Dim onlinekey As String
    Dim offlineversion As String
    Dim regid As String
    Private Sub Window_Loaded(sender As Object, e As RoutedEventArgs)
        dpTimer = New DispatcherTimer()
        dpTimer.Interval = TimeSpan.FromMilliseconds(100)
        AddHandler dpTimer.Tick, AddressOf TickMe
        dpTimer.Start()
    End Sub

    Private Sub TickMe()
        Try
            counts += 1
            PBar.Value = counts
            percent.Text = Convert.ToString(counts) & "%"
            ' The timer is stopped before the upgrade so that no further tick can reach 100 again
            ' and start a second upgrade.
            If counts = 100 Then
                dpTimer.Stop()
                upgradefile()
            End If

        Catch ex As Exception
            ' Any exception from the upgrade, including download or extraction failures, is shown
            ' here, and the timer stays stopped.
            txtupdate.Text = ex.Message
        End Try
    End Sub
    Private Sub upgradefile()
        Dim filename As String = "RescueData.zip"
        Dim url As String = "https://s3.us-central-1.wasabisys.com/lanbevik-software-and-apps/update-application/RescueData.zip"
        Dim sExe As String = "RescueData.exe"
        Dim AppPath As String = AppDomain.CurrentDomain.BaseDirectory
        Dim DESTINATION As String = AppPath & "Updates\" & filename
        ' The Updates folder must already exist, because GetFiles throws if it is missing and
        ' DownloadFile does not create it.
        For Each filepath As String In Directory.GetFiles(AppPath & "Updates\")
            File.Delete(filepath)
        Next
        Using client = New WebClient()
            ' This call blocks the UI thread until the whole archive is written to disk.
            client.DownloadFile(url, DESTINATION)
        End Using
        Dim dir As New DirectoryInfo(AppPath)
        Dim activationfile As String = AppDomain.CurrentDomain.BaseDirectory + "Activate_auth.xml"
        Dim doc As New XmlDocument()
        doc.Load(activationfile)
        Dim cd As XmlNodeList = doc.SelectNodes("Record/Code")
        For Each xnode As XmlElement In cd
            ' Each Record/Code element must have an Isupdate child; otherwise SelectSingleNode
            ' returns Nothing and this line throws.
            xnode.SelectSingleNode("Isupdate").InnerText = "0"
        Next
        doc.Save(activationfile)

        For Each fil As FileInfo In dir.GetFiles()
            If (fil.Name <> "UpdatePanel.exe" And fil.Name <> "UpdatePanel.exe.config" And fil.Name <> "UpdatePanel.pdb" And fil.Name <> "UpdatePanel.xml" And fil.Name <> "Activate_auth.xml" And fil.Name <> "System.Net.Http.Formatting.dll" And fil.Name <> "Newtonsoft.Json.dll" And fil.Name <> "Newtonsoft.Json.xml") Then
                ' Attributes are reset first so that read-only files can be deleted. Subfolders
                ' are not touched.
                fil.Attributes = FileAttributes.Normal
                File.Delete(Path.Combine(AppPath, fil.Name))
            End If
        Next
        ' This extraction overload throws if an entry's target file already exists, which is why
        ' the old files are deleted first. An archive entry that matches a kept file name would
        ' also make it throw.
        ZipFile.ExtractToDirectory(DESTINATION, AppPath)
        ' getversion catches its own exceptions, so a licensing failure does not stop the launch
        ' below.
        Call getversion()
        Dim start As New System.Diagnostics.ProcessStartInfo
        start.FileName = AppPath & sExe
        start.WorkingDirectory = AppPath
        Process.Start(start)
        Environment.Exit(0)

    End Sub
    
    Private Function GetExternalIp() As String
        Try
            ' The first dotted-quad match in the page is taken. A network error, or a page with no
            ' match (index 0 fails), returns Nothing.
            Dim externalIpString As String = (New System.Net.WebClient()).DownloadString("http://checkip.dyndns.org/")
            externalIpString = (New Regex("\d{1,3}\.\d{1,3}\.\d{1,3}\.\d{1,3}")).Matches(externalIpString)(0).ToString()
            Return externalIpString
        Catch
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Target for the API's JSON reply; only f_version is read here.
    ''' </summary>
    Public Class LicensesViewModel
        Public Sub New()
        End Sub
        Public Property f_Licenses_Activation_id As Integer
        Public Property f_Licenses_Id As Nullable(Of Integer)
        Public Property f_Hardware As Nullable(Of Integer)
        Public Property f_User_Id As Nullable(Of Integer)
        Public Property f_Product_Id As Nullable(Of Integer)
        Public Property f_Ip As String
        Public Property Key As String
        Public Property f_Create_On_Date As Nullable(Of Date)
        Public Property f_Last_Request As Nullable(Of Date)
        Public Property f_Status As Nullable(Of Boolean)
        Public Property f_Licenses_Name As String
        Public Property f_Period_In_Days As Nullable(Of Integer)
        Public Property f_Expired_On_Date As Nullable(Of Date)
        Public Property f_version As Nullable(Of Decimal)
        Public Property f_message As String


    End Class
    Public Function updatesoftware(f_Hardware As Integer, f_Ip As String, Key As String, Activation_id As String) As HttpResponseMessage
        Dim client As HttpClient = New HttpClient()
        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
        ' Values are concatenated as given, so a Nothing IP becomes an empty f_Ip parameter.
        Dim url As String = "https://licensing.example/api/ApiLanbevik/LicensesUpdate?f_Hardware=" & f_Hardware & "&f_Ip=" & f_Ip & "&Key=" & Key & "&Activation_id=" & Activation_id

        ' .Result blocks the caller, which here is the UI thread, until the response arrives.
        Return client.GetAsync(url).Result
    End Function
    Protected Sub getversion()
        Try
            Dim activationfile As String = AppDomain.CurrentDomain.BaseDirectory + "Activate_auth.xml"
            Dim ds As New DataSet()
            ds.ReadXml(activationfile)
            ' Only the first row of the first table is read. A missing column throws into the
            ' empty Catch, and the whole check is skipped silently.
            If (ds.Tables(0).Rows.Count > 0) Then
                regid = ds.Tables(0).Rows(0)("f_Licenses_Activation_id").ToString()
                keys = ds.Tables(0).Rows(0)("key").ToString()
                offlineversion = ds.Tables(0).Rows(0)("f_version").ToString()
            End If
            ' In VB, a key that was never set (Nothing) also equals "", so no request is made.
            If keys <> "" Then
                Dim ip As String = GetExternalIp()
                Dim f_Hardware As Integer = 46546
                Dim f_Ip As String = ip
                Dim Key As String = keys
                Dim Activation_id As String = regid
                Dim resp As New LicensesViewModel()
                Dim response As HttpResponseMessage = updatesoftware(f_Hardware, f_Ip, Key, Activation_id)
                If response.IsSuccessStatusCode Then


                    Dim data As String = response.Content.ReadAsStringAsync().Result
                    resp = JsonConvert.DeserializeObject(Of LicensesViewModel)(data)
                End If
                ' If the request failed, f_version stays Nothing and converts to 0, so nothing is
                ' written. For example, if the API returns 2.5 and the stored value is "2.1", then
                ' 2.5 > 2.1 and every version node becomes "2.5".
                Dim version As Decimal = Convert.ToDecimal(resp.f_version)
                If version > Convert.ToDecimal(offlineversion) Then
                    Dim doc As New XmlDocument()
                    doc.Load(activationfile)
                    Dim cd As XmlNodeList = doc.SelectNodes("Record/Code")
                    For Each xnode As XmlElement In cd
                        xnode.SelectSingleNode("version").InnerText = Convert.ToString(version)
                    Next
                    doc.Save(activationfile)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Window_MouseLeftButtonDown(sender As Object, e As MouseButtonEventArgs)
        ' Lets the user drag the window by clicking anywhere on it.
        Me.DragMove()
    End Sub

    Private Sub close_MouseLeftButtonDown(sender As Object, e As MouseButtonEventArgs)
        ' Ends the whole process immediately, even during a countdown.
        Environment.Exit(0)
    End Sub

    Private Sub btnupgrade_Click(sender As Object, e As RoutedEventArgs)
        Try
            ' Stopping the timer keeps a later tick from starting a second upgrade if this one
            ' throws.
            dpTimer.Stop()
            upgradefile()
        Catch ex As Exception
            txtupdate.Text = ex.Message
        End Try
    End Sub
End Class
