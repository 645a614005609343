' Stand-in for VBLibrary's VB6UserControl (the support library of a VB6-to-.NET migration tool,
' not served by any registry): the base of a migrated UserControl, with VB6's Initialize event
' and its sizes in twips.
Public Interface IVB6ComponentContainer
End Interface

Public Class VB6UserControl
    Inherits UserControl
    Implements ISupportInitialize, IVB6ComponentContainer

    Protected Property ObjectIsInitializing As Boolean

    Protected Overridable Sub InitializeComponents()
    End Sub

    ' VB6's Initialize event: runs once the designer's components exist.
    Protected Overridable Sub UserControl_Initialize_VB6()
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        UserControl_Initialize_VB6()
    End Sub

    Private Shared Function TwipsPerPixel(ByVal vertical As Boolean) As Single
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return 1440.0F / If(vertical, g.DpiY, g.DpiX)
        End Using
    End Function

    Public WriteOnly Property HeightTwips As Single
        Set(ByVal value As Single)
            Height = CInt(value / TwipsPerPixel(True))
        End Set
    End Property

    Public WriteOnly Property WidthTwips As Single
        Set(ByVal value As Single)
            Width = CInt(value / TwipsPerPixel(False))
        End Set
    End Property
End Class
