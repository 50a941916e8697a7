''' <summary>
''' A tabbed window that is both a text editor over RichTextBox1 and a small web browser, and
''' changing the tab chooses between the two modes. Open, Save and Save As share docfile: each
''' dialog answer is stored there first, and doctype then reads its extension to pick rich or plain
''' text, so the order of those steps matters. Printing starts with BeginPrint resetting printpos.
''' PrintPage then runs once per page, drawing the next slice of text and moving printpos on. The
''' browser's Navigated and ProgressChanged events update the address box, the navigated flag and
''' the progress bar.
''' </summary>
Public Class mainwindow
    ' False until the browser has shown a page, so switch2web loads the home page only once.
    Public navigated As Boolean
    ' The file the document was opened from or saved to; "" while it has none.
    Private docfile As String = ""
    ' How much of the document's text the pages printed so far hold.
    Private printpos As Integer

    ''' <summary>
    ''' The window opens in the same mode that choosing the document tab gives.
    ''' </summary>
    Private Sub mainwindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        switch2doc()
    End Sub

    Private Sub MainTabGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTabGroup.SelectedIndexChanged
        ' Any tab other than BrowserTab counts as document mode.
        If MainTabGroup.SelectedTab Is BrowserTab Then
            switch2web()
        Else
            switch2doc()
        End If
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, tsbt_new.Click
        RichTextBox1.Clear()
        docfile = ""
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, tsbt_open.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            docfile = OpenFileDialog1.FileName
            RichTextBox1.LoadFile(docfile, doctype())
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, tsbt_save.Click
        ' With no file yet, Save acts as Save As; if that dialog is cancelled, docfile stays empty
        ' and nothing is written.
        If docfile = "" Then
            SaveAsToolStripMenuItem_Click(sender, e)
        Else
            RichTextBox1.SaveFile(docfile, doctype())
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click, tsbt_saveas.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            docfile = SaveFileDialog1.FileName
            RichTextBox1.SaveFile(docfile, doctype())
        End If
    End Sub

    'a .rtf file is rich text, any other file plain text
    Private Function doctype() As RichTextBoxStreamType
        ' For example "notes.RTF" lowers to ".rtf" and is rich text, while "notes.txt" is plain
        ' text.
        If IO.Path.GetExtension(docfile).ToLower = ".rtf" Then
            Return RichTextBoxStreamType.RichText
        End If
        Return RichTextBoxStreamType.PlainText
    End Function

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click, undo_ts.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click, cut_ts.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub printmenuoption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printmenuoption.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Without this reset, a second print job would start where the last one ended.
        printpos = 0
    End Sub

    'draw what fits within the margins, and ask for another page while text remains
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim rest As String = RichTextBox1.Text.Substring(printpos)
        Dim chars, lines As Integer
        ' The margins come in hundredths of an inch; Mono's printer Graphics draws those as points,
        ' so the text is laid out in points.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' Converts hundredths of an inch to points: a margin of 100 becomes 100 × 0.72 = 72
        ' points, which is one inch.
        Dim area As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        ' chars receives how many characters of rest fit in the area, which decides both what is
        ' drawn and how far printpos moves.
        e.Graphics.MeasureString(rest, RichTextBox1.Font, area.Size, StringFormat.GenericTypographic, chars, lines)
        e.Graphics.DrawString(rest.Substring(0, chars), RichTextBox1.Font, Brushes.Black, area, StringFormat.GenericTypographic)
        printpos += chars
        ' Empty text gives chars 0 and printpos 0, so one blank page prints and no further page is
        ' asked for.
        e.HasMorePages = printpos < RichTextBox1.Text.Length
    End Sub

    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        findreplace.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        settings.Show()
    End Sub

    Private Sub tsbt_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbt_go.Click
        WebBrowser1.Navigate(txt_url.Text)
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        navigated = True
        ' The box shows the address the browser reports, which can differ from the typed text.
        txt_url.Text = e.Url.ToString
    End Sub

    Private Sub WebBrowser1_ProgressChanged(ByVal sender As System.Object, ByVal e As WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            ' Maximum is set before Value so the new value is never above the old maximum, and the
            ' guard keeps Value within the range a progress bar accepts.
            ToolStripProgressBar1.Maximum = CInt(e.MaximumProgress)
            ToolStripProgressBar1.Value = CInt(e.CurrentProgress)
        End If
    End Sub
End Class
