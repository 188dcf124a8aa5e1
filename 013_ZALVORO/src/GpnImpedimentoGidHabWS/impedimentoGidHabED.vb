' Holds one record exchanged as XML with a SOAP service, in a shape that XmlSerializer reads and
' writes. Each private field backs one public property, and the XmlElement Order values 0 to 21
' fix the element sequence. Each Integer, Long, Short, DateTime and enum property has a Boolean
' companion ending in Specified. XmlSerializer checks that companion to decide whether to write
' the element and sets it to True when it reads the element. Every setter stores its value and
' then raises PropertyChanged with the property's name, so observers also see changes to the
' Specified flags.
Namespace GpnImpedimentoGidHabWS
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class impedimentoGidHabED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A value type cannot be Nothing, so a flag beside it tells a real 0 apart from an absent
        ''' element; while the flag is False, the element is left out.
        ''' </summary>
        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        Private codIndivField As Integer

        Private codIndivFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' XmlSerializer writes the enum by member name, and reading text that matches no member
        ''' makes deserialization throw.
        ''' </summary>
        Private codigoResultEnumField As codigoResultEnum

        Private codigoResultEnumFieldSpecified As Boolean

        Private complementoMotivoLiberacaoField As Short

        Private complementoMotivoLiberacaoFieldSpecified As Boolean

        ''' <summary>
        ''' This field, the strings and processoPenalidadeEDField have no flag; Nothing is what
        ''' marks them as absent.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private dataFimPenaField As Integer

        Private dataFimPenaFieldSpecified As Boolean

        Private dataInicioPenaField As Integer

        Private dataInicioPenaFieldSpecified As Boolean

        ''' <summary>
        ''' While unassigned this holds DateTime.MinValue, which is still sent as that date if
        ''' dataRecolhimentoFieldSpecified is True.
        ''' </summary>
        Private dataRecolhimentoField As DateTime

        Private dataRecolhimentoFieldSpecified As Boolean

        Private doctoImpedimentoField As String

        Private doctoLiberacaoField As String

        Private dthEventoOrigemField As DateTime

        Private dthEventoOrigemFieldSpecified As Boolean

        Private motivoImpedimentoField As String

        Private motivoLiberacaoField As String

        Private nroIntAndamentoField As Integer

        Private nroIntAndamentoFieldSpecified As Boolean

        Private origemCumprimentoField As origemCumprimentoCondutorEnum

        Private origemCumprimentoFieldSpecified As Boolean

        Private processoPenalidadeEDField As processoPenalidadeED

        Private samdInfracaoField As Integer

        Private samdInfracaoFieldSpecified As Boolean

        Private seqImpedField As Integer

        Private seqImpedFieldSpecified As Boolean

        Private seqRecolheField As Integer

        Private seqRecolheFieldSpecified As Boolean

        Private tipoOrigemField As Short

        Private tipoOrigemFieldSpecified As Boolean

        Private tipoOrigemEnumField As tipoOrigemEnum

        Private tipoOrigemEnumFieldSpecified As Boolean

        ''' <summary>
        ''' Setting codEvento = 5 on its own sends nothing, because the setter leaves the flag
        ''' alone. The codEvento element appears only once codEventoSpecified is also set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                ' The string must match the property name exactly. Listeners that filter on the
                ' name miss the change if the property is renamed without updating this literal.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with codEvento by the
        ''' name codEvento plus Specified, so renaming either one breaks the pairing and the value
        ''' is then written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' No code ties the flag to the value. Clearing it leaves the stored codEvento in
                ' place; it only stops the element from being sent.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' This is the only Long member, so values above 2,147,483,647 fit here but not in the
        ''' Integer codes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Once one member has an Order, XmlSerializer requires an Order on every serialized
        ''' element member. A new property must therefore get one too, and the numbers set the
        ''' sequence of elements in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codigoResultEnum() As codigoResultEnum
            Get
                Return Me.codigoResultEnumField
            End Get
            Set
                ' There is no equality check in any setter, so the event is raised even when the
                ' new value equals the old one.
                Me.codigoResultEnumField = value
                Me.RaisePropertyChanged("codigoResultEnum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codigoResultEnumSpecified() As Boolean
            Get
                Return Me.codigoResultEnumFieldSpecified
            End Get
            Set
                Me.codigoResultEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoResultEnumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short limits this to -32,768 through 32,767; a larger number must be narrowed by the
        ''' caller before it can be assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property complementoMotivoLiberacao() As Short
            Get
                Return Me.complementoMotivoLiberacaoField
            End Get
            Set
                Me.complementoMotivoLiberacaoField = value
                Me.RaisePropertyChanged("complementoMotivoLiberacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property complementoMotivoLiberacaoSpecified() As Boolean
            Get
                Return Me.complementoMotivoLiberacaoFieldSpecified
            End Get
            Set
                Me.complementoMotivoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("complementoMotivoLiberacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This member has no Specified companion. It is omitted when Nothing and written with its
        ''' own nested elements when set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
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
        ''' The value is an Integer on the wire, written as a plain number; this class converts
        ''' nothing to or from dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dataFimPena() As Integer
            Get
                Return Me.dataFimPenaField
            End Get
            Set
                Me.dataFimPenaField = value
                Me.RaisePropertyChanged("dataFimPena")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataFimPenaSpecified() As Boolean
            Get
                Return Me.dataFimPenaFieldSpecified
            End Get
            Set
                Me.dataFimPenaFieldSpecified = value
                Me.RaisePropertyChanged("dataFimPenaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Integer form as dataFimPena, and no ordering between the two values is enforced
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dataInicioPena() As Integer
            Get
                Return Me.dataInicioPenaField
            End Get
            Set
                Me.dataInicioPenaField = value
                Me.RaisePropertyChanged("dataInicioPena")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataInicioPenaSpecified() As Boolean
            Get
                Return Me.dataInicioPenaFieldSpecified
            End Get
            Set
                Me.dataInicioPenaFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioPenaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dataRecolhimento() As DateTime
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing string is left out of the XML, while an empty string produces an empty
        ''' element, so the service receives the two differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property doctoImpedimento() As String
            Get
                Return Me.doctoImpedimentoField
            End Get
            Set
                Me.doctoImpedimentoField = value
                Me.RaisePropertyChanged("doctoImpedimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property doctoLiberacao() As String
            Get
                Return Me.doctoLiberacaoField
            End Get
            Set
                Me.doctoLiberacaoField = value
                Me.RaisePropertyChanged("doctoLiberacao")
            End Set
        End Property

        ''' <summary>
        ''' This DateTime has its own flag, separate from dataRecolhimento's, so either one can be
        ''' sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dthEventoOrigem() As DateTime
            Get
                Return Me.dthEventoOrigemField
            End Get
            Set
                Me.dthEventoOrigemField = value
                Me.RaisePropertyChanged("dthEventoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEventoOrigemSpecified() As Boolean
            Get
                Return Me.dthEventoOrigemFieldSpecified
            End Get
            Set
                Me.dthEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' No length or content limit is applied to the strings; XmlSerializer escapes characters
        ''' such as &lt; and &amp; when writing them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property motivoImpedimento() As String
            Get
                Return Me.motivoImpedimentoField
            End Get
            Set
                Me.motivoImpedimentoField = value
                Me.RaisePropertyChanged("motivoImpedimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property motivoLiberacao() As String
            Get
                Return Me.motivoLiberacaoField
            End Get
            Set
                Me.motivoLiberacaoField = value
                Me.RaisePropertyChanged("motivoLiberacao")
            End Set
        End Property

        ''' <summary>
        ''' The value is written as xs:int text. A value of 0 is valid and goes out only when
        ''' nroIntAndamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The element takes the property name, origemCumprimento, not the name of its type,
        ''' origemCumprimentoCondutorEnum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property origemCumprimento() As origemCumprimentoCondutorEnum
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property origemCumprimentoSpecified() As Boolean
            Get
                Return Me.origemCumprimentoFieldSpecified
            End Get
            Set
                Me.origemCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("origemCumprimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Property and type share a name. The element is written under that name, with no flag,
        ''' and is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property samdInfracao() As Integer
            Get
                Return Me.samdInfracaoField
            End Get
            Set
                Me.samdInfracaoField = value
                Me.RaisePropertyChanged("samdInfracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdInfracaoSpecified() As Boolean
            Get
                Return Me.samdInfracaoFieldSpecified
            End Get
            Set
                Me.samdInfracaoFieldSpecified = value
                Me.RaisePropertyChanged("samdInfracaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tipoOrigem and tipoOrigemEnum are separate elements with separate flags. Nothing here
        ''' keeps them consistent, so a caller can send either, both or neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoOrigemEnum() As tipoOrigemEnum
            Get
                Return Me.tipoOrigemEnumField
            End Get
            Set
                Me.tipoOrigemEnumField = value
                Me.RaisePropertyChanged("tipoOrigemEnum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoOrigemEnumSpecified() As Boolean
            Get
                Return Me.tipoOrigemEnumFieldSpecified
            End Get
            Set
                Me.tipoOrigemEnumFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemEnumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls a setter, before the setter
        ''' returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Protected access lets a derived class raise the event for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
