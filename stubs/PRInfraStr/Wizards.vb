' Stand-in for PRInfraStr.Controls.Wizards.prBaseWizard and IprWizard (the PRInfraStr framework is
' not in this tree): a step of a wizard, the control 011_FENROREL's UCPasso* steps extend, and the
' interface a wizard drives its steps by. A step validates its fields with errValidador.
Namespace Controls.Wizards

    ''' <summary>
    ''' What a wizard asks of each step: load it once, start it when it is shown, check it and keep
    ''' what it holds before moving on.
    ''' </summary>
    Public Interface IprWizard
        ReadOnly Property Carregado() As Boolean
        Sub Carregar()
        Sub Iniciar()
        Function Validar() As Boolean
        Function Salvar() As Boolean
    End Interface

    ''' <summary>
    ''' A step of a wizard. What a step does not do itself it does here: it is loaded, has nothing to
    ''' start, is valid while errValidador marks no field, and keeps nothing.
    ''' </summary>
    Public Class prBaseWizard
        Inherits UserControl
        Implements IprWizard

        Protected errValidador As New PRErrorProvider

        Private ReadOnly Property IprWizard_Carregado() As Boolean Implements IprWizard.Carregado
            Get
                Return True
            End Get
        End Property

        Private Sub IprWizard_Carregar() Implements IprWizard.Carregar
        End Sub

        Private Sub IprWizard_Iniciar() Implements IprWizard.Iniciar
        End Sub

        Private Function IprWizard_Validar() As Boolean Implements IprWizard.Validar
            Return errValidador.Count() = 0
        End Function

        Private Function IprWizard_Salvar() As Boolean Implements IprWizard.Salvar
            Return True
        End Function

    End Class

End Namespace
