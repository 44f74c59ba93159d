''' <summary>
''' Lets the user browse for a local file and upload it with the typed user name and password:
''' Button2 fills the path box, Button1 uploads, and Button3 closes the form.
''' </summary>
Public Class ftpuploadwizard

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            filetoupload.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty path skips the upload without any message.
        If filetoupload.Text = "" Then
            Exit Sub
        End If

        Try
            My.Computer.Network.UploadFile(filetoupload.Text, site.Text + IO.Path.GetFileName(filetoupload.Text), username.Text, password.Text)
        Catch ex As Exception
            ' Any upload error is only shown, and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub site_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles site.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
