Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS

    ''' <summary>
    ''' This class does not derive from teltalixED, so it keeps its own PropertyChanged event and
    ''' raise method. It carries session data in dadosSessao rather than sessionED. Order runs from
    ''' 0 to 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class efeitoSuspensivoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short maps to xs:short, so this code ranges from -32768 to 32767, and a Specified flag
        ''' decides whether it is written at all.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short

        ''' <summary>
        ''' Every Specified field starts False, so a new instance writes none of the value-type
        ''' elements. Assigning a value does not set its flag; the caller must set both.
        ''' </summary>
        Private codGddMotEfeitoSuspFieldSpecified As Boolean

        Private codGddMotLiberSuspField As Short

        Private codGddMotLiberSuspFieldSpecified As Boolean

        ''' <summary>
        ''' Long maps to xs:long; this is the only 64-bit number in the record.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Reference fields start as Nothing, so a new instance writes no controlePropriedades,
        ''' dadosSessao or documentoExternoED elements until they are assigned.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private documentoExternoEDField As documentoExternoED

        Private documentoExternoEDIncField As documentoExternoED

        Private documentoExternoEDLibField As documentoExternoED

        ''' <summary>
        ''' Both Date fields start at Date.MinValue. Because each is written only with its flag
        ''' True, that default never reaches the XML unless the flag is raised without a real value.
        ''' </summary>
        Private dthLiberacaoField As Date

        Private dthLiberacaoFieldSpecified As Boolean

        Private dthSuspensaoField As Date

        Private dthSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' Integer maps to xs:int, which matches the 32-bit range of the two document numbers and
        ''' nroIntEfeitoSuspensivo.
        ''' </summary>
        Private nroIntDocExtIncField As Integer

        Private nroIntDocExtIncFieldSpecified As Boolean

        Private nroIntDocExtLibField As Integer

        Private nroIntDocExtLibFieldSpecified As Boolean

        Private nroIntEfeitoSuspensivoField As Integer

        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean

        ''' <summary>
        ''' The two text fields start as Nothing, which omits their elements; there is no Specified
        ''' flag for strings.
        ''' </summary>
        Private observacaoEfeitoField As String

        Private observacaoLiberacaoField As String

        ''' <summary>
        ''' Both SByte fields start at 0. With their flags False that 0 is not sent, so a reader
        ''' cannot confuse it with a real code 0.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte

        Private tpEfeitoSuspensivoFieldSpecified As Boolean

        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Once one member sets Order, XmlSerializer requires Order on every serialized member, so
        ''' a new element needs its own value, such as 17 after tpSituacao. Unqualified form writes
        ''' the element name without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotEfeitoSusp() As Short
            Get
                ' The getter returns the stored value even when the flag is False, so after
                ' reading XML a caller must check codGddMotEfeitoSuspSpecified to tell an absent
                ' element from a sent 0.
                Return Me.codGddMotEfeitoSuspField
            End Get
            Set
                Me.codGddMotEfeitoSuspField = value
                ' The field is set before the event is raised, so handlers that read the property
                ' already see the new value.
                Me.RaisePropertyChanged("codGddMotEfeitoSusp")
            End Set
        End Property

        ''' <summary>
        ''' As in the other records, codGddMotEfeitoSusp reaches the XML only while this flag is
        ''' True. After reading, False means the element was absent rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotEfeitoSuspSpecified() As Boolean
            Get
                Return Me.codGddMotEfeitoSuspFieldSpecified
            End Get
            Set
                Me.codGddMotEfeitoSuspFieldSpecified = value
                ' The flag notifies under its own name. Setting the value and then the flag gives
                ' two events, in the order the caller makes the assignments.
                Me.RaisePropertyChanged("codGddMotEfeitoSuspSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This reason code has its own flag and is independent of codGddMotEfeitoSusp; nothing
        ''' here requires either one when the other is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotLiberSusp() As Short
            Get
                Return Me.codGddMotLiberSuspField
            End Get
            Set
                Me.codGddMotLiberSuspField = value
                Me.RaisePropertyChanged("codGddMotLiberSusp")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' codGddMotLiberSusp by the name suffix Specified, so renaming either member breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotLiberSuspSpecified() As Boolean
            Get
                Return Me.codGddMotLiberSuspFieldSpecified
            End Get
            Set
                Me.codGddMotLiberSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotLiberSuspSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Returns the stored number whether or not codProcessoPenalidadeSpecified is True.
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Reference members have no flag; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' The getter returns the held instance itself, so changes made through it alter
                ' this record without raising PropertyChanged here.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' Assigning Nothing clears the element from the next write and still raises a
                ' notification.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' This uses the same sessionED type as the base record's sessionED member but is written
        ''' under the element name dadosSessao. Replacing it notifies; editing the object inside
        ''' does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' The three documentoExternoED slots are independent. XmlSerializer keeps no object
        ''' references, so one instance assigned to two slots is written twice and read back as two
        ''' separate objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                ' A shared instance returned here is the same object the caller may also hold in
                ' documentoExternoEDInc or documentoExternoEDLib, until a serialization round trip
                ' splits them.
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property documentoExternoEDInc() As documentoExternoED
            Get
                Return Me.documentoExternoEDIncField
            End Get
            Set
                ' Setting this object does not change nroIntDocExtInc, and setting that number
                ' does not change this object.
                Me.documentoExternoEDIncField = value
                Me.RaisePropertyChanged("documentoExternoEDInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property documentoExternoEDLib() As documentoExternoED
            Get
                Return Me.documentoExternoEDLibField
            End Get
            Set
                ' Same as documentoExternoEDInc: this object and nroIntDocExtLib are assigned
                ' separately.
                Me.documentoExternoEDLibField = value
                Me.RaisePropertyChanged("documentoExternoEDLib")
            End Set
        End Property

        ''' <summary>
        ''' dthLiberacao and dthSuspensao are each sent only with their own flag, and nothing here
        ''' checks their order. Each Date's Kind decides the offset written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                ' A Date with Kind Utc is written with a Z suffix and a Local one with the
                ' machine's offset, so the same clock time can be sent differently depending on
                ' how it was built.
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                ' Set this True only after dthLiberacao holds a real value; otherwise
                ' Date.MinValue is sent.
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthSuspensao() As Date
            Get
                ' Returns Date.MinValue on a new instance or when the element was absent from the
                ' XML read.
                Return Me.dthSuspensaoField
            End Get
            Set
                Me.dthSuspensaoField = value
                Me.RaisePropertyChanged("dthSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSuspensaoSpecified() As Boolean
            Get
                Return Me.dthSuspensaoFieldSpecified
            End Get
            Set
                Me.dthSuspensaoFieldSpecified = value
                ' Independent of dthLiberacaoSpecified, so a suspension date can be sent without a
                ' release date and the other way round.
                Me.RaisePropertyChanged("dthSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntDocExtInc and nroIntDocExtLib are set apart from documentoExternoEDInc and
        ''' documentoExternoEDLib. Nothing here keeps each number consistent with its object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntDocExtInc() As Integer
            Get
                ' Returns 0 when the element was not read; nroIntDocExtIncSpecified tells that
                ' apart from a sent 0.
                Return Me.nroIntDocExtIncField
            End Get
            Set
                Me.nroIntDocExtIncField = value
                Me.RaisePropertyChanged("nroIntDocExtInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExtIncSpecified() As Boolean
            Get
                Return Me.nroIntDocExtIncFieldSpecified
            End Get
            Set
                Me.nroIntDocExtIncFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDocExtLib() As Integer
            Get
                ' Same Specified rule as nroIntDocExtInc, with its own flag.
                Return Me.nroIntDocExtLibField
            End Get
            Set
                Me.nroIntDocExtLibField = value
                Me.RaisePropertyChanged("nroIntDocExtLib")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExtLibSpecified() As Boolean
            Get
                Return Me.nroIntDocExtLibFieldSpecified
            End Get
            Set
                Me.nroIntDocExtLibFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtLibSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEfeitoSuspensivo() As Integer
            Get
                ' Like the other numbers, this is sent only with nroIntEfeitoSuspensivoSpecified
                ' True; nothing here makes it required.
                Return Me.nroIntEfeitoSuspensivoField
            End Get
            Set
                Me.nroIntEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.nroIntEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.nroIntEfeitoSuspensivoFieldSpecified = value
                ' Clearing this flag keeps the number in the field but leaves it out of the next
                ' XML written.
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits observacaoEfeito and observacaoLiberacao, while an empty string sends an
        ''' empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property observacaoEfeito() As String
            Get
                Return Me.observacaoEfeitoField
            End Get
            Set
                ' No length or content check is made, and characters that need escaping are
                ' escaped by the serializer on write.
                Me.observacaoEfeitoField = value
                Me.RaisePropertyChanged("observacaoEfeito")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property observacaoLiberacao() As String
            Get
                Return Me.observacaoLiberacaoField
            End Get
            Set
                ' Independent of observacaoEfeito; either may be Nothing while the other is set.
                Me.observacaoLiberacaoField = value
                Me.RaisePropertyChanged("observacaoLiberacao")
            End Set
        End Property

        ''' <summary>
        ''' SByte maps to xs:byte, -128 to 127. With Option Strict Off an Integer assignment
        ''' compiles, and a value outside that range throws OverflowException at run time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpEfeitoSuspensivo() As SByte
            Get
                Return Me.tpEfeitoSuspensivoField
            End Get
            Set
                ' Conversion happens before the setter runs. Assigning the Integer 200, which is
                ' above 127, throws OverflowException at the call, so the field keeps its old
                ' value and no event is raised.
                Me.tpEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpEfeitoSuspensivoFieldSpecified
            End Get
            Set
                ' The flag is separate from the value, so setting tpEfeitoSuspensivo to 0 with
                ' this flag True sends an explicit 0.
                Me.tpEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As SByte
            Get
                ' Same xs:byte range, -128 to 127, as tpEfeitoSuspensivo; nothing here limits it
                ' to particular codes.
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                ' This is the last flag in the record; tpSituacao is element 16 and is written
                ' last when set.
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Under SerializableAttribute, handlers attached here are part of the object's fields, so
        ''' binary serialization reaches them too.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every assignment notifies, even with an unchanged value, and the name string must match
        ''' the property. Handlers run synchronously after the field is set. An exception from a
        ''' handler leaves the new value in place and escapes the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handlers attached, RaiseEvent does nothing. A new PropertyChangedEventArgs
            ' is built for each call, with this instance as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
