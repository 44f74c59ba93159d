''' <summary>
''' Main editing window: the typed markup is previewed live in a browser pane, and the New, Publish
''' and Update menu items open their dialogs.
''' </summary>
Public Class editor

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Assigning DocumentText reloads the whole page from the current text on every change, so
        ' the preview is rebuilt rather than patched.
        WebBrowser1.DocumentText = RichTextBox1.Text
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        newprojectask.Show()
    End Sub

    Private Sub PublishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PublishToolStripMenuItem.Click
        ftpuploadwizard.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        newupdate.Show()
    End Sub
End Class
