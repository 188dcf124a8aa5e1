' Defines classes that XmlSerializer converts to and from the XML elements of a remote service's
' messages. There are two record types, temLocalED and talaoED, and talaoPesqED extends talaoED;
' the small wrapper classes each hold one record or nothing. Every property setter stores the new
' value and then raises PropertyChanged with the property's name, so listeners also see values
' that the deserializer assigns. Each value-typed element has a paired ...Specified flag marked
' XmlIgnore, which decides whether the element is written and records whether it was read, so
' callers must set both. Order attributes fix the element sequence, and base-class elements always
' come before a subclass's elements.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.CompilerServices

Namespace SitTalonarioWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class temLocalED
        Inherits appED
        
        ''' <summary>
        ''' temLocalED inherits appED, so appED's elements are written before any declared here, and
        ''' the RaisePropertyChanged called by every setter below comes from appED. This field holds
        ''' ativo as an SByte, which maps to the XML signed byte type, so the value ranges from -128
        ''' to 127.
        ''' </summary>
        Private ativoField As SByte
        
        ''' <summary>
        ''' Defaults to False, so a new instance leaves ativo out of its XML until this flag is set
        ''' True, even if ativo has been given a non-zero value.
        ''' </summary>
        Private ativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date field keeps Date.MinValue when no element was read, so check ctrDthAtuSpecified
        ''' rather than comparing against that default.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner. A Nothing reference keeps the element out of
        ''' the output, while an empty string writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long maps to a 64-bit integer element. Its presence in the XML depends only on
        ''' ctrUsuAtuFieldSpecified, not on whether the value is zero.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        Private descricaoField As String
        
        Private imeiField As String
        
        ''' <summary>
        ''' Array fields are written flat, as one element per item with no wrapper element, because
        ''' the properties use XmlElement rather than XmlArray.
        ''' </summary>
        Private listaEquiptoField() As temLocalEquipED
        
        Private listaUsuarioField() As temLocalUsuarioED
        
        ''' <summary>
        ''' matricula, nroIntEquip and nroIntLocal follow the same value-plus-flag pattern. Reading
        ''' a value without its flag cannot tell a real 0 from a missing element.
        ''' </summary>
        Private matriculaField As Long
        
        Private matriculaFieldSpecified As Boolean
        
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers this type's own elements from 0 to 15. Once any member uses Order,
        ''' XmlSerializer requires every serialized member of the type to have one, so a new
        ''' property here needs Order 16 or a renumbering. Form Unqualified writes the child element
        ''' in no namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                ' The field is assigned before the event fires, so a PropertyChanged handler that
                ' reads ativo sees the new value. The event fires even when the value is
                ' unchanged.
                Me.ativoField = value
                ' Setting ativo does not touch ativoSpecified. Example: ativo = 1 with
                ' ativoSpecified still False sends no ativo element at all.
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer matches the name pattern member
        ''' plus Specified: on write it emits ativo only when this is True, and on read it sets this
        ''' True when an ativo element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                ' The notification name keeps the Specified suffix, so listeners can tell a change
                ' of presence apart from a change of value.
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places ctrDthAtu right after ativo. Reordering these numbers changes the element
        ''' sequence the other side of the exchange expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: reading an XML record that has a ctrDthAtu element sets ctrDthAtu to that value
        ''' and this flag to True. If the element is missing, ctrDthAtu stays Date.MinValue and this
        ''' flag stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ctrDthInc works the same way as ctrDthAtu, and its presence is carried separately by
        ''' ctrDthIncSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 3 to 6 are strings, so they are omitted whenever they hold Nothing, with no flag
        ''' to set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Long values that need their Specified flags set True to be
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' descricao and imei are plain strings. An empty string and Nothing give different XML, an
        ''' empty element versus no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property imei() As String
            Get
                Return Me.imeiField
            End Get
            Set
                Me.imeiField = value
                Me.RaisePropertyChanged("imei")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True makes a Nothing item inside the array appear as a listaEquipto element
        ''' marked xsi:nil, which keeps the other items in their positions. Example: an array of {a,
        ''' Nothing, b} writes three elements, with the middle one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaEquipto", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaEquipto() As temLocalEquipED()
            Get
                ' Returns the stored array itself, so changing its items in place raises no
                ' PropertyChanged. Only assigning a whole array does.
                Return Me.listaEquiptoField
            End Get
            Set
                Me.listaEquiptoField = value
                Me.RaisePropertyChanged("listaEquipto")
            End Set
        End Property
        
        ''' <summary>
        ''' listaUsuario follows the same flat, nil-capable layout as listaEquipto and comes right
        ''' after it at Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaUsuario", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaUsuario() As temLocalUsuarioED()
            Get
                Return Me.listaUsuarioField
            End Get
            Set
                Me.listaUsuarioField = value
                Me.RaisePropertyChanged("listaUsuario")
            End Set
        End Property
        
        ''' <summary>
        ''' matricula is a Long at Order 13 and is paired with matriculaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property matricula() As Long
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
                Me.RaisePropertyChanged("matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property matriculaSpecified() As Boolean
            Get
                Return Me.matriculaFieldSpecified
            End Get
            Set
                Me.matriculaFieldSpecified = value
                Me.RaisePropertyChanged("matriculaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' talaoED also has an Integer element named nroIntEquip. The two are separate fields, and
        ''' nothing in this code links them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntEquip() As Integer
            Get
                Return Me.nroIntEquipField
            End Get
            Set
                Me.nroIntEquipField = value
                Me.RaisePropertyChanged("nroIntEquip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipSpecified() As Boolean
            Get
                Return Me.nroIntEquipFieldSpecified
            End Get
            Set
                Me.nroIntEquipFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntLocal is the last element of temLocalED at Order 15, so anything added after it
        ''' gets the next Order number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntLocal() As Integer
            Get
                Return Me.nroIntLocalField
            End Get
            Set
                Me.nroIntLocalField = value
                Me.RaisePropertyChanged("nroIntLocal")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flags, this must be True for nroIntLocal to be written, even when the
        ''' value is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocalSpecified() As Boolean
            Get
                Return Me.nroIntLocalFieldSpecified
            End Get
            Set
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' listaLocal wraps a single temLocalED under the element localED. It derives directly from
    ''' Object, so it declares its own PropertyChanged event and raiser instead of inheriting them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaLocal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing here means the localED element is simply absent from the output.
        ''' </summary>
        Private localEDField As temLocalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property localED() As temLocalED
            Get
                Return Me.localEDField
            End Get
            Set
                Me.localEDField = value
                ' The string must match the property name exactly, because listeners usually
                ' compare it. Renaming the property without changing this string breaks those
                ' comparisons.
                Me.RaisePropertyChanged("localED")
            End Set
        End Property
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so the setters can run without
        ''' listeners. Attached handlers run in the order they subscribed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise the event from their own setters. It does not
        ''' check that propertyName names a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' consultaTalaoResponse holds one talaoED under an element named return. Because of XmlInclude
    ''' on talaoED, that element can carry a talaoPesqED as well.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaTalaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As talaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As talaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses "return" without brackets, which matches both the element
                ' name and the name reflection reports for the property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' talaoED declares a different XML type namespace from the other classes in this namespace.
    ''' XmlInclude registers talaoPesqED, so a talaoPesqED placed in any talaoED-typed member is
    ''' written with an xsi:type attribute and read back as the subclass. That covers
    ''' consultaTalao.talaoED, consultaTalaoResponse.return and the items of talaoPesqED.lista, and
    ''' without it the serializer raises an error for the subclass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(talaoPesqED)),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class talaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed members have no Specified partner, so a Nothing here omits the
        ''' controlePropriedades element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Short maps to a 16-bit element, so indSituacao ranges from -32768 to 32767 and is sent
        ''' only when indSituacaoSpecified is True.
        ''' </summary>
        Private indSituacaoField As Short
        
        Private indSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the listaAutos items that are written flat at Order 3, each item as its own
        ''' element.
        ''' </summary>
        Private listaAutosField() As autoED
        
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        Private nroIntTalEqpField As Integer
        
        Private nroIntTalEqpFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntTalao is the only Long in talaoED. The Integer fields around it, such as
        ''' nroIntEquip and nroIntTalEqp, cannot hold values beyond the 32-bit range.
        ''' </summary>
        Private nroIntTalaoField As Long
        
        Private nroIntTalaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroSerieFim and nroSerieIni are stored independently, and nothing here relates the two
        ''' values to each other.
        ''' </summary>
        Private nroSerieFimField As Integer
        
        Private nroSerieFimFieldSpecified As Boolean
        
        Private nroSerieIniField As Integer
        
        Private nroSerieIniFieldSpecified As Boolean
        
        Private prefixoField As String
        
        ''' <summary>
        ''' qtdAit and qtdAitLavrad are Shorts with their own flags. Each one is sent or omitted
        ''' independently of the other.
        ''' </summary>
        Private qtdAitField As Short
        
        Private qtdAitFieldSpecified As Boolean
        
        Private qtdAitLavradField As Short
        
        Private qtdAitLavradFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 within talaoED. The twelve talaoED elements, numbered 0 to 11, are always
        ''' written before any element added by talaoPesqED.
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
        
        ''' <summary>
        ''' Example: indSituacao = 2 with indSituacaoSpecified = True writes an indSituacao element
        ''' containing 2. With the flag False, no element is written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indSituacao() As Short
            Get
                Return Me.indSituacaoField
            End Get
            Set
                Me.indSituacaoField = value
                Me.RaisePropertyChanged("indSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, this flag is the only way to tell a received 0 from a missing
        ''' indSituacao element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSituacaoSpecified() As Boolean
            Get
                Return Me.indSituacaoFieldSpecified
            End Get
            Set
                Me.indSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("indSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with temLocalED's arrays, a Nothing item is written as an xsi:nil listaAutos element.
        ''' A Nothing array writes no listaAutos elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAutos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property listaAutos() As autoED()
            Get
                Return Me.listaAutosField
            End Get
            Set
                ' Replacing the array raises the event, but changing an item inside the current
                ' array does not.
                Me.listaAutosField = value
                Me.RaisePropertyChanged("listaAutos")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntEquip in talaoED has no connection to temLocalED.nroIntEquip in this code, even
        ''' though both use the same element name and type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquip() As Integer
            Get
                Return Me.nroIntEquipField
            End Get
            Set
                Me.nroIntEquipField = value
                Me.RaisePropertyChanged("nroIntEquip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipSpecified() As Boolean
            Get
                Return Me.nroIntEquipFieldSpecified
            End Get
            Set
                Me.nroIntEquipFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntTalEqp is an Integer at Order 5 and is sent only when nroIntTalEqpSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntTalEqp() As Integer
            Get
                Return Me.nroIntTalEqpField
            End Get
            Set
                Me.nroIntTalEqpField = value
                Me.RaisePropertyChanged("nroIntTalEqp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTalEqpSpecified() As Boolean
            Get
                Return Me.nroIntTalEqpFieldSpecified
            End Get
            Set
                Me.nroIntTalEqpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTalEqpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places nroIntTalao between nroIntTalEqp and nroSerieFim in the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntTalao() As Long
            Get
                Return Me.nroIntTalaoField
            End Get
            Set
                Me.nroIntTalaoField = value
                Me.RaisePropertyChanged("nroIntTalao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTalaoSpecified() As Boolean
            Get
                Return Me.nroIntTalaoFieldSpecified
            End Get
            Set
                Me.nroIntTalaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTalaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: nroSerieIni = 1 and nroSerieFim = 50, with both flags True, writes nroSerieFim
        ''' before nroSerieIni, because their Order values are 7 and 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroSerieFim() As Integer
            Get
                Return Me.nroSerieFimField
            End Get
            Set
                Me.nroSerieFimField = value
                Me.RaisePropertyChanged("nroSerieFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSerieFimSpecified() As Boolean
            Get
                Return Me.nroSerieFimFieldSpecified
            End Get
            Set
                Me.nroSerieFimFieldSpecified = value
                Me.RaisePropertyChanged("nroSerieFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroSerieIni() As Integer
            Get
                Return Me.nroSerieIniField
            End Get
            Set
                Me.nroSerieIniField = value
                Me.RaisePropertyChanged("nroSerieIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSerieIniSpecified() As Boolean
            Get
                Return Me.nroSerieIniFieldSpecified
            End Get
            Set
                Me.nroSerieIniFieldSpecified = value
                Me.RaisePropertyChanged("nroSerieIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' prefixo is a string, so whether it appears depends only on whether it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property prefixo() As String
            Get
                Return Me.prefixoField
            End Get
            Set
                Me.prefixoField = value
                Me.RaisePropertyChanged("prefixo")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdAit is sent only with qtdAitSpecified set True. A Short caps the value at 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdAit() As Short
            Get
                Return Me.qtdAitField
            End Get
            Set
                Me.qtdAitField = value
                Me.RaisePropertyChanged("qtdAit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAitSpecified() As Boolean
            Get
                Return Me.qtdAitFieldSpecified
            End Get
            Set
                Me.qtdAitFieldSpecified = value
                Me.RaisePropertyChanged("qtdAitSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 makes qtdAitLavrad the last talaoED element, and talaoPesqED's own elements
        ''' follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdAitLavrad() As Short
            Get
                Return Me.qtdAitLavradField
            End Get
            Set
                Me.qtdAitLavradField = value
                Me.RaisePropertyChanged("qtdAitLavrad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAitLavradSpecified() As Boolean
            Get
                Return Me.qtdAitLavradFieldSpecified
            End Get
            Set
                Me.qtdAitLavradFieldSpecified = value
                Me.RaisePropertyChanged("qtdAitLavradSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' talaoPesqED raises this same event, so one subscription on a talaoPesqED receives both
        ''' the inherited and the added property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' talaoPesqED's setters call this directly, because it is Protected and talaoPesqED
        ''' declares no raiser of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' talaoPesqED adds eight elements after the twelve from talaoED, with its own Order numbering
    ''' starting again at 0. Example sequence for one instance: controlePropriedades through
    ''' qtdAitLavrad, then cliente, codOat, lista, nroIntTpTalao, nroIntUltAuto, propListaED,
    ''' qtdAitDisp and tpLista. It carries a different type namespace from its base class, and that
    ''' namespace qualifies the xsi:type value written for it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class talaoPesqED
        Inherits talaoED
        
        ''' <summary>
        ''' cliente is a string element at Order 0 of the subclass, omitted when it is Nothing.
        ''' </summary>
        Private clienteField As String
        
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        ''' <summary>
        ''' lista is typed as talaoED, so through XmlInclude its items may themselves be talaoPesqED
        ''' instances with their own lista. This means the data can nest.
        ''' </summary>
        Private listaField() As talaoED
        
        Private nroIntTpTalaoField As Short
        
        Private nroIntTpTalaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntUltAuto is a Long and uses nroIntUltAutoFieldSpecified for its presence, like the
        ''' base class's value fields.
        ''' </summary>
        Private nroIntUltAutoField As Long
        
        Private nroIntUltAutoFieldSpecified As Boolean
        
        ''' <summary>
        ''' propListaED is a reference-typed member, so it needs no flag and is omitted when it is
        ''' Nothing.
        ''' </summary>
        Private propListaEDField As propListaED
        
        Private qtdAitDispField As Short
        
        Private qtdAitDispFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpLista is an SByte, limited to -128 through 127, and is sent only when tpListaSpecified
        ''' is True.
        ''' </summary>
        Private tpListaField As SByte
        
        Private tpListaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 here because XmlSerializer numbers each type's own members
        ''' separately, after everything from the base type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("cliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each lista item is written as its own lista element. A Nothing item becomes an xsi:nil
        ''' element, and a talaoPesqED item gets an xsi:type attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property lista() As talaoED()
            Get
                Return Me.listaField
            End Get
            Set
                ' The assignment raises the event, but items added to or replaced inside the
                ' existing array do not.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntTpTalao is a Short at Order 3, paired with nroIntTpTalaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpTalao() As Short
            Get
                Return Me.nroIntTpTalaoField
            End Get
            Set
                Me.nroIntTpTalaoField = value
                Me.RaisePropertyChanged("nroIntTpTalao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpTalaoSpecified() As Boolean
            Get
                Return Me.nroIntTpTalaoFieldSpecified
            End Get
            Set
                Me.nroIntTpTalaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpTalaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: nroIntUltAuto = 123 with its flag True is written after the nroIntTpTalao
        ''' element and before propListaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntUltAuto() As Long
            Get
                Return Me.nroIntUltAutoField
            End Get
            Set
                Me.nroIntUltAutoField = value
                Me.RaisePropertyChanged("nroIntUltAuto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntUltAutoSpecified() As Boolean
            Get
                Return Me.nroIntUltAutoFieldSpecified
            End Get
            Set
                Me.nroIntUltAutoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntUltAutoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type. The XML element is named propListaED, the
        ''' same as the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdAitDisp is stored separately from the base class's qtdAit and qtdAitLavrad, and no
        ''' arithmetic here ties the three together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property qtdAitDisp() As Short
            Get
                Return Me.qtdAitDispField
            End Get
            Set
                Me.qtdAitDispField = value
                Me.RaisePropertyChanged("qtdAitDisp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAitDispSpecified() As Boolean
            Get
                Return Me.qtdAitDispFieldSpecified
            End Get
            Set
                Me.qtdAitDispFieldSpecified = value
                Me.RaisePropertyChanged("qtdAitDispSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpLista at Order 7 is the final element of talaoPesqED. A new subclass property would
        ''' take Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpLista() As SByte
            Get
                Return Me.tpListaField
            End Get
            Set
                Me.tpListaField = value
                Me.RaisePropertyChanged("tpLista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpListaSpecified() As Boolean
            Get
                Return Me.tpListaFieldSpecified
            End Get
            Set
                Me.tpListaFieldSpecified = value
                Me.RaisePropertyChanged("tpListaSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' consultaTalao wraps a single talaoED under an element named talaoED, which may be a
    ''' talaoPesqED because of the XmlInclude on talaoED. Its result counterpart holds the same type
    ''' under the element return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaTalao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing here writes no talaoED element, leaving the wrapper element empty.
        ''' </summary>
        Private talaoEDField As talaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property talaoED() As talaoED
            Get
                Return Me.talaoEDField
            End Get
            Set
                Me.talaoEDField = value
                ' The notification name is the property name talaoED, which is also the name of
                ' its type.
                Me.RaisePropertyChanged("talaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' bloqueiaResponse has no data members, so it maps to an empty element. It still implements
    ''' INotifyPropertyChanged, although no member here calls RaisePropertyChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class bloqueiaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No setter in this class raises this event, so handlers attached here receive nothing
        ''' from this class's own code.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' bloqueia wraps a single loteAutoED under an element of that name, with the same change
    ''' notification as the other single-member wrappers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class bloqueia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing value omits the loteAutoED element, leaving the bloqueia element empty.
        ''' </summary>
        Private loteAutoEDField As loteAutoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = value
                ' The field is assigned before the event fires, so handlers read the new
                ' loteAutoED value.
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
