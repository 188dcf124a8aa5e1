' Holds one record of numeric, text and session values mapped to XML elements in the same
' namespace as detalhesResultadoED, which carries it through its recolhimentoCNHGpnED property.
' Each numeric member is paired with a Boolean Specified property marked XmlIgnore. XmlSerializer
' writes the numeric element only when its flag is True, and sets the flag to True when it reads
' that element. Setting a value never touches its flag, so callers must set both. Every setter
' stores first and then raises PropertyChanged with its own name.
Imports ZALVORO.GpnCondutorWS

Namespace GpnCondutorWS
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")> _
Public Class recolhimentoCNHGpnED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Raised once per setter call, for values and flags alike, so setting a value and then its
    ''' Specified flag produces two separate notifications.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The default 0 cannot be told apart from a real 0 in the XML, which is why the paired flag,
    ''' not the value, decides whether the element is present.
    ''' </summary>
    Private codigoIndividuoField As Long

    ''' <summary>
    ''' False by default, so a new instance writes no codigoIndividuo element, even after the value
    ''' is set, until this flag is set to True.
    ''' </summary>
    Private codigoIndividuoFieldSpecified As Boolean

    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' The date is held as an Integer and passed through untouched; nothing here converts it or
    ''' checks its range.
    ''' </summary>
    Private dataDevolucaoField As Integer

    Private dataDevolucaoFieldSpecified As Boolean

    Private dataRecolhimentoField As Integer

    Private dataRecolhimentoFieldSpecified As Boolean

    ''' <summary>
    ''' String members have no Specified flag: Nothing omits the element, while an empty string
    ''' writes an empty one.
    ''' </summary>
    Private indINSSAtivoField As String

    Private nomeCondutorField As String

    Private nroRequerimentoField As Long

    Private nroRequerimentoFieldSpecified As Boolean

    Private posseAtualField As String

    Private samdRecTraField As Integer

    Private samdRecTraFieldSpecified As Boolean

    Private samdValidField As Integer

    Private samdValidFieldSpecified As Boolean

    Private seqRecolheField As Integer

    Private seqRecolheFieldSpecified As Boolean

    ''' <summary>
    ''' SByte holds only -128 through 127, so converting a larger number such as 200 for sitFinal or
    ''' tpDocto throws an OverflowException before the setter runs.
    ''' </summary>
    Private sitFinalField As SByte

    Private sitFinalFieldSpecified As Boolean

    Private tpDoctoField As SByte

    Private tpDoctoFieldSpecified As Boolean

    ''' <summary>
    ''' Order 0 makes codigoIndividuo the first child element. The Specified properties are
    ''' XmlIgnore and take no Order, so the numbering runs 0 to 12 across the thirteen serialized
    ''' members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property codigoIndividuo() As Long
        Get
            Return Me.codigoIndividuoField
        End Get
        Set(ByVal value As Long)
            Me.codigoIndividuoField = value
            Me.RaisePropertyChanged("codigoIndividuo")
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer finds this flag by the name codigoIndividuo plus Specified. Renaming either
    ''' property breaks the pairing silently, and the element is then always written.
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
    ''' A reference type, so it has no flag: a Nothing session omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    ''' <summary>
    ''' Worked case: dataDevolucao = 5 with dataDevolucaoSpecified False writes nothing. Once the
    ''' flag is set True, the element appears with the value 5, between dadosSessao and
    ''' dataRecolhimento.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property dataDevolucao() As Integer
        Get
            Return Me.dataDevolucaoField
        End Get
        Set(ByVal value As Integer)
            Me.dataDevolucaoField = value
            Me.RaisePropertyChanged("dataDevolucao")
        End Set
    End Property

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

    ''' <summary>
    ''' Reading XML that lacks dataRecolhimento leaves this flag False and the value 0. Check the
    ''' flag, not the value, to know whether the element was sent.
    ''' </summary>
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

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property indINSSAtivo() As String
        Get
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
            Return Me.nomeCondutorField
        End Get
        Set(ByVal value As String)
            Me.nomeCondutorField = value
            Me.RaisePropertyChanged("nomeCondutor")
        End Set
    End Property

    ''' <summary>
    ''' A Long, unlike the Integer members, so numbers up to the 64-bit range fit here and in
    ''' codigoIndividuo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property nroRequerimento() As Long
        Get
            Return Me.nroRequerimentoField
        End Get
        Set(ByVal value As Long)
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
            Return Me.posseAtualField
        End Get
        Set(ByVal value As String)
            Me.posseAtualField = value
            Me.RaisePropertyChanged("posseAtual")
        End Set
    End Property

    ''' <summary>
    ''' samdRecTra, samdValid and seqRecolhe follow the same value-plus-flag pattern as the other
    ''' Integer members. Each flag must be True for its element to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property samdRecTra() As Integer
        Get
            Return Me.samdRecTraField
        End Get
        Set(ByVal value As Integer)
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
    ''' Orders 11 and 12 make sitFinal and tpDocto the last two elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property sitFinal() As SByte
        Get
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
            Return Me.tpDoctoField
        End Get
        Set(ByVal value As SByte)
            Me.tpDoctoField = value
            Me.RaisePropertyChanged("tpDocto")
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, this one does not reset when tpDocto changes. Once set True, it stays
    ''' True and keeps sending whatever value is current.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tpDoctoSpecified() As Boolean
        Get
            Return Me.tpDoctoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tpDoctoFieldSpecified = value
            Me.RaisePropertyChanged("tpDoctoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Shared by every value and flag setter. Passing a name that differs from the property's own
    ''' would notify listeners about the wrong property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
