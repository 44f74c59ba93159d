' Collects a title in TextBox1, opens the editor form with that title on its caption and both
' tabs, and falls back to a placeholder tab title when the form is closed with the box empty.
Option Explicit On

Public Class newproject

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        editor.Show()
        editor.Text = "editor - " & TextBox1.Text
        editor.TabPage1.Text = TextBox1.Text
        editor.TabPage2.Text = TextBox1.Text
        ' Close raises FormClosing, which writes both tab titles again from the same text.
        Me.Close()
    End Sub

    Private Sub newproject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If TextBox1.Text = "" Then
            ' Also reached by closing the window without confirming a title.
            editor.TabPage1.Text = "Unknown Website Title!"
            editor.TabPage2.Text = "Unknown Website Title!"
        Else
            editor.TabPage1.Text = TextBox1.Text
            editor.TabPage2.Text = TextBox1.Text
        End If
    End Sub

    Private Sub newproject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        editor.TabPage1.Text = "Loading..."
        editor.TabPage2.Text = "Loading..."
    End Sub

    Private Sub keyenableddisabled_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keyenableddisabled.Tick
        ' The timer checks this on each tick, so Button1 stays disabled while the box is empty.
        If TextBox1.Text = "" Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub
End Class
