' Defines a data object that XmlSerializer maps to and from the recRecolhimentoCnhED complex type
' in the service namespace inside SOAP messages. Each value lives in a private backing field
' behind a property. Each setter stores the value and then raises PropertyChanged with that
' property's name, so listeners see every assignment. Most value-type members are paired with an
' XmlIgnore Specified flag, which the serializer checks to decide whether to write the element and
' sets when it reads one. The XmlElement Order values 0 through 28 fix the element sequence on the
' wire.
Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' XmlInclude lets an instance of the derived recRecolhimentoCnhPesqED be serialized wherever
    ''' this type is declared. It is written with an xsi:type attribute and read back as the derived
    ''' type. Serializable marks the fields for runtime serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(recRecolhimentoCnhPesqED))>  _
    Public Class recRecolhimentoCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-type fields such as this string have no Specified flag. XmlSerializer omits
        ''' the element when the value is Nothing and writes it otherwise, even as an empty element
        ''' for an empty string.
        ''' </summary>
        Private clientePosseField As String
        
        ''' <summary>
        ''' A Long defaults to 0, so the value alone cannot separate "not set" from a real 0.
        ''' cnhNumeroFieldSpecified records that difference.
        ''' </summary>
        Private cnhNumeroField As Long
        
        ''' <summary>
        ''' Starts False, so a new instance sends no cnhNumero element until the flag is set.
        ''' </summary>
        Private cnhNumeroFieldSpecified As Boolean
        
        Private cnhTipoField As SByte
        
        Private cnhTipoFieldSpecified As Boolean
        
        Private codGddMotivoRecolhimentoField As Short
        
        Private codGddMotivoRecolhimentoFieldSpecified As Boolean
        
        Private codGddResultadoField As Short
        
        Private codGddResultadoFieldSpecified As Boolean
        
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' controlePropriedadesOrg and sessionED are nested complex types. Like the strings, they
        ''' are left out of the XML when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. The matching Specified flag keeps that placeholder
        ''' off the wire.
        ''' </summary>
        Private dtImpedimentoGpnField As Date
        
        Private dtImpedimentoGpnFieldSpecified As Boolean
        
        Private dtRecolheField As Date
        
        Private dtRecolheFieldSpecified As Boolean
        
        Private dthFragmentacaoField As Date
        
        Private dthFragmentacaoFieldSpecified As Boolean
        
        Private dthHomologacaoField As Date
        
        Private dthHomologacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean indicator still needs a flag, because False alone cannot also mean absent.
        ''' </summary>
        Private indArquivadoField As Boolean
        
        Private indArquivadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCnhDanificada and indRecolhe are string indicators, so their absence is expressed by
        ''' Nothing instead of a flag.
        ''' </summary>
        Private indCnhDanificadaField As String
        
        Private indImportFragField As SByte
        
        Private indImportFragFieldSpecified As Boolean
        
        Private indRecAutomaticoField As Integer
        
        Private indRecAutomaticoFieldSpecified As Boolean
        
        Private indRecolheField As String
        
        Private indRegistroExcluidoField As Integer
        
        Private indRegistroExcluidoFieldSpecified As Boolean
        
        Private nroFormularioCnhField As String
        
        Private nroIntRecRecolhimentoCnhField As Integer
        
        Private nroIntRecRecolhimentoCnhFieldSpecified As Boolean
        
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private posseAtualField As String
        
        Private samdRecolhimentoField As Integer
        
        Private samdRecolhimentoFieldSpecified As Boolean
        
        Private seqRecolhField As Integer
        
        Private seqRecolhFieldSpecified As Boolean
        
        Private setorPosseField As String
        
        Private txtObsMotivoField As String
        
        Private ultimoEncamField As String
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires every serialized member to have
        ''' one. A new property therefore needs its own unique Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clientePosse() As String
            Get
                Return Me.clientePosseField
            End Get
            Set
                ' The setter stores the value first and notifies second, so a handler that reads
                ' clientePosse inside PropertyChanged sees the new value. It notifies even when
                ' the assigned value equals the old one.
                Me.clientePosseField = value
                Me.RaisePropertyChanged("clientePosse")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhNumero() As Long
            Get
                Return Me.cnhNumeroField
            End Get
            Set
                ' Assigning cnhNumero does not change cnhNumeroSpecified. Example: set cnhNumero =
                ' 123 on a new instance and serialize it, and the XML still has no cnhNumero
                ' element until cnhNumeroSpecified is also set to True.
                Me.cnhNumeroField = value
                Me.RaisePropertyChanged("cnhNumero")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds the flag by the name
        ''' cnhNumero plus Specified, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNumeroSpecified() As Boolean
            Get
                Return Me.cnhNumeroFieldSpecified
            End Get
            Set
                ' When an incoming element is present, deserialization sets this flag to True,
                ' which also raises PropertyChanged for the flag.
                Me.cnhNumeroFieldSpecified = value
                Me.RaisePropertyChanged("cnhNumeroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte maps to the schema's signed byte type, with values from -128 to 127. An incoming
        ''' value outside that range makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cnhTipo() As SByte
            Get
                Return Me.cnhTipoField
            End Get
            Set
                Me.cnhTipoField = value
                Me.RaisePropertyChanged("cnhTipo")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag True without assigning cnhTipo sends cnhTipo as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhTipoSpecified() As Boolean
            Get
                Return Me.cnhTipoFieldSpecified
            End Get
            Set
                Me.cnhTipoFieldSpecified = value
                Me.RaisePropertyChanged("cnhTipoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32768 to 32767. As with SByte, a larger incoming number cannot be read into
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddMotivoRecolhimento() As Short
            Get
                Return Me.codGddMotivoRecolhimentoField
            End Get
            Set
                Me.codGddMotivoRecolhimentoField = value
                Me.RaisePropertyChanged("codGddMotivoRecolhimento")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting a flag back to False drops the element on the next serialization but keeps the
        ''' stored value. Reading codGddMotivoRecolhimento still returns the old number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotivoRecolhimentoSpecified() As Boolean
            Get
                Return Me.codGddMotivoRecolhimentoFieldSpecified
            End Get
            Set
                Me.codGddMotivoRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotivoRecolhimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a reply containing &lt;codGddResultado&gt;7&lt;/codGddResultado&gt; leaves
        ''' codGddResultado = 7 and codGddResultadoSpecified = True. A reply without that element
        ''' leaves 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddResultado() As Short
            Get
                Return Me.codGddResultadoField
            End Get
            Set
                Me.codGddResultadoField = value
                Me.RaisePropertyChanged("codGddResultado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultadoSpecified() As Boolean
            Get
                Return Me.codGddResultadoFieldSpecified
            End Get
            Set
                Me.codGddResultadoFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultadoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With explicit Order, the serializer writes elements by these numbers, not by declaration
        ''' order. Here the two happen to agree, with this element between codServ and cpf.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Long keeps no leading zeros. A number that had them in textual form loses them once
        ''' stored here, and display code must add them back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Only reassigning dadosSessao raises PropertyChanged on this object. Changes made inside
        ''' the nested object do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' While dtImpedimentoGpnSpecified is False, the Date.MinValue default is never sent. Once
        ''' it is True, the stored Date is written as a full date and time, because no DataType
        ''' narrows it to a date only.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dtImpedimentoGpn() As Date
            Get
                Return Me.dtImpedimentoGpnField
            End Get
            Set
                Me.dtImpedimentoGpnField = value
                Me.RaisePropertyChanged("dtImpedimentoGpn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImpedimentoGpnSpecified() As Boolean
            Get
                Return Me.dtImpedimentoGpnFieldSpecified
            End Get
            Set
                Me.dtImpedimentoGpnFieldSpecified = value
                Me.RaisePropertyChanged("dtImpedimentoGpnSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dtRecolhe() As Date
            Get
                Return Me.dtRecolheField
            End Get
            Set
                Me.dtRecolheField = value
                Me.RaisePropertyChanged("dtRecolhe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtRecolheSpecified() As Boolean
            Get
                Return Me.dtRecolheFieldSpecified
            End Get
            Set
                Me.dtRecolheFieldSpecified = value
                Me.RaisePropertyChanged("dtRecolheSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dthFragmentacao() As Date
            Get
                Return Me.dthFragmentacaoField
            End Get
            Set
                Me.dthFragmentacaoField = value
                Me.RaisePropertyChanged("dthFragmentacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFragmentacaoSpecified() As Boolean
            Get
                Return Me.dthFragmentacaoFieldSpecified
            End Get
            Set
                Me.dthFragmentacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthFragmentacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthHomologacao() As Date
            Get
                Return Me.dthHomologacaoField
            End Get
            Set
                Me.dthHomologacaoField = value
                Me.RaisePropertyChanged("dthHomologacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthHomologacaoSpecified() As Boolean
            Get
                Return Me.dthHomologacaoFieldSpecified
            End Get
            Set
                Me.dthHomologacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthHomologacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: the incoming text false sets indArquivado False and indArquivadoSpecified True.
        ''' If the element is absent, both stay False, so callers must check the flag to tell the
        ''' two cases apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property indArquivado() As Boolean
            Get
                Return Me.indArquivadoField
            End Get
            Set
                Me.indArquivadoField = value
                Me.RaisePropertyChanged("indArquivado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indArquivadoSpecified() As Boolean
            Get
                Return Me.indArquivadoFieldSpecified
            End Get
            Set
                Me.indArquivadoFieldSpecified = value
                Me.RaisePropertyChanged("indArquivadoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property indCnhDanificada() As String
            Get
                Return Me.indCnhDanificadaField
            End Get
            Set
                Me.indCnhDanificadaField = value
                Me.RaisePropertyChanged("indCnhDanificada")
            End Set
        End Property
        
        ''' <summary>
        ''' Another SByte indicator, limited to -128 to 127 and sent only when
        ''' indImportFragSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property indImportFrag() As SByte
            Get
                Return Me.indImportFragField
            End Get
            Set
                Me.indImportFragField = value
                Me.RaisePropertyChanged("indImportFrag")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indImportFragSpecified() As Boolean
            Get
                Return Me.indImportFragFieldSpecified
            End Get
            Set
                Me.indImportFragFieldSpecified = value
                Me.RaisePropertyChanged("indImportFragSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer members such as this one hold 32-bit values. Each is sent only when its own
        ''' Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property indRecAutomatico() As Integer
            Get
                Return Me.indRecAutomaticoField
            End Get
            Set
                Me.indRecAutomaticoField = value
                Me.RaisePropertyChanged("indRecAutomatico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecAutomaticoSpecified() As Boolean
            Get
                Return Me.indRecAutomaticoFieldSpecified
            End Get
            Set
                Me.indRecAutomaticoFieldSpecified = value
                Me.RaisePropertyChanged("indRecAutomaticoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string indicator is sent exactly as stored. No check here limits it to particular
        ''' values or lengths.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property indRecolhe() As String
            Get
                Return Me.indRecolheField
            End Get
            Set
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property indRegistroExcluido() As Integer
            Get
                Return Me.indRegistroExcluidoField
            End Get
            Set
                Me.indRegistroExcluidoField = value
                Me.RaisePropertyChanged("indRegistroExcluido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRegistroExcluidoSpecified() As Boolean
            Get
                Return Me.indRegistroExcluidoFieldSpecified
            End Get
            Set
                Me.indRegistroExcluidoFieldSpecified = value
                Me.RaisePropertyChanged("indRegistroExcluidoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The form number is a string, so its exact text, including any leading zeros, survives
        ''' the round trip, unlike the numeric identifiers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroFormularioCnh() As String
            Get
                Return Me.nroFormularioCnhField
            End Get
            Set
                Me.nroFormularioCnhField = value
                Me.RaisePropertyChanged("nroFormularioCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntRecRecolhimentoCnh() As Integer
            Get
                Return Me.nroIntRecRecolhimentoCnhField
            End Get
            Set
                Me.nroIntRecRecolhimentoCnhField = value
                Me.RaisePropertyChanged("nroIntRecRecolhimentoCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' A value of 0 with this flag True is sent as a real 0. With the flag False, nothing is
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRecRecolhimentoCnhSpecified() As Boolean
            Get
                Return Me.nroIntRecRecolhimentoCnhFieldSpecified
            End Get
            Set
                Me.nroIntRecRecolhimentoCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRecRecolhimentoCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with cnhNumero, assigning nroRequerimento leaves nroRequerimentoSpecified unchanged,
        ''' so both must be set for the number to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property samdRecolhimento() As Integer
            Get
                Return Me.samdRecolhimentoField
            End Get
            Set
                Me.samdRecolhimentoField = value
                Me.RaisePropertyChanged("samdRecolhimento")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is independent of the value. Setting samdRecolhimento to 0 does not clear it,
        ''' and a non-zero value does not set it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecolhimentoSpecified() As Boolean
            Get
                Return Me.samdRecolhimentoFieldSpecified
            End Get
            Set
                Me.samdRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("samdRecolhimentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property seqRecolh() As Integer
            Get
                Return Me.seqRecolhField
            End Get
            Set
                Me.seqRecolhField = value
                Me.RaisePropertyChanged("seqRecolh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolhSpecified() As Boolean
            Get
                Return Me.seqRecolhFieldSpecified
            End Get
            Set
                Me.seqRecolhFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property setorPosse() As String
            Get
                Return Me.setorPosseField
            End Get
            Set
                Me.setorPosseField = value
                Me.RaisePropertyChanged("setorPosse")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer escapes markup characters such as &lt; and &amp; when writing this text.
        ''' Callers should store plain text here, not text already escaped as XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property txtObsMotivo() As String
            Get
                Return Me.txtObsMotivoField
            End Get
            Set
                Me.txtObsMotivoField = value
                Me.RaisePropertyChanged("txtObsMotivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28 is the last element in the sequence. A member added after it needs a higher,
        ''' unused Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property ultimoEncam() As String
            Get
                Return Me.ultimoEncamField
            End Get
            Set
                Me.ultimoEncamField = value
                Me.RaisePropertyChanged("ultimoEncam")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets data binding subscribe. When nothing
        ''' subscribes, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class such as recRecolhimentoCnhPesqED can notify for its
        ''' own properties. Handlers run synchronously on the calling thread, so if a handler
        ''' throws, the setter fails after its field has already been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name sent to listeners is the string literal passed by each setter. Those
            ' literals must stay in step with the property names for listeners that match on
            ' names.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
