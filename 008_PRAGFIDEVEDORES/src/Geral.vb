' Serves as the entry object for the debtors module. The constructor builds the application
' wrapper and publishes itself through goGeral, which the module's shared helpers read.
' HabilitarItemMenu and MenuClicado recognise the same three menu names. The first checks a
' permission for each name, and the second returns a new form for it.
Imports System.ServiceModel
Imports JalsaRia

Public Class Geral
    Inherits CGeralPRA

    Public Sub New()
        MyBase.New()

        Try
            App = New CAppVB6(System.Reflection.Assembly.GetExecutingAssembly)
            ' Every helper in Modulo reads this shared reference, so they can only be used after a
            ' Geral has been constructed.
            goGeral = Me

        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Public Overrides Sub FecharJanelasAtivas()
    End Sub

    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "DVD"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
        Get
            Return 1
        End Get
    End Property

    Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
        Try
            Select Case sNomeMenu
                Case "mnuGfiDvdResumo"
                    Return PossuiPerm("GFI", "DEV-TOT-RES", "", Nothing)

                Case "mnuGfiDvdConsulta"
                    Return PossuiPerm("GFI", "DEV-DEB-CON", "", Nothing)

                ' This menu checks the same permission code as "mnuGfiDvdResumo", so the two are
                ' always enabled or disabled together.
                Case "mnuGfiDvdMaioresDev"
                    Return PossuiPerm("GFI", "DEV-TOT-RES", "", Nothing)

                ' Any menu name not listed here stays disabled.
                Case Else
                    Return False
            End Select
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try
            Select Case sNomeMenu
                Case "mnuGfiDvdResumo"
                    Return New frmListaTotalCalmetec

                Case "mnuGfiDvdConsulta"
                    Return New frmPesquisaTotalIndividuo

                Case "mnuGfiDvdMaioresDev"
                    Return New frmPesquisaMaioresDevedores

            End Select
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
        ' A menu name outside the Select returns Nothing, so no form is opened for it.
        Return Nothing
    End Function

    Public Overrides ReadOnly Property UsandoModuloGDDauxiliar() As Boolean
        Get
            Return False
        End Get
    End Property

End Class
