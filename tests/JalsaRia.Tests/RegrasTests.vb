Imports System.Globalization
Imports System.Threading

Public Class FunGenTests

    ' The typing rule of each field type, character by character, as prTextBase applies it.
    <Theory>
    <InlineData("7", "", True, CFunGen.enTipo.Numerico, "7")>
    <InlineData("a", "", True, CFunGen.enTipo.Numerico, "")>
    <InlineData(".", "12", True, CFunGen.enTipo.NumericoComDecimais, ",")>
    <InlineData(",", "12,5", True, CFunGen.enTipo.NumericoComDecimais, "")>
    <InlineData("1", "", True, CFunGen.enTipo.Alfabetico, "")>
    <InlineData(" ", "ab", True, CFunGen.enTipo.AlfabeticoComEspacos, " ")>
    <InlineData("ç", "", False, CFunGen.enTipo.Alfanumerico, "c")>
    <InlineData("Õ", "CAM", True, CFunGen.enTipo.Alfabetico, "Õ")>
    Public Sub CadaTipoDeCampoAceitaSeusCaracteres(ByVal sCaracter As String, ByVal sTexto As String, ByVal bAceitaAcentos As Boolean, ByVal eTipo As CFunGen.enTipo, ByVal sEsperado As String)
        Assert.Equal(sEsperado, CFunGen.ValidaCaractere(sCaracter, sTexto, bAceitaAcentos, eTipo))
    End Sub

    <Theory>
    <InlineData("1.234,56", True, "", "123456")>
    <InlineData("  ", True, "", "0")>
    <InlineData("12:30", False, "", "1230")>
    <InlineData("529.982.247-25", False, ".-", "52998224725")>
    Public Sub TiraMascaraDeixaSoOValor(ByVal sValor As String, ByVal bNumerico As Boolean, ByVal sMask As String, ByVal sEsperado As String)
        Assert.Equal(sEsperado, CFunGen.TiraMascara(sValor, bNumerico, sMask))
    End Sub

End Class

Public Class ControlesDeTextoTests

    ' Text given to the field, as a paste is, goes through the same rules as typing.
    <Fact>
    Public Sub TextoAtribuidoPassaPelaRegraDoTipo()
        Using oForm As New Form
            Dim oNumero As New prTextBox
            Dim oNome As New prTextBox
            oForm.Controls.Add(oNumero)
            oForm.Controls.Add(oNome)
            oForm.Show()
            oNumero.Tipo = CFunGen.enTipo.Numerico
            oNome.SomenteMaiusculas = True
            oNome.AceitaAcentos = False

            oNumero.Text = "12a3-4"
            oNome.Text = "joão"

            Assert.Equal("1234", oNumero.Text)
            Assert.Equal("JOAO", oNome.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(enumTipoDocumento.TextCPF, "52998224725", True)>
    <InlineData(enumTipoDocumento.TextCPF, "52998224724", False)>
    <InlineData(enumTipoDocumento.TextCGC, "11222333000181", True)>
    <InlineData(enumTipoDocumento.TextCGC, "11222333000180", False)>
    Public Sub CPFCNPJConfereOsDigitosVerificadores(ByVal eTipo As enumTipoDocumento, ByVal sNumero As String, ByVal bValido As Boolean)
        Using oForm As New Form
            Dim oDocumento As New prCPFCNPJ
            oForm.Controls.Add(oDocumento)
            oForm.Show()
            oDocumento.TipoDocumento = eTipo
            oDocumento.Text = sNumero
            Assert.Equal(bValido, oDocumento.IsValid())
        End Using
    End Sub

End Class

Public Class PermissoesTests

    ' A permission with a fixed answer, joined to the one before it by the given word.
    Private Class Perm
        Inherits CPermissao

        Private mbAutorizado As Boolean

        Public Sub New(ByVal bAutorizado As Boolean, Optional ByVal sOperacao As String = "")
            mbAutorizado = bAutorizado
            SetaOperacaoPorString(sOperacao)
        End Sub

        Public Overrides Function ToString() As String
            Return CStr(mbAutorizado)
        End Function

        Public Overrides Function Autorizado() As Boolean
            Return mbAutorizado
        End Function
    End Class

    ' The elements of a set join from left to right, without AND before OR.
    <Fact>
    Public Sub ConjuntoCombinaDaEsquerdaParaADireita()
        Assert.False(New CConjPerm(New Perm(True), New Perm(True, "ou"), New Perm(False, "E")).Autorizado())
        Assert.True(New CConjPerm(New Perm(True), New Perm(False, "AND"), New Perm(True, "OR")).Autorizado())
        Assert.True(New CConjPerm(New Perm(True), New CConjPerm("e", New Perm(False), New Perm(True, "ou"))).Autorizado())
    End Sub

    <Fact>
    Public Sub ConjuntoExigeAOperacaoDoSegundoElementoEmDiante()
        Assert.Throws(Of Exception)(Function() New CConjPerm(New Perm(True), New Perm(True, "talvez")))
    End Sub

End Class

Public Class prListaTests
    Implements IDisposable

    Private ReadOnly moCulturaOriginal As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly moForm As New Form
    Private ReadOnly moLista As New prLista

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
        moLista.Dock = DockStyle.Fill
        moForm.Controls.Add(moLista)
        moForm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        moForm.Dispose()
        Thread.CurrentThread.CurrentCulture = moCulturaOriginal
    End Sub

    Friend Shared Function Coluna(ByVal sNome As String, Optional ByVal sPai As String = "") As ColunaED
        Dim oColuna As New ColunaED
        oColuna.Name = sNome
        oColuna.HeaderText = sNome
        oColuna.ColunaPai = sPai
        oColuna.Type = BaseColunaED.enTypeColunm.TextBox
        Return oColuna
    End Function

    Private Function Grade(Optional ByVal oControle As Control = Nothing) As DataGridView
        For Each oFilho As Control In If(oControle, moLista).Controls
            If TypeOf oFilho Is DataGridView Then Return CType(oFilho, DataGridView)
            Dim oGrade As DataGridView = Grade(oFilho)
            If oGrade IsNot Nothing Then Return oGrade
        Next
        Return Nothing
    End Function

    ' With totalization on, the last row holds the sum of each Somatorio column, in the column's
    ' format; it is no item, and it follows additions and removals.
    <Fact>
    Public Sub TotalizacaoSomaAsColunasEAcompanhaAsLinhas()
        Dim oValor As ColunaED = Coluna("valor")
        oValor.Somatorio = True
        oValor.Tag = BaseColunaED.enTypeTag.Moeda
        moLista.Colunas.AddRange(New ColunaED() {Coluna("nome"), oValor})
        moLista.TotalizacaoAtiva = True

        moLista.AdicionaRegistro("nome", 0, "a")
        moLista.AdicionaRegistro("valor", 0, "10")
        moLista.AdicionaRegistro("nome", 1, "b")
        moLista.AdicionaRegistro("valor", 1, "5,5")

        Assert.Equal(2, moLista.ContaItens())
        Assert.Equal("5,50", moLista("valor", 1))
        Assert.Equal("15,50", moLista("valor", 2))
        Assert.Equal(2, moLista.ItemED.Count)

        moLista.RemoveRegistro(0)
        Assert.Equal(1, moLista.ContaItens())
        Assert.Equal("5,50", moLista("valor", 1))
        Assert.Throws(Of Exception)(Sub() moLista.RemoveRegistro(1))
    End Sub

    ' A value written over another takes the old one out of the total.
    <Fact>
    Public Sub TotalizacaoTrocaOValorSobrescrito()
        Dim oValor As ColunaED = Coluna("valor")
        oValor.Somatorio = True
        moLista.Colunas.AddRange(New ColunaED() {oValor})
        moLista.TotalizacaoAtiva = True

        moLista.AdicionaRegistro("valor", 0, "10")
        moLista.AdicionaRegistro("valor", 0, "4")

        Assert.Equal("4", moLista("valor", 1))
    End Sub

    ' A column's settings reach the grid; numbers sort by value, not as text; a grouped search
    ' brings the rows found to the top.
    <Fact>
    Public Sub OrdenacaoNumericaEPesquisaAgrupada()
        moLista.Colunas.AddRange(New ColunaED() {Coluna("nome"), Coluna("qtd")})
        Dim aLinhas() As String = {"carro", "9", "moto", "10", "carroça", "2"}
        For i As Integer = 0 To 2
            moLista.AdicionaRegistro("nome", i, aLinhas(i * 2))
            moLista.AdicionaRegistro("qtd", i, aLinhas(i * 2 + 1))
        Next

        moLista.Colunas("qtd").HeaderText = "Quantidade"
        Assert.Equal("Quantidade", Grade().Columns("qtd").HeaderText)

        moLista.OrdenarColuna("qtd")
        Assert.Equal({"2", "9", "10"}, {moLista("qtd", 0), moLista("qtd", 1), moLista("qtd", 2)})

        Dim iLinha As Integer = 0
        Assert.True(moLista.PesquisarItem("moto", "nome", False, False, False, True, iLinha))
        Assert.Equal("moto", moLista("nome", 0))
        Assert.Equal(0, moLista.LinhaSelecionada())
    End Sub

    ' A column under another goes into a header band: the grid holds the leaf columns only, and the
    ' parent spans its children.
    <Fact>
    Public Sub CabecalhoMultiLinhaAgrupaAsColunasFilhas()
        moLista.CabecalhoMultiLinha = True
        moLista.Colunas.AddRange(New ColunaED() {Coluna("periodo"), Coluna("inicio", "periodo"), Coluna("fim", "periodo"), Coluna("local")})

        Assert.Equal({"inicio", "fim", "local"}, Grade().Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
        Assert.Equal(2, moLista.Colunas.Profundidade)
        Dim oPeriodo As ColunaED = moLista.Colunas("periodo")
        Assert.Equal({0, 1, 1}, {oPeriodo.ColunaInicial, oPeriodo.ColunaFinal, oPeriodo.Nivel})

    End Sub

    ' A record shown in the list: its properties fill the columns of the same DataPropertyName.
    Public Class Debito
        Public Property Placa As String
        Public Property Valor As Double
    End Class

    Private Shared Function ColunaDe(ByVal sPropriedade As String) As ColunaED
        Dim oColuna As ColunaED = Coluna(sPropriedade.ToLower)
        oColuna.DataPropertyName = sPropriedade
        Return oColuna
    End Function

    ' With one-based indexes, a string array given for row 2 fills row 2 from its element 1 on.
    <Fact>
    Public Sub VetorDeTextoAtualizaALinhaDadaNaBaseUm()
        moLista.LinhaColunaBaseZERO = False
        moLista.Colunas.AddRange(New ColunaED() {Coluna("placa"), Coluna("cor")})
        moLista.AdicionaRegistro("placa", 1, "ABC1234")
        moLista.AdicionaRegistro("placa", 2, "DEF5678")

        moLista.AtualizaElemento(New String() {"", "GHI9012", "AZUL"}, 2)

        Assert.Equal({"ABC1234", "GHI9012", "AZUL"}, {moLista("placa", 1), moLista("placa", 2), moLista("cor", 2)})
    End Sub

    ' With one-based indexes and rows added by the user on, each record added goes after the others.
    <Fact>
    Public Sub RegistroAcrescentadoVaiAoFimComInclusaoPeloUsuarioNaBaseUm()
        moLista.LinhaColunaBaseZERO = False
        moLista.PermitirInclusaoLinhasPeloUsuario = True
        moLista.Colunas.AddRange(New ColunaED() {ColunaDe("Placa")})

        For Each sPlaca As String In {"ABC1234", "DEF5678", "GHI9012"}
            moLista.AddElemento(New Debito With {.Placa = sPlaca})
        Next

        Assert.Equal(3, moLista.ContaItens())
        Assert.Equal({"ABC1234", "DEF5678", "GHI9012"}, {moLista("placa", 1), moLista("placa", 2), moLista("placa", 3)})
    End Sub

    ' With one-based indexes and totals on, the last record is read by its index; the totals row
    ' after it holds none.
    <Fact>
    Public Sub RegistroLidoPeloIndiceNaBaseUmComTotais()
        Dim oValor As ColunaED = ColunaDe("Valor")
        oValor.Somatorio = True
        moLista.LinhaColunaBaseZERO = False
        moLista.Colunas.AddRange(New ColunaED() {oValor})
        moLista.TotalizacaoAtiva = True
        Dim oPrimeiro As New Debito With {.Valor = 10}
        Dim oSegundo As New Debito With {.Valor = 5}

        moLista.AddElemento(oPrimeiro, True)
        moLista.AddElemento(oSegundo, True)

        Assert.Same(oPrimeiro, moLista.ItemED(1))
        Assert.Same(oSegundo, moLista.ItemED(2))
        Assert.Null(moLista.ItemED(3))
    End Sub

    ' Sorting keeps the totals row last, ascending or descending: against any row it compares
    ' greater, and the grid reverses that for a descending sort. Mono's grid sorts without asking
    ' the list, so the test asks it as the grid does.
    <Fact>
    Public Sub OrdenacaoDeixaALinhaDeTotaisPorUltimo()
        Dim oValor As ColunaED = Coluna("valor")
        oValor.Somatorio = True
        moLista.Colunas.AddRange(New ColunaED() {Coluna("nome"), oValor})
        moLista.TotalizacaoAtiva = True
        moLista.AdicionaRegistro("nome", 0, "a")
        moLista.AdicionaRegistro("valor", 0, "10")
        moLista.AdicionaRegistro("nome", 1, "b")
        moLista.AdicionaRegistro("valor", 1, "5")

        Dim oGrade As DataGridView = Grade()
        For Each bAscendente As Boolean In {True, False}
            moLista.OrdenarColuna("valor", bAscendente)
            Dim iTotais As Integer = oGrade.Rows.Cast(Of DataGridViewRow).Single(Function(r) "TOTALIZADOR".Equals(r.Tag)).Index
            For Each iLinha As Integer In Enumerable.Range(0, oGrade.RowCount).Where(Function(i) i <> iTotais)
                Dim oArgs As New DataGridViewSortCompareEventArgs(oGrade.Columns("valor"), oGrade("valor", iLinha).Value, oGrade("valor", iTotais).Value, iLinha, iTotais)
                GetType(DataGridView).GetMethod("OnSortCompare", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oGrade, {oArgs})
                Assert.True(oArgs.Handled)
                Assert.Equal(If(bAscendente, -1, 1), oArgs.SortResult)
            Next
        Next
    End Sub

End Class

Public Class ArquivoIniTests

    ' The combos' history file: keys by section, names without regard to case, a default for what
    ' is missing, and a section cleared without touching the others.
    <Fact>
    Public Sub IniGuardaChavesPorSecao()
        Dim sArquivo As String = IO.Path.GetTempFileName()
        Try
            CFunGen.ArquivoIni.Grava("PRComboPLACA", "0", "ABC1234", sArquivo)
            CFunGen.ArquivoIni.Grava("PRComboUF", "1", "RS", sArquivo)
            CFunGen.ArquivoIni.Grava("PRComboPLACA", "1", "XYZ9876", sArquivo)
            CFunGen.ArquivoIni.Grava("prcomboplaca", "0", "DEF5678", sArquivo)

            Assert.Equal("DEF5678", CFunGen.ArquivoIni.Le("PRComboPLACA", "0", sArquivo))
            Assert.Equal("XYZ9876", CFunGen.ArquivoIni.Le("PRComboPLACA", "1", sArquivo))
            Assert.Equal("5", CFunGen.ArquivoIni.Le("PRComboPLACA", "QuantHist", sArquivo, "5"))

            CFunGen.ArquivoIni.LimpaSecao("PRComboPLACA", sArquivo)
            Assert.Equal("", CFunGen.ArquivoIni.Le("PRComboPLACA", "0", sArquivo))
            Assert.Equal("RS", CFunGen.ArquivoIni.Le("PRComboUF", "1", sArquivo))
        Finally
            IO.File.Delete(sArquivo)
        End Try
    End Sub

End Class
