Imports System.Text
Imports System.Reflection
Imports Teltalix.Infra.Mainframe.Veltadex

Namespace Mainframe
Public MustInherit Class Mensagem(Of TMsgEnvioED As New, TMsgRetornoED As New)

    Private m_cursor As Int64
    Private m_mensagemEnvio As String
    Private m_mensagemRetorno As String
    ''' <summary>
    ''' Every bit below 32768 is set, so the checks masked with 1 and 2 start enabled.
    ''' </summary>
    Private m_opcoesMontagem As OpcoesMontagem = CType(32767, Mainframe.OpcoesMontagem)
    ''' <summary>
    ''' This buffer exists only while MontaMensagemEnvio runs, so each instance builds one message
    ''' at a time.
    ''' </summary>
    Private strBldr As StringBuilder
    Protected tempEnvED As Object
    Protected tempRetED As Object

    Public ReadOnly Property Cursor() As Int64
        Get
            Return m_cursor
        End Get
    End Property

    Public Property MensagemEnvio() As String
        Get
            Return m_mensagemEnvio
        End Get
        Set(ByVal value As String)
            Me.m_mensagemEnvio = value
        End Set
    End Property

    Public ReadOnly Property MensagemRetorno() As String
        Get
            Return m_mensagemRetorno
        End Get
    End Property

    Public Property OpcoesMontagem() As Mainframe.OpcoesMontagem
        Get
            Return m_opcoesMontagem
        End Get
        Set(ByVal value As Mainframe.OpcoesMontagem)
            Me.m_opcoesMontagem = value
        End Set
    End Property


#Region "Métodos públicos"

    Public Overloads Overridable Function Envia(ByVal envioED As TMsgEnvioED) As TMsgRetornoED
        Return Envia(envioED, "")
    End Function

    ''' <summary>
    ''' nomeProprFinal stops reading after that property (inclusive) and skips the leftover-bytes
    ''' check. The rest can then be read with MontaED or MontaListaED from the current Cursor.
    ''' </summary>
    Public Overloads Overridable Function Envia(ByVal envioED As TMsgEnvioED, ByVal nomeProprFinal As String) As TMsgRetornoED
        Dim retED As TMsgRetornoED = Me.InicializaEdRetorno(envioED)

        Me.MontaMensagemEnvio(envioED)

        ' These are stored before ExecutaTransacao so an override can reach the current EDs. retED
        ' is the same object the reply is later written into.
        tempEnvED = envioED
        tempRetED = retED

        ' A Nothing reply makes the first reply field read throw MainframeException.
        m_mensagemRetorno = ExecutaTransacao(m_mensagemEnvio)

        ' iniciliza cursor
        m_cursor = 1

        ' monta o TMsgRetornoED
        retED = Me.MontaMensagemRetornoNoED(retED, , nomeProprFinal)

        ' Verifica o tamanho da mensagem de retorno
        If nomeProprFinal.Equals("") AndAlso (CShort(m_opcoesMontagem) And 2) > 0 Then
            ' m_cursor is 1-based and points past the last byte read, so cursor <= Length means
            ' unread bytes remain. The check runs only when no nomeProprFinal was given.
            If m_cursor <= m_mensagemRetorno.Length Then
                Throw New MainframeException("O tamanho da mensagem recebida é maior do que o previsto para o preenchimento dos campos definidos no ED.")
            End If
        End If

        Return retED
    End Function

    ' Monta o ED a partir da propriedade do ED informada. O cursor será inicializado com o valor final da última mensagem montada. Se este parâmetro nomeProprIni não for informado, o cursor será inicializado baseanod-se no último cursor.
    Public Function MontaED(ByVal ed As TMsgRetornoED, ByVal nomeProprIni As String) As TMsgRetornoED
        Dim edRet As TMsgRetornoED

        ' The cursor is not reset, so reading resumes where the last read stopped. Reading runs to
        ' the last property, so leftover bytes are checked when bit 2 is set.
        edRet = Me.MontaED(ed, nomeProprIni, "")

        ' Verifica o tamanho da mensagem de retorno
        If (CShort(m_opcoesMontagem) And 2) > 0 Then
            If m_cursor <= m_mensagemRetorno.Length Then
                Throw New MainframeException("O tamanho da mensagem recebida é maior do que o previsto para o preenchimento dos campos definidos no ED.")
            End If
        End If

        Return edRet
    End Function

    ' Monta o ED a partir da propriedade inicial e final do ED. O cursor será inicializado baseando-se no último cursor se o parâmetro nomeProprIni não for informado.
    Public Function MontaED(ByVal ed As TMsgRetornoED, ByVal nomeProprIni As String, ByVal nomeProprFin As String) As TMsgRetornoED
        ' An empty nomeProprIni starts at the first property, and a name that matches none reads
        ' nothing. There is no leftover-bytes check here.
        Return Me.MontaMensagemRetornoNoED(ed, nomeProprIni, nomeProprFin)
    End Function

    ' Monta o ED a partir da propriedade simples do ED informada. O cursor será inicializado com o valor final da última mensagem montada.
    Public Function MontaED(ByVal ed As TMsgRetornoED, ByVal propr As PropertyInfo) As TMsgRetornoED
        ' This reads one field of Tamanho bytes at Cursor, whatever the property's Tipo.
        Dim cmAttPropr As CampoMensagemAttribute = Me.GetAttributes(propr)

        Me.MontaValorNoED(ed, propr, cmAttPropr)

        Return ed
    End Function

    ' Monta um ED com a lista da nova mensagem retornada. O Cursor já deve estar no primeiro byte da lista para ser montada. O número de ocorrências será determinada pelo OcorrenciasLista da propriedade lista
    Public Function MontaListaED(ByVal ed As TMsgRetornoED, ByVal ProprLista As PropertyInfo) As TMsgRetornoED

        Me.MontaListaNoED(ed, ProprLista)

        Return ed
    End Function

    ' Monta um ED com a lista da nova mensagem retornada. O Cursor já deve estar no primeiro byte da lista para ser montada. O número de ocorrências será dado por parâmetro.
    Public Function MontaListaED(ByVal ed As TMsgRetornoED, ByVal ProprLista As PropertyInfo, ByVal qtdOcorrencias As Int64) As TMsgRetornoED

        ' Zero or less falls back to OcorrenciasLista.
        Me.MontaListaNoED(ed, ProprLista, qtdOcorrencias)

        Return ed
    End Function

    ' Monta um ED com a lista da nova mensagem retornada. O Cursor já deve estar no primeiro byte da lista para ser montada. O número de ocorrências será dado por parâmetro.
    Public Function MontaListaED(ByVal ed As TMsgRetornoED, ByVal NomeProprLista As String, ByVal qtdOcorrencias As Int64) As TMsgRetornoED
        ' The name must match a public property exactly, including case; otherwise ProprList is
        ' Nothing.
        Dim ProprList As PropertyInfo = ed.GetType.GetProperty(NomeProprLista)

        Me.MontaListaNoED(ed, ProprList, qtdOcorrencias)

        Return ed
    End Function

    ' Monta um ED com a lista da nova mensagem retornada. O Cursor já deve estar no primeiro byte da lista para ser montada. O número de ocorrências será determinada pelo OcorrenciasLista da propriedade lista
    Public Function MontaListaED(ByVal ed As TMsgRetornoED, ByVal NomeProprLista As String) As TMsgRetornoED
        Dim ProprList As PropertyInfo = ed.GetType.GetProperty(NomeProprLista)

        Me.MontaListaNoED(ed, ProprList)

        Return ed
    End Function

#End Region

#Region "Métodos privados"

    ' Transforma uma mensagem em um ED
    Private Sub MontaMensagemEnvio(ByVal ed As TMsgEnvioED)
        Me.strBldr = New System.Text.StringBuilder

        ' Monta a mensagem
        Me.MontaEdParaEnvio(ed)

        ' Retorna a mensagem montada
        m_mensagemEnvio = Me.strBldr.ToString

        strBldr = Nothing
    End Sub


    ' Monta a mensagem a partir do ED
    Private Sub MontaEdParaEnvio(ByVal ed As Object)
        Dim lista As Collections.IEnumerable
        Dim cmAtt As CampoMensagemAttribute
        Dim tipoLista As Type

        ' Field order in the message is the order GetProperties returns. VeltadexED members never go
        ' into the message.
        For Each propr As PropertyInfo In ed.GetType.GetProperties()
            ' Verifica se é um campo interno do veltadex que não se deve montar
            If Not propr.DeclaringType.Equals(GetType(Teltalix.Infra.Mainframe.Veltadex.VeltadexED)) Then

                ' Obtém os atributos para o campo
                cmAtt = Me.GetAttributes(propr)

                ' Verifica se a propriedade é um campo de resposta que não pode ser montado
                If cmAtt.Tipo = TipoCampo.EnvioRetorno Or cmAtt.Tipo = TipoCampo.Envio Then

                    ' Enums are value types and take this path, but their type name matches no
                    ' case in MontaValorParaEnvio, so they are rejected there.
                    If propr.PropertyType.IsValueType Or propr.PropertyType.Equals(GetType(String)) Then
                        ' Se a propriedade é um tipo simples grava o valor no buffer
                        Me.MontaValorParaEnvio(propr.Name, propr.PropertyType, propr.GetValue(ed, Nothing), cmAtt)
                    ElseIf propr.PropertyType.FullName.StartsWith("System.Collections.Generic.List") Or propr.PropertyType.FullName.StartsWith("System.Collections.Generic.IList") Then

                        ' Only the first generic argument is used. List and IList are matched by
                        ' full-name prefix, so other collections fall through to the class branch.
                        tipoLista = propr.PropertyType.GetGenericArguments()(0)

                        ' The list must be instantiated, because MontaListaParaEnvio enumerates
                        ' it.
                        lista = propr.GetValue(ed, Nothing)

                        Me.MontaListaParaEnvio(propr.Name, tipoLista, lista, cmAtt)

                    ElseIf propr.PropertyType.IsClass Then
                        ' The nested ED is written inline here with no length prefix, and it must
                        ' not be Nothing.
                        Me.MontaEdParaEnvio(propr.GetValue(ed, Nothing))

                    Else
                        ' Se não for um campo que não pode ser montado, então ocorreu um erro.
                        Throw New MainframeException("O tipo da propriedade '" & propr.Name & "' não é um tipo aceito para comunicação com o mainframe.")
                    End If
                End If
            End If
        Next
    End Sub


    ' Monta a mensagem a partir da lista do ED
    Private Sub MontaListaParaEnvio(ByVal nomePropr As String, _
                              ByVal tipoLista As System.Type, _
                              ByVal lista As System.Collections.IEnumerable, _
                              ByVal campoMsgAtt As CampoMensagemAttribute)
        Dim valor As Object
        Dim contador As Integer
        Dim liObj As System.Collections.IEnumerator

        ' The occurrence limit is checked only after every item is appended. Fewer items than
        ' OcorrenciasLista write only those items, with no filler occurrences.
        If tipoLista.IsValueType Or tipoLista.Equals(GetType(String)) Then
            ' Se a propriedade é um tipo simples grava o valor no buffer

            ' Obtem o objeto enumerador da lista a ser montada
            liObj = lista.GetEnumerator()

            ' Percorre a lista da objeto enumerado e grava o(s) campo(s) de cada item da lista
            Do While liObj.MoveNext()
                valor = liObj.Current()
                MontaValorParaEnvio(nomePropr, tipoLista, valor, campoMsgAtt)
                contador = contador + 1
            Loop

            ' Se a propriedade é uma classe então faz uma chamada recursiva
        Else
            ' Percorre a lista da objeto enumerado e grava o(s) campo(s) de cada item da lista
            For Each valor In lista
                MontaEdParaEnvio(valor)
                contador = contador + 1
            Next

        End If

        ' Verifica se o número máximo configurado é excedido
        If contador > campoMsgAtt.OcorrenciasLista Then
            Throw New MainframeException("Número de ocorrências montadas na propriedade '" & nomePropr & "' é maior do que o número máximo especificado em 'OcorrenciasLista'.")
        End If

    End Sub


    ' Monta a mensagem de envio a partir de cada propriedade do ED
    Private Sub MontaValorParaEnvio(ByVal nomePropr As String, _
                              ByVal tipo As System.Type, _
                              ByVal valor As Object, _
                              ByVal campoMsgAtt As CampoMensagemAttribute)
        Dim strVal As String
        Dim caracterPreench As Char

        ' Se é um tipo numérico ou um tipo de propriedade não definido
        If campoMsgAtt.Tamanho > 0 Then
            ' Aloca para a string
            strVal = CStr(valor)
            ' This keeps a Nothing from CStr out of the padding below. An unset value becomes a
            ' field of fill characters only.
            strVal = IIf(String.IsNullOrEmpty(strVal), "", strVal)

            Select Case tipo.Name
                ' Mantém o valor
                Case "Int16", "Int32", "Int64", "UInt16", "UInt32", "UInt64", "Byte", "SByte", "Decimal", "Double", "Single"

                    Dim pos As Integer
                    Dim Decimais As String
                    Dim strEsq As String

                    ' CStr follows the current culture, so either separator may appear. Both are
                    ' normalised to "." before splitting at the last one.
                    strVal = strVal.Replace(",", ".")
                    pos = strVal.LastIndexOf(".")

                    ' Se tiver ponto decimal separa a parte decimal
                    If pos > 0 Then
                        strEsq = strVal.Substring(0, pos)
                        Decimais = strVal.Substring(pos + 1)
                    Else
                        strEsq = strVal
                        Decimais = ""
                    End If

                    ' ChrW(0) means no fill was set. Numbers then default to "0", strings to a
                    ' space.
                    If campoMsgAtt.CaracterPreench = ChrW(0) Then
                        caracterPreench = "0"
                    Else
                        caracterPreench = campoMsgAtt.CaracterPreench
                    End If

                    ' Extra decimals are truncated, not rounded, and missing ones are padded with
                    ' the fill character. Example: 12.345 with Decimais 2, Tamanho 8 and default
                    ' fill gives "1234", then "00001234". 15 with Decimais 2 gives "00001500".
                    If Decimais.Length >= campoMsgAtt.Decimais Then
                        Decimais = Decimais.Substring(0, campoMsgAtt.Decimais)
                    End If
                    Decimais = Decimais.PadRight(campoMsgAtt.Decimais, caracterPreench)

                    strVal = strEsq & Decimais

                    ' Numbers default to right alignment and strings to left. PadLeft and PadRight
                    ' never shorten, so an overlong value reaches the overflow check unchanged.
                    If campoMsgAtt.Alinhamento = TipoAlinhamento.Auto Or campoMsgAtt.Alinhamento = TipoAlinhamento.Direita Then
                        strVal = strVal.PadLeft(campoMsgAtt.Tamanho, caracterPreench)
                    Else
                        strVal = strVal.PadRight(campoMsgAtt.Tamanho, caracterPreench)
                    End If

                    ' Se é um tipo string
                Case "String", "Char"
                    If campoMsgAtt.CaracterPreench = ChrW(0) Then
                        caracterPreench = " "
                    Else
                        caracterPreench = campoMsgAtt.CaracterPreench
                    End If

                    ' Apenas cadeia alfanumérica
                    If Not (campoMsgAtt.Decimais = 0) Then
                        Throw New MainframeException("A propriedade '" & nomePropr & "' não deve conter o atributo 'Decimais' informado.")
                    End If

                    If campoMsgAtt.Alinhamento = TipoAlinhamento.Auto Or campoMsgAtt.Alinhamento = TipoAlinhamento.Esquerda Then
                        strVal = strVal.PadRight(campoMsgAtt.Tamanho, caracterPreench)
                    Else
                        strVal = strVal.PadLeft(campoMsgAtt.Tamanho, caracterPreench)
                    End If

                Case "DateTime"

                    ' Para um valor numérico é necessário informar a máscara (DataHora="yyyyMMddhhmmss")
                    If campoMsgAtt.FormatoDateTime = "" Then
                        Throw New MainframeException("Deve ser informado o atributo 'FormatoDateTime' para o campo do tipo 'DateTime' chamado '" & nomePropr & "'.")
                    ElseIf valor = Nothing Then
                        strVal = ""
                    Else
                        strVal = Format(CDate(valor), campoMsgAtt.FormatoDateTime)
                    End If
                    ' Dates are always zero-padded on the left, ignoring Alinhamento and
                    ' CaracterPreench. An empty value becomes Tamanho zeros.
                    strVal = strVal.PadLeft(campoMsgAtt.Tamanho, "0")

                Case Else
                    ' Se chegou até aqui lança exceção
                    Throw New MainframeException("O tipo da propriedade '" & nomePropr & "' não é um tipo aceito para comunicação com o mainframe.")
            End Select

            ' Critica estouro de campo
            If strVal.Length > campoMsgAtt.Tamanho Then
                ' Example: Tamanho 3 with value 1234 throws here, and so does 12.5 with Decimais 2
                ' ("1250"). Nothing has been appended for this field yet.
                Throw New MainframeTransformationException("Ocorreu um erro de Overflow ao converter o valor da propriedade '" & nomePropr & "'. O valor ultrapassou o tamanho especificado.", nomePropr, m_mensagemEnvio, m_mensagemRetorno, m_cursor)
            End If

        Else
            ' Se o tamanho não foi informado então é ocorreu um problema de implementação do mensageria.
            Throw New MainframeException("A propriedade '" & nomePropr & "' possui o atributo 'Tamanho' igual a zero ou não foi informado.")

        End If

        ' Acrescenta o campo na storing
        Me.strBldr.Append(strVal)
    End Sub


#Region "Leitura Mensagem de Retorno"

    ' Formata a mensagem
    Private Function MontaMensagemRetornoNoED(ByVal ed As Object, Optional ByVal nomeProprIni As String = "", Optional ByVal nomeProprFin As String = "") As Object
        Dim cmAtt As CampoMensagemAttribute
        Dim inAction As Boolean

        ' inAction turns on at nomeProprIni (inclusive) and never turns off. Only the exit at
        ' nomeProprFin ends the read early.
        If nomeProprIni = "" Then
            inAction = True
        End If

        For Each propr As PropertyInfo In ed.GetType.GetProperties()
            ' Verifica se é um campo interno do veltadex que não se deve montar
            If Not propr.DeclaringType.Equals(GetType(Teltalix.Infra.Mainframe.Veltadex.VeltadexED)) Then

                If Not inAction AndAlso propr.Name = nomeProprIni Then
                    inAction = True
                End If

                If inAction Then
                    ' Obtém os atributos para o campo
                    cmAtt = Me.GetAttributes(propr)

                    ' Verifica se a propriedade é um campo de resposta que não pode ser montado
                    If cmAtt.Tipo = TipoCampo.EnvioRetorno Or cmAtt.Tipo = TipoCampo.Retorno Then

                        ' Only Retorno and EnvioRetorno properties consume reply bytes; Envio-only
                        ' ones take none.
                        If propr.PropertyType.IsValueType Or propr.PropertyType.Equals(GetType(String)) Then
                            ' Se a propriedade é um tipo simples grava o valor no buffer
                            Me.MontaValorNoED(ed, propr, cmAtt)
                        ElseIf propr.PropertyType.FullName.StartsWith("System.Collections.Generic.List") Or propr.PropertyType.FullName.StartsWith("System.Collections.Generic.IList") Then
                            Me.MontaListaNoED(ed, propr)

                        ElseIf propr.PropertyType.IsClass Then
                            Dim edProp As Object = propr.GetValue(ed, Nothing)

                            If IsNothing(edProp) Then
                                ' Nested EDs left as Nothing are created so the reply can be
                                ' written into them. The recursion reads all of their properties.
                                edProp = propr.PropertyType.Assembly.CreateInstance(propr.PropertyType.FullName)
                                propr.SetValue(ed, edProp, Nothing)
                            End If

                            Me.MontaMensagemRetornoNoED(edProp)

                        Else
                            ' Se não for um campo que não pode ser montado, então ocorreu um erro.
                            Throw New MainframeException("O tipo da propriedade '" & propr.Name & "' não é um tipo aceito para comunicação com o mainframe.")
                        End If


                        ' Se não validar se a mensagem de retorno é maior do que o ED, verifica se o cursor ultrapassou a mensagem de retorno
                        If (m_opcoesMontagem And OpcoesMontagem.ValidaMensagemMenorED) = 0 Then
                            ' With ValidaMensagemMenorED off, running out of reply ends the read
                            ' quietly, and the remaining properties keep their values. This exits
                            ' only the current level.
                            If m_cursor > m_mensagemRetorno.Length Then
                                Exit For
                            End If
                        End If
                    End If
                End If

                ' This is checked even before nomeProprIni is reached, so a final name declared
                ' before the initial one reads nothing.
                If propr.Name = nomeProprFin Then
                    Exit For
                End If
            End If
        Next

        Return ed
    End Function

    ' Obtem a cadeia da MensagemRetorno de acordo com o campo
    Private Function ObtemValor(ByVal nomePropr As String, _
                        ByVal tipo As System.Type, _
                        ByVal cmAttPropr As CampoMensagemAttribute) As Object
        Dim val As String
        ' The field is read before AvancaCursor. Near the end Mid returns a shorter or empty
        ' string, so with option bit 1 off a truncated field is converted from the bytes present.
        ' In any exception below, the cursor already points past the field.
        If IsNothing(m_mensagemRetorno) Then Throw New MainframeException("Não existe mensagem de retorno para ser montada no ED.")

        ' Obtém a cadeia de caracteres do tamanho da propriedade
        val = Mid(m_mensagemRetorno, m_cursor, cmAttPropr.Tamanho)

        ' Avança o cursor
        AvancaCursor(cmAttPropr.Tamanho, nomePropr)

        ' Se não for retornado nenhum valor, mantém o valor padrão da propriedade
        If val.Equals("") Then
            ' "" tells the caller to leave the property as it was. This happens only past the end
            ' of the reply.
            Return ""
        End If

        Select Case tipo.Name
            ' Mantém o valor
            Case "Int16", "Int32", "Int64", "UInt16", "UInt32", "UInt64", "Byte", "SByte"
                Try
                    ' Integer parsing uses the current culture and tolerates surrounding blanks,
                    ' but an all-blank field fails.
                    ObtemValor = System.Convert.ChangeType(val, System.Type.GetTypeCode(tipo))
                Catch ex As Exception
                    Throw New MainframeTransformationException("Erro ao transformar o valor '" & val & "' da mensagem recebida para o campo '" & nomePropr & "' do tipo '" & tipo.Name & "'.", nomePropr, m_mensagemEnvio, m_mensagemRetorno, m_cursor, ex)
                End Try

            Case "Decimal", "Double", "Single"
                Try
                    ' Separators come from the current culture's currency settings, not from the
                    ' message.
                    Dim sndec As String = System.Globalization.NumberFormatInfo.CurrentInfo.CurrencyDecimalSeparator
                    Dim sngroup As String = System.Globalization.NumberFormatInfo.CurrentInfo.CurrencyGroupSeparator

                    ' Lógica para montar o decimal de acordo com seus decimais ignorando virgula, separador e zeros à esquerda
                    If cmAttPropr.Decimais > 0 Then
                        Dim p As Integer
                        ' Whichever separator occurs last is taken as the decimal point; earlier
                        ' ones are removed.
                        p = val.LastIndexOfAny((sngroup & sndec).ToCharArray())

                        ' Se "," ou "." não for encontrado, a partir do último dígito conta a quantidade informada at attributo Decimais
                        If p = -1 Then
                            ' No separator found: Decimais counts from the right. Example: Tamanho
                            ' 7, Decimais 2, "0012345" gives "00123" + separator + "45", i.e.
                            ' 123.45. Blanks are dropped and replaced by leading zeros.
                            val = val.Replace(" ", "")
                            val = StrDup(cmAttPropr.Tamanho - val.Length, "0") + val
                            p = val.Length - cmAttPropr.Decimais
                            val = val.Substring(0, p) + sndec + val.Substring(p)

                        Else
                            ' Example in a comma-decimal culture: "1.234,56" gives "1234,56".
                            val = val.Substring(0, p).Replace(sndec, "").Replace(sngroup, "") + _
                                   sndec + _
                                   val.Substring(p + 1)
                        End If

                    Else
                        ' With Decimais 0 every separator is dropped, so "12,5" reads as 125.
                        val = val.Replace(sndec, "").Replace(sngroup, "")
                    End If


                    ObtemValor = System.Convert.ChangeType(val, System.Type.GetTypeCode(tipo))
                Catch ex As Exception
                    Throw New MainframeTransformationException("Erro ao transformar o valor '" & val & "' da mensagem recebida para o campo '" & nomePropr & "' do tipo '" & tipo.Name & "'.", nomePropr, m_mensagemEnvio, m_mensagemRetorno, m_cursor, ex)
                End Try

            Case "String"
                ' Mantém o valor que é uma string
                Return val

            Case "Char"
                ' Only the first character of the field is kept.
                Return CChar(val)

            Case "DateTime"
                Try
                    ' The field must match FormatoDateTime exactly and is parsed with pt-BR
                    ' culture.
                    ObtemValor = System.DateTime.ParseExact(val, cmAttPropr.FormatoDateTime, New System.Globalization.CultureInfo("pt-Br"))
                Catch ex As Exception
                    Throw New MainframeTransformationException("Erro ao transformar o valor '" & val & "' da mensagem recebida em um tipo 'DateTime' para a propriedade'" & nomePropr & "'.", nomePropr, m_mensagemEnvio, m_mensagemRetorno, m_cursor, ex)
                End Try

            Case Else
                ' Se chegou até aqui lança exceção
                Throw New MainframeException("O tipo da propriedade '" & nomePropr & "' não é um tipo aceito para comunicação com o mainframe.")
        End Select
    End Function

#End Region

    ' Monta a mensagem a partir de cada propriedade de um ED
    Private Sub MontaValorNoED(ByRef ed As Object, ByVal propr As PropertyInfo, ByVal cmAttPropr As CampoMensagemAttribute)
        Dim valor As Object
        Try
            ' ObtemValor returns "" only when no bytes were left, and then the property keeps its
            ' current value. Blank strings are assigned as read, untrimmed.
            valor = ObtemValor(propr.Name, propr.PropertyType, cmAttPropr)
            ' Atribui o valor obtido apenas se não for vazio
            If Not valor.ToString.Equals("") Then
                propr.SetValue(ed, valor, Nothing)
            End If

        Catch ex As MainframeTransformationException
            ' Rethrown as is, to keep the field name and cursor captured where the error happened.
            ' Other errors, such as from SetValue, are wrapped below.
            Throw
        Catch ex As Exception
            Throw New MainframeTransformationException("Erro ao atribuir o valor à propriedade '" & propr.Name & "'.", propr.Name, m_mensagemEnvio, m_mensagemRetorno, m_cursor, ex)
        End Try
    End Sub


    ' Monta uma lista de uma mensagem e incluir na propriedade de uma ED especificado
    Private Sub MontaListaNoED(ByRef ed As Object, ByVal proprLista As PropertyInfo, Optional ByVal qtdOcorrencias As Int32 = 0)
        Dim campoMsgAtt As CampoMensagemAttribute
        Dim contador As Int32
        Dim Valor As Object
        Dim lista As System.Collections.IList
        Dim tipoLista As System.Type = proprLista.PropertyType.GetGenericArguments()(0)
        Dim ProprItem As PropertyInfo
        Dim qtdOcorr As Integer
        Dim oItem As Object
        Dim sCampoVazio As String

        Dim arrProprItens As New System.Collections.Generic.List(Of PropertyInfo)

        lista = proprLista.GetValue(ed, Nothing)

        ' Verifica se a lista não foi instanciada
        If IsNothing(lista) Then
            ' An IList cannot be instantiated, so a List of the same element type is created
            ' instead.
            lista = proprLista.PropertyType.Assembly.CreateInstance(proprLista.PropertyType.FullName.Replace("System.Collections.Generic.IList", "System.Collections.Generic.List"))
            proprLista.SetValue(ed, lista, Nothing)
        End If

        campoMsgAtt = Me.GetAttributes(proprLista)

        ' Determina o nome da quantidade de ocorrências
        If qtdOcorrencias > 0 Then
            ' A positive qtdOcorrencias overrides OcorrenciasLista, and one of them must be
            ' positive.
            qtdOcorr = qtdOcorrencias
        ElseIf campoMsgAtt.OcorrenciasLista > 0 Then
            qtdOcorr = campoMsgAtt.OcorrenciasLista
        Else
            Throw New MainframeException("O atributo 'OcorrenciasLista' deve ser informado para a propriedade '" & proprLista.Name & "'.")

        End If

        If (tipoLista.IsValueType) Or (tipoLista.Equals(GetType(String))) Then
            ' Se o tipo da lista é uma estrutura, então lê cada elemento da lista

            For contador = 0 To qtdOcorr - 1
                ' Each occurrence consumes Tamanho bytes even when empty. Values read as "" (past
                ' the end) are not added.
                Valor = ObtemValor(proprLista.Name, tipoLista, campoMsgAtt)
                If Not Valor.ToString.Equals("") Then
                    lista.Add(Valor)
                End If
            Next

        Else
            ' Se o tipo da lista for uma classe genérica, instancia novo elemento e faz chamada recursiva para montar a mensagem
            Dim addOcorrencia As Boolean = False, pararLista As Boolean = False
            For contador = 0 To qtdOcorr - 1
                ' List items may hold only simple fields. A nested class or list inside an item
                ' reaches ObtemValor and is rejected there.
                oItem = tipoLista.Assembly.CreateInstance(tipoLista.FullName)

                ' Each item field's own attribute replaces campoMsgAtt from here on.
                For Each ProprItem In tipoLista.GetProperties()
                    ' Verifica se é um campo interno do veltadex que não se deve montar
                    If Not ProprItem.DeclaringType.Equals(GetType(Teltalix.Infra.Mainframe.Veltadex.VeltadexED)) Then
                        ' Obtém os atributos para o campo
                        campoMsgAtt = Me.GetAttributes(ProprItem)

                        ' Verifica se a propriedade é um campo de resposta que não pode ser montado
                        If campoMsgAtt.Tipo = TipoCampo.EnvioRetorno Or campoMsgAtt.Tipo = TipoCampo.Retorno Then
                            ' Se a variavel pararLista for True, avança o cursor e não traz mais valor para a
                            ' coleção.
                            If Not pararLista Then
                                Me.MontaValorNoED(oItem, ProprItem, campoMsgAtt)
                                ' Verifica se era um campo de parada de lista, se é então um item passa a ser montado na coleção.
                                If campoMsgAtt.CampoParadaLista Then

                                    ' Once a stop field is blank or numeric zero (e.g. "000"),
                                    ' every later field of this and all following occurrences only
                                    ' advances the cursor. The list still consumes qtdOcorr item
                                    ' lengths, so fields after the list stay aligned.
                                    sCampoVazio = Convert.ToString(ProprItem.GetValue(oItem, Nothing))

                                    '***************************************************************************
                                    'Tratamento realizado para campos numéricos onde a montagem do registro
                                    'devolve o "valor zero" como sendo não encontrado. 
                                    'Neste caso, faz-se necessário ingorar a parada da coleção esperada
                                    'logo abaixo. Quando encontrado valor diferente de zero, a coleção 
                                    'continuará a ser montada mesmo que existam outros valores vazios
                                    'após este.
                                    '***************************************************************************
                                    If ((sCampoVazio.Trim()).Equals("") _
                                OrElse ((IsNumeric(sCampoVazio) And (Val(sCampoVazio) = 0)))) Then
                                        ' An occurrence is added only if a non-stop field was read
                                        ' before this point. Declaring the stop field first keeps
                                        ' the empty occurrence itself out of the list.
                                        pararLista = True
                                        Continue For
                                    End If

                                Else
                                    ' adiciona item somente se não for para pararLista a montagem
                                    addOcorrencia = True

                                End If
                            Else

                                'Não resgata valor do ED. Apenas avança o cursor para a frente
                                Me.AvancaCursor(campoMsgAtt.Tamanho, ProprItem.Name)
                                Continue For

                            End If
                        End If
                    End If

                Next

                If addOcorrencia Then
                    lista.Add(oItem)
                End If

                ' Se não validar se a mensagem de retorno é maior do que o ED, verifica se o cursor ultrapassou a mensagem de retorno
                If (m_opcoesMontagem And OpcoesMontagem.ValidaMensagemMenorED) = 0 Then
                    ' This is the same early end as in MontaMensagemRetornoNoED when the flag is
                    ' off; the remaining occurrences are not read.
                    If m_cursor > m_mensagemRetorno.Length Then
                        Exit For
                    End If
                End If

                ' This is reset for each occurrence; pararLista is not.
                addOcorrencia = False
            Next
        End If
    End Sub


    ' Avança o cursor de acordo com o tamanho.
    Private Sub AvancaCursor(ByVal nroPosicoes As Integer, ByVal nomePropr As String)
        ' Se a cadeia for maior do que o tamanho
        If (m_cursor + nroPosicoes - 1 > m_mensagemRetorno.Length) Then

            ' Example: reply length 10, cursor 9, 4 positions needs up to byte 12. With bit 1 set
            ' this throws; otherwise the cursor is clamped to 11. Cursor 7 with 4 positions fits
            ' exactly and moves to 11.
            If (CShort(m_opcoesMontagem) And 1) > 0 Then
                Throw New MainframeTransformationException("O tamanho da mensagem recebida é insuficiente para o preenchimento dos campos definidos no ED.", nomePropr, m_mensagemEnvio, m_mensagemRetorno, m_cursor)
            End If

            ' The cursor is clamped to one past the end, so every later Mid returns "".
            m_cursor = m_mensagemRetorno.Length + 1

        Else
            m_cursor += nroPosicoes
        End If
    End Sub

    ''' <summary>
    ''' This is called before the send message is built and before the transaction runs. An override
    ''' can prepare the reply ED from the send ED.
    ''' </summary>
    Protected Overridable Function InicializaEdRetorno(ByVal ed As TMsgEnvioED) As TMsgRetornoED
        Return New TMsgRetornoED
    End Function

    ' Obtem os atributos do campo
    Private Function GetAttributes(ByVal propr As PropertyInfo) As CampoMensagemAttribute
        Dim campoMsgAtt() As Object

        ' Inherited attributes count. A property without one gets a default-constructed
        ' CampoMensagemAttribute.
        campoMsgAtt = propr.GetCustomAttributes(GetType(CampoMensagemAttribute), True)
        If campoMsgAtt.Length > 0 Then
            Return CType(campoMsgAtt(0), CampoMensagemAttribute)
        End If
        Return New CampoMensagemAttribute

    End Function

#End Region

#Region "Métodos Abstratos"

    ' Executa a transacao no Mainframe
    Public MustOverride Function ExecutaTransacao(ByVal msg As String) As String

#End Region
End Class
End Namespace
