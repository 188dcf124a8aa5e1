Option Strict On
Option Explicit On


Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' Record for a driving-licence impediment. It derives from teltalixED, so the base audit and
    ''' control elements are written first and the elements declared here follow. The Order
    ''' numbering restarts at 0 because it is counted per class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class impedimentosED
        Inherits teltalixED
        
        ''' <summary>
        ''' As in the base type, each value-type field has a Specified flag that decides whether its
        ''' element is written. A value whose flag is still False is not sent.
        ''' </summary>
        Private chaveField As Long
        
        ''' <summary>
        ''' Starts as False, and the chave setter never changes it, so a caller who assigns chave
        ''' must also set chaveSpecified to True or the key is left out of the XML.
        ''' </summary>
        Private chaveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long maps to xs:long, so the full 64-bit range of the value can be carried without
        ''' conversion.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' When XmlSerializer reads XML that contains a codIndiv element, it also sets this flag to
        ''' True, so after deserialization the flag shows whether the element was present.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        Private impCodOrgField As Short
        
        ''' <summary>
        ''' Counting chave through tipoImped, eleven value fields carry such a flag. The two String
        ''' fields are the only ones declared here without one.
        ''' </summary>
        Private impCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' impDocGer and impMotivo are strings with no flag. Nothing omits the element; an empty
        ''' string still writes one.
        ''' </summary>
        Private impDocGerField As String
        
        ''' <summary>
        ''' impFimPen and impIniPen are plain Integers. Nothing here checks one against the other,
        ''' and each is sent or left out according to its own flag.
        ''' </summary>
        Private impFimPenField As Integer
        
        Private impFimPenFieldSpecified As Boolean
        
        Private impIniPenField As Integer
        
        Private impIniPenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like impDocGerField, this holds Nothing until a value is assigned.
        ''' </summary>
        Private impMotivoField As String
        
        Private impSamdField As Integer
        
        Private impSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' libMotivo is an Integer while libMotivoComp is a Short, so they map to xs:int and
        ''' xs:short and cannot hold the same range.
        ''' </summary>
        Private libMotivoField As Integer
        
        Private libMotivoFieldSpecified As Boolean
        
        Private libMotivoCompField As Short
        
        Private libMotivoCompFieldSpecified As Boolean
        
        Private libSamdField As Integer
        
        Private libSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqImped has its own flag like the rest. If chave and seqImped are both flagged, each is
        ''' written as a separate element, and neither setting affects the other.
        ''' </summary>
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        Private tipoImpedField As Short
        
        Private tipoImpedFieldSpecified As Boolean
        
        ''' <summary>
        ''' chave reaches the service only when chaveSpecified is True. This keeps a key of 0
        ''' distinct from a missing key.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chave() As Long
            Get
                ' Returns the stored value even when chaveSpecified is False. A read of 0 cannot
                ' tell a key that was never set from one set to 0, so check chaveSpecified to tell
                ' them apart.
                Return Me.chaveField
            End Get
            Set
                ' The setter stores the value without checking its range or whether it changed.
                ' Every call notifies listeners.
                Me.chaveField = value
                ' This calls the base class's protected RaisePropertyChanged. Handlers attached to
                ' teltalixED's PropertyChanged therefore also see changes to these properties.
                Me.RaisePropertyChanged("chave")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag must keep XmlIgnore. Without it, the flag would be serialized as an element of
        ''' its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property chaveSpecified() As Boolean
            Get
                Return Me.chaveFieldSpecified
            End Get
            Set
                ' Only this assignment decides whether chave is serialized. The value stored in
                ' chaveField stays as it is when the flag is turned off.
                Me.chaveFieldSpecified = value
                ' The flag raises its own notification under the name chaveSpecified. Sending a
                ' key therefore usually produces two notifications, one for chave and one for this
                ' flag.
                Me.RaisePropertyChanged("chaveSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' chave carries Order 0, so XmlSerializer requires an Order on every serialized member of
        ''' this class. A new element property without one makes creating the serializer fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Long
            Get
                ' As with chave, this returns 0 both for an unset value and for one set to 0.
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer links this flag to codIndiv only through the naming pattern of member name
        ''' plus Specified. Renaming either side breaks the link, and codIndiv would then be written
        ''' on every serialization, 0 included.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes the element name without the type's XML namespace, so the child
        ''' elements are unprefixed and in no namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property impCodOrg() As Short
            Get
                Return Me.impCodOrgField
            End Get
            Set
                ' Assigning the same value again still raises the notification, so handlers cannot
                ' treat a notification as proof that the value changed.
                Me.impCodOrgField = value
                Me.RaisePropertyChanged("impCodOrg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impCodOrgSpecified() As Boolean
            Get
                Return Me.impCodOrgFieldSpecified
            End Get
            Set
                Me.impCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("impCodOrgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places impDocGer between impCodOrg and impFimPen. Because it has no flag,
        ''' whether it appears depends only on the string itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property impDocGer() As String
            Get
                ' Returns Nothing until a value is assigned, because the field is never
                ' initialised in this class.
                Return Me.impDocGerField
            End Get
            Set
                Me.impDocGerField = value
                Me.RaisePropertyChanged("impDocGer")
            End Set
        End Property
        
        ''' <summary>
        ''' impFimPen has Order 4 and impIniPen has Order 5, so impFimPen is written first. The XML
        ''' sequence follows these numbers, and changing them changes what the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property impFimPen() As Integer
            Get
                Return Me.impFimPenField
            End Get
            Set
                Me.impFimPenField = value
                Me.RaisePropertyChanged("impFimPen")
            End Set
        End Property
        
        ''' <summary>
        ''' Turning this flag on without assigning impFimPen sends the default value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impFimPenSpecified() As Boolean
            Get
                Return Me.impFimPenFieldSpecified
            End Get
            Set
                Me.impFimPenFieldSpecified = value
                Me.RaisePropertyChanged("impFimPenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, with impFimPen = 20 and impIniPen = 10 and both flags True, the output
        ''' holds the impFimPen element with 20 first, then the impIniPen element with 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property impIniPen() As Integer
            Get
                Return Me.impIniPenField
            End Get
            Set
                Me.impIniPenField = value
                Me.RaisePropertyChanged("impIniPen")
            End Set
        End Property
        
        ''' <summary>
        ''' Each flag stands alone. Setting impIniPenSpecified does not set impFimPenSpecified, so
        ''' one value can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impIniPenSpecified() As Boolean
            Get
                Return Me.impIniPenFieldSpecified
            End Get
            Set
                Me.impIniPenFieldSpecified = value
                Me.RaisePropertyChanged("impIniPenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places impMotivo after impIniPen and before impSamd.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impMotivo() As String
            Get
                ' As with impDocGer, the getter returns Nothing until a value is assigned.
                Return Me.impMotivoField
            End Get
            Set
                Me.impMotivoField = value
                Me.RaisePropertyChanged("impMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' impSamd and libSamd are independent fields, each with its own flag. Setting one does not
        ''' imply or send the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property impSamd() As Integer
            Get
                Return Me.impSamdField
            End Get
            Set
                Me.impSamdField = value
                Me.RaisePropertyChanged("impSamd")
            End Set
        End Property
        
        ''' <summary>
        ''' When this flag is False, impSamd is left out even if a nonzero value was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impSamdSpecified() As Boolean
            Get
                Return Me.impSamdFieldSpecified
            End Get
            Set
                Me.impSamdFieldSpecified = value
                Me.RaisePropertyChanged("impSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 puts libMotivo after impSamd, so the lib elements follow the imp elements in the
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property libMotivo() As Integer
            Get
                Return Me.libMotivoField
            End Get
            Set
                Me.libMotivoField = value
                Me.RaisePropertyChanged("libMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is separate from libMotivoCompSpecified, so the main value and its companion
        ''' can be sent independently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoSpecified() As Boolean
            Get
                Return Me.libMotivoFieldSpecified
            End Get
            Set
                Me.libMotivoFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 keeps libMotivoComp right after libMotivo and before libSamd.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property libMotivoComp() As Short
            Get
                Return Me.libMotivoCompField
            End Get
            Set
                Me.libMotivoCompField = value
                Me.RaisePropertyChanged("libMotivoComp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoCompSpecified() As Boolean
            Get
                Return Me.libMotivoCompFieldSpecified
            End Get
            Set
                Me.libMotivoCompFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoCompSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. libSamd is sent only when libSamdSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property libSamd() As Integer
            Get
                Return Me.libSamdField
            End Get
            Set
                Me.libSamdField = value
                Me.RaisePropertyChanged("libSamd")
            End Set
        End Property
        
        ''' <summary>
        ''' Deserialization sets this flag to True only when the incoming XML contains a libSamd
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libSamdSpecified() As Boolean
            Get
                Return Me.libSamdFieldSpecified
            End Get
            Set
                Me.libSamdFieldSpecified = value
                Me.RaisePropertyChanged("libSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 0 to 12 run without gaps across the thirteen elements declared here. Inserting an
        ''' element in the middle means renumbering the members after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag follows the same name-based pairing with seqImped as the others, so renaming
        ''' seqImped requires renaming this property too.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short maps to xs:short, -32768 to 32767. Values outside that range cannot be assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoImped() As Short
            Get
                ' Returns 0 when no value has been set, so check tipoImpedSpecified to know
                ' whether 0 was actually assigned.
                Return Me.tipoImpedField
            End Get
            Set
                ' Under Option Strict On, an Integer value must be converted with CShort before it
                ' reaches this setter. That conversion throws OverflowException for out-of-range
                ' values, so the setter never sees them.
                Me.tipoImpedField = value
                Me.RaisePropertyChanged("tipoImped")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flag in the class. Its notification name, like all the others here,
        ''' must match the property name exactly for bound handlers to match it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoImpedSpecified() As Boolean
            Get
                Return Me.tipoImpedFieldSpecified
            End Get
            Set
                Me.tipoImpedFieldSpecified = value
                ' The string passed to RaisePropertyChanged is written by hand, so renaming the
                ' property requires changing this literal as well.
                Me.RaisePropertyChanged("tipoImpedSpecified")
            End Set
        End Property
    End Class
    
End Namespace
