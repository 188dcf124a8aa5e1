Namespace GpnAutoInfrWS
''' <summary>
''' Representa um recolhimento CNH no padrão da classe gpnAutoInfrService
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.servico.example/")> _
Public Class recolhimentoCNHGpnED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every value field has a Specified flag that alone decides whether XmlSerializer writes the
    ''' element; reading XML sets the flag to True when the element is present. String fields and
    ''' dadosSessao have no flag and are omitted when Nothing.
    ''' </summary>
    Private codigoIndividuoField As Long
    ''' <summary>
    ''' The flag starts False on a new instance, so setting codigoIndividuo to 5 and nothing else
    ''' sends no element. Setting the flag True with the value left at 0 sends an element holding 0.
    ''' </summary>
    Private codigoIndividuoFieldSpecified As Boolean
    ''' <summary>
    ''' The setter keeps the sessionED reference it is handed. Changing that object's members later
    ''' changes what this instance serializes, and raises no PropertyChanged here.
    ''' </summary>
    Private dadosSessaoField As sessionED
    ''' <summary>
    ''' dataDevolucao and dataRecolhimento are plain Integers, not Date, so the serializer does no
    ''' date parsing or formatting. The number passes to and from the XML unchanged, and its
    ''' encoding is left to callers.
    ''' </summary>
    Private dataDevolucaoField As Integer
    Private dataDevolucaoFieldSpecified As Boolean
    ''' <summary>
    ''' dataRecolhimento follows the same rule as dataDevolucao: the Integer is sent only while
    ''' dataRecolhimentoFieldSpecified is True.
    ''' </summary>
    Private dataRecolhimentoField As Integer
    Private dataRecolhimentoFieldSpecified As Boolean
    ''' <summary>
    ''' The string fields need no flag because Nothing already marks absence.
    ''' </summary>
    Private indINSSAtivoField As String
    Private nomeCondutorField As String
    ''' <summary>
    ''' nroRequerimento is a Long, the same width as codigoIndividuo. Assigning it to an Integer
    ''' overflows above 2147483647 in the same way.
    ''' </summary>
    Private nroRequerimentoField As Long
    Private nroRequerimentoFieldSpecified As Boolean
    Private posseAtualField As String
    ''' <summary>
    ''' samdRecTra, samdValid and seqRecolhe are 32-bit Integers. The serializer rejects response
    ''' text outside the Integer range.
    ''' </summary>
    Private samdRecTraField As Integer
    Private samdRecTraFieldSpecified As Boolean
    Private samdValidField As Integer
    Private samdValidFieldSpecified As Boolean
    Private seqRecolheField As Integer
    Private seqRecolheFieldSpecified As Boolean
    ''' <summary>
    ''' sitFinal and tpDocto are signed bytes. VB code that assigns a wider integer literal or
    ''' variable to them needs a conversion, which throws OverflowException outside -128 to 127.
    ''' </summary>
    Private sitFinalField As SByte
    Private sitFinalFieldSpecified As Boolean
    Private tpDoctoField As SByte
    Private tpDoctoFieldSpecified As Boolean

    ''' <summary>
    ''' codigoIndividuo is a Long here, while renachED.codIndiv is an Integer. Copying from this
    ''' field into that one overflows above 2147483647.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property codigoIndividuo() As Long
        Get
            ' The getter returns the stored number whether or not the flag is set. After reading a
            ' response that lacked the element, it returns 0 with codigoIndividuoSpecified False,
            ' so callers must check the flag to tell absent from zero.
            Return Me.codigoIndividuoField
        End Get
        Set(ByVal value As Long)
            Me.codigoIndividuoField = value
            ' The field is stored before the event, so handlers that read the property see the new
            ' value. Only this name is raised: the Specified flag is neither changed nor
            ' announced.
            Me.RaisePropertyChanged("codigoIndividuo")
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs this flag with codigoIndividuo by the name suffix Specified. Renaming
    ''' either property breaks the pairing and changes what is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codigoIndividuoSpecified() As Boolean
        Get
            Return Me.codigoIndividuoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codigoIndividuoFieldSpecified = value
            Me.RaisePropertyChanged("codigoIndividuoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Order runs 0 to 12 and must stay on every serialized member. A member without it makes
    ''' XmlSerializer throw when it is built for this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property dadosSessao() As sessionED
        Get
            ' Returns the live sessionED reference, not a copy.
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property dataDevolucao() As Integer
        Get
            Return Me.dataDevolucaoField
        End Get
        Set(ByVal value As Integer)
            ' Setting dataDevolucao without dataDevolucaoSpecified = True leaves it out of the
            ' request.
            Me.dataDevolucaoField = value
            Me.RaisePropertyChanged("dataDevolucao")
        End Set
    End Property

    ''' <summary>
    ''' Without this flag set True, the value put into dataDevolucao never reaches the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dataDevolucaoSpecified() As Boolean
        Get
            Return Me.dataDevolucaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dataDevolucaoFieldSpecified = value
            Me.RaisePropertyChanged("dataDevolucaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' dataRecolhimento is element Order 3. It is written after dataDevolucao and before
    ''' indINSSAtivo whatever order callers set the properties in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property dataRecolhimento() As Integer
        Get
            Return Me.dataRecolhimentoField
        End Get
        Set(ByVal value As Integer)
            Me.dataRecolhimentoField = value
            Me.RaisePropertyChanged("dataRecolhimento")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dataRecolhimentoSpecified() As Boolean
        Get
            Return Me.dataRecolhimentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dataRecolhimentoFieldSpecified = value
            Me.RaisePropertyChanged("dataRecolhimentoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' indINSSAtivo and posseAtual are plain strings. This class enforces no allowed values or
    ''' length; Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property indINSSAtivo() As String
        Get
            ' Nothing and an absent element read back the same way, so a caller cannot tell
            ' whether the response carried indINSSAtivo.
            Return Me.indINSSAtivoField
        End Get
        Set(ByVal value As String)
            Me.indINSSAtivoField = value
            Me.RaisePropertyChanged("indINSSAtivo")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property nomeCondutor() As String
        Get
            ' XmlSerializer escapes markup characters such as & and < in nomeCondutor on writing
            ' and restores them on reading, so callers pass the raw text.
            Return Me.nomeCondutorField
        End Get
        Set(ByVal value As String)
            Me.nomeCondutorField = value
            Me.RaisePropertyChanged("nomeCondutor")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property nroRequerimento() As Long
        Get
            Return Me.nroRequerimentoField
        End Get
        Set(ByVal value As Long)
            ' No range or sign check is made here. Any Long, including negative values, is stored
            ' and later sent if the flag is set.
            Me.nroRequerimentoField = value
            Me.RaisePropertyChanged("nroRequerimento")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroRequerimentoSpecified() As Boolean
        Get
            Return Me.nroRequerimentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroRequerimentoFieldSpecified = value
            Me.RaisePropertyChanged("nroRequerimentoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property posseAtual() As String
        Get
            ' posseAtual has no Specified flag. Whether it is sent depends only on the reference
            ' being non-Nothing.
            Return Me.posseAtualField
        End Get
        Set(ByVal value As String)
            Me.posseAtualField = value
            Me.RaisePropertyChanged("posseAtual")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property samdRecTra() As Integer
        Get
            Return Me.samdRecTraField
        End Get
        Set(ByVal value As Integer)
            ' As with every value property, this setter leaves samdRecTraSpecified alone. Callers
            ' building a request set both, which raises two separate notifications.
            Me.samdRecTraField = value
            Me.RaisePropertyChanged("samdRecTra")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property samdRecTraSpecified() As Boolean
        Get
            Return Me.samdRecTraFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.samdRecTraFieldSpecified = value
            Me.RaisePropertyChanged("samdRecTraSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property samdValid() As Integer
        Get
            Return Me.samdValidField
        End Get
        Set(ByVal value As Integer)
            ' samdValid is element Order 9 and carries its own flag, so it can be sent or left out
            ' independently of samdRecTra.
            Me.samdValidField = value
            Me.RaisePropertyChanged("samdValid")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property samdValidSpecified() As Boolean
        Get
            Return Me.samdValidFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.samdValidFieldSpecified = value
            Me.RaisePropertyChanged("samdValidSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property seqRecolhe() As Integer
        Get
            Return Me.seqRecolheField
        End Get
        Set(ByVal value As Integer)
            ' seqRecolhe has no relation enforced with the other fields. Each value is stored
            ' exactly as given.
            Me.seqRecolheField = value
            Me.RaisePropertyChanged("seqRecolhe")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property seqRecolheSpecified() As Boolean
        Get
            Return Me.seqRecolheFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.seqRecolheFieldSpecified = value
            Me.RaisePropertyChanged("seqRecolheSpecified")
        End Set
    End Property

    ''' <summary>
    ''' sitFinal and tpDocto map to xs:byte, -128 to 127. Out-of-range text in a response makes
    ''' deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property sitFinal() As SByte
        Get
            ' After a response without sitFinal, this returns 0 with sitFinalSpecified False.
            Return Me.sitFinalField
        End Get
        Set(ByVal value As SByte)
            Me.sitFinalField = value
            Me.RaisePropertyChanged("sitFinal")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property sitFinalSpecified() As Boolean
        Get
            Return Me.sitFinalFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.sitFinalFieldSpecified = value
            Me.RaisePropertyChanged("sitFinalSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property tpDocto() As SByte
        Get
            ' tpDocto is the last element, Order 12. Adding a new member means giving it Order 13
            ' or higher, or renumbering the others.
            Return Me.tpDoctoField
        End Get
        Set(ByVal value As SByte)
            Me.tpDoctoField = value
            Me.RaisePropertyChanged("tpDocto")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tpDoctoSpecified() As Boolean
        Get
            Return Me.tpDoctoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Reading XML that contains tpDocto sets this flag through the setter, so the
            ' notification fires during deserialization as well, though no handler can be attached
            ' to the new object yet.
            Me.tpDoctoFieldSpecified = value
            Me.RaisePropertyChanged("tpDoctoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Handlers run synchronously inside each setter on the caller's thread. A slow handler
    ''' therefore slows every property assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised on every assignment without comparing to the old value. The name string must match
    ''' the property name exactly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no subscribers RaiseEvent does nothing. If a handler throws, the exception reaches
        ' the setter's caller after the field has already been changed, so the new value stays.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
