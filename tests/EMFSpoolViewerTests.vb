''' <summary>
''' Checks the reader and the Page properties dialog against a two-page spool file and a temporary
''' plain text file. The first test expects each page's rectangles and description in file order,
''' the second expects the version check to refuse text, and the third loads the second page into
''' the dialog and reads its labels by control name.
''' </summary>
Public Class EMFSpoolViewerTests

    Private Const SpoolFile As String = "TwoPages.spl"

    <Fact>
    Public Sub ReadsEachPagesHeaderInPageOrder()
        Dim Headers As List(Of EMFSpoolfileReader.EMFMETAHEADER) = EMFSpoolfileReader.ReadHeaders(SpoolFile)

        Assert.Equal(2, Headers.Count)
        Assert.Equal(Rectangle.FromLTRB(0, 0, 2479, 3507), Headers(0).BoundaryRect)
        Assert.Equal(Rectangle.FromLTRB(0, 0, 20999, 29699), Headers(0).FrameRect)
        Assert.Equal("Notepad report.txt", Headers(0).Description)
        Assert.Equal(Rectangle.FromLTRB(120, 240, 2100, 3300), Headers(1).BoundaryRect)
        Assert.Equal(Rectangle.FromLTRB(35, 45, 21035, 14845), Headers(1).FrameRect)
        Assert.Equal("Writer second page", Headers(1).Description)
    End Sub

    <Fact>
    Public Sub RefusesAFileThatIsNotASpoolFile()
        Dim TextFile As String = Path.GetTempFileName()
        File.WriteAllText(TextFile, "This is a plain text file, not a spool file." & vbCrLf)
        Try
            ' The text's first four bytes do not match the spool version, so the reader throws
            ' before reading any record.
            Dim Refusal As Exception = Assert.ThrowsAny(Of Exception)(Sub() EMFSpoolfileReader.ReadHeaders(TextFile))
            Assert.Contains("not an EMF spool file", Refusal.Message)
        Finally
            ' Runs even when an assertion fails, so the temporary file never stays behind.
            File.Delete(TextFile)
        End Try
    End Sub

    <Fact>
    Public Sub DialogShowsThePageItIsGiven()
        Using Properties As New EMFHeaderProperties
            Properties.Header = EMFSpoolfileReader.ReadHeaders(SpoolFile)(1)

            Dim Shown = Function(Name As String) Properties.Controls.Find(Name, True)(0).Text
            ' Heights and widths come from the second page's edges: 3300 − 240 = 3060 and 2100 −
            ' 120 = 1980; for the frame, 14845 − 45 = 14800 and 21035 − 35 = 21000.
            Assert.Equal({"240", "120", "3060", "1980"},
                         {Shown("Label_Page_Top"), Shown("Label_Page_Left"), Shown("Label_Page_Height"), Shown("Label_Page_Width")})
            Assert.Equal({"45", "35", "14800", "21000"},
                         {Shown("Label_Area_Top"), Shown("Label_Area_Left"), Shown("Label_Area_Height"), Shown("Label_Area_Width")})
            Assert.Equal("Writer second page", Shown("Label_Description"))
        End Using
    End Sub

End Class
