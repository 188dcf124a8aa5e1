Option Strict Off

Imports JalsaRia.CInterface
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component list is released only on an explicit Dispose call, never from the
        ' finalizer, because other managed objects may already be collected by then. The list
        ' stays Nothing when the designer created no components needing it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose must run on both paths so the window handle is always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Hidden from the property browser, but still created and laid out with the other controls.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Protected Friend WithEvents PictureSplash As System.Windows.Forms.PictureBox

    Private msMenus As Collection
    Private msEventosMenus As Collection

    '17/8/2013
    Protected goFunGen As CFunGen                           'Funções Gerais
    Private goPaths As CFunGen.CPaths                       'Paths
    Protected goAutoMod As ObveTra.CAutoModulos            'Controla os módulos ingressos/liberados
    Private goRel As EvraRia.CRelatorios                   'Relatórios do Sistema
    Protected goInterface As EvraRia.CInterface            'Prioriza Versões G sobre C (Ex.GSysCom , depois SysCom)
    Private moInterfaceNET As CInterface
    Private goAjuda As EvraRia.CAjuda             'Objeto para ajuda contextual
    Private moSplash As frmSplash

    Private bPergunta As Boolean
    Private bChange As Boolean
    Private bEfetuandoLogon As Boolean

    Private gsIniSysGer As String
    Private gsVersaoPRP As String

    Private gsModoProducao As Boolean
    Private gbTreinamento As Boolean


    '30-4-2015
    Private moMenuPRP As System.Windows.Forms.ToolStrip        'Menu do PRO

    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Private mbFirstActivated As Boolean

    ''' <summary>
    ''' Typed as Object and used under Option Strict Off, so member calls on it are resolved late. A
    ''' misspelled member or a wrong argument count fails at run time, not at compile time.
    ''' </summary>
    Private moMDIvb6 As Object

    ''' <summary>
    ''' This is a new event, not a shadowed one, so nothing in the base Form raises it; subscribers
    ''' hear of it only through this class.
    ''' </summary>
    Public Event ItemMenuClicado As ItemMenuClicadoEventHandler

    'controla a execução dos eventos do timer

End Class
