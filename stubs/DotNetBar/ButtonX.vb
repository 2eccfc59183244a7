' Stand-in for DevComponents DotNetBar's ButtonX: a WinForms Button with the colour table, style,
' fixed image size and tooltip that the program's designers set.
Namespace DevComponents.DotNetBar

    ' A push button: ColorTable tints it, flat styles flatten it, ImageFixedSize scales its Image.
    Public Class ButtonX
        Inherits Button

        Private _colorTable As eButtonColor
        Private _style As eDotNetBarStyle
        Private _image As Image
        Private _imageFixedSize As Size
        Private _tooltip As String = ""
        Private _tip As ToolTip

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property ColorTable As eButtonColor
            Get
                Return _colorTable
            End Get
            Set(value As eButtonColor)
                _colorTable = value
                ApplyLook()
            End Set
        End Property

        Public Property Style As eDotNetBarStyle
            Get
                Return _style
            End Get
            Set(value As eDotNetBarStyle)
                _style = value
                ApplyLook()
            End Set
        End Property

        ' The image as given; the button shows it scaled to ImageFixedSize when that is set.
        Public Shadows Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                MyBase.Image = FitImage(_image, _imageFixedSize)
            End Set
        End Property

        Public Property ImageFixedSize As Size
            Get
                Return _imageFixedSize
            End Get
            Set(value As Size)
                _imageFixedSize = value
                MyBase.Image = FitImage(_image, _imageFixedSize)
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = If(value, "")
                If _tip Is Nothing Then _tip = New ToolTip()
                _tip.SetToolTip(Me, _tooltip)
            End Set
        End Property

        Private Sub ApplyLook()
            Dim flat = _colorTable = eButtonColor.Flat OrElse _style = eDotNetBarStyle.Metro OrElse
                       _style = eDotNetBarStyle.OfficeMobile2014 OrElse _style = eDotNetBarStyle.VS2010
            FlatStyle = If(flat, FlatStyle.Flat, FlatStyle.Standard)
            UseVisualStyleBackColor = False
            Select Case _colorTable
                Case eButtonColor.BlueWithBackground : BackColor = Color.FromArgb(208, 225, 247)
                Case eButtonColor.OrangeWithBackground : BackColor = Color.FromArgb(255, 226, 175)
                Case eButtonColor.Magenta : BackColor = Color.FromArgb(240, 214, 240)
                Case eButtonColor.Office2007WithBackground : BackColor = Color.FromArgb(221, 232, 243)
                Case Else : BackColor = SystemColors.Control
            End Select
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _tip IsNot Nothing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ' Helpers shared by the stand-ins.
    Friend Module ImageHelper

        ' The image scaled to size, or the image itself when no size is given or it already fits.
        Friend Function FitImage(img As Image, size As Size) As Image
            If img Is Nothing OrElse size.Width <= 0 OrElse size.Height <= 0 OrElse img.Size = size Then Return img
            Return New Bitmap(img, size)
        End Function

    End Module

End Namespace
