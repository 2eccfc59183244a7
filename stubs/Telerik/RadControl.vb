' Stands in for Telerik.WinControls.RadControl, the base class of the Telerik controls. The
' designers cast a grid to it to set BackColor, Font, ForeColor and Text, so a plain Control does.

Namespace Telerik.WinControls

    ''' <summary>Base of the stand-in Telerik controls: a plain Control.</summary>
    Public Class RadControl
        Inherits Control
    End Class

End Namespace
