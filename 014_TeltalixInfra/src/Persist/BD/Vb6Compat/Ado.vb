' Fills a list of entities from an ADODB Recordset by mapping each field name to a property
' through PersistBDUtil, so code that produces ADO recordsets can still yield typed entities.
Imports Teltalix.Infra.Persist.BD
Imports Teltalix.Infra.ED
Imports ADODB

Namespace Persist.BD.Vb6Compat
  Public Class Ado(Of T As {BaseED, New})

    Private m_exigeCorrespondencia As Boolean = True
    Public Sub New()
    End Sub

    Public Sub New(ByVal exigeCorrespondencia As Boolean)
      m_exigeCorrespondencia = exigeCorrespondencia
    End Sub

    Public Property ExigeCorrespondencia() As Boolean
      Get
        Return Me.m_exigeCorrespondencia
      End Get
      Set(ByVal value As Boolean)
        Me.m_exigeCorrespondencia = value
      End Set
    End Property

    <CLSCompliant(False)> _
    Public Function Lista(ByVal rs As Recordset) As IList(Of T)
      If IsNothing(rs) Then
        Throw New ArgumentNullException("rs", "Recordset deve ser informado para execução deste método.")
      End If

      Dim colecao As New List(Of T)
      Dim entidade As New T
      Dim propr As Reflection.PropertyInfo
      Dim atribuiuValor As Boolean

      ' Reads forward to EOF without rewinding, so the recordset is left at its end.
      Do While Not rs.EOF
        For i As Short = 0 To rs.Fields.Count - 1
          propr = PersistBDUtil.BuscaPropriedade(Of T)(rs.Fields(i).Name, Me.m_exigeCorrespondencia)
          If Not IsNothing(propr) Then
            PersistBDUtil.SetaValorProp(entidade, propr, rs.Fields(i).Value)
            atribuiuValor = True
          End If
        Next i

        ' A row is added only if at least one field mapped to a property; a row with no mapped
        ' field leaves the same entity to be filled by the next row.
        If atribuiuValor Then
          colecao.Add(entidade)
          entidade = New T
          atribuiuValor = False
        End If

        rs.MoveNext()
      Loop
      Return colecao
    End Function

  End Class
End Namespace
