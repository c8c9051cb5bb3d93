' Prints through the printer's stand-in (stubs/printer.sh) and reads each printout back from its file.
Public Class PrintDocumentClassTests
    Const PRINTOUT As String = "/tmp/checklist-printout.ps"

    Private Shared Function Lines(ByVal count As Integer) As List(Of String)
        Return Enumerable.Range(1, count).Select(Function(n) "Line " & n).ToList()
    End Function

    ' Prints the lines with the program's own class and returns, for each page of the printout, the lines
    ' drawn on it: each drawn line is one [...]TJ array of (c) strings.
    Private Shared Function Print(ByVal fileLines As List(Of String)) As List(Of List(Of String))
        Dim strFileToPrint As String = Path.GetTempFileName()
        File.WriteAllLines(strFileToPrint, fileLines)
        File.Delete(PRINTOUT)
        Call New PrintDocumentClass().PrintFile(strFileToPrint)
        File.Delete(strFileToPrint)
        Dim ps As String = ""
        For i = 1 To 300
            If File.Exists(PRINTOUT) Then ps = File.ReadAllText(PRINTOUT)
            If ps.Contains("%%EOF") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains("%%EOF", ps)
        Return ps.Split({"%%Page: "}, StringSplitOptions.None).Skip(1).Select(
            Function(page) Regex.Matches(page, "\[([^\[\]]*)\]TJ").Cast(Of Match)().Select(
                Function(drawn) String.Concat(Regex.Matches(drawn.Groups(1).Value, "\(([^)]*)\)").Cast(Of Match)().Select(
                    Function(c) c.Groups(1).Value))).ToList()).ToList()
    End Function

    <Fact>
    Public Sub PrintsTheFilePageAfterPage()
        Dim fileLines = Lines(150)
        Dim pages = Print(fileLines)
        ' Under Mono a page's last lines fall below the paper's edge: the lines per page are read from page 2.
        Dim perPage = fileLines.IndexOf(pages(1)(0))
        Assert.Equal((fileLines.Count + perPage - 1) \ perPage, pages.Count)
        For p = 0 To pages.Count - 1
            Assert.NotEmpty(pages(p))
            Assert.Equal(fileLines.Skip(p * perPage).Take(pages(p).Count), pages(p))
        Next
        Assert.Equal(fileLines.Last(), pages.Last().Last())
    End Sub

    <Fact>
    Public Sub AFileThatFillsItsLastPagePrintsNoBlankPage()
        Dim perPage = Lines(150).IndexOf(Print(Lines(150))(1)(0))
        Assert.Equal(1, Print(Lines(perPage)).Count)
        Dim pages = Print(Lines(perPage + 1))
        Assert.Equal(2, pages.Count)
        Assert.Equal({"Line " & (perPage + 1)}, pages(1))
    End Sub

    <Fact>
    Public Sub AMissingFileShowsTheMessageAndReturns()
        Dim shown As Boolean = False
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        shown = True
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Call New PrintDocumentClass().PrintFile(Path.Combine(Path.GetTempPath(), "no-such-file.txt"))
        closer.Stop()
        Assert.True(shown)
    End Sub
End Class
