' Stands in for the TINY hardware licence lock's ActiveX control (AxTINYLib.AxTiny, from
' AxInterop.TINYLib). The lock is a device that is never attached here: every lock operation ends
' with the "lock not found" code, nothing is read from a lock and nothing written reaches one.
' No key, setting, file, variable, date or flag changes this.

Namespace TINYLib
    ' The lock's status code (the program imports this namespace and names nothing in it).
    Friend Module TinyCodes
        Friend Const LockNotFound As Integer = 1
    End Module
End Namespace

Namespace AxTINYLib

    ''' <summary>The invisible lock control: it keeps the settings it is given and never finds a lock.</summary>
    Public Class AxTiny
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
        End Sub

        Public Property OcxState As AxHost.State
        Public Property ServerIP As String = ""
        Public Property UserPassWord As String = ""
        Public Property NetWorkINIT As Boolean
        Public Property Initialize As Boolean
        Public Property ShowTinyInfo As Boolean

        Public ReadOnly Property TinyErrCode As Integer
            Get
                Return TINYLib.LockNotFound
            End Get
        End Property

        Public ReadOnly Property SpecialID As String = ""
        Public ReadOnly Property SerialNumber As String = ""

        Public Property DataPartition As String
            Get
                Return ""
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        Public Property Counter As Integer
            Get
                Return 0
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        Public Property Timer As Integer
            Get
                Return 0
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
