<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllTags
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"<!--...-->  comment", "<!DOCTYPE>  the document type", "<a>  hyperlink", "<abbr>  abbreviation", "<address>  contact information for the author/owner of a document", "<area>  area inside an image-map", "<article>  article (5)", "<aside>  content aside from the page content (5)", "<audio>  sound content (5)", "<b>  bold text", "<base>  base URL for all relative URLs in a document", "<bdi>  text that might be formatted in a different direction (5)", "<bdo>  overrides the current text direction", "<blockquote>  section that is quoted from another source", "<body>  the document's body", "<br>  single line break", "<button>  clickable button", "<canvas>  graphics drawn via scripting (5)", "<caption>  table caption", "<cite>  the title of a work", "<code>  piece of computer code", "<col>  column properties for each column", "<colgroup>  group of columns in a table", "<datalist>  pre-defined options for input controls (5)", "<dd>  description of a term in a description list", "<del>  deleted text", "<details>  details the user can view or hide (5)", "<dfn>  definition term", "<dialog>  dialog box or window (5)", "<div>  section in a document", "<dl>  description list", "<dt>  term in a description list", "<em>  emphasized text", "<embed>  container for an external application (5)", "<fieldset>  groups related elements in a form", "<figcaption>  caption for a <figure> element (5)", "<figure>  self-contained content (5)", "<footer>  footer for a document or section (5)", "<form>  HTML form for user input", "<h1> - <h6>  HTML headings", "<head>  information about the document", "<header>  header for a document or section (5)", "<hr>  thematic change in the content", "<html>  HTML document", "<i>  text in an alternate voice or mood", "<iframe>  inline frame", "<img>  image", "<input>  input control", "<ins>  inserted text", "<kbd>  keyboard input", "<keygen>  key-pair generator field (5)", "<label>  label for an <input> element", "<legend>  caption for a <fieldset> element", "<li>  list item", "<link>  relationship to an external resource (most used for style sheets)", "<main>  main content of a document (5)", "<map>  client-side image-map", "<mark>  marked/highlighted text (5)", "<menu>  list/menu of commands", "<menuitem>  command/menu item of a popup menu (5)", "<meta>  metadata about the document", "<meter>  scalar measurement within a known range (5)", "<nav>  navigation links (5)", "<noscript>  content for users without scripts", "<object>  embedded object", "<ol>  ordered list", "<optgroup>  group of related options in a drop-down list", "<option>  option in a drop-down list", "<output>  the result of a calculation (5)", "<p>  paragraph", "<param>  parameter for an object", "<pre>  preformatted text", "<progress>  progress of a task (5)", "<q>  short quotation", "<rp>  what to show where ruby annotations are not supported (5)", "<rt>  explanation/pronunciation of characters (5)", "<ruby>  ruby annotation (5)", "<s>  text that is no longer correct", "<samp>  sample output from a computer program", "<script>  client-side script", "<section>  section in a document (5)", "<select>  drop-down list", "<small>  smaller text", "<source>  media resources for media elements (5)", "<span>  section of text in a document", "<strong>  important text", "<style>  style information for a document", "<sub>  subscripted text", "<summary>  visible heading for a <details> element (5)", "<sup>  superscripted text", "<table>  table", "<tbody>  body content in a table", "<td>  cell in a table", "<textarea>  multiline input control (text area)", "<tfoot>  footer content in a table", "<th>  header cell in a table", "<thead>  header content in a table", "<time>  date/time (5)", "<title>  title for the document", "<tr>  row in a table", "<track>  text tracks for media elements (5)", "<u>  text that is stylistically different from normal text", "<ul>  unordered list", "<var>  variable", "<video>  video or movie (5)", "<wbr>  possible line-break"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(464, 561)
        Me.ListBox1.TabIndex = 0
        '
        'AllTags
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 561)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "AllTags"
        Me.Text = "All HTML Tags"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
