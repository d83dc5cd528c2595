''' <summary>
''' Form holding a list of HTML tags, opened from Main's menu.
''' </summary>
Public Class AllTags

End Class
