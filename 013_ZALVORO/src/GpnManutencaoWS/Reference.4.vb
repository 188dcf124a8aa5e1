' Defines XML-serializable data classes. Each class keeps private backing fields behind public
' properties, and XmlSerializer reads and writes those properties as unqualified child elements in
' a fixed Order sequence. Each value-typed member is paired with a Boolean ...Specified flag.
' XmlSerializer checks that flag to decide whether to write the element, and sets it when it reads
' one. String and object members are simply left out when Nothing. Every setter stores its value
' and then calls RaisePropertyChanged with the property's name. No setter validates a value or
' links it to its flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnManutencaoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Partial Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Object reference sent with the record. As a class type it has no Specified flag, so
        ''' XmlSerializer omits the dadosSessao element whenever this is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k251CodIndivField As Integer
        
        ''' <summary>
        ''' Paired with k251CodIndivField. XmlSerializer writes the k251CodIndiv element only while
        ''' this is True, and sets it to True when it reads that element. A 0 value with the flag
        ''' False therefore means the element was absent, not that zero was sent.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a 64-bit Long, so the element text is parsed as a number and leading zeros are
        ''' lost. For example, the text 00123 reads back as 123 and is written out again as 123.
        ''' </summary>
        Private k251CpfField As Long
        
        Private k251CpfFieldSpecified As Boolean
        
        Private k251IdentidadeField As String
        
        ''' <summary>
        ''' An SByte holds only -128 to 127. Converting a larger number such as 200 into it fails
        ''' with an OverflowException rather than storing a value.
        ''' </summary>
        Private k251MortoField As SByte
        
        Private k251MortoFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        Private k251SamdNascField As Integer
        
        Private k251SamdNascFieldSpecified As Boolean
        
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
        Private k251SituacaoField As Integer
        
        Private k251SituacaoFieldSpecified As Boolean
        
        Private k251Uf1ahabField As String
        
        Private k251UfDominioField As String
        
        Private k251UfIdentField As String
        
        Private k251UfPguField As String
        
        ''' <summary>
        ''' Order fixes the element sequence: dadosSessao is written first and k251UfPgu (Order 13)
        ''' last, and reading expects the same sequence. Once Order is used on one serialized member
        ''' it is required on all of them, so a new property needs its own Order value or building
        ''' the serializer for this type fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised after the store, so a handler that reads dadosSessao sees the new value.
                ' It fires on every assignment, including when the same reference is assigned
                ' again.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning k251CodIndiv leaves k251CodIndivSpecified unchanged. Setting it to 42 while
        ''' the flag stays False sends no k251CodIndiv element at all, so callers set both
        ''' properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still finds it
        ''' through the name pattern member plus Specified. Renaming either k251CodIndiv or this
        ''' property breaks the pairing, and the element is then written unconditionally.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                Me.k251CodIndivFieldSpecified = value
                ' The flag raises its own notification under the name k251CodIndivSpecified, so a
                ' listener watching only k251CodIndiv is not told when the flag changes.
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CpfSpecified() As Boolean
            Get
                Return Me.k251CpfFieldSpecified
            End Get
            Set
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members have no flag. Nothing leaves the element out, while an empty string is
        ''' written as an empty element, so the receiver sees the two cases differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only while k251MortoSpecified is True. When that element is read, its text must
        ''' parse as a signed byte in the -128 to 127 range or deserialization fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251MortoSpecified() As Boolean
            Get
                Return Me.k251MortoFieldSpecified
            End Get
            Set
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                ' The setter raises PropertyChanged even when the new string equals the old one,
                ' so assigning the same name twice produces two notifications.
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Another Long paired with a flag. The Long type has the same leading-zero behaviour as
        ''' k251Cpf, and like every flagged value the element appears only after
        ''' k251RegistroSpecified is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k251SamdNasc and k251SamdValid are plain Int32 values with no conversion here. Whatever
        ''' number is stored is written as its decimal text, provided the matching flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k251Situacao is an Integer taken as is. Nothing here limits it to a set of values, so
        ''' any Int32 read from the XML is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set
                Me.k251SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The four string members at Orders 10 to 13 carry no flags and are emitted only when they
        ''' are not Nothing. Their length and content are not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in the class fires this event. XmlSerializer creates fresh instances when
        ''' reading, so no handlers are attached while it fills the properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender and the property name as a literal string. Those strings
            ' must match the property names exactly for name-based listeners to react. RaiseEvent
            ' does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Partial Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In this class controlePropriedades is serialized first (Order 0), ahead of dadosSessao.
        ''' That differs from individuoKgid251ED, where dadosSessao comes first, because each type
        ''' has its own sequence.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' indAtivo is free text, not a Boolean. Whatever string is set is sent unchanged, and
        ''' Nothing omits the element.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntMotEncerrPenlField As Integer
        
        ''' <summary>
        ''' A message read without a nroIntMotEncerrPenl element leaves the number at 0 and this
        ''' flag False. Code that checks only the number cannot tell that case from an explicit 0.
        ''' </summary>
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Signed byte with its own flag. Values outside -128 to 127 cannot be stored or read into
        ''' it.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        Private tpEncerramentoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting nroIntMotEncerrPenl to 15 and nroIntMotEncerrPenlSpecified to True writes the
        ''' element between indAtivo and tpEncerramento, as Orders 3, 4 and 5 require.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the sequence. Nothing is written for it unless tpEncerramentoSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised on every setter call, flag setters included, with the sender set to this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first four elements share their names, types and Orders 0 to 3 with
        ''' motivoEncerramentoPenalidadeED. Each class still serializes them independently.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        Private nroIntTipoOrgaoOficialField As Integer
        
        ''' <summary>
        ''' Paired flag for nroIntTipoOrgaoOficial. Until it is set to True, the number is not
        ''' written, whatever value it holds.
        ''' </summary>
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        ''' <summary>
        ''' sigla has no flag. It is written as the final element whenever it is not Nothing.
        ''' </summary>
        Private siglaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        ''' <summary>
        ''' Because the flag carries XmlIgnore, it takes no Order slot even though every serialized
        ''' member of the class has one. sigla can therefore follow directly at Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading accepts any text for sigla. An element with no content yields an empty string
        ''' rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each notification carries only the property name, not the old or new value, so
            ' listeners read the property again to get it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Partial Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' This class has two independent Integer members, each with its own flag. For example,
        ''' setting nroIntVara to 7 with nroIntVaraSpecified True, while
        ''' nroIntSetorRespOrgaoSpecified stays False, sends only the nroIntVara element.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        ''' <summary>
        ''' Flag for nroIntVara. It is True after reading only if the incoming XML contained that
        ''' element.
        ''' </summary>
        Private nroIntVaraFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places this number after descricao. Changing the Order value changes where the
        ''' element must appear in both written and read XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set
                Me.nroIntSetorRespOrgaoField = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element of setorRespOrgaoED. Like every flagged value, it is skipped entirely
        ''' while nroIntVaraSpecified is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the caller's thread before the setter returns, so a slow
            ' handler delays the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Partial Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' cargo comes first here (Order 0), ahead of controlePropriedades and dadosSessao. In this
        ''' class the element sequence follows the alphabetical order of the member names.
        ''' </summary>
        Private cargoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        ''' <summary>
        ''' Paired with nroIntAutoridadeOrgaoFieldSpecified. Assigning the value without setting the
        ''' flag leaves the element out of the message.
        ''' </summary>
        Private nroIntAutoridadeOrgaoField As Integer
        
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' nome is a string without a flag. Nothing omits the element, and an empty string sends an
        ''' empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntVara has the same name and type as in setorRespOrgaoED, but it sits at Order 5
        ''' here versus 4 there. The XML for the two types is therefore not interchangeable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        ''' <summary>
        ''' If the XML has no nroIntVara element, this flag stays False and nroIntVara stays 0 after
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised once per assignment, with no comparison against the previous value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
