' A host form, as a data-entry program uses CRTBAR: it sets the bar up and writes the key of each
' button that raises Clicado.
Public Class HostForm
    Inherits Form

    Private WithEvents Barra As New CRToolBar80.CRTBAR()

    Public Sub New()
        Text = "CRTBAR"
        ClientSize = New Size(640, 120)
        Barra.Dock = DockStyle.Top
        Controls.Add(Barra)
        Barra.CR_PermiteSelecao = True
        Barra.CR_SetBarra("111221111")
        Barra.CR_MostraTitulo(True)
    End Sub

    Private Sub Barra_Clicado(ByVal Button As VBLibrary.VB6Button) Handles Barra.Clicado
        Console.WriteLine(Button.Key)
    End Sub

    Public Shared Sub Main()
        Application.Run(New HostForm())
    End Sub
End Class
