''' <summary>
''' Dialog where Button2 just closes it, while Button1 shows newproject, clears editor's
''' RichTextBox1, refreshes its WebBrowser1, then closes.
''' </summary>
Public Class newprojectask

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        newproject.Show()
        editor.RichTextBox1.Clear()
        editor.WebBrowser1.Refresh()
        Me.Close()
    End Sub
End Class
