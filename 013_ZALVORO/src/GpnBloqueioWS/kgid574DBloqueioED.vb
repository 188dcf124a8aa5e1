' Holds one record exchanged with an XML web service as a flat set of properties, which
' XmlSerializer maps to unqualified child elements. The elements are written in the sequence fixed
' by Order values 0 through 38. Each value-type property is paired with a Boolean ...Specified
' property. The serializer consults that flag rather than the value: it writes the element only
' when the flag is True, and when reading it sets the flag True for each element it finds. String
' and sessionED properties have no flag and are left out when Nothing. Every setter stores into
' its private backing field and then calls RaisePropertyChanged, so bound listeners hear of every
' assignment, flag changes included.
Option Strict On
Option Explicit On


Namespace GpnBloqueioWS
    
    ''' <summary>
    ''' Serializable lets the fields also pass through runtime serialization. DebuggerStepThrough
    ''' makes the debugger step over these one-line accessors, and DesignerCategory code keeps
    ''' designers from opening the class as a component. XmlTypeAttribute places the type in the
    ''' service namespace, while every element property keeps Form Unqualified, so its child
    ''' elements carry no namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/")>  _
    Public Class kgid574DBloqueioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer fields cannot hold Nothing, so this one starts at 0 and stays 0 when the element
        ''' is absent. Only the paired flag below tells a real 0 apart from a value that was never
        ''' sent.
        ''' </summary>
        Private blqAnosField As Integer
        
        ''' <summary>
        ''' Defaults to False, and the blqAnos setter never changes it. A caller must set
        ''' blqAnosSpecified to True after assigning blqAnos, or the value is silently left out of
        ''' the XML.
        ''' </summary>
        Private blqAnosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with its own flag independently of blqAnos, so either value can be sent without
        ''' the other.
        ''' </summary>
        Private blqAnosTotalField As Integer
        
        Private blqAnosTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields need no flag, because Nothing already tells XmlSerializer to omit the
        ''' element. Nothing is also what remains after reading a document that lacks the element.
        ''' </summary>
        Private blqClienteField As String
        
        ''' <summary>
        ''' SByte holds only -128 to 127. A document carrying a larger number here makes
        ''' deserialization throw instead of truncating the value.
        ''' </summary>
        Private blqCodOrgField As SByte
        
        Private blqCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like every String field in this class, blqDescrField has no companion flag, and its
        ''' presence in the XML depends only on whether it is Nothing.
        ''' </summary>
        Private blqDescrField As String
        
        Private blqDiasField As Integer
        
        Private blqDiasFieldSpecified As Boolean
        
        Private blqDiasTotalField As Integer
        
        Private blqDiasTotalFieldSpecified As Boolean
        
        Private blqDocGerField As String
        
        ''' <summary>
        ''' Integer limits the value to the Int32 range. A number outside that range in the incoming
        ''' XML fails conversion during deserialization.
        ''' </summary>
        Private blqHmsTraField As Integer
        
        Private blqHmsTraFieldSpecified As Boolean
        
        Private blqMesesField As Integer
        
        Private blqMesesFieldSpecified As Boolean
        
        Private blqMesesTotalField As Integer
        
        Private blqMesesTotalFieldSpecified As Boolean
        
        Private blqMotivoField As String
        
        ''' <summary>
        ''' Long gives a 64-bit range. Even so, the paired flag, not the value, decides whether the
        ''' element appears.
        ''' </summary>
        Private blqOperadorField As Long
        
        Private blqOperadorFieldSpecified As Boolean
        
        Private blqPrazoField As Integer
        
        Private blqPrazoFieldSpecified As Boolean
        
        Private blqPrazoTotalField As Integer
        
        Private blqPrazoTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another SByte field with the same -128 to 127 limit as blqCodOrgField, paired with its
        ''' own flag.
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
        
        ''' <summary>
        ''' Long value with a flag. It is written at Order 22, after blqUf and before dadosSessao.
        ''' </summary>
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to a sessionED object, which XmlSerializer writes as a nested element using
        ''' sessionED's own mapping. There is no flag, so Nothing omits the whole nested element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoBlqMotivoField As String
        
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
        
        Private samdFimPenField As Integer
        
        Private samdFimPenFieldSpecified As Boolean
        
        Private samdIniPenField As Integer
        
        Private samdIniPenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long with a flag, like codIndivField. An unset flag drops the element even when
        ''' seqBloqField is non-zero.
        ''' </summary>
        Private seqBloqField As Long
        
        Private seqBloqFieldSpecified As Boolean
        
        Private seqImagemBcaField As Long
        
        Private seqImagemBcaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last field in the sequence. Its property carries Order 38, the highest value, so it is
        ''' the final child element written.
        ''' </summary>
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes blqAnos the first child element. The serializer writes members strictly by
        ''' Order, and once any member has Order, every serialized member must have a unique one or
        ''' the type is rejected when the serializer is built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property blqAnos() As Integer
            Get
                ' Returns the stored number whether or not blqAnosSpecified is True, so a 0 read
                ' here may simply mean the element was absent.
                Return Me.blqAnosField
            End Get
            Set
                ' The value is stored before the event is raised, so a PropertyChanged handler
                ' that reads blqAnos already sees the new value.
                Me.blqAnosField = Value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' no comparison is made first.
                Me.RaisePropertyChanged("blqAnos")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to blqAnos only
        ''' by the name pattern member plus Specified, so renaming either side breaks the link and
        ''' blqAnos is then written always.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqAnosSpecified() As Boolean
            Get
                Return Me.blqAnosFieldSpecified
            End Get
            Set
                ' Setting the flag to False does not clear blqAnosField. The old number stays in
                ' memory and only drops out of the next serialization.
                Me.blqAnosFieldSpecified = Value
                Me.RaisePropertyChanged("blqAnosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places blqAnosTotal right after blqAnos. The Order numbers follow the
        ''' alphabetical order of the member names, so a member inserted mid-sequence would shift
        ''' every number after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property blqAnosTotal() As Integer
            Get
                Return Me.blqAnosTotalField
            End Get
            Set
                Me.blqAnosTotalField = Value
                Me.RaisePropertyChanged("blqAnosTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqAnosTotalSpecified() As Boolean
            Get
                Return Me.blqAnosTotalFieldSpecified
            End Get
            Set
                Me.blqAnosTotalFieldSpecified = Value
                Me.RaisePropertyChanged("blqAnosTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2, with no flag. For example, blqCliente set to Nothing writes no element, while
        ''' any non-Nothing string is written between blqAnosTotal and blqCodOrg.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property blqCliente() As String
            Get
                Return Me.blqClienteField
            End Get
            Set
                Me.blqClienteField = Value
                Me.RaisePropertyChanged("blqCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: blqCodOrg = 5 with blqCodOrgSpecified = True writes a blqCodOrg element
        ''' containing 5 as the fourth possible child (Order 3). With the flag False, nothing is
        ''' written for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property blqCodOrg() As SByte
            Get
                Return Me.blqCodOrgField
            End Get
            Set
                Me.blqCodOrgField = Value
                Me.RaisePropertyChanged("blqCodOrg")
            End Set
        End Property
        
        ''' <summary>
        ''' Deserialization sets this True whenever the blqCodOrg element is present, even if its
        ''' content is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqCodOrgSpecified() As Boolean
            Get
                Return Me.blqCodOrgFieldSpecified
            End Get
            Set
                Me.blqCodOrgFieldSpecified = Value
                Me.RaisePropertyChanged("blqCodOrgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Being a String, it follows the Nothing-means-absent rule rather than a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property blqDescr() As String
            Get
                Return Me.blqDescrField
            End Get
            Set
                Me.blqDescrField = Value
                Me.RaisePropertyChanged("blqDescr")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5. An incoming blqDias element sets both blqDias and blqDiasSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property blqDias() As Integer
            Get
                Return Me.blqDiasField
            End Get
            Set
                Me.blqDiasField = Value
                Me.RaisePropertyChanged("blqDias")
            End Set
        End Property
        
        ''' <summary>
        ''' Each flag setter raises its own notification under the flag's name, separate from the
        ''' one raised for blqDias.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqDiasSpecified() As Boolean
            Get
                Return Me.blqDiasFieldSpecified
            End Get
            Set
                Me.blqDiasFieldSpecified = Value
                Me.RaisePropertyChanged("blqDiasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6, paired with blqDiasTotalSpecified. It is independent of blqDias, which has its
        ''' own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property blqDiasTotal() As Integer
            Get
                Return Me.blqDiasTotalField
            End Get
            Set
                Me.blqDiasTotalField = Value
                Me.RaisePropertyChanged("blqDiasTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqDiasTotalSpecified() As Boolean
            Get
                Return Me.blqDiasTotalFieldSpecified
            End Get
            Set
                Me.blqDiasTotalFieldSpecified = Value
                Me.RaisePropertyChanged("blqDiasTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. String, so no Specified companion exists for blqDocGer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property blqDocGer() As String
            Get
                Return Me.blqDocGerField
            End Get
            Set
                Me.blqDocGerField = Value
                Me.RaisePropertyChanged("blqDocGer")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8. Integer range applies; the value reaches the XML only with blqHmsTraSpecified
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property blqHmsTra() As Integer
            Get
                Return Me.blqHmsTraField
            End Get
            Set
                Me.blqHmsTraField = Value
                Me.RaisePropertyChanged("blqHmsTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqHmsTraSpecified() As Boolean
            Get
                Return Me.blqHmsTraFieldSpecified
            End Get
            Set
                Me.blqHmsTraFieldSpecified = Value
                Me.RaisePropertyChanged("blqHmsTraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Follows the same value-plus-flag pattern as blqAnos and blqDias.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property blqMeses() As Integer
            Get
                Return Me.blqMesesField
            End Get
            Set
                Me.blqMesesField = Value
                Me.RaisePropertyChanged("blqMeses")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqMesesSpecified() As Boolean
            Get
                Return Me.blqMesesFieldSpecified
            End Get
            Set
                Me.blqMesesFieldSpecified = Value
                Me.RaisePropertyChanged("blqMesesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. Paired with blqMesesTotalSpecified, set or cleared independently of blqMeses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property blqMesesTotal() As Integer
            Get
                Return Me.blqMesesTotalField
            End Get
            Set
                Me.blqMesesTotalField = Value
                Me.RaisePropertyChanged("blqMesesTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqMesesTotalSpecified() As Boolean
            Get
                Return Me.blqMesesTotalFieldSpecified
            End Get
            Set
                Me.blqMesesTotalFieldSpecified = Value
                Me.RaisePropertyChanged("blqMesesTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. String, left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property blqMotivo() As String
            Get
                Return Me.blqMotivoField
            End Get
            Set
                Me.blqMotivoField = Value
                Me.RaisePropertyChanged("blqMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12, typed Long. Example: blqOperador = 0 with the flag True still writes an
        ''' element containing 0, since only the flag controls presence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property blqOperador() As Long
            Get
                Return Me.blqOperadorField
            End Get
            Set
                Me.blqOperadorField = Value
                Me.RaisePropertyChanged("blqOperador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqOperadorSpecified() As Boolean
            Get
                Return Me.blqOperadorFieldSpecified
            End Get
            Set
                Me.blqOperadorFieldSpecified = Value
                Me.RaisePropertyChanged("blqOperadorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13, the first of the Prazo group, each member with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property blqPrazo() As Integer
            Get
                Return Me.blqPrazoField
            End Get
            Set
                Me.blqPrazoField = Value
                Me.RaisePropertyChanged("blqPrazo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqPrazoSpecified() As Boolean
            Get
                Return Me.blqPrazoFieldSpecified
            End Get
            Set
                Me.blqPrazoFieldSpecified = Value
                Me.RaisePropertyChanged("blqPrazoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. Its presence in the XML is independent of blqPrazo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property blqPrazoTotal() As Integer
            Get
                Return Me.blqPrazoTotalField
            End Get
            Set
                Me.blqPrazoTotalField = Value
                Me.RaisePropertyChanged("blqPrazoTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqPrazoTotalSpecified() As Boolean
            Get
                Return Me.blqPrazoTotalFieldSpecified
            End Get
            Set
                Me.blqPrazoTotalFieldSpecified = Value
                Me.RaisePropertyChanged("blqPrazoTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15. SByte, so values outside -128 to 127 cannot be assigned from code or read from
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property blqRecCnh() As SByte
            Get
                Return Me.blqRecCnhField
            End Get
            Set
                Me.blqRecCnhField = Value
                Me.RaisePropertyChanged("blqRecCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqRecCnhSpecified() As Boolean
            Get
                Return Me.blqRecCnhFieldSpecified
            End Get
            Set
                Me.blqRecCnhFieldSpecified = Value
                Me.RaisePropertyChanged("blqRecCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16. Integer with a flag, as with the other Samd members further down.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property blqSamd() As Integer
            Get
                Return Me.blqSamdField
            End Get
            Set
                Me.blqSamdField = Value
                Me.RaisePropertyChanged("blqSamd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqSamdSpecified() As Boolean
            Get
                Return Me.blqSamdFieldSpecified
            End Get
            Set
                Me.blqSamdFieldSpecified = Value
                Me.RaisePropertyChanged("blqSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17. Written only when blqSamdTraSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property blqSamdTra() As Integer
            Get
                Return Me.blqSamdTraField
            End Get
            Set
                Me.blqSamdTraField = Value
                Me.RaisePropertyChanged("blqSamdTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqSamdTraSpecified() As Boolean
            Get
                Return Me.blqSamdTraFieldSpecified
            End Get
            Set
                Me.blqSamdTraFieldSpecified = Value
                Me.RaisePropertyChanged("blqSamdTraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18. SByte with a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property blqTpDecis() As SByte
            Get
                Return Me.blqTpDecisField
            End Get
            Set
                Me.blqTpDecisField = Value
                Me.RaisePropertyChanged("blqTpDecis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqTpDecisSpecified() As Boolean
            Get
                Return Me.blqTpDecisFieldSpecified
            End Get
            Set
                Me.blqTpDecisFieldSpecified = Value
                Me.RaisePropertyChanged("blqTpDecisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19. SByte; it sorts before blqTpPrz because the Order numbers follow alphabetical
        ''' order of the names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property blqTpPrazoTotal() As SByte
            Get
                Return Me.blqTpPrazoTotalField
            End Get
            Set
                Me.blqTpPrazoTotalField = Value
                Me.RaisePropertyChanged("blqTpPrazoTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqTpPrazoTotalSpecified() As Boolean
            Get
                Return Me.blqTpPrazoTotalFieldSpecified
            End Get
            Set
                Me.blqTpPrazoTotalFieldSpecified = Value
                Me.RaisePropertyChanged("blqTpPrazoTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20. SByte with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property blqTpPrz() As SByte
            Get
                Return Me.blqTpPrzField
            End Get
            Set
                Me.blqTpPrzField = Value
                Me.RaisePropertyChanged("blqTpPrz")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property blqTpPrzSpecified() As Boolean
            Get
                Return Me.blqTpPrzFieldSpecified
            End Get
            Set
                Me.blqTpPrzFieldSpecified = Value
                Me.RaisePropertyChanged("blqTpPrzSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 21. String, closing the blq-prefixed run of elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property blqUf() As String
            Get
                Return Me.blqUfField
            End Get
            Set
                Me.blqUfField = Value
                Me.RaisePropertyChanged("blqUf")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 22. Long with a flag; deserializing sets codIndivSpecified True when the element
        ''' is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = Value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = Value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23. Assigning a new sessionED raises PropertyChanged for dadosSessao. Changing
        ''' properties of the held object does not go through this setter and raises nothing here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = Value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 24. String, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property descricaoBlqMotivo() As String
            Get
                Return Me.descricaoBlqMotivoField
            End Get
            Set
                Me.descricaoBlqMotivoField = Value
                Me.RaisePropertyChanged("descricaoBlqMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 25, opening the lib-prefixed members. They mirror several blq-prefixed ones, and
        ''' each has its own backing field and flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property libCliente() As String
            Get
                Return Me.libClienteField
            End Get
            Set
                Me.libClienteField = Value
                Me.RaisePropertyChanged("libCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26. SByte with a flag, independent of blqCodOrg and blqCodOrgSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property libCodOrg() As SByte
            Get
                Return Me.libCodOrgField
            End Get
            Set
                Me.libCodOrgField = Value
                Me.RaisePropertyChanged("libCodOrg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libCodOrgSpecified() As Boolean
            Get
                Return Me.libCodOrgFieldSpecified
            End Get
            Set
                Me.libCodOrgFieldSpecified = Value
                Me.RaisePropertyChanged("libCodOrgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 27. String, so it has no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property libDocGer() As String
            Get
                Return Me.libDocGerField
            End Get
            Set
                Me.libDocGerField = Value
                Me.RaisePropertyChanged("libDocGer")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28. Integer written only when libHmsTraSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property libHmsTra() As Integer
            Get
                Return Me.libHmsTraField
            End Get
            Set
                Me.libHmsTraField = Value
                Me.RaisePropertyChanged("libHmsTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libHmsTraSpecified() As Boolean
            Get
                Return Me.libHmsTraFieldSpecified
            End Get
            Set
                Me.libHmsTraFieldSpecified = Value
                Me.RaisePropertyChanged("libHmsTraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 29. String, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property libMotivo() As String
            Get
                Return Me.libMotivoField
            End Get
            Set
                Me.libMotivoField = Value
                Me.RaisePropertyChanged("libMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 30. Long with a flag, independent of blqOperador.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property libOperador() As Long
            Get
                Return Me.libOperadorField
            End Get
            Set
                Me.libOperadorField = Value
                Me.RaisePropertyChanged("libOperador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libOperadorSpecified() As Boolean
            Get
                Return Me.libOperadorFieldSpecified
            End Get
            Set
                Me.libOperadorFieldSpecified = Value
                Me.RaisePropertyChanged("libOperadorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31. Integer with a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property libSamd() As Integer
            Get
                Return Me.libSamdField
            End Get
            Set
                Me.libSamdField = Value
                Me.RaisePropertyChanged("libSamd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libSamdSpecified() As Boolean
            Get
                Return Me.libSamdFieldSpecified
            End Get
            Set
                Me.libSamdFieldSpecified = Value
                Me.RaisePropertyChanged("libSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 32. Integer with a flag, independent of libSamd.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property libSamdTra() As Integer
            Get
                Return Me.libSamdTraField
            End Get
            Set
                Me.libSamdTraField = Value
                Me.RaisePropertyChanged("libSamdTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libSamdTraSpecified() As Boolean
            Get
                Return Me.libSamdTraFieldSpecified
            End Get
            Set
                Me.libSamdTraFieldSpecified = Value
                Me.RaisePropertyChanged("libSamdTraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 33. String, closing the lib-prefixed run.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property libUf() As String
            Get
                Return Me.libUfField
            End Get
            Set
                Me.libUfField = Value
                Me.RaisePropertyChanged("libUf")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 34, so samdFimPen is written before samdIniPen: the sequence follows the names
        ''' alphabetically, not any relation between the two values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property samdFimPen() As Integer
            Get
                Return Me.samdFimPenField
            End Get
            Set
                Me.samdFimPenField = Value
                Me.RaisePropertyChanged("samdFimPen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimPenSpecified() As Boolean
            Get
                Return Me.samdFimPenFieldSpecified
            End Get
            Set
                Me.samdFimPenFieldSpecified = Value
                Me.RaisePropertyChanged("samdFimPenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 35. Integer with its own flag. No check relates its value to samdFimPen.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property samdIniPen() As Integer
            Get
                Return Me.samdIniPenField
            End Get
            Set
                Me.samdIniPenField = Value
                Me.RaisePropertyChanged("samdIniPen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniPenSpecified() As Boolean
            Get
                Return Me.samdIniPenFieldSpecified
            End Get
            Set
                Me.samdIniPenFieldSpecified = Value
                Me.RaisePropertyChanged("samdIniPenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 36. Long with a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property seqBloq() As Long
            Get
                Return Me.seqBloqField
            End Get
            Set
                Me.seqBloqField = Value
                Me.RaisePropertyChanged("seqBloq")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqBloqSpecified() As Boolean
            Get
                Return Me.seqBloqFieldSpecified
            End Get
            Set
                Me.seqBloqFieldSpecified = Value
                Me.RaisePropertyChanged("seqBloqSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 37. Long with a flag, written just before situacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property seqImagemBca() As Long
            Get
                Return Me.seqImagemBcaField
            End Get
            Set
                Me.seqImagemBcaField = Value
                Me.RaisePropertyChanged("seqImagemBca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImagemBcaSpecified() As Boolean
            Get
                Return Me.seqImagemBcaFieldSpecified
            End Get
            Set
                Me.seqImagemBcaFieldSpecified = Value
                Me.RaisePropertyChanged("seqImagemBcaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 38, the final child element. Adding a member later in alphabetical order would
        ''' need Order 39.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = Value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Last flag in the class. Like the others, it raises PropertyChanged under its own name
        ''' when set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = Value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Backs INotifyPropertyChanged. Listeners attach here, and with none attached, raising it
        ''' does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise the same notification for members they add. The
        ''' property name is passed as a literal string, so it must be updated by hand whenever a
        ''' property is renamed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new PropertyChangedEventArgs for each call and passes Me as sender.
            ' Handlers run synchronously on the thread that called the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
