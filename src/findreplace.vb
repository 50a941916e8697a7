''' <summary>
''' Dialog that finds the first occurrence of the typed text in the main window's rich text box,
''' selects it, and overwrites it when replacement text is given; Go searches, Cancel closes.
''' </summary>
Public Class findreplace

    Private Sub FindDlgGoBtn_Click(sender As Object, e As EventArgs) Handles FindDlgGoBtn.Click
        Call findtext()

    End Sub

    Public Sub findtext()
        Dim found As Integer = InStr(mainwindow.RichTextBox1.Text, txt_find.Text)
        If found > 0 Then
            ' InStr is 1-based and returns 0 when nothing matches, so a match at position 5
            ' selects from zero-based index 4.
            mainwindow.RichTextBox1.Select(found - 1, txt_find.Text.Length)
            If txt_replace.Text <> "" Then
                mainwindow.RichTextBox1.SelectedText = txt_replace.Text
            End If
        End If

    End Sub

    Private Sub findreplace_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FindDlgCancelBtn_Click(sender As Object, e As EventArgs) Handles FindDlgCancelBtn.Click
        Me.Close()

    End Sub
End Class
