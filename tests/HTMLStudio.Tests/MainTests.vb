''' <summary>
''' One test for each job of HTML Studio, through Main as the program starts it, with its menu
''' items and buttons clicked and its dialogs answered.
''' </summary>
Public Class MainTests
    Private Shared ReadOnly Preview As String = Application.StartupPath & "preview.html"

    <Fact>
    Public Sub Start_asks_again_for_an_empty_name_then_creates_and_previews_the_project()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("", "start", Nothing)
                   Assert.Equal({"HTML Studio", "HTML Studio", ""}, ui.Dialogs)
                   Assert.Equal("start - HTML Studio 1.03", main.Text)
                   Assert.Contains("<html>", main.RichTextBox1.Text)
                   Assert.Equal(main.RichTextBox1.Text, File.ReadAllText(Application.StartupPath & "\WebSites\start.hppsf"))
                   Assert.Equal(main.RichTextBox1.Text, File.ReadAllText(Preview))
               End Sub)
    End Sub

    <Fact>
    Public Sub Debug_writes_debug_html_and_opens_the_Debugger()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>debug me</p>"
                   main.Debuggen.PerformClick()
                   Assert.Equal("<p>debug me</p>", File.ReadAllText(Application.StartupPath & "debug.html"))
                   Assert.True(HTML_Studio.My.MyProject.Forms.Debugger.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Template_puts_its_page_into_the_editor_and_closes()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.TemplateToolStripMenuItem.PerformClick()
                   Dim template = HTML_Studio.My.MyProject.Forms.Template
                   Assert.True(template.Visible)
                   Dim page = template.TextBox1.Text
                   template.Button1.PerformClick()
                   Assert.Equal(page, main.RichTextBox1.Text)
                   Assert.Equal(page, File.ReadAllText(Preview))
                   Assert.False(template.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub All_Tags_opens_the_list_of_HTML_tags()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.AllTagsToolStripMenuItem.PerformClick()
                   Dim allTags = HTML_Studio.My.MyProject.Forms.AllTags
                   Assert.True(allTags.Visible)
                   Assert.Contains(allTags.ListBox1.Items.Cast(Of String)(), Function(line) line.StartsWith("<audio>"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Info_opens_and_its_button_closes_it()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.InfoToolStripMenuItem.PerformClick()
                   Dim info = HTML_Studio.My.MyProject.Forms.Info
                   Assert.True(info.Visible)
                   Assert.Equal("HTML Studio 1.03", info.Label1.Text)
                   info.Button1.PerformClick()
                   Assert.False(info.Visible)
               End Sub)
    End Sub
End Class
