' Stand-in for VBLibrary's helpers (the support library of a VB6-to-.NET migration tool, not
' served by any registry): VB6's functions.
<AttributeUsage(AttributeTargets.Class)>
Public Class VB6ObjectAttribute
    Inherits Attribute

    Public Sub New(ByVal progId As String)
        Me.ProgId = progId
    End Sub

    Public ReadOnly Property ProgId As String
End Class

Public Module VB6Methods
    Public Function Len6(ByVal text As String) As Integer
        Return Len(text)
    End Function

    Public Function String6(ByVal count As Integer, ByVal character As String) As String
        Return StrDup(count, character)
    End Function

    Public Sub DoEvents6()
        Application.DoEvents()
    End Sub
End Module

Public Module VisualBasic6_Support
    ' Nothing in this stand-in needs setting up before VB6 code runs.
    Public Sub EnsureVB6LibraryInitialization()
    End Sub
End Module
