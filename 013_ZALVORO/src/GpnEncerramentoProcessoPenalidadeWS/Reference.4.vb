' Defines the XML data types and SOAP message wrappers for the GpnEncerramentoProcessoPenalidadeWS
' service, plus a WCF client that calls its three operations. A caller passes an
' encerramentoProcessoPenalidadeED (and, for lista, a propriedadesLista) to one of the client's
' plain overloads. The overload packs the arguments into a wrapped request message, sends it
' through the ClientBase channel and hands back only the reply's return member. The two data
' classes are read and written by XmlSerializer, and each of their value-typed members is paired
' with a Specified flag that decides whether its element appears at all. Every property setter
' raises PropertyChanged, so observers see each assignment.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnEncerramentoProcessoPenalidadeWS

    ''' <summary>
    ''' Data type serialized by XmlSerializer under the service's XML namespace. The Order values on
    ''' its elements fix the sequence in which child elements are written, so a new member needs an
    ''' Order that fits the service schema's sequence. Serializable also allows other .NET
    ''' serializers to copy it, and DebuggerStepThrough makes the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
    Public Class tipoDocumentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-typed backing field: while it holds Nothing, XmlSerializer leaves the
        ''' controlePropriedades element out of the output, so it needs no Specified flag.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Also a reference type, so Nothing means the dadosSessao element is omitted from the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' Kept as String rather than Boolean, so whatever text the service sends is stored
        ''' unchanged, with no conversion or validation here.
        ''' </summary>
        Private indAtivoField As String

        ''' <summary>
        ''' Integer defaults to 0, and a real 0 cannot be told apart from "not set". XmlSerializer
        ''' therefore consults the flag below before writing this value.
        ''' </summary>
        Private nroIntTpDocExternoField As Integer

        ''' <summary>
        ''' Starts as False, and while it is False nroIntTpDocExterno is not written even if the
        ''' integer holds a value. When reading, the serializer sets it to True whenever the element
        ''' is present.
        ''' </summary>
        Private nroIntTpDocExternoFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 makes this the first child element of the type in the XML sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter makes no comparison.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Order 4 places this element last among the serialized children of
        ''' tipoDocumentoExternoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(value As Integer)
                ' Assigning the number does not change nroIntTpDocExternoSpecified. For example,
                ' nroIntTpDocExterno = 5 with the flag still False sends no element at all, so
                ' callers must set both.
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' nroIntTpDocExterno through the Specified name suffix, so renaming either property breaks
        ''' that pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Declared explicitly, so the class can satisfy INotifyPropertyChanged for binding and
        ''' change tracking.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Takes the property name as a string literal, so each setter's literal must match its
        ''' property name for listeners that filter by name. VB's RaiseEvent does nothing when no
        ''' handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Data type with seventeen serialized elements at Order 0 through 16. Nine of its members are
    ''' value types (Short, Date, Integer and Long), and each is paired with an XmlIgnore Specified
    ''' flag. The eight reference-typed members are simply omitted from the XML when they are
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short backing value. Its element is written only while codGddTipoProtocoloFieldSpecified
        ''' is True.
        ''' </summary>
        Private codGddTipoProtocoloField As Short

        Private codGddTipoProtocoloFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private descricaoFatoField As String

        Private descricaoOrigemField As String

        ''' <summary>
        ''' Date defaults to its minimum value. Unless dtImposicaoSpecified is True the element is
        ''' left out, so that default is not sent just because the property was never set.
        ''' </summary>
        Private dtImposicaoField As Date

        Private dtImposicaoFieldSpecified As Boolean

        ''' <summary>
        ''' Without a DataType on its XmlElement, this Date is written as an xs:dateTime, so the
        ''' time part travels along with the date.
        ''' </summary>
        Private dthDocField As Date

        Private dthDocFieldSpecified As Boolean

        ''' <summary>
        ''' Same pairing as dthDocField: the value is written only while dthNovaDocFieldSpecified is
        ''' True.
        ''' </summary>
        Private dthNovaDocField As Date

        Private dthNovaDocFieldSpecified As Boolean

        Private nomeDoctoField As String

        Private nroDocField As String

        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private nroProcessoField As String

        ''' <summary>
        ''' Long (64-bit) value, governed by nroProtocoloFieldSpecified in the same way as the other
        ''' value types.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' Nested object. When set, it is written as a child element carrying its own ordered
        ''' members and Specified flags.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

        Private tpDoctoEfeitoSuspensivoField As Short

        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

        Private varaEDField As varaED

        ''' <summary>
        ''' Order 0: the first child element of documentoExternoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set(value As Short)
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True alongside codGddTipoProtocolo, or the Short is dropped from the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set(value As String)
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set(value As String)
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property

        ''' <summary>
        ''' Setting dtImposicao alone is not enough: dtImposicaoSpecified must also be True for the
        ''' date to reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set(value As Date)
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set(value As Date)
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthDocSpecified() As Boolean
            Get
                Return Me.dthDocFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set(value As Date)
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set(value As String)
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set(value As String)
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property

        ''' <summary>
        ''' Order 9 sits between nroDoc and nroIntTpDocExterno, so changing one Order value can
        ''' reorder the elements on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set(value As Integer)
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        ''' <summary>
        ''' On a deserialized reply, a False here means the element was absent, and nroIntDocExterno
        ''' then still holds 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(value As Integer)
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(value As Integer)
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set(value As String)
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, read nroProtocoloSpecified first: a value of 0 with the flag
        ''' False means the reply carried no protocol element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set(value As Long)
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property has the same name as its type, and the element is named after the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set(value As tipoDocumentoExternoED)
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set(value As Short)
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 16 makes this the last element. Nothing here leaves it out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set(value As varaED)
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Data type holding a single arg0 at Order 0, with the same change notification as the other
    ''' data types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
    Public Class alteraMotivoEncerramentoDoProcessoPenalidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As encerramentoProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As encerramentoProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set(value As encerramentoProcessoPenalidadeED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for the alteraMotivoEncerramentoDoProcessoPenalidade operation. IsWrapped
    ''' makes WCF enclose the body members in an element named by WrapperName in the service
    ''' namespace. Each public field then becomes an unqualified child element named after the
    ''' field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraMotivoEncerramentoDoProcessoPenalidade", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class alteraMotivoEncerramentoDoProcessoPenalidade1

        ''' <summary>
        ''' Public field rather than property: message contracts serialize it directly, and no
        ''' change notification is raised.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)> _
        Public arg0 As encerramentoProcessoPenalidadeED

        ''' <summary>
        ''' Parameterless constructor used by the client's plain overload, which assigns arg0
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for the same operation. WCF unwraps the element named by WrapperName and fills
    ''' [return] from its child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraMotivoEncerramentoDoProcessoPenalidadeResponse", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class alteraMotivoEncerramentoDoProcessoPenalidadeResponse1

        ''' <summary>
        ''' The brackets only escape the VB keyword, so the element on the wire is still named
        ''' return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)> _
        Public [return] As encerramentoProcessoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As encerramentoProcessoPenalidadeED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for lista with two body parts. Order 0 and 1 put arg0 first and then arg1 inside the
    ''' lista wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class lista1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)> _
        Public arg0 As encerramentoProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=1)> _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class listaResponse

        ''' <summary>
        ''' Naming the element "return" on an array field makes XmlSerializer treat repeated sibling
        ''' return elements as the array's items, with no container element around them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)> _
        Public [return]() As encerramentoProcessoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As encerramentoProcessoPenalidadeED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaAtivoPorProcessoPenalidade, carrying one
    ''' encerramentoProcessoPenalidadeED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAtivoPorProcessoPenalidade", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaAtivoPorProcessoPenalidade1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)> _
        Public arg0 As encerramentoProcessoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply carrying a single encerramentoProcessoPenalidadeED in [return], unwrapped from the
    ''' response wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAtivoPorProcessoPenalidadeResponse", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaAtivoPorProcessoPenalidadeResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)> _
        Public [return] As encerramentoProcessoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As encerramentoProcessoPenalidadeED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' WCF client for the GpnEncerramentoProcessoPenalidadeRNImpl contract. ClientBase supplies the
    ''' channel, the endpoint configuration and the lifetime methods such as Open, Close and Abort.
    ''' Implementing the contract interface gives each operation two forms: one that takes and
    ''' returns message objects, and one that takes and returns plain arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GpnEncerramentoProcessoPenalidadeRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnEncerramentoProcessoPenalidadeRNImpl)
        Implements GpnEncerramentoProcessoPenalidadeRNImpl

        ''' <summary>
        ''' Takes the endpoint for the contract from the application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects a named client endpoint from configuration. Useful when several endpoints exist
        ''' for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configured endpoint, but sends to the given address string instead of the
        ''' configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the previous constructor, but takes the address as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' entry needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit interface member, hidden from IntelliSense by EditorBrowsable Advanced. It
        ''' sends the request message through ClientBase's Channel and returns the response message
        ''' as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEncerramentoProcessoPenalidadeWS_GpnEncerramentoProcessoPenalidadeRNImpl_alteraMotivoEncerramentoDoProcessoPenalidade(ByVal request As alteraMotivoEncerramentoDoProcessoPenalidade1) As alteraMotivoEncerramentoDoProcessoPenalidadeResponse1 Implements GpnEncerramentoProcessoPenalidadeRNImpl.alteraMotivoEncerramentoDoProcessoPenalidade
            Return MyBase.Channel.alteraMotivoEncerramentoDoProcessoPenalidade(request)
        End Function

        ''' <summary>
        ''' Plain form of the operation. It builds the request message, calls the interface member
        ''' through a cast and returns only the reply's [return] field.
        ''' </summary>
        Public Function alteraMotivoEncerramentoDoProcessoPenalidade(ByVal arg0 As encerramentoProcessoPenalidadeED) As encerramentoProcessoPenalidadeED
            Dim inValue As alteraMotivoEncerramentoDoProcessoPenalidade1 = New alteraMotivoEncerramentoDoProcessoPenalidade1()
            inValue.arg0 = arg0
            ' The cast is needed because the interface method is implemented under a different,
            ' prefixed name, so calling it by its interface name on Me would bind back to this
            ' overload.
            Dim retVal As alteraMotivoEncerramentoDoProcessoPenalidadeResponse1 = CType(Me, GpnEncerramentoProcessoPenalidadeRNImpl).alteraMotivoEncerramentoDoProcessoPenalidade(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Message-level lista. Unlike the other two operations, its interface member keeps the
        ''' plain name, and the two overloads differ only in their parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function lista(ByVal request As lista1) As listaResponse Implements GpnEncerramentoProcessoPenalidadeRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Plain form of lista. Because the overloads share a name, overload resolution on the
        ''' argument types picks which one runs.
        ''' </summary>
        Public Function lista(ByVal arg0 As encerramentoProcessoPenalidadeED, ByVal arg1 As propriedadesLista) As encerramentoProcessoPenalidadeED()
            Dim inValue As lista1 = New lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast selects the interface's lista(lista1), so the call goes to the channel
            ' instead of resolving within this class.
            Dim retVal As listaResponse = CType(Me, GpnEncerramentoProcessoPenalidadeRNImpl).lista(inValue)
            ' Returns the array exactly as deserialized, with one entry per return element in the
            ' reply.
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Explicit interface member for consultaAtivoPorProcessoPenalidade. Like the other
        ''' message-level forms, it passes the request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEncerramentoProcessoPenalidadeWS_GpnEncerramentoProcessoPenalidadeRNImpl_consultaAtivoPorProcessoPenalidade(ByVal request As consultaAtivoPorProcessoPenalidade1) As consultaAtivoPorProcessoPenalidadeResponse1 Implements GpnEncerramentoProcessoPenalidadeRNImpl.consultaAtivoPorProcessoPenalidade
            Return MyBase.Channel.consultaAtivoPorProcessoPenalidade(request)
        End Function

        ''' <summary>
        ''' Plain form: wraps arg0, sends it through the interface member and returns the single
        ''' encerramentoProcessoPenalidadeED from the reply.
        ''' </summary>
        Public Function consultaAtivoPorProcessoPenalidade(ByVal arg0 As encerramentoProcessoPenalidadeED) As encerramentoProcessoPenalidadeED
            Dim inValue As consultaAtivoPorProcessoPenalidade1 = New consultaAtivoPorProcessoPenalidade1()
            inValue.arg0 = arg0
            Dim retVal As consultaAtivoPorProcessoPenalidadeResponse1 = CType(Me, GpnEncerramentoProcessoPenalidadeRNImpl).consultaAtivoPorProcessoPenalidade(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
