' Declares part of a Windows Forms form holding its designer-managed components, four input
' controls from the JalsaRia library, and private state for an ofício record with its case data
' kept as strings. Layout constants, saved per-tab positions and option values complete the state
' shared across the class.
Imports System.ComponentModel
Imports JalsaRia
Imports JalsaRia.prTelas
Imports JalsaRia.prGeralWS
Imports ZALVORO.GpnGeralWS
Imports ZALVORO.GpnOficioWS
Imports PRAGPNOFI.GPNWsMensagens
Imports System.ServiceModel
Imports ObveTra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOficio
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form release its resources even if disposing the component
        ' container throws.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not
            ' during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents prUFIdentidade As JalsaRia.prUF
    Friend WithEvents prInicialDR As JalsaRia.prTextBox
    Friend WithEvents prAssunto As JalsaRia.prTextBox
    Friend WithEvents prCPFCondutor As JalsaRia.prCPFCNPJ

    Private moOficioED As ZALVORO.GpnOficioWS.oficioED
    Dim miCodIndiv As Integer
    Dim msNomeCondutor As String
    Dim mbTipoOrgaoOutros As Boolean
    Dim msOficioReq As String
    Dim msSpd As String
    Dim msAutosProc As String
    Dim msNroTC As String
    Dim msNroDI As String
    Dim msNroProcesso As String
    Dim msNroBO As String
    Dim msSolicitacao As String
    Dim msRGCondutor As String
    Dim msUFCondutor As String
    Dim msUFDestino As String
    Dim msSedex As String


    ''' <summary>
    ''' Rows stepped by 25 from 10 stay at or below 140 for six positions, 10 through 135.
    ''' </summary>
    Private Const XPrimeiraColuna As Integer = 5
    Private Const XSegundaColuna As Integer = 329
    Private Const YPrimeiraLinha As Integer = 10
    Private Const YIncremento As Integer = 25
    Private Const YMaximo As Integer = 140

    Private ControleGeralPos As Point
    Private ControleParamPos As Point
    Private ControleProcePos As Point

    Private moOperacao As enumOperacao
    Private opcoesGeral As enumTabGeral
    Private opcoesParametros As enumTabParametros
    Private opcoesProcesso As enumTabProcesso
End Class
