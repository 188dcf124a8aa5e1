' A user control that shows a read-only view of one suspensive effect record passed to its
' constructor. The constructor first checks the consultation permission. It then fills the labels
' from the record, turning domain codes into descriptions through goTrataBD. Depending on sDoc, it
' shows either the release or the inclusion external document. Any exception, including a missing
' permission, goes to TrataErro instead of leaving the constructor, so the control is still
' created with its fields unfilled.
Option Strict On
Option Explicit On

Imports JalsaRia

Public Class ucEfeitoSuspensivoConsulta

    Public Sub New(ByVal efeitoSuspED As ZALVORO.GpnDetalhesProcessoPenalidadeWS.efeitoSuspensivoED, ByVal sDoc As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            ' The permission check comes before any record data reaches the labels; the thrown
            ' exception is handled by the Catch below.
            If Not PossuiPerm("GPN", "EFEITO-SUSP", "C") Then
                Throw New Exception("Usuário não tem permissão na transação GPN/EFEITO-SUSP, função C")
            End If

            ' Values other than 1 or 2 leave the type label as it was.
            If efeitoSuspED.tpEfeitoSuspensivo = 1 Then 'automático
                prTpEfeitoSusp.Text = "Automático"
            ElseIf efeitoSuspED.tpEfeitoSuspensivo = 2 Then 'manual
                prTpEfeitoSusp.Text = "Manual"
            End If

            prMotivoEfeitoSusp.Text = goTrataBD.DescrDominio("GPNEFEITOSUSPENSIVO", efeitoSuspED.codGddMotEfeitoSusp)
            prDataInicio.Text = CStr(efeitoSuspED.dthSuspensao)
            prObsEfeito.Text = efeitoSuspED.observacaoEfeito

            ' A DateTime that was never set holds year 1, so a year above 1 means a release date
            ' exists.
            If efeitoSuspED.dthLiberacao.Year > 1 Then  'data tem valor
                prDataLiberacao.Text = CStr(efeitoSuspED.dthLiberacao)
            End If
            ' The Specified flag shows whether the optional release reason was sent; without it,
            ' the default code value would be translated.
            If efeitoSuspED.codGddMotLiberSuspSpecified Then
                prMotivoEfeitoLib.Text = goTrataBD.DescrDominio("GPNLIBEFEITOSUSPENS", efeitoSuspED.codGddMotLiberSusp)
            End If
            prObsLiberacao.Text = efeitoSuspED.observacaoLiberacao

            ' "L" selects the release document and "I" the inclusion one; any other value, or a
            ' Nothing document, leaves the group box untouched.
            If sDoc = "L" Then
                If efeitoSuspED.documentoExternoEDLib IsNot Nothing Then
                    grpDocExt.Text = "Documento Liberação:"
                    With efeitoSuspED.documentoExternoEDLib
                        prEfeitoVara.Text = .varaED.descricao
                        prEfeitoNroProc.Text = .nroProcesso
                        prEfeitoNroProt.Text = CStr(.nroProtocolo)
                    End With
                End If
            ElseIf sDoc = "I" Then
                If efeitoSuspED.documentoExternoEDInc IsNot Nothing Then
                    grpDocExt.Text = "Documento Efeito:"
                    With efeitoSuspED.documentoExternoEDInc
                        prEfeitoVara.Text = .varaED.descricao
                        prEfeitoNroProc.Text = .nroProcesso
                        prEfeitoNroProt.Text = CStr(.nroProtocolo)
                    End With
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

End Class
