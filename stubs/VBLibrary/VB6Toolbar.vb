' Stand-in for VBLibrary's VB6Toolbar, VB6Button and VB6ButtonEventHandler (the support library
' of a VB6-to-.NET migration tool, not served by any registry): VB6's Toolbar over a ToolStrip,
' whose items carry their key in the Tag as "Key<CR>NAME<LF>".
Public Delegate Sub VB6ButtonEventHandler(ByVal Button As VB6Button)

Public Class VB6Button
    Private ReadOnly mItem As ToolStripItem

    Friend Sub New(ByVal item As ToolStripItem)
        mItem = item
    End Sub

    Public ReadOnly Property Key As String
        Get
            For Each pair As String In CStr(mItem.Tag).Split(ChrW(10))
                Dim parts() As String = pair.Split(ChrW(13))
                If parts(0) = "Key" Then Return parts(1)
            Next
            Return ""
        End Get
    End Property

    ' The button's own setting, also before its form is on screen.
    Public Property Visible As Boolean
        Get
            Return mItem.Available
        End Get
        Set(ByVal value As Boolean)
            mItem.Available = value
        End Set
    End Property

    Public Property Enabled As Boolean
        Get
            Return mItem.Enabled
        End Get
        Set(ByVal value As Boolean)
            mItem.Enabled = value
        End Set
    End Property

    Public Property Caption As String
        Get
            Return mItem.Text
        End Get
        Set(ByVal value As String)
            mItem.Text = value
        End Set
    End Property
End Class

Public Class VB6Buttons
    Private ReadOnly mToolbar As VB6Toolbar

    Friend Sub New(ByVal toolbar As VB6Toolbar)
        mToolbar = toolbar
    End Sub

    ' By 1-based position, separators counted.
    Public ReadOnly Property Item(ByVal index As Integer) As VB6Button
        Get
            Return New VB6Button(mToolbar.ToolStrip.Items(index - 1))
        End Get
    End Property

    Public ReadOnly Property Item(ByVal key As String) As VB6Button
        Get
            For index As Integer = 1 To Count()
                If Item(index).Key = key Then Return Item(index)
            Next
            Throw New ArgumentException("No button has the key " & key, NameOf(key))
        End Get
    End Property

    Public Function Count() As Integer
        Return mToolbar.ToolStrip.Items.Count
    End Function
End Class

Public Class VB6Toolbar
    Inherits Control
    Implements ISupportInitialize

    Public Event ButtonClick As VB6ButtonEventHandler

    Public Property ToolStrip As ToolStrip
    Public Property ButtonHeight As Single
    Public Property ButtonWidth As Single
    Public Property ImageList As VB6ImageList
    Public ReadOnly Property Buttons As New VB6Buttons(Me)

    Private Sub Item_Click(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent ButtonClick(New VB6Button(CType(sender, ToolStripItem)))
    End Sub

    Public Overrides Sub Refresh()
        MyBase.Refresh()
        ToolStrip.Refresh()
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    ' The designer has added the strip's items by now.
    Public Sub EndInit() Implements ISupportInitialize.EndInit
        For Each item As ToolStripItem In ToolStrip.Items
            AddHandler item.Click, AddressOf Item_Click
        Next
    End Sub
End Class
