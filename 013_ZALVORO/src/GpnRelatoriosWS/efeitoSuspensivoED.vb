' Holds one suspensive-effect record for the report service, with reason codes, the process code,
' the suspension and release dates, three external-document references, notes, a type and a
' situation. XmlSerializer reads and writes each element through the public properties, in the
' sequence their Order values give. Every setter stores the value in its backing field and then
' calls RaisePropertyChanged, so bound listeners see each change. Value-type members are paired
' with an ignored Specified flag that decides whether their element is written at all. A caller
' that sets such a value must also set the flag, or the value is never sent.
Option Strict On
Option Explicit On


Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' Record for one suspensive effect on a penalty proceeding. It does not derive from teltalixED,
    ''' so it has none of the audit fields and raises its own change events. Child elements are
    ''' written without a namespace; only the type itself belongs to the declared namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short cannot be Nothing, so 0 cannot mean "absent"; the paired FieldSpecified Boolean
        ''' carries presence instead, and every value-type field below follows the same pairing.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        ''' <summary>
        ''' Starts False, so a new instance sends no codGddMotEfeitoSusp element until this flag is
        ''' set to True.
        ''' </summary>
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified partner: Nothing means the
        ''' element is left out, and any non-Nothing object is written.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' The three documentoExternoED fields share one type and differ only in element name, so
        ''' swapping two assignments would still serialize without error but put each document under
        ''' the other element.
        ''' </summary>
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        ''' <summary>
        ''' Kept apart from dthLiberacaoFieldSpecified, a Date here can hold any value, including
        ''' Date.MinValue, without being sent.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntDocExtInc and nroIntDocExtLib are plain Integer numbers stored alongside the
        ''' documentoExternoEDInc and documentoExternoEDLib objects; nothing in this class keeps the
        ''' number and the object consistent.
        ''' </summary>
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings have no Specified flag: Nothing omits the element, while an empty string is
        ''' still written as an empty element.
        ''' </summary>
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        ''' <summary>
        ''' SByte allows only -128 to 127, so on read an incoming value outside that range makes
        ''' deserialization fail rather than being truncated.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Every serialized member carries an Order, which XmlSerializer requires once any member
        ''' uses one; a new property needs its own Order, and elements are written and expected in
        ''' this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotEfeitoSusp() As Short
            Get
                Return Me.codGddMotEfeitoSuspField
            End Get
            Set
                ' The field is updated before the event is raised, so a handler that reads the
                ' property sees the new value; the event fires even when the value is unchanged.
                Me.codGddMotEfeitoSuspField = value
                Me.RaisePropertyChanged("codGddMotEfeitoSusp")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with codGddMotEfeitoSusp = 5 and this flag False, no element is written; set it
        ''' to True and the output gets the element holding 5. On read, the serializer sets it to
        ''' True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotEfeitoSuspSpecified() As Boolean
            Get
                Return Me.codGddMotEfeitoSuspFieldSpecified
            End Get
            Set
                ' Changing only the flag also raises PropertyChanged, under its own name rather
                ' than under codGddMotEfeitoSusp.
                Me.codGddMotEfeitoSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotEfeitoSuspSpecified")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' A Long element, so values past the Integer range go through unchanged, as long as
        ''' codProcessoPenalidadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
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
        ''' Written only when not Nothing; the controlePropriedadesOrg object is serialized as a
        ''' nested element using its own type's mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' This element is named dadosSessao here, while teltalixED calls its session element
        ''' sessionED. Code that reads both types needs the matching property for each.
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
        ''' The property shares its name with its type, which Visual Basic permits; inside this
        ''' class the bare name refers to the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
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
                Me.documentoExternoEDLibField = value
                Me.RaisePropertyChanged("documentoExternoEDLib")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime value whose offset follows its Kind: Utc
        ''' gives a Z suffix, Local gives the machine offset and Unspecified gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Set dthLiberacao and this flag together; a release date assigned without the flag is
        ''' silently dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same handling as dthLiberacao; the two dates have separate flags, so either can be sent
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthSuspensao() As Date
            Get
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
                Me.RaisePropertyChanged("dthSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Integer member here, it is emitted only when its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntDocExtInc() As Integer
            Get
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
        
        ''' <summary>
        ''' Presence is governed by nroIntEfeitoSuspensivoSpecified, so a caller that leaves the
        ''' flag False sends no number even if one is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEfeitoSuspensivo() As Integer
            Get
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
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The two note strings are written as separate unqualified elements, with Nothing left out
        ''' as described for the fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property observacaoEfeito() As String
            Get
                Return Me.observacaoEfeitoField
            End Get
            Set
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
                Me.observacaoLiberacaoField = value
                Me.RaisePropertyChanged("observacaoLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' tpEfeitoSuspensivo and tpSituacao are signed bytes with Specified flags; an unset flag
        ''' omits the element, so the receiver cannot tell an unset value from 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpEfeitoSuspensivo() As SByte
            Get
                Return Me.tpEfeitoSuspensivoField
            End Get
            Set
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
                Me.tpEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As SByte
            Get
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
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic's RaiseEvent does nothing when no handler is attached, so setters work the
        ''' same whether or not anything has subscribed.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event on the caller's thread. The name passed must match the property name
        ''' exactly, because binding code matches on that string; it is Protected so a subclass can
        ''' raise it for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
