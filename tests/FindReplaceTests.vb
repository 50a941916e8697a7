''' <summary>
''' Drives the Find and Replace dialog through its shared form instance, opened from the Tools menu.
''' It checks that Go selects the first match, leaves the selection alone when nothing matches, and
''' replaces the match when the replacement box has text.
''' </summary>
Public Class FindReplaceTests
    ' Opens Find and Replace from the Tools menu and presses Go with these boxes.
    Private Shared Sub FindWith(w As mainwindow, find As String, replace As String)
        w.FindToolStripMenuItem.PerformClick()
        Dim dialog = OfficeMonkey.My.MyProject.Forms.findreplace
        dialog.txt_find.Text = find
        dialog.txt_replace.Text = replace
        dialog.FindDlgGoBtn.PerformClick()
        dialog.FindDlgCancelBtn.PerformClick()
    End Sub

    <Fact>
    Public Sub GoSelectsTheTextFoundAndLeavesTheSelectionWhenAbsent()
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = "abc"
                   FindWith(w, "b", "")
                   ' "b" sits at index 1 with length 1, giving (1, 1).
                   Assert.Equal((1, 1), (w.RichTextBox1.SelectionStart, w.RichTextBox1.SelectionLength))
                   FindWith(w, "x", "")
                   ' The failed search for "x" keeps the earlier (1, 1) selection.
                   Assert.Equal((1, 1), (w.RichTextBox1.SelectionStart, w.RichTextBox1.SelectionLength))
               End Sub)
    End Sub

    <Fact>
    Public Sub GoReplacesTheTextFoundWhenAReplacementIsGiven()
        Ui.Run(Sub(w)
                   w.RichTextBox1.Text = "abc"
                   FindWith(w, "b", "B")
                   Assert.Equal("aBc", w.RichTextBox1.Text)
               End Sub)
    End Sub
End Class
