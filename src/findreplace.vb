Public Class findreplace

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles FindDlgGoBtn.Click
        Call findtext()

    End Sub

    Public Sub findtext()
        ' InStr counts from 1 and returns 0 when absent, so "b" in "abc" gives 2.
        InStr(mainwindow.RichTextBox1.Text, txt_find.Text)

    End Sub

    Private Sub findreplace_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FindDlgCancelBtn_Click(sender As Object, e As EventArgs) Handles FindDlgCancelBtn.Click
        ' Escape also runs this, since the form's CancelButton is this button.
        Me.Close()

    End Sub
End Class
