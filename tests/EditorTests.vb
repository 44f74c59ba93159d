<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms through their default instances, as the program's own code reaches them.
''' </summary>
Public Class EditorTests
    Implements IDisposable

    ''' <summary>
    ''' These are the default instances from My.Forms, the same objects the editor's handlers call
    ''' Show on, so a change made through one form is seen by the others.
    ''' </summary>
    Private ReadOnly forms As NorriNia.My.MyProject.MyForms = NorriNia.My.MyProject.Forms

    ''' <summary>
    ''' Keeps the message loop turning in 10 ms steps, so a reaction to typing that happens after
    ''' the property setter returns can take effect before the next assert.
    ''' </summary>
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The array copy is needed because disposing a form removes it from OpenForms during the
        ' loop; this closes every window a test left open.
        For Each form In Application.OpenForms.Cast(Of Form).ToArray()
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub MenuItemsShowTheirDialogs()
        forms.editor.Show()
        ' Show is modeless, so each click returns at once and all three dialogs end up open
        ' together.
        forms.editor.NewToolStripMenuItem.PerformClick()
        forms.editor.PublishToolStripMenuItem.PerformClick()
        forms.editor.UpdateToolStripMenuItem.PerformClick()
        Assert.True(forms.newprojectask.Visible)
        Assert.True(forms.ftpuploadwizard.Visible)
        Assert.True(forms.newupdate.Visible)
    End Sub

    <Fact>
    Public Sub NewProjectAskNoKeepsTheTextAndYesClearsIt()
        forms.editor.RichTextBox1.Text = "<p>kept</p>"
        forms.newprojectask.Show()
        ' Button2 is the decline answer: the dialog hides, the editor text stays, and newproject
        ' is not opened.
        forms.newprojectask.Button2.PerformClick()
        Assert.False(forms.newprojectask.Visible)
        Assert.Equal("<p>kept</p>", forms.editor.RichTextBox1.Text)
        Assert.False(forms.newproject.Visible)

        forms.newprojectask.Show()
        ' Button1 is the accept answer: it empties the editor text and opens newproject.
        forms.newprojectask.Button1.PerformClick()
        Assert.Equal("", forms.editor.RichTextBox1.Text)
        Assert.True(forms.newproject.Visible)
    End Sub

    <Fact>
    Public Sub NewProjectNamesTheSite()
        forms.newproject.Show()
        Assert.Equal("Loading...", forms.editor.TabPage1.Text)
        Assert.Equal("Loading...", forms.editor.TabPage2.Text)
        forms.newproject.TextBox1.Text = "My Site"
        Pump(300)
        Assert.True(forms.newproject.Button1.Enabled)
        forms.newproject.TextBox1.Text = ""
        Pump(300)
        Assert.False(forms.newproject.Button1.Enabled)
        forms.newproject.TextBox1.Text = "My Site"
        Pump(300)

        ' Confirming puts the name into the editor caption after "editor - " and into both tab
        ' titles.
        forms.newproject.Button1.PerformClick()
        Assert.Equal("editor - My Site", forms.editor.Text)
        Assert.Equal("My Site", forms.editor.TabPage1.Text)
        Assert.Equal("My Site", forms.editor.TabPage2.Text)
    End Sub

    <Fact>
    Public Sub NewProjectClosedWithoutNameLeavesPlaceholder()
        forms.newproject.Show()
        forms.newproject.Close()
        Assert.Equal("Unknown Website Title!", forms.editor.TabPage1.Text)
        Assert.Equal("Unknown Website Title!", forms.editor.TabPage2.Text)
    End Sub

    <Fact>
    Public Sub NewUpdateClosesOnlyUnderCancelOrClose()
        ' Button2 acts on its caption: Cancel and Close hide the window, while Download leaves it
        ' shown.
        For Each label In {"Cancel", "Close"}
            forms.newupdate.Show()
            forms.newupdate.Button2.Text = label
            forms.newupdate.Button2.PerformClick()
            Assert.False(forms.newupdate.Visible)
        Next
        forms.newupdate.Show()
        forms.newupdate.Button2.Text = "Download"
        forms.newupdate.Button2.PerformClick()
        Assert.True(forms.newupdate.Visible)
    End Sub
End Class
