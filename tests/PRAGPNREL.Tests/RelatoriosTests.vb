''' <summary>
''' One test per report: its screen, opened through the module host, lists the rows the service
''' (the SOAP stand-in, with Dados.xml) gives, and the list export writes them to a CSV file.
''' </summary>
Public Class RelatoriosTests

    ' Opens the screen of the menu as the main window does, and returns it.
    Private Shared Function AbreTela(ByVal sMenu As String) As Form
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu(sMenu)))
        ' Single() demands that the click open exactly one new window. The check for no dialogs
        ' comes first, so an error message fails the test before that.
        Return Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
    End Function

    Private Shared Function Controle(Of T As Control)(ByVal oTela As Control, ByVal sNome As String) As T
        ' Find with True searches nested containers too. First throws if no control of that name
        ' is of type T.
        Return oTela.Controls.Find(sNome, True).OfType(Of T).First()
    End Function

    ' Runs the export and returns the lines of the CSV file it names in its notice.
    Private Shared Function Exporta(ByVal oLista As JalsaRia.prLista, ByVal sMenu As String) As String()
        Dim sAviso As String = Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick(sMenu))
        ' "\S+" takes the path up to ".csv" with no spaces in it. The file is then read as UTF-8
        ' so accented names compare as written.
        Dim oArquivo = Text.RegularExpressions.Regex.Match(sAviso, "Arquivo gerado: (\S+\.csv)")
        Assert.True(oArquivo.Success, sAviso)
        Return IO.File.ReadAllLines(oArquivo.Groups(1).Value, Text.Encoding.UTF8)
    End Function

    <Fact>
    Public Sub ObjetosAguardandoRetornoDosCorreios()
        Using oTela = AbreTela("mnuObjAguardaRetorno")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgObjetos")
            Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick("mnuLocalizar")))
            Assert.Equal(2, oLista.ContaItens)
            Dim sLinhas = Exporta(oLista, "mnuExcell")
            Assert.Equal(4, sLinhas.Length)
            Assert.StartsWith("Objeto;NSA;", sLinhas(1))
            Assert.StartsWith("JR123456789BR;12;", sLinhas(2))
            Assert.Contains(";JOÃO DA SILVA;RUA DOS ANDRADAS, 100;PORTO ALEGRE;RS;90010000;20230001;705 - NOTIFICAÇÃO DE INSTAURAÇÃO", sLinhas(2))
            ' An address with a ";" stays one quoted cell, so the cells after it keep their columns.
            Assert.Contains(";MARIA SOUZA;""AV. JULIO DE CASTILHOS, 50; SALA 2"";CAXIAS DO SUL;RS;95010000;", sLinhas(3))
        End Using
    End Sub

    <Fact>
    Public Sub ProcessosEncaminhadosParaLocal()
        Using oTela = AbreTela("mnuProcEncamLoc")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgProcessos")
            ' Index 0 picks the first grouping in the combo before the search.
            Controle(Of JalsaRia.prCombo)(oTela, "prCmbAgrupadores").SelectedIndex = 0
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Assert.Equal("PEDRO ALVES", CType(oLista.ItemED(0), ZALVORO.GpnRelatoriosWS.relProcessoEncamLocalED).nomeCondutor)
        End Using
    End Sub

    <Fact>
    Public Sub QuantitativoDeCondutoresSuspensosECassados()
        Using oTela = AbreTela("mnuQuantCondSuspCass")
            ' These totals are shown as soon as the screen opens, with no search, and come from
            ' the service's data.
            Assert.Equal("12", Controle(Of JalsaRia.prTextBox)(oTela, "prCondSuspensos").Text)
            Assert.Equal("7", Controle(Of JalsaRia.prTextBox)(oTela, "prCondSuspensosCumprindo").Text)
            Assert.Equal("3", Controle(Of JalsaRia.prTextBox)(oTela, "prCondCassados").Text)
            Assert.Equal("1", Controle(Of JalsaRia.prTextBox)(oTela, "prCondCassadosCumprindo").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CondutoresSuspensos()
        Using oTela = AbreTela("mnuCondutoresSuspensos")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgCondutoresSuspensos")
            Controle(Of CheckBox)(oTela, "chkSuspensao").Checked = True
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Dim sLinhas = Exporta(oLista, "btnCopiarExcell")
            ' One row listed gives three lines: the line before the header, the header and the
            ' row.
            Assert.Equal(3, sLinhas.Length)
            Assert.StartsWith("PORTO ALEGRE;11122233344;", sLinhas(2))
            Assert.Contains(";RS;CARLOS PEREIRA;", sLinhas(2))
        End Using
    End Sub

    <Fact>
    Public Sub RelatoriosGPT()
        Using oTela = AbreTela("mnuRelatoriosGPT")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgInstauracoesGPT")
            ' Index 2 picks a different type of instauração from the Requerimentos test, with its
            ' own period.
            Controle(Of JalsaRia.prCombo)(oTela, "prTipoInstauracao").SelectedIndex = 2
            Controle(Of JalsaRia.prDataHora)(oTela, "prDtInicial").Text = "01/01/2026"
            Controle(Of JalsaRia.prDataHora)(oTela, "prDtFinal").Text = "12/12/2026"
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            ' qtdAptoTotal is converted with CInt so it compares as an Integer with 40.
            Assert.Equal(40, CInt(CType(oLista.ItemED(0), ZALVORO.GpnQuantitativoGPTWS.quantitativoGPTPesqED).qtdAptoTotal))
            Assert.True(oLista.ItemMenu("btnRelatorio").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CnhsDoCofre()
        Using oTela = AbreTela("mnuRecListaCnhsCofre")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgCNHsCofre")
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Assert.Equal("LUCIA MARTINS", CType(oLista.ItemED(0), ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED).nome)
        End Using
    End Sub

    <Fact>
    Public Sub ProcessosParaArquivamento()
        Using oTela = AbreTela("mnuConsultaProcessosArquivamento")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgProcessosArquivamento")
            Controle(Of CheckBox)(oTela, "chkEvento705").Checked = True
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Dim sLinhas = Exporta(oLista, "mnuExcell")
            Assert.Equal(3, sLinhas.Length)
            Assert.StartsWith("SUSPENSÃO;2023/0004;ATIVO;ENCERRADO;", sLinhas(2))
            Assert.Contains(";05/10/2026;ANA LIMA;1234567890;", sLinhas(2))
        End Using
    End Sub

    <Fact>
    Public Sub MedidasAdministrativas()
        Using oTela = AbreTela("mnuRelMedidaAdm")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgMedidasAdm")
            Controle(Of CheckBox)(oTela, "chkSomenteUltima").Checked = True
            ' The initial date is given as month and year only.
            Controle(Of JalsaRia.prDataHora)(oTela, "prDtInicial").Text = "01/2026"
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Dim sLinhas = Exporta(oLista, "btnCopiarExcell")
            Assert.Equal(3, sLinhas.Length)
            ' The whole exported line is compared, so every column and its order are checked.
            Assert.Equal("Médica;EXAME MÉDICO;20230001;20260115;F10;TRANSTORNOS POR USO DE ÁLCOOL;MARIA SOUZA", sLinhas(2))
        End Using
    End Sub

    ' The list of suspended drivers needs a reason (suspension or revocation): without one the
    ' search is not sent, and the list stays empty.
    <Fact>
    Public Sub CondutoresSuspensosExigemUmMotivo()
        Using oTela = AbreTela("mnuCondutoresSuspensos")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dgCondutoresSuspensos")
            Controle(Of CheckBox)(oTela, "chkSuspensao").Checked = False
            Controle(Of CheckBox)(oTela, "chkCassacao").Checked = False
            ' With neither reason ticked, no dialog is expected and the list must stay empty, with
            ' no rows.
            Assert.Equal("", Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar")))
            Assert.Equal(0, oLista.ContaItens)
        End Using
    End Sub

End Class
