' Defines two XML-serializable data classes: a closing record for a penalty process and the
' session data that travels inside it through dadosSessao. XmlSerializer reads and writes every
' element through the public properties, and the elements follow their Order numbers rather than
' declaration order. Each setter stores into a private backing field and then raises
' PropertyChanged with the property's own name, so listeners see every assignment, including those
' made during deserialization. Each optional value-type element is paired with an XmlIgnore'd
' Specified flag. The serializer writes that element only when the flag is True, and sets the flag
' to True when it reads the element. Reference-type members need no flag, because Nothing alone
' keeps their element out of the output.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCumprimentoCondutorWS
   
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")> _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a Short, so an incoming element whose number falls outside -32768 to 32767 makes
        ''' deserialization fail instead of being truncated.
        ''' </summary>
        Private codGddMotCancInfrField As Short

        ''' <summary>
        ''' Starts False, so a new instance leaves codGddMotCancInfr out of the XML even after a
        ''' value is assigned, until this flag is also set.
        ''' </summary>
        Private codGddMotCancInfrFieldSpecified As Boolean

        ''' <summary>
        ''' A Long backing store. Unlike the Integer and Short codes here, it accepts values beyond
        ''' 2147483647 without overflow.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        ''' <summary>
        ''' Gates codProcessoPenalidade on output. When it is False, the element is skipped, and the
        ''' receiver sees no code at all rather than 0.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' A reference to a separate sessionED object. Nothing omits the element, so this member
        ''' needs no Specified partner.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Nothing leaves the documentoExternoED element out of the serialized record.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED

        ''' <summary>
        ''' Reads as Date.MinValue until assigned. Because output is gated by the flag below, that
        ''' default is never sent by accident.
        ''' </summary>
        Private dthEncerramentoField As Date

        Private dthEncerramentoFieldSpecified As Boolean

        ''' <summary>
        ''' This Boolean has its own Specified flag, so an absent element and an explicit False can
        ''' be told apart after reading.
        ''' </summary>
        Private indAlterouDocumentoField As Boolean

        Private indAlterouDocumentoFieldSpecified As Boolean

        ''' <summary>
        ''' A nested object serialized as a child element when not Nothing, and omitted otherwise.
        ''' </summary>
        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED

        ''' <summary>
        ''' Each Integer field in this group has a matching flag below it. A value of 0 is sent only
        ''' when that flag is True.
        ''' </summary>
        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntEncerrProcField As Integer

        Private nroIntEncerrProcFieldSpecified As Boolean

        Private nroIntMotEncerrPenlField As Integer

        Private nroIntMotEncerrPenlFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing omits observacao entirely, while an empty string is written as an empty element,
        ''' so the two arrive differently.
        ''' </summary>
        Private observacaoField As String

        ''' <summary>
        ''' Holds a nested record by reference. Sharing one instance between several closing records
        ''' means an edit to it shows up in all of them.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED

        Private tpSituacaoField As Short

        ''' <summary>
        ''' The element properties below carry Order 0 through 12. XmlSerializer requires every
        ''' element member of a class to have an Order once any member does, so an added property
        ''' needs its own number.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddMotCancInfr() As Short
            Get
                ' Returns the stored value whether or not codGddMotCancInfrSpecified is set. A
                ' reader must check the flag to know if the element was present.
                Return codGddMotCancInfrField
            End Get
            Set(ByVal value As Short)
                ' The field is written before the event fires, so a handler that reads the
                ' property back sees the new value.
                codGddMotCancInfrField = value
                ' There is no comparison with the old value, so assigning the same number again
                ' still raises the event.
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. It only steers whether
                ' codGddMotCancInfr is written, and reports whether it was read.
                Return codGddMotCancInfrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting codGddMotCancInfr never changes this flag. For example,
                ' codGddMotCancInfr = 5 with the flag still False produces no element; both must
                ' be set for 5 to be sent.
                codGddMotCancInfrFieldSpecified = value
                ' Setting the value and then the flag raises two separate PropertyChanged events,
                ' one for each name.
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                ' Any Long is accepted here with no range check. Whether the number is sent
                ' depends only on codProcessoPenalidadeSpecified.
                codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' On reading, the serializer sets this to True through this setter when the
                ' codProcessoPenalidade element is present, and leaves it False otherwise.
                codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the same sessionED instance that is stored. Changing its properties
                ' alters this record's session data without raising this class's PropertyChanged.
                Return dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Replacing the reference raises dadosSessao here. Edits made later inside the new
                ' sessionED raise events only on that object.
                dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                ' Returns the stored documentoExternoED by reference, so callers can edit it in
                ' place.
                Return documentoExternoEDField
            End Get
            Set(ByVal value As documentoExternoED)
                documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dthEncerramento() As Date
            Get
                ' Gives Date.MinValue when nothing was assigned or read, because the Date field is
                ' never Nothing.
                Return dthEncerramentoField
            End Get
            Set(ByVal value As Date)
                ' The date is written as an xs:dateTime only while dthEncerramentoSpecified is
                ' True.
                dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return dthEncerramentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag after a date was set keeps the date in memory but drops it
                ' from the next serialization.
                dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property indAlterouDocumento() As Boolean
            Get
                ' Returns False both for an explicit False and for a missing element.
                ' indAlterouDocumentoSpecified separates the two cases.
                Return indAlterouDocumentoField
            End Get
            Set(ByVal value As Boolean)
                ' Assigning True alone sends nothing. indAlterouDocumentoSpecified must also be
                ' True for the element to appear.
                indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return indAlterouDocumentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                ' Returns the stored motivoEncerramentoPenalidadeED by reference. Its own property
                ' changes do not surface through this class's event.
                Return motivoEncerramentoPenalidadeEDField
            End Get
            Set(ByVal value As motivoEncerramentoPenalidadeED)
                ' Assigning Nothing here removes the element from the next serialization.
                motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property nroIntDocExterno() As Integer
            Get
                ' Defaults to 0 until set or read. Check nroIntDocExternoSpecified before treating
                ' 0 as a real number.
                Return nroIntDocExternoField
            End Get
            Set(ByVal value As Integer)
                nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return nroIntDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Each value/flag pair in this class follows the same two-step rule: a value is
                ' sent only when its flag is True.
                nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return nroIntEncerrProcField
            End Get
            Set(ByVal value As Integer)
                ' Stored as an Integer, so incoming values above 2147483647 fail deserialization.
                nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return nroIntEncerrProcFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return nroIntMotEncerrPenlField
            End Get
            Set(ByVal value As Integer)
                ' Stored as an Integer, so incoming values above 2147483647 fail deserialization.
                nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return nroIntMotEncerrPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Left False, this keeps nroIntMotEncerrPenl out of the XML even when a nonzero
                ' value is stored.
                nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property observacao() As String
            Get
                ' Returns Nothing when the element was missing on read, and an empty string when
                ' it was present but empty.
                Return observacaoField
            End Get
            Set(ByVal value As String)
                ' Any length of text is accepted. No trimming or validation happens before storage
                ' or serialization.
                observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                ' Returns the nested processoPenalidadeED by reference, so callers share the
                ' object instead of getting a separate one.
                Return processoPenalidadeEDField
            End Get
            Set(ByVal value As processoPenalidadeED)
                ' Replacing the object raises processoPenalidadeED. Edits inside the nested object
                ' do not raise it.
                processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property tpSituacao() As Short
            Get
                ' Returns 0 until assigned. tpSituacaoSpecified tells whether that 0 came from the
                ' XML.
                Return tpSituacaoField
            End Get
            Set(ByVal value As Short)
                ' A Short value, sent only when tpSituacaoSpecified is True. It is the last
                ' element, with Order 12.
                tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return tpSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this flag alone, with tpSituacao left at 0, sends an element whose value
                ' is 0.
                tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here run synchronously inside each setter, on the thread that made the
        ''' assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise notifications for their own members through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are cheap and never
            ' fail on an empty invocation list.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")> _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing omits SES_Mensagem from the output. The same applies to every String field in
        ''' this class.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' This Integer has no Specified partner, so SES_Porta is always written, and an unassigned
        ''' port goes out as 0.
        ''' </summary>
        Private sES_PortaField As Integer

        ''' <summary>
        ''' Items are typed only as Object, so the serializer records each item's runtime type in
        ''' the XML. Each item is written as its own SOE_Acoes element directly under sessionED,
        ''' with no wrapper element.
        ''' </summary>
        Private sOE_AcoesField() As Object

        ''' <summary>
        ''' Always serialized because it has no Specified flag, so an unset organization code is
        ''' sent as 0.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Only SOE_CodRetorno, SOE_FuncRHE, SOE_IndRHE, SOE_NrDiasPrazoOpe, SOE_PrazoSis,
        ''' SOE_Usuario and SOE_VincRHE have such flags in this class. Every other value-type member
        ''' is always written.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_FuncRHEField As Integer

        Private sOE_FuncRHEFieldSpecified As Boolean

        Private sOE_IdeDocLogonField As String

        Private sOE_IndRHEField As Integer

        Private sOE_IndRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized the same flat way as SOE_Acoes, as repeated SOE_Lista elements with
        ''' runtime-typed items.
        ''' </summary>
        Private sOE_ListaField() As Object

        ''' <summary>
        ''' Always written, since it has no Specified flag. An unassigned value goes out as 0.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_OrgSCAField As String

        ''' <summary>
        ''' Holds Date.MinValue until set. SOE_PrazoSisSpecified decides whether it is sent.
        ''' </summary>
        Private sOE_PrazoSisField As Date

        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        Private sOE_TicketUnisysField As String

        ''' <summary>
        ''' Always emitted, so leaving it unset sends 0 as the authentication type.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_TipoDocLogonField As String

        Private sOE_UfDocLogonField As String

        Private sOE_UsuarioField As Integer

        Private sOE_UsuarioFieldSpecified As Boolean

        ''' <summary>
        ''' Always emitted, so an untouched instance sends False.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property SES_Mensagem() As String
            Get
                ' Returns whatever was last stored or read. A missing element leaves Nothing.
                Return sES_MensagemField
            End Get
            Set(ByVal value As String)
                sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property SES_Nro_IP() As String
            Get
                Return sES_Nro_IPField
            End Get
            Set(ByVal value As String)
                sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property SES_Porta() As Integer
            Get
                ' Returns 0 both when the port was sent as 0 and when the element was never
                ' present, because there is no flag to tell them apart.
                Return sES_PortaField
            End Get
            Set(ByVal value As Integer)
                sES_PortaField = value
                Me.RaisePropertyChanged("SES_Porta")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)> _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the stored array itself. Changing one of its items raises no event,
                ' because only assigning a new array reaches the setter.
                Return sOE_AcoesField
            End Get
            Set(ByVal value() As Object)
                ' An array of two items serializes as two SOE_Acoes elements. Because IsNullable
                ' is set, a Nothing item inside the array is written as an element marked xsi:nil
                ' instead of being dropped.
                sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return sOE_CodOrganizacaoField
            End Get
            Set(ByVal value As Integer)
                sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property SOE_CodRetorno() As Integer
            Get
                ' Meaningful only when SOE_CodRetornoSpecified is True. Otherwise it reads 0 by
                ' default.
                Return sOE_CodRetornoField
            End Get
            Set(ByVal value As Integer)
                sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return sOE_CodRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' On reading, this becomes True when SOE_CodRetorno is present. On writing, it
                ' must be True for the code to be sent.
                sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property SOE_EmailLogon() As String
            Get
                Return sOE_EmailLogonField
            End Get
            Set(ByVal value As String)
                sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return sOE_FuncRHEField
            End Get
            Set(ByVal value As Integer)
                ' Paired with SOE_FuncRHESpecified. Assigning a value here does not mark it for
                ' sending.
                sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return sOE_FuncRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return sOE_IdeDocLogonField
            End Get
            Set(ByVal value As String)
                sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property SOE_IndRHE() As Integer
            Get
                Return sOE_IndRHEField
            End Get
            Set(ByVal value As Integer)
                ' Paired with SOE_IndRHESpecified under the same two-step rule as the other
                ' flagged Integers.
                sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return sOE_IndRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)> _
        Public Property SOE_Lista() As Object()
            Get
                ' Returns the stored array by reference. Edits made through it are invisible to
                ' PropertyChanged listeners.
                Return sOE_ListaField
            End Get
            Set(ByVal value() As Object)
                ' Each item becomes a separate SOE_Lista element in array order. Assigning Nothing
                ' produces no SOE_Lista elements.
                sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property SOE_Matricula() As Long
            Get
                Return sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                ' A Long with no Specified flag, so it is always part of the output.
                sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return sOE_Nome_UsuarioField
            End Get
            Set(ByVal value As String)
                sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                ' Paired with SOE_NrDiasPrazoOpeSpecified. A day count of 0 reaches the XML only
                ' if that flag is True.
                sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property SOE_OrgSCA() As String
            Get
                Return sOE_OrgSCAField
            End Get
            Set(ByVal value As String)
                sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property SOE_PrazoSis() As Date
            Get
                Return sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                ' Written as an xs:dateTime only while SOE_PrazoSisSpecified is True.
                sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return sOE_PrazoSisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag keeps the stored date but omits it from the next
                ' serialization.
                sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property SOE_Setor() As String
            Get
                Return sOE_SetorField
            End Get
            Set(ByVal value As String)
                sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property SOE_Sistema() As String
            Get
                Return sOE_SistemaField
            End Get
            Set(ByVal value As String)
                sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property SOE_Ticket() As String
            Get
                Return sOE_TicketField
            End Get
            Set(ByVal value As String)
                sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property SOE_TicketUnisys() As String
            Get
                Return sOE_TicketUnisysField
            End Get
            Set(ByVal value As String)
                sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                ' Always serialized with no flag, so this number is part of every sessionED
                ' written out.
                sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return sOE_TipoDocLogonField
            End Get
            Set(ByVal value As String)
                sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property SOE_UfDocLogon() As String
            Get
                Return sOE_UfDocLogonField
            End Get
            Set(ByVal value As String)
                sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property SOE_Usuario() As Integer
            Get
                Return sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                ' Paired with SOE_UsuarioSpecified. Set both to send a user number.
                sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return sOE_UsuarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return sOE_VerificaAutorizacaoField
            End Get
            Set(ByVal value As Boolean)
                ' Always written. Assigning False and never assigning it produce the same XML.
                sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property SOE_VincRHE() As Integer
            Get
                Return sOE_VincRHEField
            End Get
            Set(ByVal value As Integer)
                ' Paired with SOE_VincRHESpecified, the last flagged pair in this class.
                sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return sOE_VincRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Has the same effect as the other Specified setters: it controls output and
                ' raises its own notification.
                sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property

        ''' <summary>
        ''' This event is separate from the one on encerramentoProcessoPenalidadeED. A listener on a
        ''' closing record is not told about changes inside its sessionED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new PropertyChangedEventArgs on each call, carrying the exact property
            ' name passed in by the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
