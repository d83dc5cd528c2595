Public Class Template

    ''' <summary>
    ''' Puts the template into Main's editor, whose TextChanged previews it, and closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Main.RichTextBox1.Text = TextBox1.Text
        Me.Close()
    End Sub
End Class
