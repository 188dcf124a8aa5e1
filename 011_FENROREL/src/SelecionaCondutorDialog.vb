' Shows a list of drivers in a grid as a modal dialog and lets the user pick one. Both ShowDialog
' and Show go through ShowForm, which reloads the grid from the list given at construction before
' opening. The result stays Cancel unless the grid's OK button fires, and the chosen driver is
' then read from CondutorSelecionado.
Imports System.Windows.Forms
Imports PRInfraStr.Controls
Imports PRInfraStr.Util.Habilitacao.ED

Public Class SelecionaCondutorDialog
    Inherits System.Windows.Forms.Form

    Private mListaCondutor As Global.PRInfraStr.Util.Habilitacao.ED.ListaCondutorED
    Private mResult As DialogResult

    Public Sub New()
        ' Delegates with an empty list, so the grid opens with no rows.
        Me.New(New PRInfraStr.Util.Habilitacao.ED.ListaCondutorED)
    End Sub

    Public Sub New(ByVal lista As Global.PRInfraStr.Util.Habilitacao.ED.ListaCondutorED)

        MyBase.New()

        'Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Adiciona qualquer inicialização depois de InitializeComponent().
        mListaCondutor = lista
        mResult = DialogResult.Cancel 'Sempre cancela enquanto não escolher um
    End Sub

    Public ReadOnly Property CondutorSelecionado() As CondutorED
        Get
            ' DirectCast throws if the grid's selected item is not a CondutorED.
            Return DirectCast(dtgCondutores.ItemEDSelecionado, CondutorED)
        End Get
    End Property

    Private Function ShowForm() As DialogResult
        Try
            ' Clearing first keeps repeated showings from duplicating rows; a Nothing or empty
            ' list leaves the grid empty.
            dtgCondutores.LimpaLista()
            If mListaCondutor IsNot Nothing AndAlso mListaCondutor.Count > 0 Then
                dtgCondutores.AddElemento(mListaCondutor.ToArray(), True)
                dtgCondutores.AjustaColunas()
            End If
            MyBase.ShowDialog()
            Return mResult
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    'Sobrescreve métodos para não ser acidentalmente esquecida alguma configuração do grid antes de exibir.
    Public Overloads Function ShowDialog() As DialogResult
        Return ShowForm()
    End Function

    ''' <summary>
    ''' Show is replaced as well, so it also opens modally through ShowForm.
    ''' </summary>
    Public Overloads Function Show() As DialogResult
        Return ShowForm()
    End Function

    Private Sub dtgCondutores_BotaoOkClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles dtgCondutores.BotaoOKClick
        ' Only this handler sets OK; closing the dialog any other way keeps the Cancel set in the
        ' constructor.
        mResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
