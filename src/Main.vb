' Main is an HTML source editor built around RichTextBox1, which holds the whole page and is the
' only content the save, open, export and print commands read or write. The five list boxes map a
' description to an empty tag pair in TextBox1, and Button1 pastes that snippet at the caret. On
' load the WebSites folder is made if absent and StartandSave asks for Projecktname and writes the
' first project file, which ProjecktSpeichern later overwrites. Every text change goes through
' Vorschau, which rewrites preview.html and points WebBrowser1 at it; PPRDebugger writes the same
' bytes to debug.html before showing the Debugger form.
Imports System.IO
Imports System.Text

Public Class Main
    ''' <summary>
    ''' Set only in StartandSave, which loops until the value is non-empty. ProjecktSpeichern and
    ''' the window title both build on it, so Main_Load must run StartandSave before any Save
    ''' Project command can target a real file.
    ''' </summary>
    Private Projecktname As String
    ''' <summary>
    ''' The WebSites folder, ending in a backslash. Callers append the project name and ".hppsf".
    ''' </summary>
    Private ProjectFolder As String = Application.StartupPath() & "\WebSites\"
    Private Sub AlleTagsAnzeigenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AllTags.Show()
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ClipboardText As String = My.Computer.Clipboard.GetText()
        My.Computer.Clipboard.SetText("<h2>Title</h2>")
        RichTextBox1.Paste()
        My.Computer.Clipboard.SetText(ClipboardText)

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' The menu command and the SaveProject toolbar button both call ProjecktSpeichern, so the two
    ''' always write the same file.
    ''' </summary>
    Private Sub ProjektSpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjektSpeichernToolStripMenuItem.Click
        ProjecktSpeichern()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click


        WebsiteSpeichern()

    End Sub

    ''' <summary>
    ''' The path strings here are built exactly as in Vorschau and PPRDebugger, so the existence
    ''' checks match the files those methods write. The reminder has only an OK button and offers no
    ''' way to cancel, and Application.Exit then closes every open form.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        If File.Exists(Application.StartupPath & "preview.html") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "preview.html")
        End If
        If File.Exists(Application.StartupPath & "debug.html") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "debug.html")
        End If
        MessageBox.Show("Save Your Project before You Close The App")
        DialogResult = DialogResult.OK
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The display text of the clicked item is compared as a string against each case. Nothing
    ''' selected, or any text not listed, falls to Case Else and empties TextBox1, so a following
    ''' Button1 click inserts nothing. Example: "HTML headings-3" yields "&lt;h3&gt;&lt;/h3&gt;".
    ''' "HTML headings" and "HTML headings-1" both give h1.
    ''' </summary>
    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        Select Case ListBox2.SelectedItem
            Case "the document type"
                TextBox1.Text = "<!DOCTYPE></!DOCTYPE> "

            Case "HTML document"
                TextBox1.Text = "<html></html>"
            Case "title for the document"
                TextBox1.Text = "<title></title>"
            Case "the document's body"
                TextBox1.Text = "<body></body>"
            Case "HTML headings-1"
                TextBox1.Text = "<h1></h1>"
            Case "HTML headings"
                TextBox1.Text = "<h1></h1>"
            Case "HTML headings-2"
                TextBox1.Text = "<h2></h2>"
            Case "HTML headings-3"
                TextBox1.Text = "<h3></h3>"
            Case "HTML headings-4"
                TextBox1.Text = "<h4></h4>"
            Case "HTML headings-5"
                TextBox1.Text = "<h5></h5>"
            Case "HTML headings-6"
                TextBox1.Text = "<h6></h6>"
            Case "paragraph"
                TextBox1.Text = "<p></p>"
            Case "single line break"
                TextBox1.Text = "<br></br>"
            Case "thematic change in the content"
                TextBox1.Text = "<hr></hr>"
            Case Else
                TextBox1.Text = ""
        End Select
    End Sub

    Private Sub AllTagsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllTagsToolStripMenuItem.Click
        AllTags.Show()
    End Sub

    ''' <summary>
    ''' Clearing the text raises TextChanged, so Vorschau rewrites preview.html as an empty page.
    ''' Projecktname is unchanged, so a later Save Project overwrites the startup project file with
    ''' whatever is typed next.
    ''' </summary>
    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click
        RichTextBox1.Text = ""
    End Sub

    Private Sub TemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemplateToolStripMenuItem.Click
        Template.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ClipboardText As String = My.Computer.Clipboard.GetText()
        My.Computer.Clipboard.SetText(TextBox1.Text)
        RichTextBox1.Paste()
        My.Computer.Clipboard.SetText(ClipboardText)
    End Sub

    ''' <summary>
    ''' The dialog result is not checked, so Cancel leaves FileName at its preset value and the read
    ''' is still attempted. Any failure to open or read is swallowed by the empty Catch and leaves
    ''' the editor as it was. A successful load replaces the text and raises TextChanged, which
    ''' refreshes the preview. Projecktname is not updated, so Save Project still writes to the
    ''' startup file, not to the file just opened.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim FileDialog1 As New OpenFileDialog()
        FileDialog1.FileName = "HTMLStudioWebSite"
        FileDialog1.Filter = "HTML Studio Project |*.hppsf"
        FileDialog1.Title = "Open a HTML Studio File"
        FileDialog1.ShowDialog()


        Try

            Dim MyReader As New StreamReader(FileDialog1.FileName)
            RichTextBox1.Text = MyReader.ReadToEnd()

            MyReader.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        Info.Show()
    End Sub

    ''' <summary>
    ''' Case labels must match the list text exactly, including the "(5)" suffix and the trailing
    ''' space in "emphasized text ". Several results end in a space, and that space is pasted into
    ''' the editor along with the tag pair.
    ''' </summary>
    Private Sub ListBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.Click
        Select Case ListBox3.SelectedItem
            Case "abbreviation"
                TextBox1.Text = "<abbr></abbr> "
            Case "contact information for the author/owner of a document/article"
                TextBox1.Text = "<address></address>"
            Case "bold text"
                TextBox1.Text = "<b></b>"
            Case "part of text that might be formatted in a different direction (5)"
                TextBox1.Text = "<bdi></bdi>"
            Case "Overrides the current text direction"
                TextBox1.Text = "<bdo></bdo>"
            Case "section that is quoted from another source"
                TextBox1.Text = "<blockquote></blockquote>"
            Case "the title of a work"
                TextBox1.Text = "<cite></cite>"
            Case "piece of computer code"
                TextBox1.Text = "<code></code>"
            Case "text that has been deleted from a document"
                TextBox1.Text = "<del></del>"
            Case "definition term"
                TextBox1.Text = "<dfn></dfn> "
            Case "emphasized text "
                TextBox1.Text = "<em></em> "
            Case "part of text in an alternate voice or mood"
                TextBox1.Text = "<i></i> "
            Case "text that has been inserted into a document"
                TextBox1.Text = "<ins></ins> "
            Case "keyboard input"
                TextBox1.Text = "<kbd></kbd> "
            Case "marked/highlighted text (5)"
                TextBox1.Text = "<mark></mark> "
            Case "scalar measurement within a known range (5)"
                TextBox1.Text = "<meter></meter> "
            Case "preformatted text"
                TextBox1.Text = "<pre></pre> "
            Case "Represents the progress of a task (5)"
                TextBox1.Text = "<progress></progress> "
            Case "short quotation"
                TextBox1.Text = "<q></q> "
            Case "what to show in browsers that do not support ruby annotations (5)"
                TextBox1.Text = "<rp></rp> "
            Case "explanation/pronunciation of characters (5)"
                TextBox1.Text = "<rt></rt> "
            Case "ruby annotation (for East Asian typography) (5)"
                TextBox1.Text = "<ruby></ruby> "
            Case "text that is no longer correct"
                TextBox1.Text = "<s></s> "
            Case "sample output from a computer program"
                TextBox1.Text = "<samp></samp> "
            Case "smaller text"
                TextBox1.Text = "<small></small> "
            Case "important text"
                TextBox1.Text = "<strong></strong>"
            Case "subscripted text"
                TextBox1.Text = "<sub></sub> "
            Case "date/time (5)"
                TextBox1.Text = "<time></time> "
            Case "text that should be stylistically different from normal text"
                TextBox1.Text = "<u></u> "
            Case "variable"
                TextBox1.Text = "<var></var> "
            Case "possible line-break"
                TextBox1.Text = "<wbr></wbr> "
            Case "superscripted text"
                TextBox1.Text = "<sup></sup> "
            Case Else
                TextBox1.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Works the same way as ListBox2_Click. Each known description fills TextBox1 with its tag
    ''' pair, and any other value clears it.
    ''' </summary>
    Private Sub ListBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.Click
        Select Case ListBox4.SelectedItem
            Case "HTML form for user input"
                TextBox1.Text = "<form></form> "
            Case "input control"
                TextBox1.Text = "<input></input>"
            Case "multiline input control (text area)"
                TextBox1.Text = "<textarea></textarea>"
            Case "clickable button"
                TextBox1.Text = "<button></button>"
            Case "drop-down list"
                TextBox1.Text = "<select></select>"
            Case "group of related options in a drop-down list"
                TextBox1.Text = "<optgroup></optgroup>"
            Case "option in a drop-down list"
                TextBox1.Text = "<option></option>"
            Case "label for an <input> element"
                TextBox1.Text = "<label></label>"
            Case "groups related elements in a form"
                TextBox1.Text = "<fieldset></fieldset>"
            Case "Defines a caption for a <fieldset> element"
                TextBox1.Text = "<legend></legend> "
            Case "list of pre-defined options for input controls (5)"
                TextBox1.Text = "<datalist></datalist> "
            Case "key-pair generator field (for forms) (5)"
                TextBox1.Text = "<keygen></keygen> "
            Case "the result of a calculation (5)"
                TextBox1.Text = "<output></output> "
            Case Else
                TextBox1.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' List and table descriptions map to their tag pairs here. As in the other list boxes, an
    ''' unmatched item leaves TextBox1 empty.
    ''' </summary>
    Private Sub ListBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.Click
        Select Case ListBox5.SelectedItem
            Case "unordered list"
                TextBox1.Text = "<ul></ul> "
            Case "ordered list"
                TextBox1.Text = "<ol></ol>"
            Case "list item"
                TextBox1.Text = "<li></li>"
            Case "description list"
                TextBox1.Text = "<dl></dl>"
            Case "term/name in a description list"
                TextBox1.Text = "<dt></dt>"
            Case "description of a term/name in a description list"
                TextBox1.Text = "<dd></dd>"
            Case "list/menu of commands"
                TextBox1.Text = "<menu></menu>"
            Case "command/menu item that the user can invoke from a popup menu (5)"
                TextBox1.Text = "<menuitem></menuitem>"
            Case "table"
                TextBox1.Text = "<table></table>"
            Case "table caption"
                TextBox1.Text = "<caption></caption> "
            Case "header cell in a table"
                TextBox1.Text = "<th></th> "
            Case "row in a table"
                TextBox1.Text = "<tr></tr> "
            Case "cell in a table"
                TextBox1.Text = "<td></td> "
            Case "header content in a table"
                TextBox1.Text = "<thead></thead> "
            Case "body content in a table"
                TextBox1.Text = "<tbody></tbody> "
            Case "footer content in a table"
                TextBox1.Text = "<tfoot></tfoot> "
            Case "column properties for each column"
                TextBox1.Text = "<col></col> "
            Case "group of one or more columns in a table for formatting"
                TextBox1.Text = "<colgroup></colgroup> "
            Case Else
                TextBox1.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Image and media descriptions map to their tag pairs here. Some results carry a trailing
    ''' space, which Button1 pastes as well.
    ''' </summary>
    Private Sub ListBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.Click
        Select Case ListBox6.SelectedItem
            Case "image"
                TextBox1.Text = "<img></img> "
            Case "client-side image-map"
                TextBox1.Text = "<map></map>"
            Case "area inside an image-map"
                TextBox1.Text = "<area></area>"
            Case "draw graphics, on the fly, via scripting (usually JavaScript) (5)"
                TextBox1.Text = "<canvas></canvas>"
            Case "caption for a <figure> element (5)"
                TextBox1.Text = "<figcaption></figcaption>"
            Case "self-contained content (5)"
                TextBox1.Text = "<figure></figure>"
            Case "sound content (5)"
                TextBox1.Text = "<audio></audio>"
            Case "multiple media resources for media elements (5)"
                TextBox1.Text = "<source></source>"
            Case "text tracks for media elements (5)"
                TextBox1.Text = "<track></track>"
            Case "video or movie (5)"
                TextBox1.Text = "<video></video> "
            Case Else
                TextBox1.Text = ""
        End Select
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Vorschau()
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged

    End Sub

    Private Sub CodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodeToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The Debuggen button, the Debug menu item and the F5 key in Main_KeyDown all end in
    ''' PPRDebugger.
    ''' </summary>
    Private Sub Debuggen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Debuggen.Click
        PPRDebugger()
    End Sub

    Private Sub DebugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebugToolStripMenuItem.Click
        PPRDebugger()
    End Sub


    Private Sub SAveWebPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAveWebPage.Click
        WebsiteSpeichern()
    End Sub




    Private Sub SaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProject.Click
        ProjecktSpeichern()
    End Sub

    ''' <summary>
    ''' Only F5 is acted on. Every other key passes through without effect.
    ''' </summary>
    Private Sub Main_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                PPRDebugger()

        End Select
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The snippet is inserted through the clipboard so that Paste puts it at the caret and
        ' replaces any selection. Only the previous clipboard text is saved and put back
        ' afterwards; a clipboard that held no text is left empty. An empty tag box inserts nothing.
        If TextBox1.Text = "" Then Exit Sub
        Dim ClipboardText As String = My.Computer.Clipboard.GetText()
        My.Computer.Clipboard.SetText(TextBox1.Text)
        RichTextBox1.Paste()
        If ClipboardText = "" Then My.Computer.Clipboard.Clear() Else My.Computer.Clipboard.SetText(ClipboardText)

    End Sub
    ''' <summary>
    ''' Saves with no dialog, to ProjectFolder plus Projecktname. The file is overwritten each time.
    ''' </summary>
    Sub ProjecktSpeichern()
        Try

            ' StreamWriter creates the file or truncates an existing one. Example: with
            ' Projecktname "demo" the target is the startup folder, then "WebSites\demo.hppsf". A
            ' path error lands in the Catch and is shown as a message, and the success message is
            ' skipped.
            Dim MyWriter As New StreamWriter(ProjectFolder & Projecktname & ".hppsf")
            MyWriter.Write(RichTextBox1.Text)
            MyWriter.Close()
            MessageBox.Show("Project " + Projecktname + " is Saved at " & ProjectFolder)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The editor text is written unchanged whichever filter entry is chosen, so the .html and .php
    ''' outputs hold identical bytes. Projecktname is not touched, so this saves a copy of the page,
    ''' not the project.
    ''' </summary>
    Sub WebsiteSpeichern()

        Dim FileDialog1 As New SaveFileDialog()
        FileDialog1.FileName = "index"
        FileDialog1.Filter = "HTML WebSite |*.html |PHP WebSite |*.php"
        FileDialog1.Title = "Save a HTML Studio WebSite"
        ' Cancel leaves without writing. Write errors below are caught and shown.
        If FileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub


        Try

            Dim MyWriter As New StreamWriter(FileDialog1.FileName)
            MyWriter.Write(RichTextBox1.Text)
            MyWriter.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' InputBox returns an empty string both for an empty entry and for Cancel, so the GoTo repeats
    ''' the prompt until some non-empty name is typed. A project with the same name is overwritten
    ''' with the current editor text. If the write fails, the error is shown, but the name is still
    ''' kept and used for the title and for later saves. The closing Vorschau call puts the current
    ''' text into the preview pane.
    ''' </summary>
    Sub StartandSave()

1:
        Projecktname = InputBox("Type in a Project Name", "HTML Studio")
        If Projecktname = "" Then
            GoTo 1
        End If
        Try

            Dim MyWriter As New StreamWriter(ProjectFolder & Projecktname & ".hppsf")
            MyWriter.Write(RichTextBox1.Text)
            MyWriter.Close()
            MessageBox.Show("Project " & Projecktname & " is Createt at " & ProjectFolder & Projecktname)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Me.Text = Projecktname & " - HTML Studio 1.03"
        Vorschau()

    End Sub


    ''' <summary>
    ''' Both branches end in StartandSave. The Else branch only creates the folder first, so the
    ''' first write into ProjectFolder has somewhere to go.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Directory.Exists(ProjectFolder) = True Then
            StartandSave()
        Else
            My.Computer.FileSystem.CreateDirectory(ProjectFolder)
            StartandSave()


        End If

    End Sub

    Private Sub ToolStripButton1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Vorschau()
    End Sub
    ''' <summary>
    ''' Runs on every TextChanged, so each keystroke rewrites the whole file. File.Create truncates
    ''' an existing preview, and the stream is closed before Navigate so the browser reads complete
    ''' content. GetBytes never emits the byte-order mark, even when the encoding is built with
    ''' True, so the file is plain UTF-8. Example: "&lt;h1&gt;Hi&lt;/h1&gt;" is written as 11 bytes.
    ''' </summary>
    Sub Vorschau()
        Dim FilePath As String = Application.StartupPath() & "preview.html"
        Dim MyFile As FileStream = File.Create(FilePath)
        Dim info As Byte() = New UTF8Encoding(True).GetBytes(RichTextBox1.Text)
        MyFile.Write(info, 0, info.Length)
        MyFile.Close()
        WebBrowser1.Navigate(FilePath)

    End Sub
    ''' <summary>
    ''' Produces the same bytes as Vorschau, but to debug.html and without navigating WebBrowser1.
    ''' The file is fully written and closed before Debugger.Show() is called.
    ''' </summary>
    Sub PPRDebugger()
        Dim FilePath As String = Application.StartupPath() & "debug.html"
        Dim MyFile As FileStream = File.Create(FilePath)
        Dim info As Byte() = New UTF8Encoding(True).GetBytes(RichTextBox1.Text)
        MyFile.Write(info, 0, info.Length)
        MyFile.Close()
        Debugger.Show()
    End Sub

    ''' <summary>
    ''' Printing starts only when the dialog returns OK. The chosen printer settings are copied onto
    ''' PrintDocument1 first, so Print uses them, and the page content comes from
    ''' PrintDocument1_PrintPage.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        Else
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Writes the raw editor text to a .txt file. Cancel exits before the write, and write errors
    ''' are shown as a message. Neither Projecktname nor the project file is affected.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Dim FileDialog1 As New SaveFileDialog()
        FileDialog1.FileName = "Export Code"
        FileDialog1.Filter = "Textfile|*.txt"
        FileDialog1.Title = ""
        If FileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub


        Try

            Dim MyWriter As New StreamWriter(FileDialog1.FileName)
            MyWriter.Write(RichTextBox1.Text)
            MyWriter.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click

        ' The dialog result is not checked. On Cancel, FontDialog1.Font keeps its last value and
        ' is applied again. Under Mono the dialog disposes the font it handed out when it is shown
        ' again; setting the font gives the dialog a copy of its own, so the controls keep theirs.
        FontDialog1.Font = FontDialog1.Font
        FontDialog1.ShowDialog()
        ListBox2.Font = FontDialog1.Font
        ListBox3.Font = FontDialog1.Font
        ListBox4.Font = FontDialog1.Font
        ListBox5.Font = FontDialog1.Font
        ListBox6.Font = FontDialog1.Font
        GroupBox1.Font = FontDialog1.Font
        GroupBox2.Font = FontDialog1.Font
        GroupBox3.Font = FontDialog1.Font
        GroupBox4.Font = FontDialog1.Font
        GroupBox5.Font = FontDialog1.Font
        MenuStrip1.Font = FontDialog1.Font
        ToolStrip1.Font = FontDialog1.Font
        TextBox1.Font = FontDialog1.Font
        Button1.Font = FontDialog1.Font
    End Sub

    ''' <summary>
    ''' Follows the same sequence as FontToolStripMenuItem_Click and shares the same FontDialog1,
    ''' but it leaves MenuStrip1 and ToolStrip1 at their current fonts. The dialog result is again
    ''' not checked.
    ''' </summary>
    Private Sub TagFontToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TagFontToolStripMenuItem.Click
        FontDialog1.Font = FontDialog1.Font
        FontDialog1.ShowDialog()
        ListBox2.Font = FontDialog1.Font
        ListBox3.Font = FontDialog1.Font
        ListBox4.Font = FontDialog1.Font
        ListBox5.Font = FontDialog1.Font
        ListBox6.Font = FontDialog1.Font
        GroupBox1.Font = FontDialog1.Font
        GroupBox2.Font = FontDialog1.Font
        GroupBox3.Font = FontDialog1.Font
        GroupBox4.Font = FontDialog1.Font
        GroupBox5.Font = FontDialog1.Font
        TextBox1.Font = FontDialog1.Font
        Button1.Font = FontDialog1.Font
    End Sub

    ''' <summary>
    ''' Writes to the chosen path only. Projecktname and ProjectFolder stay unchanged, so Save Project
    ''' still targets the startup file.
    ''' </summary>
    Private Sub SaveProjectAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProjectAsToolStripMenuItem.Click
        Dim FileDialog1 As New SaveFileDialog()
        FileDialog1.FileName = "HTML Studio WebSite"
        FileDialog1.Filter = "HTML Studio Project |*.hppsf"
        FileDialog1.Title = "Save a HTML Studio Project"
        If FileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub


        Try

            Dim MyWriter As New StreamWriter(FileDialog1.FileName)
            MyWriter.Write(RichTextBox1.Text)
            MyWriter.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only RichTextBox1 takes the chosen font. FontDialog1 is shared with the two other font
    ''' commands, so the dialog opens on whichever font any of them last picked. Because the result
    ''' is not checked, Cancel applies that last font to the editor.
    ''' </summary>
    Private Sub SchriftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchriftToolStripMenuItem.Click
        FontDialog1.Font = FontDialog1.Font
        FontDialog1.ShowDialog()
        RichTextBox1.Font = FontDialog1.Font
    End Sub

    ''' <summary>
    ''' The whole text is drawn once at offset 12,12, and HasMorePages is never set, so printing
    ''' always produces one page. DrawString with only a point breaks lines at newlines, not at the
    ''' page edge, so longer content is cut off. The font follows the editor's size, not its family,
    ''' and Using disposes it after drawing.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Using PrintFont As New Font("Segoe UI", RichTextBox1.Font.Size, FontStyle.Regular)
            e.Graphics.DrawString(RichTextBox1.Text, PrintFont, Brushes.Black, 12, 12)
        End Using
    End Sub


    ''' <summary>
    ''' This is the TextChanged handler wired to the editor. Typing, pasting from Button1, Open and
    ''' New all pass through it, so the preview pane stays in step with RichTextBox1.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        Vorschau()
    End Sub
End Class
