Imports System.IO

Public Class EditorTests
    ''' <summary>
    ''' Each test gets its own new temporary folder, so files from one test never meet another.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Private Function RichFile(name As String) As String
        Dim box As New RichTextBox()
        ' Reads a saved file back as RTF, and TrimEnd keeps trailing line breaks out of the
        ' comparison.
        box.LoadFile(Path.Combine(folder, name), RichTextBoxStreamType.RichText)
        Return box.Text.TrimEnd()
    End Function

    <Fact>
    Public Sub NewEmptiesTheDocument()
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = "some text"
                   w.tsbt_new.PerformClick()
                   Assert.Equal("", w.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsRtfAsRichTextAndOtherFilesAsPlainText()
        File.WriteAllText(Path.Combine(folder, "a.rtf"), "{\rtf1\ansi hello}")
        ' Both files hold the same RTF source and differ only in extension, so a.rtf shows "hello"
        ' while a.txt shows the raw source.
        File.WriteAllText(Path.Combine(folder, "a.txt"), "{\rtf1\ansi hello}")
        Ui.Run(Sub(w)
                   ' The answer is armed before the click because the click blocks inside
                   ' ShowDialog until the dialog closes.
                   Ui.AnswerFileDialog(Path.Combine(folder, "a.rtf"))
                   w.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal("hello", w.RichTextBox1.Text)
                   Ui.AnswerFileDialog(Path.Combine(folder, "a.txt"))
                   w.tsbt_open.PerformClick()
                   Assert.Equal("{\rtf1\ansi hello}", w.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsksForAFileOnceThenWritesTheRememberedOne()
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = "first"
                   Ui.AnswerFileDialog(Path.Combine(folder, "b.rtf"))
                   ' With no file remembered yet, this first Save goes through the Save As dialog;
                   ' the second Save below writes b.rtf with no dialog.
                   w.tsbt_save.PerformClick()
                   Assert.Equal("first", RichFile("b.rtf"))
                   w.RichTextBox1.Text = "second"
                   w.SaveToolStripMenuItem.PerformClick()
                   Assert.Equal("second", RichFile("b.rtf"))
                   Ui.AnswerFileDialog(Path.Combine(folder, "b.txt"))
                   w.SaveAsToolStripMenuItem.PerformClick()
                   ' Save As switches docfile to b.txt, which is written as plain text, so
                   ' File.ReadAllText sees just the words.
                   Assert.Equal("second", File.ReadAllText(Path.Combine(folder, "b.txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub UndoTakesBackTypedText()
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = "abc"
                   w.RichTextBox1.SelectionStart = 3
                   ' Inserting at the end of the text is the edit that Undo must take back.
                   w.RichTextBox1.SelectedText = "def"
                   w.undo_ts.PerformClick()
                   Assert.Equal("abc", w.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CutMovesTheSelectionToTheClipboard()
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = "hello world"
                   w.RichTextBox1.Select(0, 5)
                   w.CutToolStripMenuItem.PerformClick()
                   Assert.Equal(" world", w.RichTextBox1.Text)
                   ' Reading the clipboard works here because Ui.Run runs these steps on its STA
                   ' window thread.
                   Assert.Equal("hello", Clipboard.GetText())
               End Sub)
    End Sub
End Class
