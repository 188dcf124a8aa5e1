' Searches a remote condutor service for condutorSuspensoED records and shows them in the
' dgCondutoresSuspensos grid, filtered by the chkSuspensao and chkCassacao checkboxes and an
' optional municipality. The grid's events drive the flow. Valida requires at least one checkbox,
' and BotaoLocalizarEnvia clears and reloads the grid in pages. HabilitaItensMenuLista enables the
' menu items once rows exist, and MenuClick either opens the selected person in the PRILAREN
' auto-module or exports the rows to a CSV file. Permission checks made at construction decide
' which checkboxes show and gate the menu items, and changing any filter clears the grid and
' validation errors.
#Region " Imports "

Imports PRInfraStr.Util
Imports PRInfraStr.Util.Enderecos
Imports System.ServiceModel
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnCondutorWS
Imports System.IO

#End Region

Public Class frmCondutoresSuspensosLista

#Region " Declaracoes "

    ' Constantes
    Private Const miQtdReg As Integer = 40000

    ''' <summary>
    ''' Type returned by TipoExcel and set once in AjustaControles. When it is Nothing, the export
    ''' only writes the CSV and reports its path. Otherwise CopiarExcell creates an instance of it
    ''' through Activator and drives it late-bound.
    ''' </summary>
    Private AppExcell As System.Type

#End Region

#Region " Construtores "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Try
            AjustaControles()
            Geral.goGeral.ObjInterface.NaoAutoOcultarPainelCriterios = True
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Métodos Privados "

    ''' <summary>
    ''' Both menu items start disabled, and HabilitaItensMenuLista enables them once the list has
    ''' rows. The CPermTrans codes "CS" and "CC" decide whether each checkbox is shown at all.
    ''' </summary>
    Private Sub AjustaControles()
        Try
            '/pegando o retorno da package de aplicacao
            AppExcell = TipoExcel()

            dgCondutoresSuspensos.ItemMenu("btnCopiarExcell").Enabled = False
            dgCondutoresSuspensos.ItemMenu("btnCopiarExcell").SetaPermissao(New JalsaRia.CPermTrans("GPN", "CONDUTOR", "CE"))

            dgCondutoresSuspensos.ItemMenu("btnCondutor").Enabled = False
            dgCondutoresSuspensos.ItemMenu("btnCondutor").SetaPermissao(New JalsaRia.CPermTrans("GPN", "CONDUTOR", "C"))

            Dim bSuspensao As Boolean = New JalsaRia.CPermTrans("GPN", "CONDUTOR", "CS").Autorizado
            Dim bCassacao As Boolean = New JalsaRia.CPermTrans("GPN", "CONDUTOR", "CC").Autorizado

            chkSuspensao.Visible = bSuspensao
            chkCassacao.Visible = bCassacao

            ' When only chkCassacao is authorized, it moves into chkSuspensao's hidden position so
            ' the form shows no gap.
            If Not bSuspensao And bCassacao Then
                chkCassacao.Left = chkSuspensao.Left
            End If

            Call New JalsaRia.CEndereco().MontaComboMunicCEP(prMunicipio, "RS", True, True, False)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region " BOTAO LOCALIZAR "

    Private Sub dgCondutoresSuspensos_BotaoLocalizarEnvia() Handles dgCondutoresSuspensos.BotaoLocalizarEnvia
        Try

            LimpaLista()
            Localizar()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " BOTAO SALVAR "

    ''' <summary>
    ''' Builds one filter ED from the form and asks the service for the result in pages of miQtdReg.
    ''' Serv starts as Nothing so the Finally block can hand it to FechaCliente even when
    ''' construction fails.
    ''' </summary>
    Private Sub Localizar()
        Dim Serv As GpnCondutorRNImplClient = Nothing
        Try
            LimpaLista()
            Serv = New GpnCondutorRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnCondutor"))
            CGpnGen.gSubSetaDadosSessao(Serv)

            '/grava os dados do registro da UI para o ED 
            Dim Ed As New condutorSuspensoED
            Ed.cassacao = chkCassacao.Checked()
            Ed.suspensao = chkSuspensao.Checked

            ' An empty or zero municipality leaves codMunicipioSpecified False, so the optional
            ' field is not serialized and no municipality filter is sent.
            If prMunicipio.Value IsNot Nothing Then
                If prMunicipio.Value > 0 Then
                    Ed.codMunicipio = prMunicipio.Value
                    Ed.codMunicipioSpecified = True
                End If
            End If

            Dim EdA() As condutorSuspensoED
            Dim prop As propriedadesLista

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim inicio As Integer = 0

            ' Example: a first call with primeiro 0 returns 40000 rows, so the next call uses
            ' primeiro 40000. If that call returns 15000 rows, the loop ends with 55000 rows. An
            ' exact multiple of 40000 costs one more call that returns fewer rows or Nothing.
            While True
                prop = New propriedadesLista
                prop.primeiro = inicio
                prop.quantidade = miQtdReg

                EdA = Serv.listaCondutoresSuspensos(Ed, prop)

                If EdA IsNot Nothing Then

                    dgCondutoresSuspensos.AddElemento(EdA, True)

                    inicio = inicio + miQtdReg

                    If EdA.Length < miQtdReg Then
                        Exit While
                    End If
                Else
                    Exit While
                End If
            End While

            If dgCondutoresSuspensos.ContaItens = 0 Then
                FunGen.Aviso("Nenhum registro encontrado.", Nothing)
            Else
                dgCondutoresSuspensos.AjustaColunas()
            End If


            ' The cursor is reset on both the success path and the error path, so a failed search
            ' does not leave the wait cursor showing.
            System.Windows.Forms.Cursor.Current = Cursors.Default

        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            FunGen.TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(Serv)
        End Try
    End Sub

    ''' <summary>
    ''' bValida is True only when no error was attached. Any error is shown next to chkCassacao,
    ''' which stands for both checkboxes.
    ''' </summary>
    Private Sub dgCondutoresSuspensos_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dgCondutoresSuspensos.Valida
        Try
            prValidacao.Clear()

            If chkCassacao.Checked = False And chkSuspensao.Checked = False Then
                prValidacao.SetError(chkCassacao, "Selecione pelo menos um Motivo de Impedimento.")
            End If

            bValida = Not prValidacao.Count > 0

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " ITENS DE MENU "

    Private Sub dgCondutoresSuspensos_HabilitaItensMenuLista() Handles dgCondutoresSuspensos.HabilitaItensMenuLista
        Try

            dgCondutoresSuspensos.ItemMenu("btnCondutor").Enabled = dgCondutoresSuspensos.ContaItens > 0
            ' Export writes a CSV file; Excel, when there is one, opens it.
            dgCondutoresSuspensos.ItemMenu("btnCopiarExcell").Enabled = dgCondutoresSuspensos.ContaItens > 0

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#Region " BOTAO CONDUTOR "

    ''' <summary>
    ''' Needs a selected row and passes its codIndiv to fSHOWConsultaCondutor through a late-bound
    ''' call on the loaded auto-module object.
    ''' </summary>
    Private Sub Condutor()
        Try
            If dgCondutoresSuspensos.ItemEDSelecionado IsNot Nothing Then
                Dim objPRILAREN As Object

                objPRILAREN = Geral.goGeral.PegaAutoModulo("PRILAREN")

                If objPRILAREN Is Nothing Then
                    FunGen.Aviso("Automódulo PRILAREN não foi carregado", Nothing)
                Else
                    objPRILAREN.fSHOWConsultaCondutor(dgCondutoresSuspensos.ItemEDSelecionado.codIndiv)
                End If
            Else
                FunGen.Aviso("Selecione um registro", Nothing)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " BOTAO COPIAR PARA EXCELL "

    ''' <summary>
    ''' The base name uses the current millisecond. If that file already exists in PastaTemp, a
    ''' counter is added: for example, RelacaoCondutores_512.csv becomes
    ''' RelacaoCondutores_512_1.csv, then _2, until the name is free.
    ''' </summary>
    Private Sub CopiarExcell()
        Try
                Dim objExcell As Object '/instancia da aplicacao  Excell

                Dim sCab1 As String

                Dim sNomeArquivoOriginal As String = "RelacaoCondutores_" & Date.Now.Millisecond
                Dim sNomeArquivo As String = sNomeArquivoOriginal
                Dim iContadorArquivo As Integer = 0

                While File.Exists(PastaTemp() & sNomeArquivo & ".csv")
                    iContadorArquivo += 1
                    sNomeArquivo = sNomeArquivoOriginal & "_" & iContadorArquivo
                End While
                sNomeArquivo &= ".csv"

                Dim arquivo As StreamWriter = File.CreateText(PastaTemp() & sNomeArquivo)

                arquivo.WriteLine("Data de Geracao: " & Date.Now.ToShortDateString)
                arquivo.WriteLine("Municipio; CNH; Data Validade CNH; UF CNH; Nome; Data Impedimento; Processos;")

                For Each itemED As condutorSuspensoED In dgCondutoresSuspensos.ItemED

                    sCab1 = String.Empty

                    ' Fields are joined with ";" in the header's order. Nothing strings and a cnh
                    ' of zero or less are written as empty fields, and the two dates use their
                    ' default string conversion.
                    sCab1 = IIf(itemED.municipio IsNot Nothing, itemED.municipio, "") & ";" & _
                            IIf(itemED.cnh > 0, itemED.cnh, "") & ";" & _
                            itemED.dtValidadeCnh & ";" & _
                            IIf(itemED.uf IsNot Nothing, itemED.uf, "") & ";" & _
                            IIf(itemED.nome IsNot Nothing, itemED.nome, "") & ";" & _
                            itemED.dtImpedimento & ";" & _
                            IIf(itemED.processos IsNot Nothing, itemED.processos, "")

                    arquivo.WriteLine(sCab1)
                Next

                ' The writer must be closed before the workbook opens so that the buffered rows
                ' reach the file.
                arquivo.Close()

            If AppExcell Is Nothing = False Then
                objExcell = Activator.CreateInstance(AppExcell)

                objExcell.Workbooks.Open(PastaTemp() & sNomeArquivo)


                objExcell.Rows("1:1").Font.FontStyle = "Bold"
                objExcell.Rows("2:1").Font.FontStyle = "Bold"


                ' After the columns are sized, the Excel window is made visible, and the workbook
                ' stays open for the user.
                objExcell.Cells.EntireColumn.AutoFit()
                objExcell.visible = True
            Else
                FunGen.Aviso("Aplicação Excell não encontrada. Arquivo gerado: " & PastaTemp() & sNomeArquivo, Nothing)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The tool names must match the ItemMenu keys used in AjustaControles and
    ''' HabilitaItensMenuLista, or the click does nothing.
    ''' </summary>
    Private Sub dgCondutoresSuspensos_ItemMenuClicado(ByRef sToolName As String) Handles dgCondutoresSuspensos.MenuClick
        Try
            Select Case sToolName
                Case "btnCondutor"
                    Condutor()
                Case "btnCopiarExcell"
                    CopiarExcell()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " CONTROLES "

    Private Sub chkSuspensao_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSuspensao.CheckedChanged
        Try
            LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Called on every filter change so the rows on screen never belong to older criteria. The grid
    ''' is only cleared when it holds items, and validation errors are cleared as well.
    ''' </summary>
    Private Sub LimpaLista()
        Try
            If Me.dgCondutoresSuspensos.ContaItens > 0 Then
                Me.dgCondutoresSuspensos.LimpaLista()
            End If

            If prValidacao.Count > 0 Then
                prValidacao.Clear()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub chkCassacao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCassacao.CheckedChanged
        Try
            LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' TextChanged fires for each keystroke as well as for a combo selection, so editing the
    ''' municipality clears the results right away.
    ''' </summary>
    Private Sub prMunicipio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prMunicipio.TextChanged
        Try
            LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
