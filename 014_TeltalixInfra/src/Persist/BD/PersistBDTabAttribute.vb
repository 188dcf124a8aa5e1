Namespace Persist.BD
''' <summary>
''' AttributeUsage limits this to classes, and only one instance is allowed per class.
''' </summary>
<AttributeUsage(AttributeTargets.Class)> _
Public Class PersistBDTabAttribute
    Inherits Attribute

    ''' <summary>
    ''' Has no default, so it stays Nothing unless the attribute sets IdentTabela.
    ''' </summary>
    Private m_identTabela As String

    Public Property IdentTabela() As String
        Get
            Return Me.m_identTabela
        End Get
        Set(ByVal value As String)
            Me.m_identTabela = value
        End Set
    End Property


    ''' <summary>
    ''' Defaults to True, so only TrataCtr:=False turns constraint handling off.
    ''' </summary>
    Private m_trataCtr As Boolean = True
    ''' <summary>
    ''' Indica se constraints serão tratadas nessa tabela, caso alguma coluna esteja envolvida em alguma constraint.
    ''' </summary>
    ''' <value>True - indica que se necessário as constraints envolvendo colunas desta tabela devem ser tratadas.  False - indica que não é necessário tratamento de constraints para esta tabela.</value>
    ''' <returns>O indicador de tratamento de constraints D:PersistBDTabAttribute#P:TrataCtr.</returns>
    Public Property TrataCtr() As Boolean
        Get
            Return Me.m_trataCtr
        End Get
        Set(ByVal value As Boolean)
            Me.m_trataCtr = value
        End Set
    End Property

End Class
End Namespace
