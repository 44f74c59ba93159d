''' <summary>
''' Button1 opens a download page through the shell and relabels Button2 to Close.
''' </summary>
Public Class newupdate
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only the labels Close and Cancel close the form; any other text leaves it open.
        If Button2.Text = "Close" Then
            Me.Close()
        ElseIf Button2.Text = "Cancel" Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        System.Diagnostics.Process.Start("http://downloads.example/pc-apps/")
        Button2.Text = "Close"
    End Sub
End Class
