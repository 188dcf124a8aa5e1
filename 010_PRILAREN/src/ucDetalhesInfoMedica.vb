' A user control keeps a driver name, a sequence number and an individual code from its
' constructor, and uses them to open medical information. Its button is enabled only when the user
' has the required permission. A click asks the loaded PRAGIDEXAME automodule to show the
' information, and warns the user if the module is missing or finds nothing.
#Region " Imports "

Imports JalsaRia
Imports System.Drawing
Imports System.Windows.Forms
Imports PRILAREN.Modulo

#End Region

Public Class ucDetalhesInfoMedica


#Region " Declaracoes "

    Private msNomeCondutor As String
    Private miSeqInfMedPsi As Integer
    Private miCodIndiv As Integer

#End Region

#Region " Metodos Construtores "

    Public Sub New(ByVal sNomeCondutor As String, ByVal iSeqInfMedPsi As Integer, ByVal iCodIndiv As Integer)

        InitializeComponent()

        Try

            msNomeCondutor = sNomeCondutor
            miSeqInfMedPsi = iSeqInfMedPsi
            miCodIndiv = iCodIndiv
            ' PossuiPerm decides this once, at construction, so the click handler below cannot run
            ' without the permission.
            btnInfoMedica.Enabled = PossuiPerm("GID", "INF-MED", "C")

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

#Region " Metodos Privados "

    Private Sub btnInfoMedica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInfoMedica.Click
        Try
            If (goGeral.PegaAutoModulo("PRAGIDEXAME") IsNot Nothing) Then
                ' A False result is reported as information not found. The automodule is fetched
                ' again here rather than reused from the check above.
                If Not goGeral.PegaAutoModulo("PRAGIDEXAME").CEspecifica.fSHOWInformacoesMedicas(miCodIndiv, miSeqInfMedPsi, msNomeCondutor) Then
                    goGeral.FunGen.Aviso("Informação Médica não encontrada.", Nothing)
                End If
            Else
                goGeral.FunGen.Aviso("Automodulo PRAGIDEXAME não carregado.", Nothing)
            End If
        Catch ex As Exception
            ' Errors go to CFunGen.TrataErro instead of being rethrown, so they do not leave the
            ' click event.
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
'################################################################################################
