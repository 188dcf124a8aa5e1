' Declares four XML-serializable data classes for a reports web service namespace, used to carry
' event, progress-field, field-value and RENACH-style records to and from the service through
' XmlSerializer. Every value-type element is paired with an XmlIgnore'd Boolean "Specified"
' property, and XmlSerializer checks that property to decide whether the element is written at
' all. Every property setter stores the value and then calls the class's RaisePropertyChanged with
' the property's own name, so bound UI or other listeners see each assignment. The classes
' reference one another: valorCampoED nests a campoAndamentoED, and all four carry a sessionED.
' Element order on the wire follows each property's Order value, not the order in which callers
' set properties.
Namespace GpnRelatoriosWS

    ''' <summary>
    ''' Event record. The XmlInclude of eventoFluxoPenalidadeED lets the serializer recognise that
    ''' type where an eventoED is declared, writing and reading it with an xsi:type marker instead
    ''' of failing on an unknown type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED))>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for codEtapa. Because Integer defaults to 0, the paired Specified flag
        ''' below is the only way to tell "not sent" from a real 0.
        ''' </summary>
        Private codEtapaField As Integer

        ''' <summary>
        ''' When False, XmlSerializer omits the codEtapa element even if codEtapaField holds a
        ''' non-zero value. When an incoming document contains the element, the serializer sets it
        ''' to True.
        ''' </summary>
        Private codEtapaFieldSpecified As Boolean

        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified partner. Leaving them Nothing
        ''' is what keeps their element out of the output.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Holds the session object sent along with the record. The same sessionED type appears in
        ''' all four classes, each with its own independent reference.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date defaults to Date.MinValue. With dataGeracaoRelatorioTransientFieldSpecified left
        ''' False, that default is never written, so MinValue on a received object usually means the
        ''' element was absent.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date

        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean

        ''' <summary>
        ''' Free text. A Nothing value means the element is left out, while an empty string is
        ''' written as an empty element, so the two are not interchangeable for the receiver.
        ''' </summary>
        Private descricaoField As String

        Private dthEventoField As Date

        Private dthEventoFieldSpecified As Boolean

        Private etapaEDField As etapaED

        ''' <summary>
        ''' Stored as a String rather than a Boolean, so whatever code letters the service uses pass
        ''' through unchecked. No validation happens in this class.
        ''' </summary>
        Private indAtivoField As String

        Private indExecAutomaticaField As String

        ''' <summary>
        ''' Order 0 places this element first inside eventoED. The setter does not touch
        ''' codEtapaSpecified: after codEtapa = 5 alone, the serialized eventoED still has no
        ''' codEtapa element until codEtapaSpecified = True is also set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set(value As Integer)
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself off the wire. XmlSerializer pairs it with codEtapa
        ''' purely by the name suffix "Specified", so renaming either property breaks the pairing
        ''' silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. The Order values must stay unique and consistent across the class, because
        ''' XmlSerializer requires Order on every element once any element uses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(value As Integer)
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. Assigning a new controlePropriedadesOrg replaces the reference only. Changes
        ''' made later inside that object do not raise PropertyChanged on this eventoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. The session block travels inside the record itself rather than in a SOAP
        ''' header. Each object that needs it must have it assigned separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 4. Written as an xs:dateTime when dataGeracaoRelatorioTransientSpecified is True.
        ''' The Kind of the assigned Date affects whether a time-zone offset appears in the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set(value As Date)
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property

        ''' <summary>
        ''' Same pairing rule as codEtapaSpecified. It must be set to True by the caller for
        ''' dataGeracaoRelatorioTransient to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5. Strings need no Specified flag because Nothing already means "absent" to the
        ''' serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Order 6. Until dthEventoSpecified is True, the event timestamp is not transmitted,
        ''' whatever Date is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set(value As Date)
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its type etapaED, which Visual Basic resolves by
        ''' context. The XML element name is also "etapaED" because no ElementName is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                Return Me.etapaEDField
            End Get
            Set(value As etapaED)
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property

        ''' <summary>
        ''' Order 8. Like indExecAutomatica below, this is a text indicator, and any value,
        ''' including Nothing, is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Order 9, the last element of eventoED. Adding a property later requires an Order value
        ''' that does not collide with 0 to 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set(value As String)
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property

        ''' <summary>
        ''' The single INotifyPropertyChanged event. It fires once per setter call, including when
        ''' the Specified companions change and when XmlSerializer fills the object during
        ''' deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged with the given name and no equality check, so assigning the same
        ''' value again still notifies. Raising with no subscribers does nothing. Because names are
        ''' passed as literals, a renamed property must have its string updated or listeners will
        ''' watch the wrong name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes a progress field: its name, description, internal number and a format code.
    ''' valorCampoED embeds it to say which field a value belongs to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class campoAndamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Here dadosSessao is the first element (Order 0), unlike in eventoED, because each class
        ''' numbers its own elements from 0.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nomeField As String

        ''' <summary>
        ''' Internal field number. Its Specified flag decides whether a 0 here is sent or treated as
        ''' absent.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer

        Private nroIntCampoAndamentoFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 to 127. A caller converting a larger number, for example
        ''' CSByte(200), gets an OverflowException before the setter runs.
        ''' </summary>
        Private tpFormatoField As SByte

        Private tpFormatoFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 within campoAndamentoED. It carries the same sessionED type as the other
        ''' classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 1, the human-readable description. No length limit is applied here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. Name and description are independent strings, and this class does not require
        ''' either to be set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set(value As String)
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. valorCampoED carries its own nroIntCampoAndamento too, and nothing keeps that
        ''' copy equal to this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set(value As Integer)
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4, serialized as xs:byte. It is omitted unless tpFormatoSpecified is True, so a
        ''' format code of 0 must be flagged explicitly to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set(value As SByte)
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property

        ''' <summary>
        ''' Omission flag for tpFormato. Deserialization sets it True when the element is present in
        ''' the incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as in eventoED. Every setter in this class raises it with its
        ''' own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise notifications for added properties with the same
        ''' mechanism.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One stored value of a progress field. It links a progress record (nroIntAndamento) to a
    ''' field (nroIntCampoAndamento or the nested campoAndamentoED) and holds the value as a date, a
    ''' number or text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class valorCampoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nested field description. When it is Nothing, the element is omitted and the field is
        ''' identified only by nroIntCampoAndamento, if that is flagged as specified.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Number of the progress record this value belongs to. It is guarded by
        ''' nroIntAndamentoFieldSpecified like the other numeric identifiers.
        ''' </summary>
        Private nroIntAndamentoField As Integer

        Private nroIntAndamentoFieldSpecified As Boolean

        ''' <summary>
        ''' A plain number duplicating the identity of the nested campoAndamentoED. Setting one
        ''' never updates the other.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer

        Private nroIntCampoAndamentoFieldSpecified As Boolean

        ''' <summary>
        ''' This value's own internal number. With nroIntValorCampoFieldSpecified False it is not
        ''' sent, which leaves the value without an identifier on the wire.
        ''' </summary>
        Private nroIntValorCampoField As Integer

        Private nroIntValorCampoFieldSpecified As Boolean

        ''' <summary>
        ''' The three slots valorDth, valorNum and valorTxt are independent. Nothing in this class
        ''' stops more than one being filled or specified at once, so whoever reads them must decide
        ''' which one applies, for instance by the nested field's tpFormato.
        ''' </summary>
        Private valorDthField As Date

        Private valorDthFieldSpecified As Boolean

        ''' <summary>
        ''' Long covers -9223372036854775808 to 9223372036854775807 and is written as xs:long. It is
        ''' sent only when valorNumFieldSpecified is True.
        ''' </summary>
        Private valorNumField As Long

        Private valorNumFieldSpecified As Boolean

        ''' <summary>
        ''' The text slot has no Specified partner. It is omitted when Nothing.
        ''' </summary>
        Private valorTxtField As String

        ''' <summary>
        ''' Order 0. Replacing the nested object raises PropertyChanged("campoAndamentoED") here,
        ''' but edits inside the nested object raise only on that object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                Return Me.campoAndamentoEDField
            End Get
            Set(value As campoAndamentoED)
                Me.campoAndamentoEDField = value
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. The session block is repeated per value, so a list of values carries one
        ''' sessionED each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. It must be paired with nroIntAndamentoSpecified = True to reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set(value As Integer)
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. It is independent of campoAndamentoED.nroIntCampoAndamento, as noted on its
        ''' field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set(value As Integer)
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4. Left at its default with the flag False, a newly created value goes out with no
        ''' nroIntValorCampo element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set(value As Integer)
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5. A date value is transmitted only when valorDthSpecified is True, so filling
        ''' just valorDth sends nothing for this slot.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set(value As Date)
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property

        ''' <summary>
        ''' Controls whether valorDth is serialized. After deserialization, False means the incoming
        ''' XML had no valorDth element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set(value As Boolean)
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6. For example, setting valorNum = 42 and valorNumSpecified = True writes a
        ''' valorNum element with 42, while leaving the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property valorNum() As Long
            Get
                Return Me.valorNumField
            End Get
            Set(value As Long)
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property

        ''' <summary>
        ''' Omission flag for valorNum, following the same name-based pairing used throughout.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set(value As Boolean)
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7, the last element of valorCampoED. Omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set(value As String)
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property

        ''' <summary>
        ''' Notification event for valorCampoED. It is raised by every setter above, including the
        ''' Specified ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs per call and raises synchronously on the calling
        ''' thread. Handlers run before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Record of a penalty or suspension entry: event and individual codes, penalty process
    ''' identifiers, suspension start and end dates, flags, a form identifier, a situation code and
    ''' an origin type. All numeric and date elements are optional through their Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class renachED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        Private codIndivField As Integer

        Private codIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Long, unlike the other identifier fields, which are Integer, so values above 2147483647
        ''' fit here but would not fit in codEvento or codIndiv.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTpProcessoPenalidadeField As Integer

        Private codTpProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Session block, placed at Order 4 here because it sits between the penalty-process codes
        ''' and the suspension dates.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' End of suspension. No check ties it to dataInicioSuspensao, so an end earlier than the
        ''' start, or an end without a start, is accepted and sent as is.
        ''' </summary>
        Private dataFinalSuspensaoField As Date

        Private dataFinalSuspensaoFieldSpecified As Boolean

        Private dataInicioSuspensaoField As Date

        Private dataInicioSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' SByte flag, range -128 to 127. Its value 0 is only sent when emiteCnhFieldSpecified is
        ''' True.
        ''' </summary>
        Private emiteCnhField As SByte

        Private emiteCnhFieldSpecified As Boolean

        ''' <summary>
        ''' Form identifier kept as text. Leading zeros or letters survive because no numeric
        ''' conversion is applied.
        ''' </summary>
        Private formRenachField As String

        Private nroIntCumprCondutorField As Integer

        Private nroIntCumprCondutorFieldSpecified As Boolean

        Private samdInscrField As Integer

        Private samdInscrFieldSpecified As Boolean

        ''' <summary>
        ''' SByte situation code, same range and Specified rule as emiteCnh.
        ''' </summary>
        Private situacaoField As SByte

        Private situacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Short holds -32768 to 32767 and is written as xs:short.
        ''' </summary>
        Private tipoOrigemField As Short

        Private tipoOrigemFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 within renachED. Each class restarts its Order numbering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(value As Integer)
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. The individual code is optional like every other Integer here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set(value As Integer)
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. It needs codProcessoPenalidadeSpecified = True to be transmitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. The process-type code and the process code are set and flagged separately, so
        ''' one can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codTpProcessoPenalidade() As Integer
            Get
                Return Me.codTpProcessoPenalidadeField
            End Get
            Set(value As Integer)
                Me.codTpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTpProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTpProcessoPenalidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codTpProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 5 puts the end date before the start date (Order 6) in the XML. Consumers that
        ''' read by element name are unaffected, but the sequence must stay as declared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataFinalSuspensao() As Date
            Get
                Return Me.dataFinalSuspensaoField
            End Get
            Set(value As Date)
                Me.dataFinalSuspensaoField = value
                Me.RaisePropertyChanged("dataFinalSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalSuspensaoSpecified() As Boolean
            Get
                Return Me.dataFinalSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6. For a suspension from one day to another, both dates must be assigned and both
        ''' Specified flags set True, otherwise only the flagged one is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataInicioSuspensao() As Date
            Get
                Return Me.dataInicioSuspensaoField
            End Get
            Set(value As Date)
                Me.dataInicioSuspensaoField = value
                Me.RaisePropertyChanged("dataInicioSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dataInicioSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7, serialized as xs:byte when emiteCnhSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property emiteCnh() As SByte
            Get
                Return Me.emiteCnhField
            End Get
            Set(value As SByte)
                Me.emiteCnhField = value
                Me.RaisePropertyChanged("emiteCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emiteCnhSpecified() As Boolean
            Get
                Return Me.emiteCnhFieldSpecified
            End Get
            Set(value As Boolean)
                Me.emiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 8. Omitted when Nothing. It has no Specified flag because it is a reference type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set(value As String)
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property

        ''' <summary>
        ''' Order 9. Follows the same pairing rule as the other Integers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set(value As Integer)
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 10. Stored and sent as given, with no range check beyond Integer itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property samdInscr() As Integer
            Get
                Return Me.samdInscrField
            End Get
            Set(value As Integer)
                Me.samdInscrField = value
                Me.RaisePropertyChanged("samdInscr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInscrSpecified() As Boolean
            Get
                Return Me.samdInscrFieldSpecified
            End Get
            Set(value As Boolean)
                Me.samdInscrFieldSpecified = value
                Me.RaisePropertyChanged("samdInscrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 11. Values outside -128 to 127 cannot be assigned, because the conversion to SByte
        ''' overflows first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set(value As SByte)
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 12, the last element of renachED. Any Short value is accepted, and it is sent only
        ''' when tipoOrigemSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set(value As Short)
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Notification event for renachED. Listeners get one call per assignment, including the
        ''' many Specified flag changes during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same behaviour as the other RaisePropertyChanged methods: no deduplication, literal
        ''' names and synchronous delivery.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
