Namespace GpnSolucaoProblemasRN
    
    ''' <summary>
    ''' Data record for XmlSerializer. The type is placed in the namespace given here, while every
    ''' child element is written unqualified, with no namespace. Serializable affects only runtime
    ''' serialization and has no effect on the XML produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://solucionaproblemas.gpn.teltalix.com/")>  _
    Public Class kgid574DBloqueioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type field has a companion Specified flag, and both start at their defaults.
        ''' A newly created record therefore sends none of these numbers, not even a zero, until the
        ''' flags are set.
        ''' </summary>
        Private blqAnosField As Integer
        
        ''' <summary>
        ''' This flag starts False, like every Specified flag. Clearing it back to False after a
        ''' send does not reset blqAnos to 0. The old number stays in memory and reappears in the
        ''' XML as soon as the flag is set True again, so a stale value can come back if the record
        ''' is reused.
        ''' </summary>
        Private blqAnosFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Total fields are separate from blqAnos, blqMeses, blqDias and blqPrazo. Nothing in
        ''' this class derives one from the other, so the caller has to fill both.
        ''' </summary>
        Private blqAnosTotalField As Integer
        
        ''' <summary>
        ''' This flag is independent of blqAnosFieldSpecified. A record can send the total without
        ''' the partial count, or the reverse. For example, blqAnosTotal = 2 with only this flag
        ''' True writes a blqAnosTotal element holding 2 and no blqAnos element at all.
        ''' </summary>
        Private blqAnosTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified flag. A value of Nothing is simply left out of the XML.
        ''' </summary>
        Private blqClienteField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, so these codes can only range from -128 to 127. A larger number
        ''' in a reply makes deserialization fail instead of wrapping around.
        ''' </summary>
        Private blqCodOrgField As SByte
        
        ''' <summary>
        ''' While this flag is False, blqCodOrg stays out of the XML. A default SByte is 0, so a
        ''' record read back with the flag False still holds 0 in blqCodOrg, even though no code
        ''' came from the service. Only the flag tells these two cases apart.
        ''' </summary>
        Private blqCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a reference field with no flag. A request built without assigning blqDescr
        ''' carries no element for it. A record read from a reply that lacks the element keeps
        ''' Nothing here, not an empty text.
        ''' </summary>
        Private blqDescrField As String
        
        Private blqDiasField As Integer
        
        Private blqDiasFieldSpecified As Boolean
        
        Private blqDiasTotalField As Integer
        
        Private blqDiasTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' blqDocGer is held as text, so any characters are kept as assigned. Markup characters
        ''' such as &lt; or &amp; are escaped by the XML writer on the way out and restored by the
        ''' reader on the way in, so callers do not escape them themselves.
        ''' </summary>
        Private blqDocGerField As String
        
        ''' <summary>
        ''' Integer maps to xs:int, so blqHmsTra holds values from -2147483648 to 2147483647. A
        ''' reply carrying a larger number fails to deserialize instead of being truncated.
        ''' </summary>
        Private blqHmsTraField As Integer
        
        Private blqHmsTraFieldSpecified As Boolean
        
        Private blqMesesField As Integer
        
        Private blqMesesFieldSpecified As Boolean
        
        Private blqMesesTotalField As Integer
        
        Private blqMesesTotalFieldSpecified As Boolean
        
        Private blqMotivoField As String
        
        ''' <summary>
        ''' Long maps to xs:long, the full 64-bit range. An operator value such as 3000000000 fits
        ''' here and survives the round trip, although it would overflow any of the Integer fields
        ''' in this record.
        ''' </summary>
        Private blqOperadorField As Long
        
        Private blqOperadorFieldSpecified As Boolean
        
        Private blqPrazoField As Integer
        
        Private blqPrazoFieldSpecified As Boolean
        
        Private blqPrazoTotalField As Integer
        
        Private blqPrazoTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' In Visual Basic, with default overflow checking, converting 200 to SByte raises an
        ''' OverflowException in the caller. Such a value therefore never reaches this field through
        ''' the setter. The same applies to every SByte field here.
        ''' </summary>
        Private blqRecCnhField As SByte
        
        Private blqRecCnhFieldSpecified As Boolean
        
        Private blqSamdField As Integer
        
        Private blqSamdFieldSpecified As Boolean
        
        Private blqSamdTraField As Integer
        
        Private blqSamdTraFieldSpecified As Boolean
        
        Private blqTpDecisField As SByte
        
        Private blqTpDecisFieldSpecified As Boolean
        
        Private blqTpPrazoTotalField As SByte
        
        Private blqTpPrazoTotalFieldSpecified As Boolean
        
        Private blqTpPrzField As SByte
        
        Private blqTpPrzFieldSpecified As Boolean
        
        Private blqUfField As String
        
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field holds whatever sessionED the caller assigned, or Nothing. When it is not
        ''' Nothing, it is written as a nested dadosSessao element at position 23. Its content
        ''' follows the serialization rules declared on sessionED itself, not the rules in this
        ''' class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoBlqMotivoField As String
        
        ''' <summary>
        ''' The lib fields mirror the blq fields member for member: Cliente, CodOrg, DocGer, HmsTra,
        ''' Motivo, Operador, Samd, SamdTra and Uf. They are still independent values, so filling
        ''' one group leaves the other untouched.
        ''' </summary>
        Private libClienteField As String
        
        Private libCodOrgField As SByte
        
        Private libCodOrgFieldSpecified As Boolean
        
        Private libDocGerField As String
        
        Private libHmsTraField As Integer
        
        Private libHmsTraFieldSpecified As Boolean
        
        Private libMotivoField As String
        
        Private libOperadorField As Long
        
        Private libOperadorFieldSpecified As Boolean
        
        Private libSamdField As Integer
        
        Private libSamdFieldSpecified As Boolean
        
        Private libSamdTraField As Integer
        
        Private libSamdTraFieldSpecified As Boolean
        
        Private libUfField As String
        
        ''' <summary>
        ''' samdFimPen and samdIniPen each have their own flag. A reply may return one of the pair
        ''' and not the other, so each flag must be checked on its own before the number is trusted.
        ''' Nothing here checks that the start value is at or below the end value.
        ''' </summary>
        Private samdFimPenField As Integer
        
        Private samdFimPenFieldSpecified As Boolean
        
        Private samdIniPenField As Integer
        
        Private samdIniPenFieldSpecified As Boolean
        
        Private seqBloqField As Long
        
        ''' <summary>
        ''' A record filled from a reply keeps the Specified flags that the reader set. If that same
        ''' object is sent again, every numeric value that came in is written back out, seqBloq
        ''' included, unless the caller clears the flags first.
        ''' </summary>
        Private seqBloqFieldSpecified As Boolean
        
        Private seqImagemBcaField As Long
        
        Private seqImagemBcaFieldSpecified As Boolean
        
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Every serialized property carries an explicit Order from 0 to 38. XmlSerializer requires
        ''' that once one member has an Order, all of them do. A new property therefore needs its
        ''' own number, and renumbering moves elements within the XML that is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property blqAnos() As Integer
            Get
                ' Getters return the stored field with no computation and raise no event. Reading
                ' a property never notifies listeners and changes no state. Because the class is
                ' marked DebuggerStepThrough, the debugger steps over these accessors instead of
                ' into them.
                Return Me.blqAnosField
            End Get
            Set
                ' Every setter raises PropertyChanged, even when the new value equals the old one.
                ' Bound controls therefore refresh on each assignment.
                Me.blqAnosField = value
                ' The name is passed as a literal and must match the property name exactly. If the
                ' property is renamed and the string is not, listeners stop seeing the change.
                Me.RaisePropertyChanged("blqAnos")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by its name,
        ''' which is the property name followed by Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqAnosSpecified() As Boolean
            Get
                ' Reading this flag is how a caller tells a real zero from a missing value.
                ' blqAnos = 0 with the flag True means the number 0 was sent or received. blqAnos
                ' = 0 with the flag False means only the field's default is present.
                Return Me.blqAnosFieldSpecified
            End Get
            Set
                ' Setting blqAnos does not set this flag. The caller must set blqAnosSpecified to
                ' True, or the value is dropped on serialization. When reading a reply,
                ' XmlSerializer sets the flag only if the element was present, so False means no
                ' blqAnos came back.
                Me.blqAnosFieldSpecified = value
                ' The value and its flag are set by separate calls, so they raise two separate
                ' notifications. A handler reacting to the blqAnos notification still sees the old
                ' flag. It sees both new values only once blqAnosSpecified has been raised as
                ' well.
                Me.RaisePropertyChanged("blqAnosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The same Specified rule applies here and to every Integer, Long and SByte property
        ''' below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property blqAnosTotal() As Integer
            Get
                Return Me.blqAnosTotalField
            End Get
            Set
                ' The field is written before the event is raised. A handler that reads
                ' blqAnosTotal back from inside the notification therefore already sees the new
                ' value, not the previous one.
                Me.blqAnosTotalField = value
                Me.RaisePropertyChanged("blqAnosTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqAnosTotalSpecified() As Boolean
            Get
                Return Me.blqAnosTotalFieldSpecified
            End Get
            Set
                Me.blqAnosTotalFieldSpecified = value
                Me.RaisePropertyChanged("blqAnosTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' blqCliente, at Order 2, comes after the two blqAnos elements and before blqCodOrg. When
        ''' the flags for Order 0 and 1 are both False, blqCliente becomes the first child element
        ''' written for this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property blqCliente() As String
            Get
                Return Me.blqClienteField
            End Get
            Set
                ' Assigning Nothing clears the value and still raises the blqCliente notification.
                ' A listener cannot tell from the event alone whether the text was set or cleared,
                ' so it has to read the property to find out.
                Me.blqClienteField = value
                Me.RaisePropertyChanged("blqCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property blqCodOrg() As SByte
            Get
                Return Me.blqCodOrgField
            End Get
            Set
                ' No check is made beyond the SByte type itself. Any value from -128 to 127 is
                ' stored, and it is sent whenever blqCodOrgSpecified is True, including negative
                ' codes.
                Me.blqCodOrgField = value
                Me.RaisePropertyChanged("blqCodOrg")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag also raises its own PropertyChanged, separate from the notification for
        ''' blqCodOrg. A binding to the value alone does not see it change.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqCodOrgSpecified() As Boolean
            Get
                Return Me.blqCodOrgFieldSpecified
            End Get
            Set
                Me.blqCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("blqCodOrgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property blqDescr() As String
            Get
                Return Me.blqDescrField
            End Get
            Set
                ' No length limit, trimming or validation is applied. The string is stored and
                ' sent exactly as assigned, leading and trailing spaces included.
                Me.blqDescrField = value
                Me.RaisePropertyChanged("blqDescr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property blqDias() As Integer
            Get
                Return Me.blqDiasField
            End Get
            Set
                ' Any Integer is accepted here, negative values included. Nothing ties blqDias to
                ' blqMeses or blqAnos, so 40 days is stored and sent as 40 and is never carried
                ' over into a month.
                Me.blqDiasField = value
                Me.RaisePropertyChanged("blqDias")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqDiasSpecified() As Boolean
            Get
                Return Me.blqDiasFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads a reply, it creates the record itself and assigns
                ' through these setters, the Specified flags included. Every element it reads
                ' raises a notification before any caller has had a chance to subscribe, so those
                ' events go unheard.
                Me.blqDiasFieldSpecified = value
                Me.RaisePropertyChanged("blqDiasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property blqDiasTotal() As Integer
            Get
                Return Me.blqDiasTotalField
            End Get
            Set
                Me.blqDiasTotalField = value
                Me.RaisePropertyChanged("blqDiasTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqDiasTotalSpecified() As Boolean
            Get
                Return Me.blqDiasTotalFieldSpecified
            End Get
            Set
                Me.blqDiasTotalFieldSpecified = value
                Me.RaisePropertyChanged("blqDiasTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified means the element is matched by its bare name, with no namespace. A
        ''' reply that puts blqDocGer into the type's namespace is not matched to this property, so
        ''' blqDocGer stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property blqDocGer() As String
            Get
                Return Me.blqDocGerField
            End Get
            Set
                Me.blqDocGerField = value
                Me.RaisePropertyChanged("blqDocGer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property blqHmsTra() As Integer
            Get
                Return Me.blqHmsTraField
            End Get
            Set
                ' If a PropertyChanged handler throws, the exception passes out of this setter.
                ' The field has already been changed by then, so the new blqHmsTra stays in place
                ' even though the assignment appeared to fail.
                Me.blqHmsTraField = value
                Me.RaisePropertyChanged("blqHmsTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqHmsTraSpecified() As Boolean
            Get
                Return Me.blqHmsTraFieldSpecified
            End Get
            Set
                Me.blqHmsTraFieldSpecified = value
                Me.RaisePropertyChanged("blqHmsTraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property blqMeses() As Integer
            Get
                Return Me.blqMesesField
            End Get
            Set
                ' blqMeses is not limited to the range 0 to 11. A value such as 14 is stored and
                ' sent as 14, and it is not split into years.
                Me.blqMesesField = value
                Me.RaisePropertyChanged("blqMeses")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqMesesSpecified() As Boolean
            Get
                Return Me.blqMesesFieldSpecified
            End Get
            Set
                Me.blqMesesFieldSpecified = value
                Me.RaisePropertyChanged("blqMesesSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property blqMesesTotal() As Integer
            Get
                Return Me.blqMesesTotalField
            End Get
            Set
                Me.blqMesesTotalField = value
                Me.RaisePropertyChanged("blqMesesTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqMesesTotalSpecified() As Boolean
            Get
                Return Me.blqMesesTotalFieldSpecified
            End Get
            Set
                Me.blqMesesTotalFieldSpecified = value
                Me.RaisePropertyChanged("blqMesesTotalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property blqMotivo() As String
            Get
                Return Me.blqMotivoField
            End Get
            Set
                ' blqMotivo and descricaoBlqMotivo are separate strings, written at Order 11 and
                ' 24. Setting one neither fills nor clears the other, so a caller that needs both
                ' must assign both.
                Me.blqMotivoField = value
                Me.RaisePropertyChanged("blqMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property blqOperador() As Long
            Get
                Return Me.blqOperadorField
            End Get
            Set
                ' blqOperador and libOperador are both Long but are stored separately. For
                ' example, setting blqOperador = 7 leaves libOperador at whatever it already held,
                ' which on a new record is 0 with its flag False.
                Me.blqOperadorField = value
                Me.RaisePropertyChanged("blqOperador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqOperadorSpecified() As Boolean
            Get
                Return Me.blqOperadorFieldSpecified
            End Get
            Set
                Me.blqOperadorFieldSpecified = value
                Me.RaisePropertyChanged("blqOperadorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property blqPrazo() As Integer
            Get
                Return Me.blqPrazoField
            End Get
            Set
                Me.blqPrazoField = value
                Me.RaisePropertyChanged("blqPrazo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqPrazoSpecified() As Boolean
            Get
                Return Me.blqPrazoFieldSpecified
            End Get
            Set
                Me.blqPrazoFieldSpecified = value
                Me.RaisePropertyChanged("blqPrazoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property blqPrazoTotal() As Integer
            Get
                Return Me.blqPrazoTotalField
            End Get
            Set
                Me.blqPrazoTotalField = value
                Me.RaisePropertyChanged("blqPrazoTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqPrazoTotalSpecified() As Boolean
            Get
                Return Me.blqPrazoTotalFieldSpecified
            End Get
            Set
                Me.blqPrazoTotalFieldSpecified = value
                Me.RaisePropertyChanged("blqPrazoTotalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property blqRecCnh() As SByte
            Get
                Return Me.blqRecCnhField
            End Get
            Set
                Me.blqRecCnhField = value
                Me.RaisePropertyChanged("blqRecCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqRecCnhSpecified() As Boolean
            Get
                Return Me.blqRecCnhFieldSpecified
            End Get
            Set
                Me.blqRecCnhFieldSpecified = value
                Me.RaisePropertyChanged("blqRecCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property blqSamd() As Integer
            Get
                Return Me.blqSamdField
            End Get
            Set
                ' blqSamd and blqSamdTra are two independent Integer fields at Order 16 and 17.
                ' Nothing derives one from the other, and nothing checks either against samdIniPen
                ' or samdFimPen.
                Me.blqSamdField = value
                Me.RaisePropertyChanged("blqSamd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqSamdSpecified() As Boolean
            Get
                Return Me.blqSamdFieldSpecified
            End Get
            Set
                Me.blqSamdFieldSpecified = value
                Me.RaisePropertyChanged("blqSamdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property blqSamdTra() As Integer
            Get
                Return Me.blqSamdTraField
            End Get
            Set
                Me.blqSamdTraField = value
                Me.RaisePropertyChanged("blqSamdTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqSamdTraSpecified() As Boolean
            Get
                Return Me.blqSamdTraFieldSpecified
            End Get
            Set
                Me.blqSamdTraFieldSpecified = value
                Me.RaisePropertyChanged("blqSamdTraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property blqTpDecis() As SByte
            Get
                Return Me.blqTpDecisField
            End Get
            Set
                Me.blqTpDecisField = value
                Me.RaisePropertyChanged("blqTpDecis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqTpDecisSpecified() As Boolean
            Get
                Return Me.blqTpDecisFieldSpecified
            End Get
            Set
                Me.blqTpDecisFieldSpecified = value
                Me.RaisePropertyChanged("blqTpDecisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property blqTpPrazoTotal() As SByte
            Get
                Return Me.blqTpPrazoTotalField
            End Get
            Set
                ' blqTpDecis, blqTpPrazoTotal and blqTpPrz are written at Order 18, 19 and 20.
                ' With all three flags True, the elements appear in that order, whatever order the
                ' caller assigned them in.
                Me.blqTpPrazoTotalField = value
                Me.RaisePropertyChanged("blqTpPrazoTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqTpPrazoTotalSpecified() As Boolean
            Get
                Return Me.blqTpPrazoTotalFieldSpecified
            End Get
            Set
                Me.blqTpPrazoTotalFieldSpecified = value
                Me.RaisePropertyChanged("blqTpPrazoTotalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property blqTpPrz() As SByte
            Get
                Return Me.blqTpPrzField
            End Get
            Set
                Me.blqTpPrzField = value
                Me.RaisePropertyChanged("blqTpPrz")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqTpPrzSpecified() As Boolean
            Get
                Return Me.blqTpPrzFieldSpecified
            End Get
            Set
                Me.blqTpPrzFieldSpecified = value
                Me.RaisePropertyChanged("blqTpPrzSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property blqUf() As String
            Get
                Return Me.blqUfField
            End Get
            Set
                ' blqUf closes the blq group at Order 21. In the XML, codIndiv follows it
                ' directly, and the lib elements begin only after dadosSessao and
                ' descricaoBlqMotivo at 23 and 24.
                Me.blqUfField = value
                Me.RaisePropertyChanged("blqUf")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other value types, codIndiv is omitted unless codIndivSpecified is True. With
        ''' the flag set, a zero is written as a real zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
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
        ''' dadosSessao is a reference type with no Specified flag. When it is Nothing, no
        ''' dadosSessao element is sent at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' This record raises dadosSessao only when this property itself is assigned. It
                ' does not listen to the sessionED it holds, so edits made inside that object
                ' produce no notification here.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property descricaoBlqMotivo() As String
            Get
                Return Me.descricaoBlqMotivoField
            End Get
            Set
                Me.descricaoBlqMotivoField = value
                Me.RaisePropertyChanged("descricaoBlqMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property libCliente() As String
            Get
                Return Me.libClienteField
            End Get
            Set
                ' libCliente, at Order 25, begins the lib group. Every lib element is written
                ' after all of the blq elements, codIndiv and dadosSessao, whatever order the
                ' caller fills them in.
                Me.libClienteField = value
                Me.RaisePropertyChanged("libCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property libCodOrg() As SByte
            Get
                Return Me.libCodOrgField
            End Get
            Set
                Me.libCodOrgField = value
                Me.RaisePropertyChanged("libCodOrg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libCodOrgSpecified() As Boolean
            Get
                Return Me.libCodOrgFieldSpecified
            End Get
            Set
                ' The lib flags are separate from the blq flags. Setting blqCodOrgSpecified leaves
                ' libCodOrgSpecified False. Copying blqCodOrg into libCodOrg therefore also
                ' requires this flag to be set, or the copied code is not sent.
                Me.libCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("libCodOrgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property libDocGer() As String
            Get
                Return Me.libDocGerField
            End Get
            Set
                Me.libDocGerField = value
                Me.RaisePropertyChanged("libDocGer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property libHmsTra() As Integer
            Get
                Return Me.libHmsTraField
            End Get
            Set
                ' libHmsTra uses Integer, like blqHmsTra, so the same xs:int range applies. When a
                ' reply is read, this field and its flag are filled only if a libHmsTra element
                ' arrived.
                Me.libHmsTraField = value
                Me.RaisePropertyChanged("libHmsTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libHmsTraSpecified() As Boolean
            Get
                Return Me.libHmsTraFieldSpecified
            End Get
            Set
                Me.libHmsTraFieldSpecified = value
                Me.RaisePropertyChanged("libHmsTraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property libMotivo() As String
            Get
                Return Me.libMotivoField
            End Get
            Set
                Me.libMotivoField = value
                Me.RaisePropertyChanged("libMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property libOperador() As Long
            Get
                Return Me.libOperadorField
            End Get
            Set
                Me.libOperadorField = value
                Me.RaisePropertyChanged("libOperador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libOperadorSpecified() As Boolean
            Get
                Return Me.libOperadorFieldSpecified
            End Get
            Set
                Me.libOperadorFieldSpecified = value
                Me.RaisePropertyChanged("libOperadorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property libSamd() As Integer
            Get
                Return Me.libSamdField
            End Get
            Set
                ' Setting libSamd without setting libSamdSpecified still raises the libSamd
                ' notification. A bound control then shows the new number even though it will not
                ' appear in the XML that is sent.
                Me.libSamdField = value
                Me.RaisePropertyChanged("libSamd")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property libSamdTra() As Integer
            Get
                Return Me.libSamdTraField
            End Get
            Set
                Me.libSamdTraField = value
                Me.RaisePropertyChanged("libSamdTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libSamdTraSpecified() As Boolean
            Get
                Return Me.libSamdTraFieldSpecified
            End Get
            Set
                Me.libSamdTraFieldSpecified = value
                Me.RaisePropertyChanged("libSamdTraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property libUf() As String
            Get
                Return Me.libUfField
            End Get
            Set
                ' libUf, at Order 33, is the last element of the lib group. As a string, it needs
                ' no flag and is written whenever it is not Nothing.
                Me.libUfField = value
                Me.RaisePropertyChanged("libUf")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order numbers follow the alphabetical order of the names. As a result samdFimPen is
        ''' written before samdIniPen, and swapping their numbers changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property samdFimPen() As Integer
            Get
                Return Me.samdFimPenField
            End Get
            Set
                ' No order is enforced between the start and end values. For example, samdIniPen =
                ' 20 with samdFimPen = 10 is stored and sent unchanged.
                Me.samdFimPenField = value
                Me.RaisePropertyChanged("samdFimPen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimPenSpecified() As Boolean
            Get
                Return Me.samdFimPenFieldSpecified
            End Get
            Set
                Me.samdFimPenFieldSpecified = value
                Me.RaisePropertyChanged("samdFimPenSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property samdIniPen() As Integer
            Get
                Return Me.samdIniPenField
            End Get
            Set
                Me.samdIniPenField = value
                Me.RaisePropertyChanged("samdIniPen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniPenSpecified() As Boolean
            Get
                Return Me.samdIniPenFieldSpecified
            End Get
            Set
                Me.samdIniPenFieldSpecified = value
                Me.RaisePropertyChanged("samdIniPenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A seqBloq read back from the service is meaningful only when seqBloqSpecified is True.
        ''' Otherwise it is just the default 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property seqBloq() As Long
            Get
                Return Me.seqBloqField
            End Get
            Set
                ' Replacing seqBloq after a reply leaves seqBloqSpecified as the reader set it. If
                ' the flag was already True, the new number is sent without any further step.
                Me.seqBloqField = value
                Me.RaisePropertyChanged("seqBloq")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqBloqSpecified() As Boolean
            Get
                Return Me.seqBloqFieldSpecified
            End Get
            Set
                Me.seqBloqFieldSpecified = value
                Me.RaisePropertyChanged("seqBloqSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property seqImagemBca() As Long
            Get
                Return Me.seqImagemBcaField
            End Get
            Set
                ' seqImagemBca, at Order 37, is the last Long in the record. It is written after
                ' seqBloq and before situacao.
                Me.seqImagemBcaField = value
                Me.RaisePropertyChanged("seqImagemBca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImagemBcaSpecified() As Boolean
            Get
                Return Me.seqImagemBcaFieldSpecified
            End Get
            Set
                Me.seqImagemBcaFieldSpecified = value
                Me.RaisePropertyChanged("seqImagemBcaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' situacao is an SByte like the CodOrg and Tp codes, so the same range of -128 to 127
        ''' applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set
                ' Like every setter here, this one does not compare, validate or clamp. The SByte
                ' assigned is stored and announced, and it is written last, at Order 38, when its
                ' flag is True.
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                ' Setting situacaoSpecified raises its own notification even when the flag keeps
                ' its value. Assigning True over True still refreshes any control bound to the
                ' flag.
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event lets Windows Forms data binding track edits to the record. RaiseEvent does
        ''' nothing when no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected so that a derived class can raise notifications for its own
        ''' properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always this record, and a new argument object is created on every
            ' call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
