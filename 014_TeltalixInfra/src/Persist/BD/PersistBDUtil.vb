' Maps database column values onto entity properties by reflection. BuscaPropriedade resolves a
' column name to a property, SetaValorProp converts and assigns a value, and MontaNomeCol builds
' the upper-case, underscore-separated column name that BuscaPropriedade's underscore stripping
' maps back to the property.
Namespace Persist.BD
Friend Class PersistBDUtil


    Friend Shared Function BuscaPropriedade(Of T As {ED.BaseED, New})(ByVal nomeCampo As String, ByVal exigeCorrespondencia As Boolean) As Reflection.PropertyInfo
        ' First try: strip underscores and match case-insensitively, so column NOME_CLIENTE finds
        ' property NomeCliente.
        Dim propr As Reflection.PropertyInfo = GetType(T).GetProperty(nomeCampo.Replace("_", ""), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)

        If IsNothing(propr) Then
            Dim attrs() As Object
            Dim attr As PersistBDColAttribute

            ' Fallback: compare the name case-insensitively with IdentColuna, then
            ' IdentColunaRelac, of each property's first PersistBDColAttribute; the first property
            ' that matches wins.
            For Each propr In GetType(T).GetProperties
                attrs = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
                If attrs.Length > 0 Then
                    attr = CType(attrs(0), PersistBDColAttribute)

                    If attr.IdentColuna.ToUpper.Equals(nomeCampo.ToUpper) Then
                        Return propr
                    End If

                    If attr.IdentColunaRelac.ToUpper.Equals(nomeCampo.ToUpper) Then
                        Return propr
                    End If
                End If
            Next

            ' With exigeCorrespondencia False an unmatched column returns Nothing and callers skip
            ' it instead of failing.
            If exigeCorrespondencia Then
                Dim nomeCampos As New List(Of String)
                nomeCampos.Add(nomeCampo)
                Throw New PersistBDException("Não foi possível encontrar propriedade correspondente ao nome de campo '" & nomeCampo & "' no ED '" & GetType(T).Name & "'.", PersistBDExceptionType.MapeamentoED, nomeCampos)
            End If

            Return Nothing
        End If

        Return propr
    End Function

    ''' <summary>
    ''' Inserts an underscore wherever an upper-case letter follows a lower-case one, then
    ''' upper-cases everything: NomeCliente splits at index 4 into NOME_CLIENTE, while CPFCliente
    ''' has no lower-to-upper boundary and becomes CPFCLIENTE.
    ''' </summary>
    Friend Shared Function MontaNomeCol(ByVal nomePropr As String) As String
        Dim idx1 As Integer = 0
        Dim idx2 As Integer = 0
        Dim nomeFormatado As New System.Text.StringBuilder

        For idx1 = 1 To nomePropr.Length - 1
            If Char.IsUpper(nomePropr.Chars(idx1)) And Char.IsLower(nomePropr.Chars(idx1 - 1)) Then
                nomeFormatado.Append(nomePropr.Substring(idx2, idx1 - idx2) & "_")

                idx2 = idx1
            End If
        Next
        nomeFormatado.Append(nomePropr.Substring(idx2, nomePropr.Length - idx2))

        Return nomeFormatado.ToString.ToUpper
    End Function

    Friend Shared Sub SetaValorProp(ByVal entidade As ED.BaseED, ByVal prop As Reflection.PropertyInfo, ByVal valor As Object)
        Dim valorTransf As Object

        ' A DBNull value leaves the property untouched, so it keeps whatever the entity already
        ' held.
        If Not IsDBNull(valor) Then
            If prop.PropertyType.IsGenericType Then
                ' For a generic property type such as Nullable(Of Integer) the check uses the
                ' first type argument, so an Int32 value is assigned directly to an Integer?
                ' property.
                If Type.GetTypeCode(valor.GetType) = Type.GetTypeCode(prop.PropertyType.GetGenericArguments()(0)) Then
                    valorTransf = valor
                Else
                    Try
                        valorTransf = Convert.ChangeType(valor, Type.GetTypeCode(prop.PropertyType.GetGenericArguments()(0)))
                    Catch ex As Exception
                        Dim nomeCampos As New List(Of String)
                        nomeCampos.Add(prop.Name)
                        Throw New PersistBDException("Erro ao transformar o tipo da coluna do BD para a propriedade do ED '" & prop.Name & "'", ex, PersistBDExceptionType.MapeamentoED, nomeCampos)
                    End Try
                End If
            Else
                If Type.GetTypeCode(valor.GetType) = Type.GetTypeCode(prop.PropertyType) Then
                    valorTransf = valor
                Else
                    Try
                        ' Differing type codes go through Convert.ChangeType, for example a
                        ' Decimal column read into an Int32 property; a conversion failure becomes
                        ' MapeamentoED naming the property.
                        valorTransf = Convert.ChangeType(valor, Type.GetTypeCode(prop.PropertyType))
                    Catch ex As Exception
                        Dim nomeCampos As New List(Of String)
                        nomeCampos.Add(prop.Name)
                        Throw New PersistBDException("Erro ao transformar o tipo da coluna do BD para a propriedade do ED '" & prop.Name & "'", ex, PersistBDExceptionType.MapeamentoED, nomeCampos)
                    End Try
                End If
            End If

            Try
                prop.SetValue(entidade, valorTransf, Nothing)
            Catch ex As Exception
                Dim nomeCampos As New List(Of String)
                nomeCampos.Add(prop.Name)
                Throw New PersistBDException("Erro ao setar valor da propriedade do ED '" & prop.Name & "'", ex, PersistBDExceptionType.MapeamentoED, nomeCampos)
            End Try
        End If

    End Sub
End Class
End Namespace
