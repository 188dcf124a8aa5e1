' Holds four serializable data classes that XmlSerializer maps to and from elements of one XML
' namespace. Each class keeps one private field per XML element and exposes it through a property
' whose attributes fix the element order, and every setter raises PropertyChanged. Each value-type
' member is paired with a Boolean ...Specified flag. The serializer reads that flag to decide
' whether to write the element, and sets it when it reads one. The classes nest:
' alegacaoTipoPenalidadeED holds an alegacaoED and a tipoProcessoPenalidadeED, and
' tipoProcessoPenalidadeED holds an array of alegacaoTipoPenalidadeED, so the object graph can
' loop back on itself. All four carry a sessionED under dadosSessao.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnInformacaoPostalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a plain String. XmlSerializer omits the alegacao element when this is Nothing,
        ''' because the element is not declared nullable, and writes an empty element when it is an
        ''' empty string.
        ''' </summary>
        Private alegacaoField As String
        
        ''' <summary>
        ''' Child object written as a nested element of its own XML type; when it is Nothing, the
        ''' whole subtree is left out of the document.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Only the reference is stored, so one sessionED instance can be shared by several of
        ''' these objects, and a change made to it shows up in all of them.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Free text with no check on its content; any string assigned is serialized unchanged, so
        ''' nothing here restricts it to a fixed set of values.
        ''' </summary>
        Private indAtivoField As String
        
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' An Integer can never be Nothing, so a value of 0 alone cannot tell zero from not
        ''' supplied; the flag on the next field carries that distinction.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' Starts False, so a freshly constructed object omits nroIntAlegacao from the XML even
        ''' after the number is set, until this flag is also set to True.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' No validation, trimming or length check happens on assignment; Nothing, empty
                ' and whitespace strings are all stored as given.
                Me.alegacaoField = value
                ' Raised after the field is updated, so a handler reading alegacao sees the new
                ' value. It fires even when the same value is assigned twice, because the old
                ' value is never compared.
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored object itself, so later edits to its members bypass this
                ' setter and raise no PropertyChanged on this alegacaoED.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                ' Returns 0 both for a real zero and for an object whose number was never set;
                ' check nroIntAlegacaoSpecified to tell them apart.
                Return Me.nroIntAlegacaoField
            End Get
            Set
                ' Assigning a number leaves nroIntAlegacaoSpecified unchanged. For example,
                ' setting 42 while the flag is False still produces XML with no nroIntAlegacao
                ' element.
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
                ' nroIntAlegacao through the memberSpecified naming pattern and reads it only to
                ' decide whether that element is emitted.
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                ' When reading XML, the serializer sets this to True whenever the element is
                ' present, so this setter, and its PropertyChanged, also runs during
                ' deserialization.
                Me.nroIntAlegacaoFieldSpecified = value
                ' Notifies under the flag's own name, so a listener watching for nroIntAlegacao is
                ' not told when only the flag changes.
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by a hidden delegate field that VB names PropertyChangedEvent;
        ''' RaisePropertyChanged reads that field directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called from every setter with the property name as a string literal. Renaming a property
        ''' without updating its literal makes listeners that filter on the name miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that a handler removed on another thread
            ' between the test and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method returns without allocating
            ' event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception thrown by one
                ' propagates out of the setter after the field has already changed, so the new
                ' value is kept.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Embedded alegacaoED. Its own nroIntAlegacao and indJulgamentoRevelia are separate copies
        ''' from the fields of the same names below, and no code here keeps the two in step.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        ''' <summary>
        ''' Same element name as the codTpProcPenl of the tipoProcessoPenalidadeED held below; the
        ''' two values are stored independently and are never cross-checked.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' False by default, so codTpProcPenl is omitted from the XML unless this is set to True
        ''' along with the value.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indJulgamentoReveliaField As String
        
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        ''' <summary>
        ''' Each Integer member in this class has its own flag, so the three numbers can be emitted
        ''' in any combination. For example, only nroIntAlegacaoTpPenalidade is written when just
        ''' its flag is True.
        ''' </summary>
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The referenced tipoProcessoPenalidadeED can list this same object in
        ''' alegacaoTipoPenalidadeEDLista. XmlSerializer does not track references, so such a loop
        ''' makes Serialize throw an InvalidOperationException reporting a circular reference.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set
                ' Raises PropertyChanged for alegacaoED only when the reference is replaced;
                ' changes inside the embedded object are raised on that object and are not
                ' forwarded here.
                Me.alegacaoEDField = value
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                ' XmlSerializer writes elements in ascending Order, so Order 1 places
                ' codTpProcPenl right after alegacaoED and before controlePropriedades;
                ' renumbering changes the document shape.
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                ' Reads as 0 until a value is assigned, which is also what a document lacking the
                ' element leaves behind.
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                ' Independent of nroIntAlegacao above: assigning one number never changes the
                ' other or either flag.
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                ' Returns the shared reference. The same tipoProcessoPenalidadeED can be held by
                ' many alegacaoTipoPenalidadeED objects, and XmlSerializer writes a full copy of
                ' it under each one.
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each of the four classes, which all inherit straight from Object;
        ''' subscribing to one instance's event does not observe the objects nested in it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Array of alegacaoTipoPenalidadeED. Because its property uses XmlElement rather than
        ''' XmlArray, each item becomes a repeated alegacaoTipoPenalidadeEDLista sibling element,
        ''' with no wrapper around them.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED
        
        Private clienteRespField As String
        
        ''' <summary>
        ''' Short maps to xs:short, range -32768 to 32767. With Option Strict Off an Integer can be
        ''' assigned implicitly, and a value such as 40000 throws OverflowException during the
        ''' conversion.
        ''' </summary>
        Private codGddFatoField As Short
        
        Private codGddFatoFieldSpecified As Boolean
        
        Private codPrimeiroEventoField As Integer
        
        Private codPrimeiroEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of the codTpProcPenl copies held by the alegacaoTipoPenalidadeED items in
        ''' the list; setting it here updates none of them.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' An enum field defaults to underlying value 0, so, as with the numeric members, the flag
        ''' below is what marks the element as present.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum
        
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue. XmlSerializer writes it as an xs:dateTime string, but only
        ''' when the flag on the next field is True.
        ''' </summary>
        Private dthInicioInstauracaoField As Date
        
        Private dthInicioInstauracaoFieldSpecified As Boolean
        
        Private indAtivoField As String
        
        Private indCassacaoField As String
        
        Private indReterCnhField As String
        
        Private nroIntPenaCnhDefaultField As Integer
        
        Private nroIntPenaCnhDefaultFieldSpecified As Boolean
        
        Private setorRespField As String
        
        Private siglaField As String
        
        ''' <summary>
        ''' Short like codGddFato, with the same range limit and the same overflow on implicit
        ''' conversion from a larger Integer.
        ''' </summary>
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                ' Returns the array itself rather than a copy, so replacing an item (for example
                ' items(0) = other) changes this object without raising PropertyChanged.
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' IsNullable on the element makes a Nothing entry inside the array serialize as an
                ' element with xsi:nil="true" instead of being dropped; a Nothing array writes no
                ' elements at all.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clienteResp() As String
            Get
                Return Me.clienteRespField
            End Get
            Set
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddFato() As Short
            Get
                Return Me.codGddFatoField
            End Get
            Set
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codPrimeiroEvento() As Integer
            Get
                ' Returns 0 when codPrimeiroEventoSpecified is False after reading a document that
                ' lacked the element.
                Return Me.codPrimeiroEventoField
            End Get
            Set
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                ' Returns the stored value even when codigoTipoProcessoPenalidadeEnumSpecified is
                ' False; in that case it is the default 0 value, not data from a document.
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthInicioInstauracao() As Date
            Get
                Return Me.dthInicioInstauracaoField
            End Get
            Set
                ' The Date is stored with its Kind unchanged, and XmlSerializer uses that Kind on
                ' write: Utc values get a Z suffix, Local values a time-zone offset, and
                ' Unspecified values neither.
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indCassacao() As String
            Get
                Return Me.indCassacaoField
            End Get
            Set
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indReterCnh() As String
            Get
                Return Me.indReterCnhField
            End Get
            Set
                ' Free text like indAtivo and indCassacao; no validation happens on assignment.
                Me.indReterCnhField = value
                Me.RaisePropertyChanged("indReterCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property setorResp() As String
            Get
                Return Me.setorRespField
            End Get
            Set
                Me.setorRespField = value
                Me.RaisePropertyChanged("setorResp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpInstauracao() As Short
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set
                ' Like every Specified flag in this file, it is never changed by the matching
                ' value setter; both must be set for tpInstauracao to appear in the XML.
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Partial Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plain Integer element; as with the other numeric members, its value is written only when
        ''' the flag on the next field is True.
        ''' </summary>
        Private codEtapaKgid602Field As Integer
        
        Private codEtapaKgid602FieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the other three classes, this one has no controlePropriedades member; dadosSessao
        ''' is its only nested object.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntExameGpnPenaField As Integer
        
        Private nroIntExameGpnPenaFieldSpecified As Boolean
        
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short element, limited to -32768 to 32767 like the Short members of
        ''' tipoProcessoPenalidadeED.
        ''' </summary>
        Private qtdAulaField As Short
        
        Private qtdAulaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a plain Integer rather than a Date, so no parsing or range check is applied; the
        ''' number is written exactly as assigned.
        ''' </summary>
        Private samdDataSistemaField As Integer
        
        Private samdDataSistemaFieldSpecified As Boolean
        
        Private tpExigePagtoField As Short
        
        Private tpExigePagtoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set
                ' Order 0 makes this the first child element written, ahead of dadosSessao at
                ' Order 1.
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set
                Me.codEtapaKgid602FieldSpecified = value
                Me.RaisePropertyChanged("codEtapaKgid602Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Assigning Nothing removes the dadosSessao element from the next serialized
                ' document; it does not clear the session object itself.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntExameGpnPena() As Integer
            Get
                Return Me.nroIntExameGpnPenaField
            End Get
            Set
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExameGpnPenaSpecified() As Boolean
            Get
                Return Me.nroIntExameGpnPenaFieldSpecified
            End Get
            Set
                Me.nroIntExameGpnPenaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdAula() As Short
            Get
                Return Me.qtdAulaField
            End Get
            Set
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAulaSpecified() As Boolean
            Get
                Return Me.qtdAulaFieldSpecified
            End Get
            Set
                ' Setting this to False hides qtdAula on write but keeps its value in memory, so
                ' it can be turned back on without reassigning the number.
                Me.qtdAulaFieldSpecified = value
                Me.RaisePropertyChanged("qtdAulaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdDataSistema() As Integer
            Get
                Return Me.samdDataSistemaField
            End Get
            Set
                ' Accepts any Integer, including negative values, since the setter stores what it
                ' is given without checks.
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDataSistemaSpecified() As Boolean
            Get
                Return Me.samdDataSistemaFieldSpecified
            End Get
            Set
                ' False by default, so an unset samdDataSistema and a value of 0 look the same
                ' unless this flag is read.
                Me.samdDataSistemaFieldSpecified = value
                Me.RaisePropertyChanged("samdDataSistemaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpExigePagto() As Short
            Get
                Return Me.tpExigePagtoField
            End Get
            Set
                Me.tpExigePagtoField = value
                Me.RaisePropertyChanged("tpExigePagto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpExigePagtoSpecified() As Boolean
            Get
                Return Me.tpExigePagtoFieldSpecified
            End Get
            Set
                Me.tpExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("tpExigePagtoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this examePenaCnhED instance, so a handler attached to several
                ' objects can tell from the sender argument which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
