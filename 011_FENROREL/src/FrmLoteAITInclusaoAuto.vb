' Declares part of a Windows Form: two custom text boxes, fields typed for a SOAP talonario
' service client and its auto records, and a Dispose override that frees the designer's component
' container before the base form cleans up.
Option Explicit On

Imports PRInfraStr.Controls.Infracoes
Imports PRInfraStr.Controls.Gerais
Imports FENROREL.SitTalonarioWS

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmLoteAITInclusaoAuto
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNomeTransp As JalsaRia.prTextBox
    Friend WithEvents txtTipoMedicao As JalsaRia.prTextBox

    Dim mResult As Result
    Dim mTalonarioRN As SitTalonarioWS.TalonarioSoapClient
    Dim mAutoED As SitTalonarioWS.autoED
    Dim mAutoPesqED As SitTalonarioWS.autoPesqED

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal and only if the container
            ' was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still disposes even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
