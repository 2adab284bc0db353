Imports System.IO
Imports System.Text.RegularExpressions

<Collection("Program")>
Public Class PrintTests

    ''' <summary>
    ''' The default printer is the CUPS PDF printer, which writes each job to $HOME/PDF.
    ''' </summary>
    <Fact>
    Public Sub PrintFormPrintsOneLandscapePageOnTheDefaultPrinter()
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Taken one second early so that a PDF stamped with a coarse write time still counts as
        ' new.
        Dim before As DateTime = DateTime.Now.AddSeconds(-1)
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            Application.DoEvents()
            form.btnPrintForm.PerformClick()
        End Using
        Dim pdf As String = ""
        ' Printing finishes asynchronously, so the folder is polled up to 60 times at 500 ms,
        ' about 30 seconds, until a new PDF ends with the %%EOF marker. Code page 28591 maps each
        ' byte to one character, so the binary file reads whole.
        For attempt As Integer = 1 To 60
            Dim printed As FileInfo = If(Directory.Exists(folder), New DirectoryInfo(folder).GetFiles("*.pdf").FirstOrDefault(Function(f) f.LastWriteTime >= before), Nothing)
            If printed IsNot Nothing Then pdf = File.ReadAllText(printed.FullName, Text.Encoding.GetEncoding(28591))
            If pdf.Contains("%%EOF") Then Exit For
            Threading.Thread.Sleep(500)
        Next
        ' The \b stops /Type /Pages from counting as a page.
        Assert.Single(Regex.Matches(pdf, "/Type\s*/Page\b"))
        Dim box As Match = Regex.Match(pdf, "/MediaBox\s*\[\s*0 0 (\d+) (\d+)")
        ' Width above height means landscape, for example a 792 by 612 media box.
        Assert.True(CInt(box.Groups(1).Value) > CInt(box.Groups(2).Value))
    End Sub

End Class
