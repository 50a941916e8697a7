Imports System.IO

Public Class PrintTests
    ' The CUPS PDF printer leaves each job in PDF/ under its owner's home from /etc/passwd.
    Private ReadOnly output As String = Path.Combine(File.ReadAllLines("/etc/passwd").Select(Function(l) l.Split(":"c)).First(Function(p) p(0) = Environment.UserName)(5), "PDF")

    Private Shared Function Tool(name As String, args As String) As String
        Dim run = Process.Start(New ProcessStartInfo(name, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Output is read to the end before waiting, so a full pipe cannot leave the tool blocked.
        Dim text = run.StandardOutput.ReadToEnd()
        run.WaitForExit()
        Return text
    End Function

    ' Prints the document through File > Print and returns the new PDF's page count and text.
    Private Function Print(document As String) As (Pages As Integer, Text As String)
        Directory.CreateDirectory(output)
        ' Files present before printing are set aside, so Except finds only the PDF this job
        ' makes.
        Dim before = Directory.GetFiles(output)
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = document
                   w.printmenuoption.PerformClick()
               End Sub)
        ' The job reaches the folder asynchronously, so the loop polls every 500 ms for up to 120
        ' tries, about a minute.
        For tries = 1 To 120
            Threading.Thread.Sleep(500)
            Dim pdf = Directory.GetFiles(output, "*.pdf").Except(before).FirstOrDefault()
            Dim pages = If(pdf Is Nothing, "", Tool("pdfinfo", """" & pdf & """"))
            ' Until pdfinfo reports "Pages:", the file is missing or not yet readable, so the loop
            ' waits again.
            If pages.Contains("Pages:") Then
                ' The text between "Pages:" and the line feed, such as "          2", converts to
                ' 2.
                Return (CInt(pages.Split({"Pages:"}, StringSplitOptions.None)(1).Split(ControlChars.Lf)(0)), Tool("pdftotext", """" & pdf & """ -"))
            End If
        Next
        Throw New TimeoutException("no PDF came out of the printer")
    End Function

    <Fact>
    Public Sub ShortDocumentPrintsOnOnePage()
        Dim printed = Print("first line" & vbLf & "second line")
        Assert.Equal(1, printed.Pages)
        Assert.Contains("first line", printed.Text)
        Assert.Contains("second line", printed.Text)
    End Sub

    <Fact>
    Public Sub LongDocumentGoesOnToMorePages()
        ' The 150 lines are meant to overflow one page, so PrintPage must set HasMorePages and the
        ' last line must still appear.
        Dim printed = Print(String.Join(vbLf, Enumerable.Range(1, 150).Select(Function(n) "line " & n)))
        Assert.True(printed.Pages > 1)
        Assert.Contains("line 150", printed.Text)
    End Sub
End Class
