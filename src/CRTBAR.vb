' Wraps a VB6-style toolbar in a user control that forwards button clicks as the Clicado event and
' lets a host drive button state by enum or by a nine-digit status string. The host methods pick a
' button by enum value or by key name, and both paths keep the print and ordering separators in
' step with the buttons beside them. Each public method works under On Error Resume Next, so a
' failing button lookup does not stop the rest of the method. The selection flag must be set
' before CR_SetBarra runs, because that method reads it.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports VBLibrary

<ProgId("CRToolBar77.CRTBAR")> _
<VB6ObjectAttribute("CRToolBar77.CRTBAR")> _
<ToolboxItem(True)> _
Partial Public Class CRTBAR
	Inherits VB6UserControl
	
    Private mModeloNovo As Boolean
	''' <summary>
	''' Defaults to False, so CR_SetBarra keeps SELECT disabled unless the host sets
	''' CR_PermiteSelecao to True first.
	''' </summary>
	Private mPermiteSelecao As Boolean
	Private mWidth As Single

#Region "Support for VB6 Events"

    ''' <summary>
    ''' Raised both for real toolbar clicks and for clicks simulated through CR_ClicaBotao, so a
    ''' handler cannot tell the two apart.
    ''' </summary>
    Public Event Clicado As VB6ButtonEventHandler

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponents()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub InitializeComponents()
        ObjectIsInitializing = True
        InitializeComponent()
        ObjectIsInitializing = False
    End Sub
	
	'simula propriedades....
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> WriteOnly Property CR_PermiteSelecao() As Boolean
		Set(ByVal Value As Boolean)
			mPermiteSelecao = Value
		End Set
	End Property
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> WriteOnly Property CR_ModeloNovo() As Boolean
		Set(ByVal Value As Boolean)
			mModeloNovo = Value
		End Set
	End Property
	
	
    Private Sub Toolbar1_ButtonClick(ByVal Button As VBLibrary.VB6Button) Handles Toolbar1.ButtonClick
        RaiseEvent Clicado(Button)
    End Sub
	
	
	'simula click em determinados botões
	Public Sub CR_ClicaBotao(ByVal pBotao As crEnumTBBotoes)
		On Error Resume Next 
        Dim i As Short
		' The two ordering members map to the button one past their enum value, while every other
		' member uses its value as the item index. For example, a value n becomes item n+1.
		' CR_BotaoAtivo and CR_SetBotao use the same mapping.
		If pBotao = crEnumTBBotoes.cr8OrdCodigo Or pBotao = crEnumTBBotoes.cr9OrdNome Then
			i = CShort(pBotao) + 1
		Else
			i = CShort(pBotao)
		End If
		' Calls the click handler directly, so listeners get the Clicado event even when the
		' button is hidden or disabled.
		Toolbar1_ButtonClick(Toolbar1.Buttons.Item(i))
	End Sub
	
	Public Function CR_BotaoAtivo(ByVal pBotao As crEnumTBBotoes) As Boolean
        On Error Resume Next
        Dim i As Short
		If pBotao = crEnumTBBotoes.cr8OrdCodigo Or pBotao = crEnumTBBotoes.cr9OrdNome Then i = CShort(pBotao) + 1 Else i = CShort(pBotao)
        ' The result is set to False first, so it stays False unless the button is both visible
        ' and enabled.
        CR_BotaoAtivo = False
		If Toolbar1.Buttons.Item(i).Visible = True Then
			If Toolbar1.Buttons.Item(i).Enabled = True Then
                CR_BotaoAtivo = True
			End If
		End If
	End Function
	
	'simula a mudança de status da barra de acordo com o menu
    Public Sub CR_SetBotao(ByVal pBotao As crEnumTBBotoes, ByRef pStatus As crEnumTBBotaoStatus)
        On Error Resume Next
        Dim i As Short
        If pBotao = crEnumTBBotoes.cr8OrdCodigo Or pBotao = crEnumTBBotoes.cr9OrdNome Then i = CShort(pBotao) + 1 Else i = CShort(pBotao)
        ' A status that matches none of the three cases changes neither visibility nor enabled
        ' state.
        Select Case pStatus
            Case crEnumTBBotaoStatus.cr0BotaoInvisivel
                Toolbar1.Buttons.Item(i).Visible = False

            Case crEnumTBBotaoStatus.cr1BotaoHabilitado
                Toolbar1.Buttons.Item(i).Visible = True
                Toolbar1.Buttons.Item(i).Enabled = True

            Case crEnumTBBotaoStatus.cr2BotaoDesabilitado
                Toolbar1.Buttons.Item(i).Visible = True
                Toolbar1.Buttons.Item(i).Enabled = False

        End Select

        ' The print separator follows only the status given in this call.
        If pBotao = crEnumTBBotoes.cr7Imprime Then
            If pStatus = crEnumTBBotaoStatus.cr0BotaoInvisivel Then
                Toolbar1.Buttons.Item("IMPSEP").Visible = False
            Else
                Toolbar1.Buttons.Item("IMPSEP").Visible = True
            End If
        End If

        ' Hiding either ordering button hides ORDSEP here, even while the other ordering button is
        ' still visible.
        If (pBotao = crEnumTBBotoes.cr8OrdCodigo Or pBotao = crEnumTBBotoes.cr9OrdNome) Then
            If pStatus = crEnumTBBotaoStatus.cr0BotaoInvisivel Then
                Toolbar1.Buttons.Item("ORDSEP").Visible = False
            Else
                Toolbar1.Buttons.Item("ORDSEP").Visible = True
            End If
        End If
    End Sub

    Public Sub CR_SetBarra(ByVal pOperacao As String)
        On Error Resume Next
        Dim x As Short
        Dim j As Short
        Dim auxOperacao As String = ""
        ' Slot 0 is left unused, so indices 1 to 9 line up with the 1-based character positions
        ' that Mid reads below.
        Dim pBarra(9) As String
        ' Pads short strings on the right with "0" to nine characters. For example, "11" becomes
        ' "110000000". Longer strings are kept as given, and only their first nine characters are
        ' read.
        If VB6Methods.Len6(pOperacao) < 9 Then
            auxOperacao = pOperacao & VB6Methods.String6(9 - VB6Methods.Len6(pOperacao), "0")
        Else
            auxOperacao = pOperacao
        End If
        ' Resets both separators before the loop, and the checks after the loop then correct them
        ' from the final button state.
        Toolbar1.Buttons.Item("IMPSEP").Visible = True
        Toolbar1.Buttons.Item("ORDSEP").Visible = False

        pBarra(1) = "INCLUI"
        pBarra(2) = "EDITA"
        pBarra(3) = "EXCLUI"
        pBarra(4) = "SALVA"
        pBarra(5) = "CANCELA"
        pBarra(6) = "SELECT"
        pBarra(7) = "IMPRIME"
        pBarra(8) = "ORDCOD"
        pBarra(9) = "ORDNOME"

        ' Disables all nine buttons first. A digit that matches no status therefore leaves its
        ' button disabled with its earlier visibility.
        For x = 1 To 9
            Toolbar1.Buttons.Item(pBarra(x)).Enabled = False
            VB6Methods.DoEvents6()
        Next x
        For x = 1 To 9
            ' Each character is turned into a number and matched against the status members, so
            ' position x controls button pBarra(x).
            j = CShort(Mid(auxOperacao, x, 1))
            Select Case j
                Case crEnumTBBotaoStatus.cr0BotaoInvisivel
                    Toolbar1.Buttons.Item(pBarra(x)).Visible = False

                Case crEnumTBBotaoStatus.cr1BotaoHabilitado
                    Toolbar1.Buttons.Item(pBarra(x)).Visible = True
                    Toolbar1.Buttons.Item(pBarra(x)).Enabled = True

                Case crEnumTBBotaoStatus.cr2BotaoDesabilitado
                    Toolbar1.Buttons.Item(pBarra(x)).Visible = True
                    Toolbar1.Buttons.Item(pBarra(x)).Enabled = False

            End Select
            VB6Methods.DoEvents6()
        Next x

        If Not Toolbar1.Buttons.Item("IMPRIME").Visible Then
            Toolbar1.Buttons.Item("IMPSEP").Visible = False
        End If

        If Toolbar1.Buttons.Item("ORDCOD").Visible Or Toolbar1.Buttons.Item("ORDNOME").Visible Then
            Toolbar1.Buttons.Item("ORDSEP").Visible = True
        End If

        ' The selection flag overrides the string: SELECT can be shown but stays disabled.
        If Not mPermiteSelecao Then
            If Toolbar1.Buttons.Item("SELECT").Visible Then Toolbar1.Buttons.Item("SELECT").Enabled = False
        End If

        Toolbar1.Refresh()
    End Sub

    Public Sub CR_MostraTitulo(ByVal pMostra As Boolean)
        On Error Resume Next
        Dim p As Short
        ' In each caption, & marks the access-key letter. The True branch sets only the ten named
        ' buttons.
        If pMostra Then
            Toolbar1.Buttons.Item("SAI").Caption = " &Sair"
            Toolbar1.Buttons.Item("INCLUI").Caption = "&Inclui"
            Toolbar1.Buttons.Item("EDITA").Caption = "&Edita"
            Toolbar1.Buttons.Item("EXCLUI").Caption = "E&xclui"
            Toolbar1.Buttons.Item("SALVA").Caption = "Sal&va"
            Toolbar1.Buttons.Item("CANCELA").Caption = "&Cancela"
            Toolbar1.Buttons.Item("SELECT").Caption = "Se&leciona"
            Toolbar1.Buttons.Item("IMPRIME").Caption = "I&mprime"
            Toolbar1.Buttons.Item("ORDCOD").Caption = "Co&digo"
            Toolbar1.Buttons.Item("ORDNOME").Caption = "&Nome"
        Else
            ' Clears the caption of every button, including separators, using 1-based indices.
            For p = 1 To Toolbar1.Buttons.Count()
                Toolbar1.Buttons.Item(p).Caption = ""
            Next p
        End If
    End Sub

    Protected Overrides Sub UserControl_Initialize_VB6()
        On Error Resume Next
        System.Windows.Forms.Application.EnableVisualStyles()
        VisualBasic6_Support.EnsureVB6LibraryInitialization()
        ' Fixes the control at 585 by 7605 twips. The captions are then cleared, so the control
        ' starts the same as after CR_MostraTitulo(False).
        HeightTwips = 585
        WidthTwips = 7605
        Me.mModeloNovo = True
        Dim p As Short
        For p = 1 To Toolbar1.Buttons.Count()
            Toolbar1.Buttons.Item(p).Caption = ""
        Next p

    End Sub
	
	Private Sub UserControl_Resize() Handles MyBase.Resize
        ' Keeps the height fixed at 585 twips on every resize, while the width can change freely.
        HeightTwips = 585
	End Sub
End Class
