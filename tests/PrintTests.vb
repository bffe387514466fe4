Imports System.IO

Public Class PrintTests

    <Fact>
    Public Sub Prints_the_record_shown_as_a_one_page_PDF_holding_its_fields()
        ' The PDF folder in the user profile is where the test waits for the printed file.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Start is set one second back, so a file written within the same second still counts as
        ' new.
        Dim start = Date.Now.AddSeconds(-1)
        Ui.Run(Sub() BookNoteTests.WithBookNote(Sub(b)
                                                    BookNoteTests.AddRecord(b, "Haddad", "Maya", "Zahle")
                                                    Click(b.ToolBarprint)
                                                End Sub))
        Dim printed As FileInfo = Nothing
        Dim until = Date.Now.AddSeconds(30)
        ' The loop polls every half second, for up to 30 seconds, for the first PDF written after
        ' start.
        Do While printed Is Nothing AndAlso Date.Now < until
            Threading.Thread.Sleep(500)
            If Directory.Exists(folder) Then printed = New DirectoryInfo(folder).GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= start).FirstOrDefault()
        Loop
        Assert.True(printed IsNot Nothing, "no PDF in " & folder)
        ' The extra second gives the printer time to finish writing the file before it is read.
        Threading.Thread.Sleep(1000)
        ' pdftotext writes the layout text to standard output ("-"), which is read to the end.
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & printed.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Contains("name : Haddad", text)
        Assert.Contains("Maya", text)
        Assert.Contains(BookNoteTests.Father, text)
        Assert.Contains("city : Zahle", text)
        ' pdftotext ends each page with a form feed, so exactly one means a one-page PDF.
        Assert.Equal(1, text.Count(Function(c) c = ChrW(12)))
    End Sub
End Class
