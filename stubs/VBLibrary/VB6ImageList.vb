' Stand-in for VBLibrary's VB6ImageList (the support library of a VB6-to-.NET migration tool,
' not served by any registry): VB6's ImageList, holding the Windows Forms ImageList it wraps.
Public Class VB6ImageList
    Implements ISupportInitialize

    Public Property ImageList As ImageList
    Public Property MaskColor As Color
    Public Property Name As String
    Public Property Name6 As String
    Public Property ParentForm As IVB6ComponentContainer

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
