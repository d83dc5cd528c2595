' Stand-in for Fireball.Syntax.SyntaxDocument of the Fireball code editor library, which no
' package registry serves. It holds only the members that HTML Studio's designer sets, and keeps
' what is set; it does no syntax work of its own.
Namespace Fireball.Syntax
    Public Class SyntaxDocument
        Inherits System.ComponentModel.Component

        Public Property Lines As String()
        Public Property MaxUndoBufferSize As Integer
        Public Property Modified As Boolean
        Public Property UndoStep As Integer

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
