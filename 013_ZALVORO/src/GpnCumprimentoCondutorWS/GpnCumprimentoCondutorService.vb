' Defines the data objects that XmlSerializer reads and writes for this namespace's service calls,
' with each class mapped to an XML type through its attributes. documentoExternoED is the outer
' object: it holds a tipoDocumentoExternoED and a varaED, and varaED in turn holds arrays of
' autoridadeOrgaoED. Every property setter stores its value and then raises PropertyChanged, so
' any binding or listener sees each assignment, including those the serializer makes while reading
' XML. Value-type members come in pairs with an XmlIgnore'd Specified flag, and that flag alone
' decides whether the element is written. Nothing here keeps the repeated identifiers and session
' objects in the nested classes in step with one another.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCumprimentoCondutorWS

    ''' <summary>
    ''' XmlTypeAttribute gives this type its XML namespace for the serializer. DebuggerStepThrough
    ''' makes the debugger step over these accessors. DesignerCategory("code") makes the IDE open
    ''' the file in code view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")> _
    Public Class documentoExternoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Short defaults to 0, and an unset value cannot be told apart from a real zero, so
        ''' whether the element is sent is governed by the flag below.
        ''' </summary>
        Private codGddTipoProtocoloField As Short

        ''' <summary>
        ''' This flag is read through codGddTipoProtocoloSpecified. It stays False until a caller
        ''' sets it or the serializer finds the element while reading.
        ''' </summary>
        Private codGddTipoProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' This is a reference, so it is Nothing by default, and XmlSerializer omits the element
        ''' when it is Nothing because IsNullable is not set on its attribute.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoFatoField As String

        Private descricaoOrigemField As String

        ''' <summary>
        ''' A Date cannot be Nothing. Without its Specified flag, an unset dtImposicao would be sent
        ''' as Date's default value rather than left out.
        ''' </summary>
        Private dtImposicaoField As Date

        Private dtImposicaoFieldSpecified As Boolean

        Private dthDocField As Date

        Private dthDocFieldSpecified As Boolean

        Private dthNovaDocField As Date

        Private dthNovaDocFieldSpecified As Boolean

        Private nomeDoctoField As String

        Private nroDocField As String

        ''' <summary>
        ''' The integer fields in this class keep the same layout as the others: a value field, then
        ''' a Boolean that controls whether the value is emitted.
        ''' </summary>
        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        ''' <summary>
        ''' This number is held apart from varaEDField.nroIntVara. Setting one leaves the other
        ''' unchanged, so a caller that needs both to agree must assign both.
        ''' </summary>
        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private nroProcessoField As String

        ''' <summary>
        ''' The protocol number is a Long, so it can hold values wider than the Integer identifiers
        ''' next to it. Like them, it needs its Specified flag set before it is written.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' This nested object has its own nroIntTpDocExterno, separate from nroIntTpDocExternoField
        ''' in this class. The two are stored and serialized on their own.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

        Private tpDoctoEfeitoSuspensivoField As Short

        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

        ''' <summary>
        ''' When this is Nothing, the varaED element is left out entirely, along with its address
        ''' fields and lists.
        ''' </summary>
        Private varaEDField As varaED

        ''' <summary>
        ''' Order sets this element's place in the serialized sequence, here first. XmlSerializer
        ''' requires an Order on every serialized member once any member has one, so a new property
        ''' must get the next free number. Unqualified writes child elements without the namespace
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set(ByVal value As Short)
                ' The value is stored before the event is raised, so a handler that reads
                ' codGddTipoProtocolo in response gets the new value.
                Me.codGddTipoProtocoloField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because the setter does no comparison.
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs a property named X with XSpecified. When writing, it emits X only if
        ''' XSpecified is True. When reading, it sets XSpecified to True if X was present. XmlIgnore
        ''' keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting codGddTipoProtocolo does not set this flag. Assigning 5 with the flag
                ' left False writes no codGddTipoProtocolo element.
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The session object is serialized as a nested element in second place. Each class in this
        ''' namespace has its own dadosSessao slot, and nothing here copies one into another.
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
        ''' The String properties have no Specified companion. A Nothing value is omitted, while an
        ''' empty string is still written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set(ByVal value As String)
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set(ByVal value As String)
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property

        ''' <summary>
        ''' Date values are written as xs:dateTime. Traced: if dtImposicao is assigned but
        ''' dtImposicaoSpecified stays False, the element is dropped. If the flag is True and the
        ''' date was never assigned, Date's default value is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set(ByVal value As Date)
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property

        ''' <summary>
        ''' On read, if the incoming XML has no dtImposicao element, this stays False and
        ''' dtImposicao keeps its default. Callers should test this flag before trusting the date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthDoc, at position 5, follows the same Date-plus-flag pattern as dtImposicao and
        ''' dthNovaDoc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set(ByVal value As Date)
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthDocSpecified() As Boolean
            Get
                Return Me.dthDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthNovaDoc is a separate date from dthDoc. Each has its own flag, so either one can be
        ''' sent alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set(ByVal value As Date)
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nomeDocto and nroDoc are free-text strings. The class applies no length or format check
        ''' before they are serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set(ByVal value As String)
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set(ByVal value As String)
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property

        ''' <summary>
        ''' Integer identifiers default to 0. With the Specified flag False, 0 is never sent, so the
        ''' receiver sees an absent element, not a zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This same-named number also exists inside tipoDocumentoExternoED. Both may be serialized
        ''' in one message, and their values are not checked against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Serialized at position 11. Like nroIntTpDocExterno, it is duplicated inside the nested
        ''' varaED at its own position there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set(ByVal value As String)
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property

        ''' <summary>
        ''' Example: with nroProtocolo = 0 and nroProtocoloSpecified = False, the element is
        ''' omitted. With nroProtocolo = 0 and the flag True, the value 0 is written explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set(ByVal value As Long)
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property has the same name as its type. VB resolves the type in the declaration, and
        ''' the XML element takes the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set(ByVal value As tipoDocumentoExternoED)
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property

        ''' <summary>
        ''' tpDoctoEfeitoSuspensivo is a Short like codGddTipoProtocolo, and it likewise needs its
        ''' flag set to appear in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set(ByVal value As Short)
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 16 makes varaED the last element of documentoExternoED, so anything added after it
        ''' must use 17 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set(ByVal value As varaED)
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property

        ''' <summary>
        ''' This single event reports changes to every property, data and Specified flags alike. A
        ''' listener tells them apart by PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own members with the same
        ''' mechanism.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. A new PropertyChangedEventArgs is created on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the nested document-type object that documentoExternoED carries at Order 14. It uses
    ''' the same namespace and notification pattern as the outer class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")> _
    Public Class tipoDocumentoExternoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' controlePropriedadesOrg is declared outside this file. Here it is only stored,
        ''' serialized first, and reported through PropertyChanged.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' This is a separate session slot from documentoExternoED.dadosSessao. The outer object's
        ''' session is not passed down here automatically.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' indAtivo is a String, not a Boolean, so it has no Specified flag. Whatever text is
        ''' assigned is sent as-is.
        ''' </summary>
        Private indAtivoField As String

        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        ''' <summary>
        ''' This type's Order numbering starts again at 0, because XmlSerializer orders elements
        ''' within each type on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' A value assigned here stays separate from documentoExternoED.nroIntTpDocExterno, even
        ''' when this object sits inside one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        ''' <summary>
        ''' As in the outer class, this flag must be True for the serializer to emit
        ''' nroIntTpDocExterno.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same event helper as in documentoExternoED. Each class keeps its own copy because these
        ''' classes share no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds an organ record with address, contact, type and two lists of related records. It is
    ''' embedded at documentoExternoED.varaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")> _
    Public Class varaED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' cep is stored as an Integer with a Specified flag. Writing it as a number means any
        ''' leading zeros in the text form would not survive.
        ''' </summary>
        Private cepField As Integer

        Private cepFieldSpecified As Boolean

        Private codMunicipioField As Integer

        ''' <summary>
        ''' codMunicipio and nomeMunicipio are independent. The class does not check that the code
        ''' and the name refer to the same place.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean

        Private complementoField As String

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descSetorField As String

        Private descricaoField As String

        Private emailContatoField As String

        Private indAtivoField As String

        ''' <summary>
        ''' An array field, Nothing by default. The serializer writes no element for a Nothing array
        ''' and, on read, builds a new array from the repeated elements it finds.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED

        ''' <summary>
        ''' Same array handling as listaAutoridadeOrgaoField, for setorRespOrgaoED items.
        ''' </summary>
        Private listaSetorRespOrgaoField() As setorRespOrgaoED

        Private logradouroField As String

        Private nomeMunicipioField As String

        Private nroIntTipoOrgaoOficialField As Integer

        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private numeroField As Integer

        Private numeroFieldSpecified As Boolean

        ''' <summary>
        ''' telefone is a Long, so the number is stored without formatting characters, and its
        ''' element appears only when telefoneSpecified is True.
        ''' </summary>
        Private telefoneField As Long

        Private telefoneFieldSpecified As Boolean

        ''' <summary>
        ''' The tipoOrgaoOficialED object sits beside the plain nroIntTipoOrgaoOficial number. Both
        ''' are serialized, and neither is filled in from the other.
        ''' </summary>
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED

        ''' <summary>
        ''' uf is the final element of varaED, at Order 18.
        ''' </summary>
        Private ufField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set(ByVal value As Integer)
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set(ByVal value As Integer)
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set(ByVal value As String)
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property descSetor() As String
            Get
                Return Me.descSetorField
            End Get
            Set(ByVal value As String)
                Me.descSetorField = value
                Me.RaisePropertyChanged("descSetor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property emailContato() As String
            Get
                Return Me.emailContatoField
            End Get
            Set(ByVal value As String)
                Me.emailContatoField = value
                Me.RaisePropertyChanged("emailContato")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' An XmlElementAttribute on an array writes each item as a sibling listaAutoridadeOrgao
        ''' element, with no wrapping list element. IsNullable:=True writes a Nothing item as an
        ''' element marked xsi:nil instead of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)> _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set(ByVal value As autoridadeOrgaoED())
                ' Only replacing the whole array raises PropertyChanged. Changing an item inside
                ' the existing array raises no event.
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property

        ''' <summary>
        ''' Placed at Order 10, right after listaAutoridadeOrgao. Its items are written as repeated
        ''' listaSetorRespOrgao elements, and nil items are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)> _
        Public Property listaSetorRespOrgao() As setorRespOrgaoED()
            Get
                Return Me.listaSetorRespOrgaoField
            End Get
            Set(ByVal value As setorRespOrgaoED())
                Me.listaSetorRespOrgaoField = value
                Me.RaisePropertyChanged("listaSetorRespOrgao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set(ByVal value As String)
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set(ByVal value As String)
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        ''' <summary>
        ''' The number for the official organ type is sent only when nroIntTipoOrgaoOficialSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This is varaED's own copy of the identifier, serialized at position 14.
        ''' autoridadeOrgaoED items also carry an nroIntVara field of their own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set(ByVal value As Integer)
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: to send a phone number, set telefone to the value and telefoneSpecified to
        ''' True. Setting only telefone leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set(ByVal value As Long)
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property

        ''' <summary>
        ''' As with tipoDocumentoExternoED, the property has the same name as its type, and the
        ''' element is written under the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property tipoOrgaoOficialED() As tipoOrgaoOficialED
            Get
                Return Me.tipoOrgaoOficialEDField
            End Get
            Set(ByVal value As tipoOrgaoOficialED)
                Me.tipoOrgaoOficialEDField = value
                Me.RaisePropertyChanged("tipoOrgaoOficialED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(ByVal value As String)
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property

        ''' <summary>
        ''' Each instance raises its own event. A listener on the parent documentoExternoED is not
        ''' told about changes made inside this nested object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class has its own copy of this helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one entry of varaED.listaAutoridadeOrgao. Each entry also has its own session and
    ''' property-control objects, serialized in its own element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")> _
    Public Class autoridadeOrgaoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' cargo and nome are plain strings, omitted from the output when Nothing.
        ''' </summary>
        Private cargoField As String

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private nomeField As String

        ''' <summary>
        ''' The entry's own identifier, emitted only when nroIntAutoridadeOrgaoSpecified is True.
        ''' </summary>
        Private nroIntAutoridadeOrgaoField As Integer

        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean

        ''' <summary>
        ''' This number sits on each entry and is not tied to the enclosing varaED.nroIntVara. An
        ''' entry moved into another varaED's list keeps its old value unless a caller updates it.
        ''' </summary>
        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        ''' <summary>
        ''' The Order numbering for this type runs from 0 to 5, with cargo written first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set(ByVal value As String)
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set(ByVal value As String)
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' Integer identifier that defaults to 0. It needs its Specified flag, since a default 0 is
        ''' otherwise never emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property

        ''' <summary>
        ''' Read after deserialization to tell whether the incoming XML carried the identifier at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        ''' <summary>
        ''' The flag for this entry's nroIntVara works the same way. It is set by the serializer on
        ''' read and must be set by callers before writing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised by every setter of this class after the field is updated, so handlers always see
        ''' the stored value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
