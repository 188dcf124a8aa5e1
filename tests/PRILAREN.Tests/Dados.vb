Imports System.Xml.Linq
Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' Test data: the records the SOAP stand-in holds for these tests, written as its data file from
''' the services' own EDs (XmlSerializer), so each field is where the clients read it.
''' </summary>
Friend Module Dados

    Friend Const CodProcesso As Long = 1001

    ''' <summary>
    ''' The case 1001 as the search lists it.
    ''' </summary>
    Friend Function Processo() As pesquisaProcessoED
        ' Each call returns a fresh ED, so a test can change its fields, such as the code, without
        ' touching the stored records. Every value-typed field set here also sets its Specified
        ' flag, because XmlSerializer leaves a field out when that flag is False.
        Return New pesquisaProcessoED With {.codProcessoPenalidade = CodProcesso, .codProcessoPenalidadeSpecified = True,
                                            .codigoProcessoFormatado = "1001/2024", .nomeIndividuo = "JOSE DA SILVA",
                                            .codIndiv = 5001, .codIndivSpecified = True, .codTipoProcessoPenalidade = 1, .codTipoProcessoPenalidadeSpecified = True,
                                            .tipoProcessoFormatado = "1 - SUSPENSAO", .situacaoProcesso = "EM ANDAMENTO"}
    End Function

    Friend Function Arquivo() As String
        ' The case record the service holds. Processo's listed row is placed beside it in the same
        ' servico element.
        Dim oCaso As New processoPenalidadeED With {.codProcessoPenalidade = CodProcesso, .codProcessoPenalidadeSpecified = True,
                                                    .codigoProcessoFormatado = "1001/2024", .codTpProcPenl = 1, .codTpProcPenlSpecified = True,
                                                    .tipoProcessoPenalidadeED = New tipoProcessoPenalidadeED With {.descricao = "SUSPENSAO"},
                                                    .individuoKgid251ED = New individuoKgid251ED With {.k251Nome = "JOSE DA SILVA", .k251UfPgu = "RS"},
                                                    .controlePropriedades = New controlePropriedadesOrg With {.ctrOrgInc = "GPN", .ctrUsuInc = 1, .ctrUsuIncSpecified = True}}
        ' The case's only event is marked current with indAtual "S". It belongs to stage 1 and
        ' points back to case 1001.
        Dim oEvento As New GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED With {
            .codEvento = 101, .codEventoSpecified = True, .dthEvento = New Date(2024, 3, 5), .dthEventoSpecified = True, .indAtual = "S",
            .eventoED = New GpnDetalhesProcessoPenalidadeWS.eventoED With {.codEvento = 101, .codEventoSpecified = True, .codEtapa = 1, .codEtapaSpecified = True, .descricao = "INSTAURACAO PROCESSO"},
            .processoPenalidadeED = New GpnDetalhesProcessoPenalidadeWS.processoPenalidadeED With {.codProcessoPenalidade = CodProcesso, .codProcessoPenalidadeSpecified = True, .codigoProcessoFormatado = "1001/2024"}}
        Dim oEtapa As New GpnDetalhesProcessoPenalidadeWS.detalhesProcessoPenalidadeED With {
            .etapaED = New GpnDetalhesProcessoPenalidadeWS.etapaED With {.codEtapa = 1, .codEtapaSpecified = True, .descricao = "Instauração"},
            .andamentoProcessoEDlista = {oEvento}}
        Dim oTipoDocumento As New GpnTipoDocumentoWS.tipoDocumentoED With {.nroIntTipoDocumento = 1, .nroIntTipoDocumentoSpecified = True,
                                                                          .sigla = "OficioPSDDE", .descricao = "Ofício PSDDE", .indOficio = "S", .indAtivo = "S"}
        Dim oTipoSuspensao As New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED With {.codTpProcPenl = 1, .codTpProcPenlSpecified = True, .sigla = "SUSP", .descricao = "SUSPENSAO", .indAtivo = "S"}
        ' Code 13 is what the case-type search sends when MEDIDA ADMINISTRATIVA is chosen.
        Dim oTipoProcesso As New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED With {.codTpProcPenl = 13, .codTpProcPenlSpecified = True, .sigla = "MADM", .descricao = "MEDIDA ADMINISTRATIVA", .indAtivo = "S"}
        Dim oAgrupador As New GpnGpdWS.agrupLocalEncamED With {.nroIntAgrup = 1, .nroIntAgrupSpecified = True, .descrAgrup = "JARI", .ativo = 1, .ativoSpecified = True}
        ' The only external document type, so in a combo with a blank first row it sits at index
        ' 1.
        Dim oTipoDocExterno As New GpnTipoDocumentoExternoWS.tipoDocumentoExternoED With {.nroIntTpDocExterno = 1, .nroIntTpDocExternoSpecified = True, .descricao = "LAUDO MEDICO", .indAtivo = "S"}
        Dim oOrigem As New GpnProcessoPenalidadeManualWS.origemMedidaAdmED With {.nroIntOrigemMedAdm = 7, .nroIntOrigemMedAdmSpecified = True, .descricao = "JUNTA MEDICA", .indAtivo = "S"}

        ' Records appear in argument order inside each servico element.
        Dim oDados As New XElement("dados",
            Servico("GpnProcessoPenalidade", oCaso, Processo()),
            Servico("GpnDetalhesProcessoPenalidade", oEtapa),
            Servico("GpnTipoDocumento", oTipoDocumento),
            Servico("GpnProcessoPenalidadeManual", oOrigem),
            Servico("GpnTipoProcessoPenalidade", oTipoSuspensao, oTipoProcesso),
            Servico("GpnGpd", oAgrupador),
            Servico("GpnTipoDocumentoExterno", oTipoDocExterno))
        ' The stand-in filters a list by the fields sent: the stage of the case's details answers to
        ' the case's code.
        oDados.Elements("servico").First(Function(s) s.Attribute("nome").Value = "GpnDetalhesProcessoPenalidade").Elements().First().Add(New XElement("codProcessoPenalidade", CodProcesso))
        ' The path is fixed, so each call overwrites the previous file.
        Dim sArquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "PRILAREN.Tests.Dados.xml")
        oDados.Save(sArquivo)
        Return sArquivo
    End Function

    ''' <summary>The records of Arquivo with the services added, as the stand-in's data file sNome.</summary>
    Friend Function Com(ByVal sNome As String, ByVal ParamArray aServicos() As XElement) As String
        ' Calling Arquivo rewrites the base file first. A service name that is already present
        ' gets a second servico element rather than being merged.
        Dim oDados As XElement = XElement.Load(Arquivo())
        oDados.Add(aServicos)
        ' For example, sNome "AvisoCassacao" gives PRILAREN.Tests.AvisoCassacao.xml in the temp
        ' folder.
        Dim sArquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "PRILAREN.Tests." & sNome & ".xml")
        oDados.Save(sArquivo)
        Return sArquivo
    End Function

    Private Function Servico(ByVal sNome As String, ByVal ParamArray aEDs() As Object) As XElement
        Dim oServico As New XElement("servico", New XAttribute("nome", sNome))
        For Each oED As Object In aEDs
            Dim oTexto As New IO.StringWriter
            ' The parsed element is named after the ED's type and carries the serializer's xmlns
            ' declarations.
            Call New Xml.Serialization.XmlSerializer(oED.GetType).Serialize(oTexto, oED)
            Dim oElemento As XElement = XElement.Parse(oTexto.ToString())
            ' Every node is renamed to its local name. Namespace declarations and namespaced
            ' attributes, such as xsi ones, are removed, so the records read as plain unqualified
            ' XML.
            For Each oNo As XElement In oElemento.DescendantsAndSelf()
                oNo.Name = oNo.Name.LocalName
                oNo.Attributes().Where(Function(a) a.IsNamespaceDeclaration OrElse a.Name.Namespace <> XNamespace.None).Remove()
            Next
            oServico.Add(oElemento)
        Next
        Return oServico
    End Function

End Module
