''' <summary>
''' Shown in place of a page that the current user has no right to open.
''' </summary>
Public Class UCAccessDenied
End Class
