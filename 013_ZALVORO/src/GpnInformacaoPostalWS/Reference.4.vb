' Defines three XML-serializable data classes that carry records between this program and a web
' service whose XML namespace is set on each type. documentoExternoED is the outer record: it
' nests one tipoDocumentoExternoED and one varaED, and varaED in turn holds arrays and further
' nested objects. Every property stores its value in a private field and then raises
' PropertyChanged, so bound UI or other listeners see each assignment. For value-typed members, a
' paired Boolean flag named with a "Specified" suffix decides whether XmlSerializer writes the
' element at all. Element order in the XML is fixed by the Order arguments, not by the order of
' declaration.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnInformacaoPostalWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class varaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for cep. Because Integer cannot be Nothing, XmlSerializer cannot tell
        ''' "absent" from 0 by the value alone, so it relies on the cepFieldSpecified partner below.
        ''' </summary>
        Private cepField As Integer

        ''' <summary>
        ''' Starts False, so a new varaED writes no cep element until a caller sets cepSpecified
        ''' True; XmlSerializer sets it True when a cep element is read.
        ''' </summary>
        Private cepFieldSpecified As Boolean

        ''' <summary>
        ''' Same value-plus-flag pairing as cep; the two fields are independent, so setting one
        ''' never changes the other.
        ''' </summary>
        Private codMunicipioField As Integer

        Private codMunicipioFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed members like this one have no Specified partner: Nothing leaves the
        ''' element out, while an empty string is written as an empty element.
        ''' </summary>
        Private complementoField As String

        ''' <summary>
        ''' Holds a reference to a nested object that is serialized as a child element; Nothing
        ''' omits it.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Like controlePropriedadesField, a nested object reference; replacing its inner values
        ''' does not raise PropertyChanged on this varaED.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descSetorField As String

        Private descricaoField As String

        Private emailContatoField As String

        Private indAtivoField As String

        ''' <summary>
        ''' Array backing for repeated listaAutoridadeOrgao elements written directly under varaED,
        ''' with no wrapper element around them.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED

        Private listaSetorRespOrgaoField() As setorRespOrgaoED

        Private logradouroField As String

        Private nomeMunicipioField As String

        ''' <summary>
        ''' Value-plus-flag pair, as with cep; the flag sits in
        ''' nroIntTipoOrgaoOficialFieldSpecified.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer

        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private numeroField As Integer

        Private numeroFieldSpecified As Boolean

        ''' <summary>
        ''' Declared Long, so values beyond the Integer range still fit; it is paired with
        ''' telefoneFieldSpecified like the other numeric members.
        ''' </summary>
        Private telefoneField As Long

        Private telefoneFieldSpecified As Boolean

        ''' <summary>
        ''' The field type and the property name are both tipoOrgaoOficialED; inside the class the
        ''' property name shadows the type name only where a member is expected.
        ''' </summary>
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED

        ''' <summary>
        ''' Last element in varaED's sequence (Order 18); plain String with no flag, so Nothing
        ''' omits it.
        ''' </summary>
        Private ufField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                ' Returns the stored value as is; nothing is computed and no event is raised on
                ' read.
                Return Me.cepField
            End Get
            Set(ByVal value As Integer)
                ' The field is written before the event fires, so any handler that reads cep back
                ' sees the new value. There is no equality check, so assigning the same number
                ' still raises the event.
                Me.cepField = value
                ' The string passed must match the property name exactly; binding code compares by
                ' name, and a typo would leave listeners stale.
                Me.RaisePropertyChanged("cep")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                ' True means XmlSerializer writes a cep element, even when cep is 0; False means
                ' no element, whatever cep holds.
                Return Me.cepFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Changing the flag does not touch cepField. Example: cep = 12345 with
                ' cepSpecified False sends no cep element; to send it, set cepSpecified True as
                ' well.
                Me.cepFieldSpecified = value
                ' The flag raises its own change notification under the name "cepSpecified",
                ' separate from the notification for the value.
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set(ByVal value As Integer)
                ' Example: a new varaED has codMunicipio 0 and codMunicipioSpecified False, so no
                ' element is sent. Setting codMunicipio = 0 and codMunicipioSpecified = True
                ' writes the element with value 0.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set(ByVal value As String)
                ' Strings go out as given. Nothing is skipped on serialization, so the receiver
                ' cannot tell it apart from a record that never had the element.
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                ' Stores the reference, not a copy; later changes made through the caller's
                ' variable show up here without a PropertyChanged event.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Same reference semantics as controlePropriedades; the nested object's own
                ' PropertyChanged events are not forwarded by varaED.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descSetor() As String
            Get
                Return Me.descSetorField
            End Get
            Set(ByVal value As String)
                Me.descSetorField = value
                Me.RaisePropertyChanged("descSetor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property emailContato() As String
            Get
                Return Me.emailContatoField
            End Get
            Set(ByVal value As String)
                Me.emailContatoField = value
                Me.RaisePropertyChanged("emailContato")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                ' Returns the same array instance that is held internally; editing its elements
                ' changes this object silently, with no notification.
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set(ByVal value As autoridadeOrgaoED())
                ' IsNullable:=True in the attribute means a Nothing entry inside the array is
                ' written as an element marked xsi:nil rather than dropped. Replacing the whole
                ' array raises the event once.
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>  _
        Public Property listaSetorRespOrgao() As setorRespOrgaoED()
            Get
                Return Me.listaSetorRespOrgaoField
            End Get
            Set(ByVal value As setorRespOrgaoED())
                ' Same rules as listaAutoridadeOrgao: repeated elements at Order 10, nil entries
                ' kept, and notification only when the array itself is replaced.
                Me.listaSetorRespOrgaoField = value
                Me.RaisePropertyChanged("listaSetorRespOrgao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set(ByVal value As String)
                ' Order 11 places logradouro after both lists in the output, even though that is
                ' not where it appears in the class.
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set(ByVal value As String)
                ' nomeMunicipio travels as free text alongside the numeric codMunicipio; the code
                ' does nothing to keep the two consistent.
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set(ByVal value As Integer)
                ' Value at Order 13; it is only written when nroIntTipoOrgaoOficialSpecified is
                ' True.
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Independent of tipoOrgaoOficialED: a caller can send the number, the nested
                ' object, both, or neither.
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                ' Same Integer-plus-flag rule; a value left at 0 with the flag False is
                ' indistinguishable from "not set".
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Must be set True by the caller before sending nroIntVara; reading a response
                ' sets it True when the element is present.
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set(ByVal value As Integer)
                ' numero is an Integer, so non-numeric content in the incoming XML makes
                ' deserialization fail rather than being stored.
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Same omission rule as the other Specified flags, raising "numeroSpecified".
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set(ByVal value As Long)
                ' Stored as a Long number, so any leading zeros in the source text are not kept.
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Without this flag set True, any telefone value stays local and is never written.
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoOrgaoOficialED() As tipoOrgaoOficialED
            Get
                Return Me.tipoOrgaoOficialEDField
            End Get
            Set(ByVal value As tipoOrgaoOficialED)
                ' Replaces the nested reference wholesale and notifies under the property's own
                ' name.
                Me.tipoOrgaoOficialEDField = value
                Me.RaisePropertyChanged("tipoOrgaoOficialED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(ByVal value As String)
                ' Last setter in varaED; like every setter here, it raises the event after
                ' storing.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property

        ''' <summary>
        ''' Listeners attach here, through INotifyPropertyChanged, to hear about every setter call
        ''' on this instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The single path that every setter uses to notify. It is Protected, so derived classes
        ''' can raise the same event with their own names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is made on each call, with Me as the sender. With
            ' no handlers attached, RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' tipoDocumentoExternoED follows the same field/flag/notify pattern as varaED with five
        ''' elements (Order 0 to 4); documentoExternoED embeds one of these.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Plain string element; Nothing omits it and an empty string writes an empty element.
        ''' </summary>
        Private descricaoField As String

        Private indAtivoField As String

        ''' <summary>
        ''' The only value-typed member of this class, so nroIntTpDocExternoFieldSpecified is its
        ''' only flag.
        ''' </summary>
        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the shared reference; no copy is made.
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Stores the caller's object as is; the nested object is written as a child
                ' element at Order 1.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                ' Notifies under "descricao", the same name varaED uses, but each instance has its
                ' own event, so the two do not collide.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                ' Stored and sent verbatim; this class places no check on the content of the
                ' string.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(ByVal value As Integer)
                ' Example: setting nroIntTpDocExterno = 7 alone sends nothing for it;
                ' nroIntTpDocExternoSpecified must also be True for it to be written.
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Kept out of the XML by XmlIgnore and used by XmlSerializer only to decide
                ' whether to emit the element.
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Separate event per instance; handlers on one tipoDocumentoExternoED do not hear changes
        ''' on another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notify helper as in varaED, duplicated here because the classes share no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' documentoExternoED is the outer record, with 17 ordered elements (0 to 16). Its values
        ''' are Short, Integer, Long and Date, each paired with a Specified flag, plus strings and
        ''' two nested objects.
        ''' </summary>
        Private codGddTipoProtocoloField As Short

        ''' <summary>
        ''' False by default, so codGddTipoProtocolo is omitted until a caller sets this flag True.
        ''' </summary>
        Private codGddTipoProtocoloFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private descricaoFatoField As String

        Private descricaoOrigemField As String

        ''' <summary>
        ''' A Date defaults to Date.MinValue; the flag below, not the value, decides whether a date
        ''' is sent.
        ''' </summary>
        Private dtImposicaoField As Date

        Private dtImposicaoFieldSpecified As Boolean

        ''' <summary>
        ''' dthDoc and its flag follow the same rule as dtImposicao; each of the three dates has its
        ''' own independent flag.
        ''' </summary>
        Private dthDocField As Date

        Private dthDocFieldSpecified As Boolean

        Private dthNovaDocField As Date

        Private dthNovaDocFieldSpecified As Boolean

        Private nomeDoctoField As String

        Private nroDocField As String

        ''' <summary>
        ''' A numeric identifier with a flag; leaving the flag False sends no identifier even if a
        ''' value was assigned.
        ''' </summary>
        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        ''' <summary>
        ''' Same element name as in tipoDocumentoExternoED; both can be filled in one record, and
        ''' the code does not keep them in agreement.
        ''' </summary>
        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private nroProcessoField As String

        ''' <summary>
        ''' Long, with its own flag, like telefone in varaED.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' Nested record written as a child element at Order 14; Nothing omits it.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

        ''' <summary>
        ''' Short plus flag; values outside -32768 to 32767 in incoming XML cause deserialization to
        ''' fail.
        ''' </summary>
        Private tpDoctoEfeitoSuspensivoField As Short

        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a whole varaED, including its arrays, which is written as a nested element at
        ''' Order 16.
        ''' </summary>
        Private varaEDField As varaED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                ' Returns the raw Short; whether it is sent depends on
                ' codGddTipoProtocoloSpecified.
                Return Me.codGddTipoProtocoloField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Independent of the value; toggling it controls only whether the element is
                ' written.
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set(ByVal value As String)
                ' Text stored by reference to the same string instance; strings are immutable, so
                ' this cannot be changed behind the property.
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set(ByVal value As String)
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set(ByVal value As Date)
                ' Example: setting dtImposicao to a date while dtImposicaoSpecified stays False
                ' sends no date; the receiver sees the element as missing.
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this flag True while dtImposicao is still Date.MinValue writes that
                ' minimum date value.
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set(ByVal value As Date)
                ' Same value-then-notify order as every setter, so handlers read the new date.
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDocSpecified() As Boolean
            Get
                Return Me.dthDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set(ByVal value As Date)
                ' dthNovaDoc is stored without any comparison to dthDoc; no order between the
                ' dates is enforced.
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set(ByVal value As String)
                ' Order 7 places nomeDocto after the three date elements in the output.
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set(ByVal value As String)
                ' nroDoc is text, unlike the numeric nroIntDocExterno, so its format is not
                ' checked here.
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set(ByVal value As Integer)
                ' Paired with nroIntDocExternoSpecified; both must be set before the value is
                ' sent.
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                ' Same name and flag pattern as varaED.nroIntVara; the record can also carry a
                ' full varaED, and this code does not keep the two in sync.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set(ByVal value As String)
                ' nroProcesso is a String, so any formatting in it is kept exactly as given.
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set(ByVal value As Long)
                ' A Long identifier; it is only written when nroProtocoloSpecified is True.
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set(ByVal value As tipoDocumentoExternoED)
                ' Replaces the nested reference; changes made later inside that object do not
                ' raise this object's event.
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set(ByVal value As Short)
                ' Short value at Order 15, governed by tpDoctoEfeitoSuspensivoSpecified like the
                ' other value types.
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set(ByVal value As varaED)
                ' Assigning a different varaED raises "varaED" here, but edits made inside the
                ' assigned varaED raise only on that instance.
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property

        ''' <summary>
        ''' Event for this outer record only; a listener must subscribe to the nested objects
        ''' separately to hear their changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The notify helper shared by all of this class's setters, including the Specified flags.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
