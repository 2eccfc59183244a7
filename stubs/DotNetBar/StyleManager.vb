' Stand-in for DevComponents DotNetBar's StyleManager: a component holding the application's style.
Namespace DevComponents.DotNetBar

    ' Keeps one style for the whole process, as the vendor's manager styles the whole application.
    Public Class StyleManager
        Inherits Component

        Private Shared _style As eStyle = eStyle.Office2007Blue

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
            Get
                Return _style
            End Get
            Set(value As eStyle)
                _style = value
            End Set
        End Property

    End Class

End Namespace
