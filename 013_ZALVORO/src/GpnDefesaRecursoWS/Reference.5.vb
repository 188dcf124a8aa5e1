' Three XML-serializable data classes carry records to and from a web service: individuoKgid251ED,
' tipoDocumentoED and motivoCancelamentoPenalidadeED. Each class keeps its values in private
' backing fields and exposes them through public properties. The attributes on those properties
' fix the element order and namespace form that XmlSerializer uses. Each value-type member is
' paired with an ignored Boolean "Specified" property; the serializer checks it to decide whether
' to write the element and sets it when the element is read. Every setter stores its value and
' then calls the class's RaisePropertyChanged, so bound listeners see each change; callers must
' keep values and their Specified flags consistent.
Option Strict On
Option Explicit On


Namespace GpnDefesaRecursoWS
    
    ''' <summary>
    ''' The XmlType namespace is the one XmlSerializer binds this type to, so changing it alters
    ''' every element name the service sees. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") keeps the class from opening in a visual designer.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable()>  _
    Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed member with no Specified companion. When it holds Nothing, XmlSerializer
        ''' omits the dadosSessao element on write, and a reply without that element leaves it
        ''' Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so an unset k251CodIndiv reads as 0; only the flag below
        ''' tells "absent" apart from a real zero.
        ''' </summary>
        Private k251CodIndivField As Integer
        
        ''' <summary>
        ''' This flag starts False, so a new instance sends no k251CodIndiv element until a caller
        ''' sets the flag.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long storage holds values wider than Integer allows; as a numeric field it keeps no
        ''' leading zeros from any textual form of the number.
        ''' </summary>
        Private k251CpfField As Long
        
        Private k251CpfFieldSpecified As Boolean
        
        Private k251IdentidadeField As String
        
        ''' <summary>
        ''' SByte storage limits k251Morto to -128 through 127. Under Option Strict a wider Integer
        ''' must be converted explicitly before assignment, and an out-of-range value in incoming
        ''' XML makes deserialization throw.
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
        
        ''' <summary>
        ''' The four k251Uf string fields have no Specified flags. Nothing omits the element, while
        ''' any non-Nothing string, whatever its length, writes it.
        ''' </summary>
        Private k251Uf1ahabField As String
        
        Private k251UfDominioField As String
        
        Private k251UfIdentField As String
        
        Private k251UfPguField As String
        
        ''' <summary>
        ''' Order values run 0 through 13 in this class and set the element sequence XmlSerializer
        ''' writes. Once any member carries Order, every serialized member must carry one, so a new
        ''' property needs its own number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event fires after the field is assigned, so a handler that reads dadosSessao
                ' inside PropertyChanged already sees the new value.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                ' Assigning here does not touch k251CodIndivSpecified. Setting k251CodIndiv = 42
                ' alone still serializes no element; the caller must also set
                ' k251CodIndivSpecified = True, which raises its own separate notification.
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer matches the
        ''' "&lt;name&gt;Specified" naming and uses the flag only to gate the k251CodIndiv element,
        ''' so renaming either property silently breaks that pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                ' When the serializer reads a k251CodIndiv element, it sets this property True
                ' through this setter, so listeners also get a notification during
                ' deserialization.
                Me.k251CodIndivFieldSpecified = value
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
                ' The string passed must equal the property name exactly. A mismatch leaves
                ' data-bound views showing stale values, and no compile error appears.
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
                ' A reply lacking the k251Cpf element leaves both k251Cpf at 0 and this flag
                ' False, which is how a reader detects the missing value.
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set
                ' No check is made beyond the SByte range, and k251MortoSpecified must also be
                ' True for the value to be sent.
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
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' k251Registro follows the same value-and-flag pattern as k251Cpf, with Long storage at
        ''' Order 6.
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
        
        ''' <summary>
        ''' With k251SamdNasc = 0 and this flag False, the element is left out; with the flag True,
        ''' the output contains the element with text 0. A real zero must therefore be flagged to be
        ''' distinguishable from absence.
        ''' </summary>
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
        
        ''' <summary>
        ''' k251SamdValid uses the same gate: a value set without this flag is held locally but
        ''' never written to the XML.
        ''' </summary>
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
        ''' k251Situacao is a plain Integer, and no set of allowed values is checked here, so a code
        ''' the service rejects only fails on the remote call.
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
        ''' Orders 10 through 13 belong to the four string members, so this tail of the sequence has
        ''' no Specified gating.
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
        ''' One event per instance serves every property; binding frameworks subscribe to it through
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' It raises unconditionally with no equality check, so assigning the same value twice
        ''' produces two notifications. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class uses the same XmlType namespace as the other two; changing one without the others
    ''' would place the types in different XML namespaces.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable()>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The codEvento value and flag follow the same pattern: they default to 0 and False, and
        ''' the element is written only once the flag is True.
        ''' </summary>
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short storage limits codGddTipoNotif to -32768 through 32767. Under Option Strict, an
        ''' Integer source needs an explicit CShort, which throws OverflowException outside that
        ''' range.
        ''' </summary>
        Private codGddTipoNotifField As Short
        
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a reference member, so it is omitted when Nothing; this class carries both it
        ''' and dadosSessao, at Orders 2 and 3.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Date is a value type, so without its flag dtInicioGeracao would always serialize the
        ''' type's default value; the flag lets callers leave the element out instead.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* fields are plain strings. The class enforces no length or allowed content, and
        ''' Nothing omits the element.
        ''' </summary>
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        Private indOficioField As String
        
        ''' <summary>
        ''' nroIntDocArmazenado and its flag work as a pair: a stored number of 0 is only sent when
        ''' the flag is True.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntTipoDocumento uses the same Integer-plus-flag gating as the other numeric members.
        ''' </summary>
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' ordemVisualizacao follows the same gate, so an order of 0 needs its flag set to True
        ''' before it is sent.
        ''' </summary>
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        Private siglaField As String
        
        ''' <summary>
        ''' Order runs 0 to 17 here and follows the property names alphabetically; a new member's
        ''' number fixes where its element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' XmlSerializer writes this Date in XML dateTime text form, and only when
        ''' dtInicioGeracaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an XML dtInicioGeracao element sets this flag True through the setter, with its
        ''' own change notification.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                Me.dtInicioGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Integer
            Get
                Return Me.folhaField
            End Get
            Set
                Me.folhaField = value
                ' Example: folha = 3 with folhaSpecified False writes no folha element; after
                ' folhaSpecified = True, the output contains the element with text 3.
                Me.RaisePropertyChanged("folha")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' indAr and indArmazenar are separate elements at Orders 7 and 8, despite the shared
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAr() As String
            Get
                Return Me.indArField
            End Get
            Set
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indArmazenar() As String
            Get
                Return Me.indArmazenarField
            End Get
            Set
                Me.indArmazenarField = value
                Me.RaisePropertyChanged("indArmazenar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indEbct() As String
            Get
                Return Me.indEbctField
            End Get
            Set
                Me.indEbctField = value
                Me.RaisePropertyChanged("indEbct")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEdital() As String
            Get
                Return Me.indEditalField
            End Get
            Set
                Me.indEditalField = value
                Me.RaisePropertyChanged("indEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indOficio() As String
            Get
                Return Me.indOficioField
            End Get
            Set
                Me.indOficioField = value
                Me.RaisePropertyChanged("indOficio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                Me.nroIntTipoDocumentoField = value
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocumentoSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocumentoFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocumentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ordemVisualizacao() As Integer
            Get
                Return Me.ordemVisualizacaoField
            End Get
            Set
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemVisualizacaoSpecified() As Boolean
            Get
                Return Me.ordemVisualizacaoFieldSpecified
            End Get
            Set
                Me.ordemVisualizacaoFieldSpecified = value
                Me.RaisePropertyChanged("ordemVisualizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sigla is the last element, at Order 17. It has no Specified flag; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        
        ''' <summary>
        ''' Each class has its own copy of this helper and event, with no shared base beyond Object,
        ''' so a change to notification behaviour must be repeated in all three classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class shares the namespace and class attributes of the two classes above and has the
    ''' smallest member set of the three.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable()>  _
    Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' nroIntMotCancelPenl is the only value-type member here, so it is also the only one with
        ''' a Specified flag.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer
        
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        Private obsField As String
        
        ''' <summary>
        ''' Order numbering is per class, which is why controlePropriedades sits at Order 0 here but
        ''' at Order 2 in tipoDocumentoED.
        ''' </summary>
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
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' obs is the last element, at Order 5; as a string it is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
                Me.RaisePropertyChanged("obs")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This raises for every setter in this class, including nroIntMotCancelPenlSpecified, with
        ''' no check for an unchanged value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
