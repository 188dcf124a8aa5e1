' Defines XML-serializable message types for a SOAP web service: a debtor-deposit record with a
' nested audit-control block, a sort criterion, and a paging request that carries a list of those
' criteria. Each class keeps its values in private fields and exposes them through properties.
' Every setter stores the field and then raises PropertyChanged with the property's own name.
' XmlSerializer reads and writes the public properties in the sequence set by their Order values.
' Value-typed members are paired with an ignored Boolean ...Specified property, which decides
' whether the element is written and records whether it was read.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GfiDepositoDevedorWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the type itself, but every element below uses Form
    ''' Unqualified, so child elements are written without a namespace prefix; changing either
    ''' alters the XML the other side receives. DebuggerStepThrough makes the debugger step over
    ''' these accessors, and DesignerCategory("code") keeps the class out of the component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://depositodevedor.gfi.det.teltalix.com/")>  _
    Public Class depositoDevedorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order 0). As a reference type it needs no Specified partner: when the
        ''' field is Nothing, the serializer simply leaves the element out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Order 1, and nested like controlePropriedades: whatever sessionED exposes is written
        ''' inside this element, and Nothing omits the element entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date with no DataType given, so XmlSerializer writes it as xs:dateTime; until it is
        ''' assigned or read it holds Date.MinValue.
        ''' </summary>
        Private dtApuracaoField As Date
        
        ''' <summary>
        ''' Each of the 20 value-typed fields in this class has a Boolean partner like this one. A
        ''' value type can never be Nothing, so without the flag the serializer could not tell "not
        ''' sent" from the default value. The flag starts False, so a freshly built object writes
        ''' none of these elements until the caller sets both the value and its flag.
        ''' </summary>
        Private dtApuracaoFieldSpecified As Boolean
        
        Private dtDebidoField As Date
        
        Private dtDebidoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, so it is written as xs:long and holds 64-bit numbers; the same data in an Integer
        ''' would overflow above 2,147,483,647.
        ''' </summary>
        Private nroCpfCgcField As Long
        
        Private nroCpfCgcFieldSpecified As Boolean
        
        Private nroIntDepositoDevedorField As Integer
        
        Private nroIntDepositoDevedorFieldSpecified As Boolean
        
        Private nroIntDevedorField As Integer
        
        Private nroIntDevedorFieldSpecified As Boolean
        
        Private nroIntTotalDevedorField As Integer
        
        Private nroIntTotalDevedorFieldSpecified As Boolean
        
        Private nroProcessoField As Integer
        
        Private nroProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag. Nothing omits the element, while an empty string
        ''' writes an empty element, so the two are not interchangeable on the wire.
        ''' </summary>
        Private placaField As String
        
        Private qtdDiariaAte30diasField As Integer
        
        Private qtdDiariaAte30diasFieldSpecified As Boolean
        
        Private qtdDiariaAte90diasField As Integer
        
        Private qtdDiariaAte90diasFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Calmetec pair follows the same rule as the other periods: its quantity and its value
        ''' each have their own Specified flag.
        ''' </summary>
        Private qtdDiariaCalmetecField As Integer
        
        Private qtdDiariaCalmetecFieldSpecified As Boolean
        
        Private qtdDiariaDevedorField As Integer
        
        Private qtdDiariaDevedorFieldSpecified As Boolean
        
        Private qtdDiariaMais90diasField As Integer
        
        Private qtdDiariaMais90diasFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpDebito and tpDevedor are the only Short members, so their range is -32768 to 32767 and
        ''' they are written as xs:short.
        ''' </summary>
        Private tpDebitoField As Short
        
        Private tpDebitoFieldSpecified As Boolean
        
        Private tpDevedorField As Short
        
        Private tpDevedorFieldSpecified As Boolean
        
        Private txtCredenciadoField As String
        
        Private vlrDiariaAte30diasField As Double
        
        Private vlrDiariaAte30diasFieldSpecified As Boolean
        
        Private vlrDiariaAte90diasField As Double
        
        Private vlrDiariaAte90diasFieldSpecified As Boolean
        
        Private vlrDiariaCalmetecField As Double
        
        Private vlrDiariaCalmetecFieldSpecified As Boolean
        
        Private vlrDiariaDevedorField As Double
        
        Private vlrDiariaDevedorFieldSpecified As Boolean
        
        Private vlrDiariaMais90diasField As Double
        
        Private vlrDiariaMais90diasFieldSpecified As Boolean
        
        ''' <summary>
        ''' vlrRemocao is the last ordered element (Order 23). A member added after it needs Order
        ''' 24, because XmlSerializer rejects a type where some serialized members carry Order and
        ''' others do not.
        ''' </summary>
        Private vlrRemocaoField As Double
        
        Private vlrRemocaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The setter performs no validation and no equality check, so assigning the same
                ' instance again still raises PropertyChanged.
                Me.controlePropriedadesField = value
                ' The string passed must match the property name exactly, because listeners
                ' compare against it. Renaming a property without updating this literal breaks
                ' bindings without any compile error.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' During deserialization XmlSerializer creates the object and calls this setter
                ' before anyone can subscribe, so these notifications fire with no handlers and
                ' RaiseEvent does nothing.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dtApuracao() As Date
            Get
                Return Me.dtApuracaoField
            End Get
            Set
                ' Setting dtApuracao does not touch dtApuracaoSpecified. A caller that forgets the
                ' flag sends a message without this element, even though the property holds a
                ' date.
                Me.dtApuracaoField = value
                Me.RaisePropertyChanged("dtApuracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtApuracaoSpecified() As Boolean
            Get
                Return Me.dtApuracaoFieldSpecified
            End Get
            Set
                ' XmlSerializer recognizes this property by its name alone, the member name
                ' followed by Specified, and XmlIgnore keeps the flag itself out of the XML. On
                ' reading it becomes True when the dtApuracao element appears; on writing, False
                ' suppresses that element.
                Me.dtApuracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtApuracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtDebido() As Date
            Get
                Return Me.dtDebidoField
            End Get
            Set
                ' Example: with dtDebido assigned but dtDebidoSpecified left False, the output
                ' looks as if dtDebido were never set. Once the flag is True, the element appears
                ' between dtApuracao and nroCpfCgc, following Order 3.
                Me.dtDebidoField = value
                Me.RaisePropertyChanged("dtDebido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDebidoSpecified() As Boolean
            Get
                Return Me.dtDebidoFieldSpecified
            End Get
            Set
                Me.dtDebidoFieldSpecified = value
                Me.RaisePropertyChanged("dtDebidoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroCpfCgc() As Long
            Get
                Return Me.nroCpfCgcField
            End Get
            Set
                ' Presence depends only on the flag, not the value. With nroCpfCgc at 0 and
                ' nroCpfCgcSpecified True, the output contains an element holding 0.
                Me.nroCpfCgcField = value
                Me.RaisePropertyChanged("nroCpfCgc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCpfCgcSpecified() As Boolean
            Get
                Return Me.nroCpfCgcFieldSpecified
            End Get
            Set
                ' This flag raises its own notification, separate from nroCpfCgc's, so a listener
                ' tracking presence must watch the Specified name.
                Me.nroCpfCgcFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfCgcSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntDepositoDevedor() As Integer
            Get
                Return Me.nroIntDepositoDevedorField
            End Get
            Set
                ' Integer members map to xs:int. Like every value member here, reading an absent
                ' element leaves the field at 0 and its flag False.
                Me.nroIntDepositoDevedorField = value
                Me.RaisePropertyChanged("nroIntDepositoDevedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDepositoDevedorSpecified() As Boolean
            Get
                Return Me.nroIntDepositoDevedorFieldSpecified
            End Get
            Set
                Me.nroIntDepositoDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDepositoDevedorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntDevedor() As Integer
            Get
                Return Me.nroIntDevedorField
            End Get
            Set
                Me.nroIntDevedorField = value
                Me.RaisePropertyChanged("nroIntDevedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDevedorSpecified() As Boolean
            Get
                Return Me.nroIntDevedorFieldSpecified
            End Get
            Set
                Me.nroIntDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDevedorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntTotalDevedor() As Integer
            Get
                Return Me.nroIntTotalDevedorField
            End Get
            Set
                ' An incoming xs:int value outside the Int32 range makes deserialization fail
                ' rather than truncate.
                Me.nroIntTotalDevedorField = value
                Me.RaisePropertyChanged("nroIntTotalDevedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTotalDevedorSpecified() As Boolean
            Get
                Return Me.nroIntTotalDevedorFieldSpecified
            End Get
            Set
                Me.nroIntTotalDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTotalDevedorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroProcesso() As Integer
            Get
                Return Me.nroProcessoField
            End Get
            Set
                ' On writing, elements are emitted in ascending Order, so nroProcesso always
                ' follows nroIntTotalDevedor and precedes placa.
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                ' When placa is Nothing its element is dropped, and the members after it keep
                ' their relative order.
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdDiariaAte30dias() As Integer
            Get
                Return Me.qtdDiariaAte30diasField
            End Get
            Set
                ' The quantity and the value for each period are separate members with separate
                ' flags. Setting qtdDiariaAte30dias says nothing about vlrDiariaAte30dias, which
                ' is written much later at Order 18.
                Me.qtdDiariaAte30diasField = value
                Me.RaisePropertyChanged("qtdDiariaAte30dias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaAte30diasSpecified() As Boolean
            Get
                Return Me.qtdDiariaAte30diasFieldSpecified
            End Get
            Set
                Me.qtdDiariaAte30diasFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaAte30diasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdDiariaAte90dias() As Integer
            Get
                Return Me.qtdDiariaAte90diasField
            End Get
            Set
                ' The Integer defaults to 0, and that 0 is written only once
                ' qtdDiariaAte90diasSpecified is True.
                Me.qtdDiariaAte90diasField = value
                Me.RaisePropertyChanged("qtdDiariaAte90dias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaAte90diasSpecified() As Boolean
            Get
                Return Me.qtdDiariaAte90diasFieldSpecified
            End Get
            Set
                Me.qtdDiariaAte90diasFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaAte90diasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdDiariaCalmetec() As Integer
            Get
                Return Me.qtdDiariaCalmetecField
            End Get
            Set
                Me.qtdDiariaCalmetecField = value
                Me.RaisePropertyChanged("qtdDiariaCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaCalmetecSpecified() As Boolean
            Get
                Return Me.qtdDiariaCalmetecFieldSpecified
            End Get
            Set
                Me.qtdDiariaCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaCalmetecSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdDiariaDevedor() As Integer
            Get
                Return Me.qtdDiariaDevedorField
            End Get
            Set
                ' qtdDiariaDevedor pairs with vlrDiariaDevedor (Order 21). Neither is computed
                ' from the per-period members; this class only stores what the caller or the XML
                ' supplies.
                Me.qtdDiariaDevedorField = value
                Me.RaisePropertyChanged("qtdDiariaDevedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaDevedorSpecified() As Boolean
            Get
                Return Me.qtdDiariaDevedorFieldSpecified
            End Get
            Set
                Me.qtdDiariaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaDevedorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdDiariaMais90dias() As Integer
            Get
                Return Me.qtdDiariaMais90diasField
            End Get
            Set
                ' qtdDiariaMais90dias is the last quantity member (Order 14), and the element
                ' order then moves to the two Short members.
                Me.qtdDiariaMais90diasField = value
                Me.RaisePropertyChanged("qtdDiariaMais90dias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaMais90diasSpecified() As Boolean
            Get
                Return Me.qtdDiariaMais90diasFieldSpecified
            End Get
            Set
                Me.qtdDiariaMais90diasFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaMais90diasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDebito() As Short
            Get
                Return Me.tpDebitoField
            End Get
            Set
                ' tpDebito is stored as given; nothing here restricts it to particular codes, and
                ' an incoming value outside the Short range fails deserialization.
                Me.tpDebitoField = value
                Me.RaisePropertyChanged("tpDebito")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDebitoSpecified() As Boolean
            Get
                Return Me.tpDebitoFieldSpecified
            End Get
            Set
                Me.tpDebitoFieldSpecified = value
                Me.RaisePropertyChanged("tpDebitoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpDevedor() As Short
            Get
                Return Me.tpDevedorField
            End Get
            Set
                ' tpDevedor comes right after tpDebito (Order 16), and like it is a plain number
                ' with no enumeration attached in this class.
                Me.tpDevedorField = value
                Me.RaisePropertyChanged("tpDevedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDevedorSpecified() As Boolean
            Get
                Return Me.tpDevedorFieldSpecified
            End Get
            Set
                Me.tpDevedorFieldSpecified = value
                Me.RaisePropertyChanged("tpDevedorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property txtCredenciado() As String
            Get
                Return Me.txtCredenciadoField
            End Get
            Set
                ' txtCredenciado sits at Order 17, between the flagged Short members and the
                ' Double members. When it is Nothing its element is skipped and the rest keep
                ' their order.
                Me.txtCredenciadoField = value
                Me.RaisePropertyChanged("txtCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property vlrDiariaAte30dias() As Double
            Get
                Return Me.vlrDiariaAte30diasField
            End Get
            Set
                ' Double values are formatted by the serializer with invariant culture, so the
                ' decimal separator is a period on any machine locale. Because Double is binary
                ' floating point, amounts such as 0.1 are not held exactly.
                Me.vlrDiariaAte30diasField = value
                Me.RaisePropertyChanged("vlrDiariaAte30dias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaAte30diasSpecified() As Boolean
            Get
                Return Me.vlrDiariaAte30diasFieldSpecified
            End Get
            Set
                Me.vlrDiariaAte30diasFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaAte30diasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property vlrDiariaAte90dias() As Double
            Get
                Return Me.vlrDiariaAte90diasField
            End Get
            Set
                ' vlrDiariaAte90dias is independent of qtdDiariaAte90dias; the class never
                ' multiplies or checks one against the other.
                Me.vlrDiariaAte90diasField = value
                Me.RaisePropertyChanged("vlrDiariaAte90dias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaAte90diasSpecified() As Boolean
            Get
                Return Me.vlrDiariaAte90diasFieldSpecified
            End Get
            Set
                Me.vlrDiariaAte90diasFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaAte90diasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property vlrDiariaCalmetec() As Double
            Get
                Return Me.vlrDiariaCalmetecField
            End Get
            Set
                Me.vlrDiariaCalmetecField = value
                Me.RaisePropertyChanged("vlrDiariaCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaCalmetecSpecified() As Boolean
            Get
                Return Me.vlrDiariaCalmetecFieldSpecified
            End Get
            Set
                Me.vlrDiariaCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaCalmetecSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property vlrDiariaDevedor() As Double
            Get
                Return Me.vlrDiariaDevedorField
            End Get
            Set
                ' vlrDiariaDevedor is not derived from the per-period values; whatever is assigned
                ' is what gets written.
                Me.vlrDiariaDevedorField = value
                Me.RaisePropertyChanged("vlrDiariaDevedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaDevedorSpecified() As Boolean
            Get
                Return Me.vlrDiariaDevedorFieldSpecified
            End Get
            Set
                Me.vlrDiariaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaDevedorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vlrDiariaMais90dias() As Double
            Get
                Return Me.vlrDiariaMais90diasField
            End Get
            Set
                ' With vlrDiariaMais90diasSpecified False the Double is left out even when it is
                ' non-zero.
                Me.vlrDiariaMais90diasField = value
                Me.RaisePropertyChanged("vlrDiariaMais90dias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaMais90diasSpecified() As Boolean
            Get
                Return Me.vlrDiariaMais90diasFieldSpecified
            End Get
            Set
                Me.vlrDiariaMais90diasFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaMais90diasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vlrRemocao() As Double
            Get
                Return Me.vlrRemocaoField
            End Get
            Set
                ' vlrRemocao has no quantity partner, unlike the daily-rate members before it.
                Me.vlrRemocaoField = value
                Me.RaisePropertyChanged("vlrRemocao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrRemocaoSpecified() As Boolean
            Get
                Return Me.vlrRemocaoFieldSpecified
            End Get
            Set
                ' Setting this last flag to True is what makes vlrRemocao appear as the final
                ' child element of the record.
                Me.vlrRemocaoFieldSpecified = value
                Me.RaisePropertyChanged("vlrRemocaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event implements INotifyPropertyChanged.PropertyChanged and has no handlers until
        ''' outside code subscribes; XmlSerializer itself never subscribes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own properties, and it is
        ''' shared by every setter in this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent checks for subscribers itself, so no Nothing check is needed. The
            ' field has already been assigned before this runs, so an exception thrown by a
            ' handler leaves the new value in place while the setter call fails.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://depositodevedor.gfi.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The audit block comes in Atu and Inc pairs of four kinds: a date, IP text, org text and
        ''' a user number. The Date and Long members carry Specified flags; the four strings do not.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' The Long user members, like the dates, are written only when their flag is True. The
        ''' string members at Orders 2 to 5 are written whenever they are not Nothing.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Order restarts at 0 here because Order values apply per type; these elements are
                ' written inside the controlePropriedades element of depositoDevedorED.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' As in depositoDevedorED, assigning ctrDthAtu leaves this flag unchanged; both
                ' must be set for the date to be sent.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' ctrDthInc is Order 1 and is written as xs:dateTime like the other Date members.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' ctrNroIpAtu is stored as free text; nothing in this class checks its format.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                ' ctrNroIpInc follows ctrNroIpAtu (Order 3), and an empty string is written as an
                ' empty element rather than being omitted.
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                ' ctrOrgInc closes the run of four unflagged strings before the Long members.
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' ctrUsuAtu is a Long written as xs:long once ctrUsuAtuSpecified is True; reading
                ' an absent element leaves it at 0.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                ' ctrUsuInc is the last member of the block, at Order 7.
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one on depositoDevedorED. A listener on the outer record
        ''' is not told when a property of this nested object changes, only when the
        ''' controlePropriedades reference itself is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after the field is stored, with this object as sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://depositodevedor.gfi.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' crescente has no Specified flag, so it is always written. A False value is
        ''' indistinguishable from one that was never set.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' propriedade is a string, so Nothing omits its element, while crescente is still written.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                ' Raises PropertyChanged even when the Boolean is assigned the value it already
                ' holds.
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' The string is stored as given; nothing here checks it against the names of any
                ' other type's properties.
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        ''' <summary>
        ''' Only this class's setters raise the event; an ordem held inside a propriedadesLista
        ''' array does not notify the list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://depositodevedor.gfi.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array with IsNullable True on XmlElement and no XmlArray wrapper. Each item is written
        ''' as a repeated ordenacao element directly inside propriedadesLista. A Nothing item is
        ''' written as an element marked xsi:nil, while a Nothing array writes no ordenacao
        ''' elements.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' primeiro and quantidade are plain Integers without flags, so both are always written, as
        ''' 0 when never set.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [IsNullable]:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' The setter keeps the caller's array reference. Replacing an item inside that
                ' array later raises no PropertyChanged, because only this setter raises it.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                ' primeiro is stored as given; nothing here keeps it non-negative or relates it to
                ' quantidade.
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                ' quantidade is written after primeiro (Order 2), and a value of 0 is still
                ' emitted as an element.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' The event fires for whole-property changes of ordenacao, primeiro and quantidade only.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates a new PropertyChangedEventArgs carrying the property name passed
            ' by the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
