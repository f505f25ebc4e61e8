Imports System.Drawing
Imports System.Resources
Imports System.Xml
Imports Xunit

Public Class RescueDataTests

    <Fact>
    Public Sub UpdateProgressPaintsBlueArcClockwiseFromTopAndRestGray()
        ' The control is drawn into a 53x53 bitmap starting at its origin, so pixel coordinates
        ' map straight onto the ring.
        Using bar As New RescueData.CircularProgressbar, bmp As New Bitmap(53, 53)
            ' At 25, (43,12) must be blue and (12,12) gray, which checks both that the arc starts
            ' at the top and that it runs clockwise.
            bar.updateProgress(25)
            bar.DrawToBitmap(bmp, New Rectangle(0, 0, 53, 53))
            ' The ring is the 45x45 rectangle at (5,5): the top right quarter is 25%, the top left is not.
            Assert.Equal(Color.DodgerBlue.ToArgb(), bmp.GetPixel(43, 12).ToArgb())
            Assert.Equal(Color.LightGray.ToArgb(), bmp.GetPixel(12, 12).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ImagesAndActivationFileShipWithRescueData()
        Dim asm = GetType(RescueData.CircularProgressbar).Assembly
        Dim names As New List(Of String)
        ' This reads the compiled WPF resources, whose keys are lowercase relative paths.
        Using reader As New ResourceReader(asm.GetManifestResourceStream("RescueData.g.resources"))
            For Each entry As DictionaryEntry In reader
                names.Add(CStr(entry.Key))
            Next
        End Using
        ' Each image must be in the assembly under "resources/<name>.png".
        For Each image In {"no_image", "pdico", "exel", "word", "pptf", "mini", "close", "play", "pause", "stop"}
            Assert.Contains("resources/" & image & ".png", names)
        Next
        Dim doc As New XmlDocument
        ' The file is loaded from the test output folder, so it must be copied there when the
        ' project builds.
        doc.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Activate_auth.xml"))
        ' SelectSingleNode returns Nothing for a missing path, so all eight elements must sit
        ' under Record/Code.
        For Each node In {"ActivationCode", "Date", "IsUsed", "Isupdate", "version", "key", "f_Licenses_Activation_id", "f_version"}
            Assert.NotNull(doc.SelectSingleNode("Record/Code/" & node))
        Next
    End Sub
End Class
