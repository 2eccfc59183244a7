' Stands in for the event-argument types of Telerik.WinControls.UI.RadGridView's events. The
' program's handlers read no member of them, so they carry nothing.

Namespace Telerik.WinControls.UI

    ''' <summary>Raised with RowsChanged and FilterChanged.</summary>
    Public Class GridViewCollectionChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Raised with RowsChanging.</summary>
    Public Class GridViewCollectionChangingEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Raised with CellFormatting.</summary>
    Public Class CellFormattingEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Raised with RowFormatting.</summary>
    Public Class RowFormattingEventArgs
        Inherits EventArgs
    End Class

End Namespace
