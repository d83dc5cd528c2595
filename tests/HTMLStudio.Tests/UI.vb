Imports System.Runtime.ExceptionServices

''' <summary>
''' Runs a test as the program's UI thread and answers the modal dialogs that it opens, as a user
''' would: each answer is chosen from the dialog's list that holds it (a font size) or else typed
''' into its text or file name box (Nothing types nothing), then its OK, Save or Open button is
''' clicked. A dialog that no answer is left for is cancelled, so that no test hangs on it.
''' </summary>
Friend Class UI
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    ''' <summary>The titles of the dialogs that opened, in order.</summary>
    Public ReadOnly Dialogs As New List(Of String)

    ''' <summary>
    ''' Runs test on a thread of its own, which gets its own default instances of the forms, and
    ''' fails after a minute.
    ''' </summary>
    Public Shared Sub Run(ByVal test As Action(Of UI))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim ui As New UI()
                Try
                    test(ui)
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    ui.Ticker.Stop()
                    For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the test did not end within a minute")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub New()
        Ticker.Start()
    End Sub

    Public Sub Answer(ByVal text As String)
        answers.Enqueue(text)
    End Sub

    ''' <summary>Starts the program as its Sub Main does, answering the dialogs on the way.</summary>
    Public Function Start(ByVal ParamArray texts() As String) As Main
        For Each text As String In texts
            Answer(text)
        Next
        HTML_Studio.My.MyProject.Forms.Main.Show()
        Application.DoEvents()
        Return HTML_Studio.My.MyProject.Forms.Main
    End Function

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not f.InvokeRequired AndAlso seen.Add(f)).ToList()
            Dialogs.Add(form.Text)
            ' A dialog component shows the same form each time: once hidden, it counts as new.
            AddHandler form.VisibleChanged, Sub() seen.Remove(form)
            If answers.Count = 0 Then
                form.DialogResult = DialogResult.Cancel
                Continue For
            End If
            Dim text = answers.Dequeue()
            Dim list = form.Controls.OfType(Of ListBox)().FirstOrDefault(Function(l) l.Items.Contains(text))
            If list IsNot Nothing Then
                list.SelectedItem = text
            ElseIf text IsNot Nothing Then
                Dim box As Control = form.Controls.OfType(Of TextBox)().FirstOrDefault()
                If box Is Nothing Then box = form.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                box.Text = text
            End If
            Dim ok = form.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Visible AndAlso {"OK", "Save", "Open"}.Contains(b.Text))
            If ok Is Nothing Then form.DialogResult = DialogResult.Cancel Else ok.PerformClick()
        Next
    End Sub
End Class
