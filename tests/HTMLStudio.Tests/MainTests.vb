''' <summary>
''' One test for each job of HTML Studio, through Main as the program starts it, with its menu
''' items and buttons clicked and its dialogs answered.
''' </summary>
Public Class MainTests
    ''' <summary>
    ''' Built by plain concatenation with no separator, so it names the very file the program writes
    ''' its preview to; the tests compare this file with the editor text after each change.
    ''' </summary>
    Private Shared ReadOnly Preview As String = Application.StartupPath & "preview.html"
    ''' <summary>
    ''' One fresh folder under the system temp path, created once for the whole class; the tests
    ''' write their chosen files here, away from the program's own folder.
    ''' </summary>
    Private Shared ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ''' <summary>A file name in a folder that does not exist, so no file can be written there.</summary>
    Private Shared ReadOnly Unwritable As String = Path.Combine(folder, "missing", "file.txt")

    ''' <summary>Clicks a save item, answers its dialog with Unwritable and gives back the titles of the dialogs that opened.</summary>
    Private Shared Function SaveToUnwritable(ByVal ui As UI, ByVal item As ToolStripItem) As String()
        ' Counting first lets the return keep only the dialogs this one click opens.
        Dim before = ui.Dialogs.Count
        ' The answer is queued before the click, because the modal save dialog blocks PerformClick
        ' and UI's ticker answers it from the queue while it is open.
        ui.Answer(Unwritable)
        item.PerformClick()
        ' Callers expect two titles: the save dialog's, then an untitled one that opens when the
        ' write to the missing folder fails, with no exception escaping the click.
        Return ui.Dialogs.Skip(before).ToArray()
    End Function

    ''' <summary>Clicks the item of a tag list and gives back what lands in the tag box.</summary>
    Private Shared Function Pick(ByVal main As Main, ByVal list As ListBox, ByVal item As String) As String
        list.SelectedItem = item
        ' Setting SelectedItem does not raise Click, so the protected OnClick is invoked through
        ' reflection to run the list's click handler as a mouse click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
        ' The handler leaves its tag pair in TextBox1, which Button1 later inserts into the
        ' editor.
        Return main.TextBox1.Text
    End Function

    <Fact>
    Public Sub Start_asks_again_for_an_empty_name_then_creates_and_previews_the_project()
        UI.Run(Sub(ui)
                   ' The empty first answer makes the name prompt show again, so two "HTML Studio"
                   ' titles are recorded; "start" fills the second, and Nothing answers the
                   ' untitled third dialog by clicking its OK with nothing typed.
                   Dim main = ui.Start("", "start", Nothing)
                   Assert.Equal({"HTML Studio", "HTML Studio", ""}, ui.Dialogs)
                   ' The title joins project name and version: "start" gives "start - HTML Studio
                   ' 1.03".
                   Assert.Equal("start - HTML Studio 1.03", main.Text)
                   Assert.Contains("<html>", main.RichTextBox1.Text)
                   ' The new project is saved under WebSites, named after the project with the
                   ' .hppsf extension and holding the same text as the editor.
                   Assert.Equal(main.RichTextBox1.Text, File.ReadAllText(Application.StartupPath & "\WebSites\start.hppsf"))
                   Assert.Equal(main.RichTextBox1.Text, File.ReadAllText(Preview))
               End Sub)
    End Sub

    <Fact>
    Public Sub Debug_writes_debug_html_and_opens_the_Debugger()
        UI.Run(Sub(ui)
                   ' With one answer only, the untitled dialog that follows the name prompt finds
                   ' the queue empty and is cancelled by UI.
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>debug me</p>"
                   ' Debuggen writes the editor text unchanged to debug.html beside the program
                   ' and shows the Debugger form.
                   main.Debuggen.PerformClick()
                   Assert.Equal("<p>debug me</p>", File.ReadAllText(Application.StartupPath & "debug.html"))
                   ' My.MyProject.Forms gives this thread's default instance, the same one
                   ' Debuggen showed.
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
                   ' The preview follows because setting the editor text raises TextChanged, which
                   ' rewrites preview.html.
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
                   ' Entries begin with their tag, so "<audio>" is matched as a prefix, not as the
                   ' whole line.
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
                   ' The label carries the same version string as Main's title.
                   Assert.Equal("HTML Studio 1.03", info.Label1.Text)
                   info.Button1.PerformClick()
                   Assert.False(info.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Tag_palette_puts_the_tag_pair_of_each_list_into_the_box_and_the_separator_empties_it()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   ' Each list turns the exact entry text into an empty tag pair; trailing spaces
                   ' count, so "emphasized text " with its space gives "<em></em> " with a space
                   ' too.
                   Assert.Equal("<h1></h1>", Pick(main, main.ListBox2, "HTML headings"))
                   Assert.Equal("<em></em> ", Pick(main, main.ListBox3, "emphasized text "))
                   Assert.Equal("<label></label>", Pick(main, main.ListBox4, "label for an <input> element"))
                   Assert.Equal("<table></table>", Pick(main, main.ListBox5, "table"))
                   ' The separator entry empties the box, which leaves Button1 nothing to insert.
                   Assert.Equal("", Pick(main, main.ListBox5, "------"))
                   Assert.Equal("<audio></audio>", Pick(main, main.ListBox6, "sound content (5)"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Set_inserts_the_tag_at_the_caret_and_gives_the_clipboard_back_what_it_held()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>old</p>"
                   ' Select(3, 3) selects "old" in "<p>old</p>", so the insert replaces it.
                   main.RichTextBox1.Select(3, 3)
                   Pick(main, main.ListBox3, "bold text")
                   ' The clipboard is filled after the pick and before the click, to check that
                   ' Set leaves it holding what it held.
                   Clipboard.SetText("held before")
                   main.Button1.PerformClick()
                   ' "old" is replaced by "<b></b>" and the caret ends after the inserted tag.
                   Assert.Equal("<p><b></b></p>", main.RichTextBox1.Text)
                   Assert.Equal("held before", Clipboard.GetText())

                   Clipboard.Clear()
                   main.Button1.PerformClick()
                   ' The second pair lands right after the first, which shows the caret sat at the
                   ' end of the earlier insert.
                   Assert.Equal("<p><b></b><b></b></p>", main.RichTextBox1.Text)
                   ' An empty clipboard stays empty instead of keeping the tag.
                   Assert.False(Clipboard.ContainsText())

                   Pick(main, main.ListBox5, "------")
                   main.Button1.PerformClick()
                   ' With the box emptied by the separator, Set changes nothing.
                   Assert.Equal("<p><b></b><b></b></p>", main.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Preview_is_rewritten_on_each_edit_and_by_the_toolbar()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   ' AppendText raises TextChanged as well, so an edit like typing rewrites the
                   ' preview.
                   main.RichTextBox1.AppendText("<p>typed</p>")
                   Assert.Equal(main.RichTextBox1.Text, File.ReadAllText(Preview))
                   ' Deleting the file first shows the toolbar button writes it anew, not that an
                   ' old copy is found.
                   File.Delete(Preview)
                   main.ToolStripButton1.PerformClick()
                   Assert.Equal(main.RichTextBox1.Text, File.ReadAllText(Preview))
               End Sub)
    End Sub

    <Fact>
    Public Sub New_empties_the_editor()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.NeuToolStripMenuItem.PerformClick()
                   Assert.Equal("", main.RichTextBox1.Text)
                   ' The empty editor text is written to the preview too.
                   Assert.Equal("", File.ReadAllText(Preview))
               End Sub)
    End Sub

    <Fact>
    Public Sub Open_loads_the_chosen_project()
        Dim project = Path.Combine(folder, "opened.hppsf")
        ' Open loads the file's raw text into the editor, so plain HTML serves as a project.
        File.WriteAllText(project, "<p>opened</p>")
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   ' Queued before the click, since the open dialog blocks until UI answers it
                   ' with this path.
                   ui.Answer(project)
                   main.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal("<p>opened</p>", main.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_Project_from_the_menu_and_the_toolbar_writes_the_started_project_and_says_so()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("saved", Nothing)
                   ' The name given at start fixes this path; Save Project writes there without
                   ' asking for a file.
                   Dim project = Application.StartupPath & "\WebSites\saved.hppsf"
                   main.RichTextBox1.Text = "<p>menu</p>"
                   ' Each save opens one message, answered here by clicking its OK.
                   ui.Answer(Nothing)
                   main.ProjektSpeichernToolStripMenuItem.PerformClick()
                   Assert.Equal("<p>menu</p>", File.ReadAllText(project))
                   main.RichTextBox1.Text = "<p>toolbar</p>"
                   ui.Answer(Nothing)
                   main.SaveProject.PerformClick()
                   Assert.Equal("<p>toolbar</p>", File.ReadAllText(project))
                   ' Four dialogs: the two at start plus one for each save.
                   Assert.Equal(4, ui.Dialogs.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_Project_as_writes_the_chosen_file()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>as</p>"
                   ui.Answer(Path.Combine(folder, "copy.hppsf"))
                   main.SaveProjectAsToolStripMenuItem.PerformClick()
                   ' The chosen path is used as given, extension included.
                   Assert.Equal("<p>as</p>", File.ReadAllText(Path.Combine(folder, "copy.hppsf")))
                   Assert.Equal({"Save a HTML Studio Project", ""}, SaveToUnwritable(ui, main.SaveProjectAsToolStripMenuItem))
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_WebSite_and_Save_WebPage_write_the_page_to_the_chosen_file()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>site</p>"
                   ui.Answer(Path.Combine(folder, "site"))
                   main.SpeichernToolStripMenuItem.PerformClick()
                   ' A name typed without an extension is saved as site.html.
                   Assert.Equal("<p>site</p>", File.ReadAllText(Path.Combine(folder, "site.html")))
                   main.RichTextBox1.Text = "<p>page</p>"
                   ui.Answer(Path.Combine(folder, "page.html"))
                   main.SAveWebPage.PerformClick()
                   ' A name that already ends in .html keeps it.
                   Assert.Equal("<p>page</p>", File.ReadAllText(Path.Combine(folder, "page.html")))
                   ' Save WebPage shows the dialog titled for the WebSite.
                   Assert.Equal({"Save a HTML Studio WebSite", ""}, SaveToUnwritable(ui, main.SAveWebPage))
               End Sub)
    End Sub

    <Fact>
    Public Sub Close_deletes_preview_and_debug_reminds_to_save_and_ends()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   ' Debuggen first, so debug.html exists for Close to delete.
                   main.Debuggen.PerformClick()
                   ' Answers the reminder to save; with the two dialogs at start that makes three.
                   ui.Answer(Nothing)
                   main.BeendenToolStripMenuItem.PerformClick()
                   Assert.False(File.Exists(Preview))
                   Assert.False(File.Exists(Application.StartupPath & "debug.html"))
                   Assert.Equal(3, ui.Dialogs.Count)
                   ' Close ends by hiding Main.
                   Assert.False(main.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Code_Font_sets_the_editor_font()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   ' The font dialog's size list holds "14", so UI selects it there instead of
                   ' typing it.
                   ui.Answer("14")
                   main.SchriftToolStripMenuItem.PerformClick()
                   Assert.Equal(14, main.RichTextBox1.Font.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub Layout_Font_and_Tag_Font_set_the_font_of_the_tag_palette_and_Font_also_of_menu_and_toolbar()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   Dim palette As Control() = {main.ListBox2, main.ListBox3, main.ListBox4, main.ListBox5, main.ListBox6,
                       main.GroupBox1, main.GroupBox2, main.GroupBox3, main.GroupBox4, main.GroupBox5, main.TextBox1, main.Button1}
                   ui.Answer("14")
                   ' Code Font is chosen first to show it leaves the palette alone: the palette
                   ' sizes come only from the later choices.
                   main.SchriftToolStripMenuItem.PerformClick()
                   ui.Answer("16")
                   main.FontToolStripMenuItem.PerformClick()
                   Assert.All(palette, Sub(c) Assert.Equal(16, c.Font.Size))
                   Assert.Equal(16, main.MenuStrip1.Font.Size)
                   Assert.Equal(16, main.ToolStrip1.Font.Size)
                   ui.Answer("12")
                   ' Tag Font then sets 12 on the palette alone, leaving menu and toolbar at the
                   ' 16 that Font gave them.
                   main.TagFontToolStripMenuItem.PerformClick()
                   Assert.All(palette, Sub(c) Assert.Equal(12, c.Font.Size))
                   Assert.Equal(16, main.MenuStrip1.Font.Size)
                   Assert.Equal(16, main.ToolStrip1.Font.Size)
                   ' The fonts that earlier choices gave out still draw: the dialog has not disposed them.
                   For Each c As Control In {main.RichTextBox1, main.MenuStrip1, main.ToolStrip1}
                       ' GetHeight needs the font's native handle, so a disposed font would throw
                       ' here.
                       c.Font.GetHeight()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Print_prints_the_editor_text_on_the_printer_chosen_in_the_dialog()
        ' The print is expected as a new PDF in the PDF folder under HOME; the files there before
        ' are remembered so only a new one counts.
        Dim pdfs = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs, "*.pdf"), New String() {})
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>printed page</p>"
                   ' Nothing clicks the print dialog's OK with nothing typed, keeping the printer
                   ' already chosen in it.
                   ui.Answer(Nothing)
                   main.PrintToolStripMenuItem.PerformClick()
                   Assert.Equal("Print", ui.Dialogs.Last())
               End Sub)
        Dim printed As String = Nothing
        ' Up to 100 polls 300 ms apart, about 30 seconds, since the file appears only after the
        ' click has returned.
        For wait = 1 To 100
            printed = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs, "*.pdf").Except(before).FirstOrDefault(), Nothing)
            If printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(300)
        Next
        Assert.NotNull(printed)
        ' A further second lets the file be completed before it is read.
        Threading.Thread.Sleep(1000)
        ' With "-", pdftotext writes the text to standard output; the file name is quoted so
        ' spaces in it do no harm.
        Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Standard output is read to its end before WaitForExit, so a full pipe cannot block the
        ' process.
        Dim text = pdftotext.StandardOutput.ReadToEnd()
        pdftotext.WaitForExit()
        Assert.Contains("<p>printed page</p>", text)
    End Sub

    <Fact>
    Public Sub Export_writes_the_code_to_the_chosen_text_file()
        UI.Run(Sub(ui)
                   Dim main = ui.Start("test", Nothing)
                   main.RichTextBox1.Text = "<p>exported</p>"
                   ui.Answer(Path.Combine(folder, "code"))
                   main.ExportToolStripMenuItem.PerformClick()
                   ' Export saves a name typed without an extension as code.txt.
                   Assert.Equal("<p>exported</p>", File.ReadAllText(Path.Combine(folder, "code.txt")))
                   ' The export dialog is titled "Save As".
                   Assert.Equal({"Save As", ""}, SaveToUnwritable(ui, main.ExportToolStripMenuItem))
               End Sub)
    End Sub
End Class
