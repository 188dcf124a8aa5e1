' Holds one record as a flat set of typed values that XmlSerializer maps to and from an XML
' element, inheriting from teltalixED. Each value has a private backing field and a public
' property; every setter stores the value and then calls RaisePropertyChanged, so listeners are
' told of each write. Each numeric element has a Boolean partner ending in Specified, which
' decides whether that element is written and records whether it was read. String, array and
' object elements need no partner because Nothing already means absent. Element order in the XML
' is fixed by the Order values 0 to 66, not by where the properties sit in the class.
Namespace GpnProcessoPenalidadeManualWS
''' <summary>
''' The XmlTypeAttribute namespace ties this type to the schema type it maps to, so changing it
''' breaks matching with incoming documents. SerializableAttribute also allows runtime serialization
''' of the private fields, and DebuggerStepThroughAttribute makes the debugger step over these
''' accessors.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
Public Class condutorED
    Inherits ZALVORO.GpnProcessoPenalidadeManualWS.teltalixED
    
    ''' <summary>
    ''' SByte holds only -128 to 127; an incoming element with a value outside that range, or with a
    ''' fraction, makes deserialization fail instead of being clipped. Before anything is assigned
    ''' the field is 0, which cannot be told apart from a real 0 without the flag below.
    ''' </summary>
    Private ativRemuneradaField As SByte
    
    ''' <summary>
    ''' Each field ending in FieldSpecified pairs with the value field just above it and starts as
    ''' False, so a new instance writes none of its numeric elements until a caller sets the flag.
    ''' </summary>
    Private ativRemuneradaFieldSpecified As Boolean
    
    Private bincoField As SByte
    
    Private bincoFieldSpecified As Boolean
    
    ''' <summary>
    ''' String fields need no flag: a Nothing value makes the serializer skip the element, and a
    ''' missing element leaves the field Nothing after reading. An empty string is different and is
    ''' written as an empty element.
    ''' </summary>
    Private categ2rField As String
    
    Private categ4rField As String
    
    Private categMax2rField As String
    
    Private categMax4rField As String
    
    Private categoriaField As String
    
    ''' <summary>
    ''' Integer, so any leading zeros in the incoming text are lost on reading and are not written
    ''' back; a value read as 01234 comes back out as 1234.
    ''' </summary>
    Private cepEnderField As Integer
    
    Private cepEnderFieldSpecified As Boolean
    
    Private codEscolaridadeField As SByte
    
    Private codEscolaridadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Long fields take values up to about 9.2 quintillion, wider than the Integer fields, so
    ''' values that would overflow an Integer still parse here.
    ''' </summary>
    Private codIndivField As Long
    
    Private codIndivFieldSpecified As Boolean
    
    Private codLocalNascField As Integer
    
    Private codLocalNascFieldSpecified As Boolean
    
    Private codMunicField As Integer
    
    Private codMunicFieldSpecified As Boolean
    
    ''' <summary>
    ''' Short limits this element to -32768 to 32767; larger incoming values make reading fail.
    ''' </summary>
    Private codRetField As Short
    
    Private codRetFieldSpecified As Boolean
    
    Private codSituacaoField As SByte
    
    Private codSituacaoFieldSpecified As Boolean
    
    Private complementoField As String
    
    Private cpfField As Long
    
    Private cpfFieldSpecified As Boolean
    
    Private dddField As String
    
    Private descLocalNascField As String
    
    Private descMunicField As String
    
    Private descTpDoctoField As String
    
    Private descTpRegistroField As String
    
    Private identidadeField As String
    
    Private indLocalNascField As SByte
    
    Private indLocalNascFieldSpecified As Boolean
    
    Private indObsField As SByte
    
    Private indObsFieldSpecified As Boolean
    
    Private indRecolheField As SByte
    
    Private indRecolheFieldSpecified As Boolean
    
    ''' <summary>
    ''' The three list fields hold Object arrays, so the element type of their items is not fixed at
    ''' compile time; a list left as Nothing writes no elements at all.
    ''' </summary>
    Private listaObservacaoCondutorField() As Object
    
    Private listaObservacoesField() As Object
    
    Private listaRestricoesMedField() As Object
    
    Private logradField As Integer
    
    Private logradFieldSpecified As Boolean
    
    Private maeField As String
    
    Private mortoField As SByte
    
    Private mortoFieldSpecified As Boolean
    
    Private msgRecolheField As String
    
    Private nacionalidadeField As SByte
    
    Private nacionalidadeFieldSpecified As Boolean
    
    Private nomeField As String
    
    Private nomeRuaField As String
    
    Private nroField As String
    
    Private nroFoneField As String
    
    Private nroFormCnhField As Long
    
    Private nroFormCnhFieldSpecified As Boolean
    
    Private orgaoIdentField As String
    
    Private paiField As String
    
    Private permissaoField As SByte
    
    Private permissaoFieldSpecified As Boolean
    
    Private pguField As Long
    
    Private pguFieldSpecified As Boolean
    
    Private pontosAgConfirmacaoField As String
    
    Private pontosConfirmadosField As String
    
    Private quadroObsField As String
    
    Private registroField As Long
    
    Private registroFieldSpecified As Boolean
    
    Private samd1aHabField As Integer
    
    Private samd1aHabFieldSpecified As Boolean
    
    Private samdEmissaoField As Integer
    
    Private samdEmissaoFieldSpecified As Boolean
    
    Private samdNascField As Integer
    
    Private samdNascFieldSpecified As Boolean
    
    Private samdObitoField As Integer
    
    Private samdObitoFieldSpecified As Boolean
    
    Private samdValidField As Integer
    
    Private samdValidFieldSpecified As Boolean
    
    Private sexoField As SByte
    
    Private sexoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference to another serializable type; when Nothing its element is left out, otherwise its
    ''' own properties are written nested inside this element.
    ''' </summary>
    Private sitHabilitacaoField As ZALVORO.GpnProcessoPenalidadeManualWS.sitHabilitacaoED
    
    Private situacaoCnhField As String
    
    Private situacaoCondField As String
    
    Private tipoRuaField As String
    
    Private tpDoctoField As SByte
    
    Private tpDoctoFieldSpecified As Boolean
    
    Private tpRegistroField As SByte
    
    Private tpRegistroFieldSpecified As Boolean
    
    Private uf1aHabField As String
    
    Private ufDominioField As String
    
    Private ufEndField As String
    
    Private ufIdentField As String
    
    Private ufNascField As String
    
    Private ufPguField As String
    
    Private ufSolTransfField As String
    
    Private ultRenachFotoField As String
    
    Private vedAtivRemunField As SByte
    
    Private vedAtivRemunFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 puts this element first among this class's own elements; once one member carries an
    ''' Order, XmlSerializer demands one on every serialized member, so any new property needs its
    ''' own unused number. Unqualified form writes the element name without a namespace.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property ativRemunerada() As SByte
        Get
            ' Returns the stored value even when ativRemuneradaSpecified is False, so reading 0
            ' here does not show whether the element was present.
            Return Me.ativRemuneradaField
        End Get
        Set
            Me.ativRemuneradaField = value
            ' RaisePropertyChanged comes from teltalixED. The name is passed as a literal string,
            ' so renaming the property means updating this text too, or the notice keeps carrying
            ' the old name.
            Me.RaisePropertyChanged("ativRemunerada")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer finds it by the name ending
    ''' in Specified. When writing, the ativRemunerada element appears only while this is True; when
    ''' reading, the serializer sets it True if the element was present.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ativRemuneradaSpecified() As Boolean
        Get
            Return Me.ativRemuneradaFieldSpecified
        End Get
        Set
            ' Setting this flag does not touch the value, and setting the value does not set this
            ' flag; a caller that assigns ativRemunerada = 5 but leaves this False still sends no
            ' element.
            Me.ativRemuneradaFieldSpecified = value
            ' The flag change raises its own notice under the Specified name, separate from the
            ' notice for the value, so a listener watching only the value name misses changes to
            ' presence.
            Me.RaisePropertyChanged("ativRemuneradaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places binco directly after ativRemunerada; swapping Order numbers changes the
    ''' element sequence the receiving side sees even if nothing else changes.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property binco() As SByte
        Get
            Return Me.bincoField
        End Get
        Set
            ' The setter does not compare the new value with the old one, so RaisePropertyChanged
            ' is called even when the same value is assigned again.
            Me.bincoField = value
            Me.RaisePropertyChanged("binco")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bincoSpecified() As Boolean
        Get
            Return Me.bincoFieldSpecified
        End Get
        Set
            Me.bincoFieldSpecified = value
            Me.RaisePropertyChanged("bincoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Strings carry no length or content checks here; whatever is assigned, including an empty
    ''' string, goes into the XML as given, and only Nothing drops the element.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property categ2r() As String
        Get
            Return Me.categ2rField
        End Get
        Set
            ' Unlike the numeric setters, nothing else has to be set for this value to be written;
            ' any non-Nothing string is enough.
            Me.categ2rField = value
            Me.RaisePropertyChanged("categ2r")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property categ4r() As String
        Get
            Return Me.categ4rField
        End Get
        Set
            Me.categ4rField = value
            Me.RaisePropertyChanged("categ4r")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property categMax2r() As String
        Get
            Return Me.categMax2rField
        End Get
        Set
            Me.categMax2rField = value
            Me.RaisePropertyChanged("categMax2r")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property categMax4r() As String
        Get
            Return Me.categMax4rField
        End Get
        Set
            Me.categMax4rField = value
            Me.RaisePropertyChanged("categMax4r")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property categoria() As String
        Get
            Return Me.categoriaField
        End Get
        Set
            Me.categoriaField = value
            Me.RaisePropertyChanged("categoria")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: with cepEnder = 0 and cepEnderSpecified False, no cepEnder element is written;
    ''' with the flag True, the element is written with text 0. Both cases read back as 0 in this
    ''' property, and only the flag tells them apart.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property cepEnder() As Integer
        Get
            Return Me.cepEnderField
        End Get
        Set
            Me.cepEnderField = value
            Me.RaisePropertyChanged("cepEnder")
        End Set
    End Property
    
    ''' <summary>
    ''' After reading a document without a cepEnder element this stays False and cepEnder keeps its
    ''' default 0, so code that uses cepEnder should check this first.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cepEnderSpecified() As Boolean
        Get
            Return Me.cepEnderFieldSpecified
        End Get
        Set
            Me.cepEnderFieldSpecified = value
            Me.RaisePropertyChanged("cepEnderSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property codEscolaridade() As SByte
        Get
            Return Me.codEscolaridadeField
        End Get
        Set
            Me.codEscolaridadeField = value
            Me.RaisePropertyChanged("codEscolaridade")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codEscolaridadeSpecified() As Boolean
        Get
            Return Me.codEscolaridadeFieldSpecified
        End Get
        Set
            Me.codEscolaridadeFieldSpecified = value
            Me.RaisePropertyChanged("codEscolaridadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same presence rule as the other numeric elements: a value assigned here is lost on the wire
    ''' unless codIndivSpecified is also set True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property codIndiv() As Long
        Get
            Return Me.codIndivField
        End Get
        Set
            Me.codIndivField = value
            Me.RaisePropertyChanged("codIndiv")
        End Set
    End Property
    
    ''' <summary>
    ''' Callers that copy values between instances need to copy this flag as well, or the copy
    ''' writes no codIndiv element even when the value matches.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codIndivSpecified() As Boolean
        Get
            Return Me.codIndivFieldSpecified
        End Get
        Set
            Me.codIndivFieldSpecified = value
            Me.RaisePropertyChanged("codIndivSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
    Public Property codLocalNasc() As Integer
        Get
            Return Me.codLocalNascField
        End Get
        Set
            Me.codLocalNascField = value
            Me.RaisePropertyChanged("codLocalNasc")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codLocalNascSpecified() As Boolean
        Get
            Return Me.codLocalNascFieldSpecified
        End Get
        Set
            Me.codLocalNascFieldSpecified = value
            Me.RaisePropertyChanged("codLocalNascSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
    Public Property codMunic() As Integer
        Get
            Return Me.codMunicField
        End Get
        Set
            Me.codMunicField = value
            Me.RaisePropertyChanged("codMunic")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codMunicSpecified() As Boolean
        Get
            Return Me.codMunicFieldSpecified
        End Get
        Set
            Me.codMunicFieldSpecified = value
            Me.RaisePropertyChanged("codMunicSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' codRet is the only Short element; a value above 32767 arriving in XML makes deserialization
    ''' of the whole object fail, not just this member.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property codRet() As Short
        Get
            Return Me.codRetField
        End Get
        Set
            Me.codRetField = value
            Me.RaisePropertyChanged("codRet")
        End Set
    End Property
    
    ''' <summary>
    ''' False after reading when the element is absent, leaving codRet at 0; a genuine 0 in the XML
    ''' sets this True instead.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codRetSpecified() As Boolean
        Get
            Return Me.codRetFieldSpecified
        End Get
        Set
            Me.codRetFieldSpecified = value
            Me.RaisePropertyChanged("codRetSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
    Public Property codSituacao() As SByte
        Get
            Return Me.codSituacaoField
        End Get
        Set
            Me.codSituacaoField = value
            Me.RaisePropertyChanged("codSituacao")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codSituacaoSpecified() As Boolean
        Get
            Return Me.codSituacaoFieldSpecified
        End Get
        Set
            Me.codSituacaoFieldSpecified = value
            Me.RaisePropertyChanged("codSituacaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' No Specified partner here because String already has Nothing to mean absent.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property complemento() As String
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
            Me.RaisePropertyChanged("complemento")
        End Set
    End Property
    
    ''' <summary>
    ''' cpf is a Long, so its text is read as a number; leading zeros in the XML text are dropped,
    ''' and a value with 11 digits such as 12345678901 reads back as 12345678901 but 01234567890
    ''' reads back as 1234567890 and is written without the leading 0.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property cpf() As Long
        Get
            Return Me.cpfField
        End Get
        Set
            Me.cpfField = value
            Me.RaisePropertyChanged("cpf")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True alongside cpf for the number to be sent; assigning cpf alone leaves this False.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cpfSpecified() As Boolean
        Get
            Return Me.cpfFieldSpecified
        End Get
        Set
            Me.cpfFieldSpecified = value
            Me.RaisePropertyChanged("cpfSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
    Public Property ddd() As String
        Get
            Return Me.dddField
        End Get
        Set
            Me.dddField = value
            Me.RaisePropertyChanged("ddd")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain text element with no partner flag; an assigned empty string still produces an element.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
    Public Property descLocalNasc() As String
        Get
            Return Me.descLocalNascField
        End Get
        Set
            Me.descLocalNascField = value
            Me.RaisePropertyChanged("descLocalNasc")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
    Public Property descMunic() As String
        Get
            Return Me.descMunicField
        End Get
        Set
            Me.descMunicField = value
            Me.RaisePropertyChanged("descMunic")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
    Public Property descTpDocto() As String
        Get
            Return Me.descTpDoctoField
        End Get
        Set
            Me.descTpDoctoField = value
            Me.RaisePropertyChanged("descTpDocto")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
    Public Property descTpRegistro() As String
        Get
            Return Me.descTpRegistroField
        End Get
        Set
            Me.descTpRegistroField = value
            Me.RaisePropertyChanged("descTpRegistro")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
    Public Property identidade() As String
        Get
            Return Me.identidadeField
        End Get
        Set
            Me.identidadeField = value
            Me.RaisePropertyChanged("identidade")
        End Set
    End Property
    
    ''' <summary>
    ''' Same SByte rule as the others: the XML text must parse as a whole number in the signed byte
    ''' range.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
    Public Property indLocalNasc() As SByte
        Get
            Return Me.indLocalNascField
        End Get
        Set
            Me.indLocalNascField = value
            Me.RaisePropertyChanged("indLocalNasc")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indLocalNascSpecified() As Boolean
        Get
            Return Me.indLocalNascFieldSpecified
        End Get
        Set
            Me.indLocalNascFieldSpecified = value
            Me.RaisePropertyChanged("indLocalNascSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
    Public Property indObs() As SByte
        Get
            Return Me.indObsField
        End Get
        Set
            Me.indObsField = value
            Me.RaisePropertyChanged("indObs")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indObsSpecified() As Boolean
        Get
            Return Me.indObsFieldSpecified
        End Get
        Set
            Me.indObsFieldSpecified = value
            Me.RaisePropertyChanged("indObsSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
    Public Property indRecolhe() As SByte
        Get
            Return Me.indRecolheField
        End Get
        Set
            Me.indRecolheField = value
            Me.RaisePropertyChanged("indRecolhe")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indRecolheSpecified() As Boolean
        Get
            Return Me.indRecolheFieldSpecified
        End Get
        Set
            Me.indRecolheFieldSpecified = value
            Me.RaisePropertyChanged("indRecolheSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item is written as its own element named listaObservacaoCondutor, repeated side
    ''' by side with no wrapping element. IsNullable True means a Nothing item inside the array is
    ''' written as an element marked nil instead of being skipped. Because items are typed Object,
    ''' each item's runtime type must be one the serializer can handle, or writing fails.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("listaObservacaoCondutor", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=25)>  _
    Public Property listaObservacaoCondutor() As Object()
        Get
            ' The getter returns the stored array itself, so changing items through it raises no
            ' notice; only assigning a whole array through the setter does.
            Return Me.listaObservacaoCondutorField
        End Get
        Set
            ' An empty array and Nothing both produce no listaObservacaoCondutor elements, so
            ' after a round trip an empty array may come back as Nothing.
            Me.listaObservacaoCondutorField = value
            Me.RaisePropertyChanged("listaObservacaoCondutor")
        End Set
    End Property
    
    ''' <summary>
    ''' Same repeated-element layout as listaObservacaoCondutor: the items become consecutive
    ''' listaObservacoes elements at Order 26, between listaObservacaoCondutor and
    ''' listaRestricoesMed.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("listaObservacoes", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
    Public Property listaObservacoes() As Object()
        Get
            Return Me.listaObservacoesField
        End Get
        Set
            ' Replacing the array raises one notice for the whole list, not one per item.
            Me.listaObservacoesField = value
            Me.RaisePropertyChanged("listaObservacoes")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Object array rules: repeated listaRestricoesMed elements, nil marking for Nothing
    ''' items, and item types the serializer must be able to handle.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("listaRestricoesMed", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=27)>  _
    Public Property listaRestricoesMed() As Object()
        Get
            ' Returned by reference like the other lists, so edits made through the returned array
            ' change this object silently.
            Return Me.listaRestricoesMedField
        End Get
        Set
            Me.listaRestricoesMedField = value
            Me.RaisePropertyChanged("listaRestricoesMed")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer element with a Specified partner; note that it is an Integer while the neighbouring
    ''' nomeRua, nro and tipoRua values are strings.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
    Public Property lograd() As Integer
        Get
            Return Me.logradField
        End Get
        Set
            Me.logradField = value
            Me.RaisePropertyChanged("lograd")
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False keeps lograd out of the XML even when lograd holds a nonzero value.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property logradSpecified() As Boolean
        Get
            Return Me.logradFieldSpecified
        End Get
        Set
            Me.logradFieldSpecified = value
            Me.RaisePropertyChanged("logradSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
    Public Property mae() As String
        Get
            Return Me.maeField
        End Get
        Set
            Me.maeField = value
            Me.RaisePropertyChanged("mae")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a signed byte, not a Boolean, so the serializer accepts any number from -128 to
    ''' 127 here and nothing restricts it to particular values.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
    Public Property morto() As SByte
        Get
            Return Me.mortoField
        End Get
        Set
            Me.mortoField = value
            Me.RaisePropertyChanged("morto")
        End Set
    End Property
    
    ''' <summary>
    ''' When this is False no morto element is written, which the receiving side sees as absent
    ''' rather than 0.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property mortoSpecified() As Boolean
        Get
            Return Me.mortoFieldSpecified
        End Get
        Set
            Me.mortoFieldSpecified = value
            Me.RaisePropertyChanged("mortoSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
    Public Property msgRecolhe() As String
        Get
            Return Me.msgRecolheField
        End Get
        Set
            Me.msgRecolheField = value
            Me.RaisePropertyChanged("msgRecolhe")
        End Set
    End Property
    
    ''' <summary>
    ''' Numeric code in an SByte with its own Specified flag; the code values themselves are not
    ''' checked here.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
    Public Property nacionalidade() As SByte
        Get
            Return Me.nacionalidadeField
        End Get
        Set
            Me.nacionalidadeField = value
            Me.RaisePropertyChanged("nacionalidade")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nacionalidadeSpecified() As Boolean
        Get
            Return Me.nacionalidadeFieldSpecified
        End Get
        Set
            Me.nacionalidadeFieldSpecified = value
            Me.RaisePropertyChanged("nacionalidadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text element at Order 33; moving it in the sequence changes where it appears in the
    ''' XML.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
    Public Property nome() As String
        Get
            Return Me.nomeField
        End Get
        Set
            Me.nomeField = value
            Me.RaisePropertyChanged("nome")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
    Public Property nomeRua() As String
        Get
            Return Me.nomeRuaField
        End Get
        Set
            Me.nomeRuaField = value
            Me.RaisePropertyChanged("nomeRua")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
    Public Property nro() As String
        Get
            Return Me.nroField
        End Get
        Set
            Me.nroField = value
            Me.RaisePropertyChanged("nro")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
    Public Property nroFone() As String
        Get
            Return Me.nroFoneField
        End Get
        Set
            Me.nroFoneField = value
            Me.RaisePropertyChanged("nroFone")
        End Set
    End Property
    
    ''' <summary>
    ''' Long with a Specified partner; assigning a value without setting nroFormCnhSpecified sends
    ''' nothing for this element.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
    Public Property nroFormCnh() As Long
        Get
            Return Me.nroFormCnhField
        End Get
        Set
            Me.nroFormCnhField = value
            Me.RaisePropertyChanged("nroFormCnh")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroFormCnhSpecified() As Boolean
        Get
            Return Me.nroFormCnhFieldSpecified
        End Get
        Set
            Me.nroFormCnhFieldSpecified = value
            Me.RaisePropertyChanged("nroFormCnhSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
    Public Property orgaoIdent() As String
        Get
            Return Me.orgaoIdentField
        End Get
        Set
            Me.orgaoIdentField = value
            Me.RaisePropertyChanged("orgaoIdent")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
    Public Property pai() As String
        Get
            Return Me.paiField
        End Get
        Set
            Me.paiField = value
            Me.RaisePropertyChanged("pai")
        End Set
    End Property
    
    ''' <summary>
    ''' SByte code with its own Specified flag; assign both together when building a request.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
    Public Property permissao() As SByte
        Get
            Return Me.permissaoField
        End Get
        Set
            Me.permissaoField = value
            Me.RaisePropertyChanged("permissao")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property permissaoSpecified() As Boolean
        Get
            Return Me.permissaoFieldSpecified
        End Get
        Set
            Me.permissaoFieldSpecified = value
            Me.RaisePropertyChanged("permissaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Long with a Specified partner; a 0 read back means absent only if pguSpecified is False.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
    Public Property pgu() As Long
        Get
            Return Me.pguField
        End Get
        Set
            Me.pguField = value
            Me.RaisePropertyChanged("pgu")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pguSpecified() As Boolean
        Get
            Return Me.pguFieldSpecified
        End Get
        Set
            Me.pguFieldSpecified = value
            Me.RaisePropertyChanged("pguSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a String, so whatever text arrives is stored as is with no numeric parsing or range
    ''' check, unlike the numeric elements.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
    Public Property pontosAgConfirmacao() As String
        Get
            Return Me.pontosAgConfirmacaoField
        End Get
        Set
            Me.pontosAgConfirmacaoField = value
            Me.RaisePropertyChanged("pontosAgConfirmacao")
        End Set
    End Property
    
    ''' <summary>
    ''' Also a String, so any sum or comparison with pontosAgConfirmacao needs parsing first, and
    ''' that parse can fail on non-numeric text.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
    Public Property pontosConfirmados() As String
        Get
            Return Me.pontosConfirmadosField
        End Get
        Set
            Me.pontosConfirmadosField = value
            Me.RaisePropertyChanged("pontosConfirmados")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
    Public Property quadroObs() As String
        Get
            Return Me.quadroObsField
        End Get
        Set
            Me.quadroObsField = value
            Me.RaisePropertyChanged("quadroObs")
        End Set
    End Property
    
    ''' <summary>
    ''' Long with a Specified partner; like cpf, leading zeros in the incoming text do not survive
    ''' the round trip.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
    Public Property registro() As Long
        Get
            Return Me.registroField
        End Get
        Set
            Me.registroField = value
            Me.RaisePropertyChanged("registro")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True for registro to be sent; it is set True by the serializer whenever a
    ''' registro element is read.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property registroSpecified() As Boolean
        Get
            Return Me.registroFieldSpecified
        End Get
        Set
            Me.registroFieldSpecified = value
            Me.RaisePropertyChanged("registroSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The samd elements are plain Integers with no date parsing or checks here, so any whole
    ''' number in the Integer range is accepted and written back unchanged.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
    Public Property samd1aHab() As Integer
        Get
            Return Me.samd1aHabField
        End Get
        Set
            Me.samd1aHabField = value
            Me.RaisePropertyChanged("samd1aHab")
        End Set
    End Property
    
    ''' <summary>
    ''' False after reading when no samd1aHab element was present; samd1aHab then holds 0.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property samd1aHabSpecified() As Boolean
        Get
            Return Me.samd1aHabFieldSpecified
        End Get
        Set
            Me.samd1aHabFieldSpecified = value
            Me.RaisePropertyChanged("samd1aHabSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Integer rule as samd1aHab; the value is stored as received.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
    Public Property samdEmissao() As Integer
        Get
            Return Me.samdEmissaoField
        End Get
        Set
            Me.samdEmissaoField = value
            Me.RaisePropertyChanged("samdEmissao")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property samdEmissaoSpecified() As Boolean
        Get
            Return Me.samdEmissaoFieldSpecified
        End Get
        Set
            Me.samdEmissaoFieldSpecified = value
            Me.RaisePropertyChanged("samdEmissaoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with a Specified partner; nothing here relates this value to the other samd values.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
    Public Property samdNasc() As Integer
        Get
            Return Me.samdNascField
        End Get
        Set
            Me.samdNascField = value
            Me.RaisePropertyChanged("samdNasc")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property samdNascSpecified() As Boolean
        Get
            Return Me.samdNascFieldSpecified
        End Get
        Set
            Me.samdNascFieldSpecified = value
            Me.RaisePropertyChanged("samdNascSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with its own Specified flag; leaving the flag False omits the element even if a
    ''' value was assigned.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
    Public Property samdObito() As Integer
        Get
            Return Me.samdObitoField
        End Get
        Set
            Me.samdObitoField = value
            Me.RaisePropertyChanged("samdObito")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property samdObitoSpecified() As Boolean
        Get
            Return Me.samdObitoFieldSpecified
        End Get
        Set
            Me.samdObitoFieldSpecified = value
            Me.RaisePropertyChanged("samdObitoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern: the value is written only while samdValidSpecified is True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
    Public Property samdValid() As Integer
        Get
            Return Me.samdValidField
        End Get
        Set
            Me.samdValidField = value
            Me.RaisePropertyChanged("samdValid")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property samdValidSpecified() As Boolean
        Get
            Return Me.samdValidFieldSpecified
        End Get
        Set
            Me.samdValidFieldSpecified = value
            Me.RaisePropertyChanged("samdValidSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' SByte code with a Specified partner; no check limits it to particular codes.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
    Public Property sexo() As SByte
        Get
            Return Me.sexoField
        End Get
        Set
            Me.sexoField = value
            Me.RaisePropertyChanged("sexo")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sexoSpecified() As Boolean
        Get
            Return Me.sexoFieldSpecified
        End Get
        Set
            Me.sexoFieldSpecified = value
            Me.RaisePropertyChanged("sexoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds a nested sitHabilitacaoED; the getter returns the same instance, so changes made to
    ''' its properties do not raise a notice on this object.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
    Public Property sitHabilitacao() As ZALVORO.GpnProcessoPenalidadeManualWS.sitHabilitacaoED
        Get
            Return Me.sitHabilitacaoField
        End Get
        Set
            ' Only assigning a different instance, or Nothing, raises sitHabilitacao here; Nothing
            ' removes the nested element from the XML.
            Me.sitHabilitacaoField = value
            Me.RaisePropertyChanged("sitHabilitacao")
        End Set
    End Property
    
    ''' <summary>
    ''' Text element; unrelated in this code to the nested sitHabilitacao value, so the two can
    ''' disagree.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
    Public Property situacaoCnh() As String
        Get
            Return Me.situacaoCnhField
        End Get
        Set
            Me.situacaoCnhField = value
            Me.RaisePropertyChanged("situacaoCnh")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
    Public Property situacaoCond() As String
        Get
            Return Me.situacaoCondField
        End Get
        Set
            Me.situacaoCondField = value
            Me.RaisePropertyChanged("situacaoCond")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
    Public Property tipoRua() As String
        Get
            Return Me.tipoRuaField
        End Get
        Set
            Me.tipoRuaField = value
            Me.RaisePropertyChanged("tipoRua")
        End Set
    End Property
    
    ''' <summary>
    ''' SByte code paired with the text in descTpDocto; nothing here keeps the two consistent.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
    Public Property tpDocto() As SByte
        Get
            Return Me.tpDoctoField
        End Get
        Set
            Me.tpDoctoField = value
            Me.RaisePropertyChanged("tpDocto")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpDoctoSpecified() As Boolean
        Get
            Return Me.tpDoctoFieldSpecified
        End Get
        Set
            Me.tpDoctoFieldSpecified = value
            Me.RaisePropertyChanged("tpDoctoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' SByte code paired with descTpRegistro text; each is set on its own and neither updates the
    ''' other.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
    Public Property tpRegistro() As SByte
        Get
            Return Me.tpRegistroField
        End Get
        Set
            Me.tpRegistroField = value
            Me.RaisePropertyChanged("tpRegistro")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpRegistroSpecified() As Boolean
        Get
            Return Me.tpRegistroFieldSpecified
        End Get
        Set
            Me.tpRegistroFieldSpecified = value
            Me.RaisePropertyChanged("tpRegistroSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The uf strings are plain text with no length check; an assigned value of any length is
    ''' written as is.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
    Public Property uf1aHab() As String
        Get
            Return Me.uf1aHabField
        End Get
        Set
            Me.uf1aHabField = value
            Me.RaisePropertyChanged("uf1aHab")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
    Public Property ufDominio() As String
        Get
            Return Me.ufDominioField
        End Get
        Set
            Me.ufDominioField = value
            Me.RaisePropertyChanged("ufDominio")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
    Public Property ufEnd() As String
        Get
            Return Me.ufEndField
        End Get
        Set
            Me.ufEndField = value
            Me.RaisePropertyChanged("ufEnd")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
    Public Property ufIdent() As String
        Get
            Return Me.ufIdentField
        End Get
        Set
            Me.ufIdentField = value
            Me.RaisePropertyChanged("ufIdent")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
    Public Property ufNasc() As String
        Get
            Return Me.ufNascField
        End Get
        Set
            Me.ufNascField = value
            Me.RaisePropertyChanged("ufNasc")
        End Set
    End Property
    
    ''' <summary>
    ''' Text element at Order 63; pgu itself is numeric but this related value is a String.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
    Public Property ufPgu() As String
        Get
            Return Me.ufPguField
        End Get
        Set
            Me.ufPguField = value
            Me.RaisePropertyChanged("ufPgu")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
    Public Property ufSolTransf() As String
        Get
            Return Me.ufSolTransfField
        End Get
        Set
            Me.ufSolTransfField = value
            Me.RaisePropertyChanged("ufSolTransf")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as text, so it is passed through without parsing.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
    Public Property ultRenachFoto() As String
        Get
            Return Me.ultRenachFotoField
        End Get
        Set
            Me.ultRenachFotoField = value
            Me.RaisePropertyChanged("ultRenachFoto")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 66 makes this the last element this class writes; a new property added after it would
    ''' take Order 67.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
    Public Property vedAtivRemun() As SByte
        Get
            Return Me.vedAtivRemunField
        End Get
        Set
            Me.vedAtivRemunField = value
            Me.RaisePropertyChanged("vedAtivRemun")
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the Specified flags; like the others it must be True for vedAtivRemun to appear, and
    ''' the serializer sets it True on reading the element.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vedAtivRemunSpecified() As Boolean
        Get
            Return Me.vedAtivRemunFieldSpecified
        End Get
        Set
            Me.vedAtivRemunFieldSpecified = value
            Me.RaisePropertyChanged("vedAtivRemunSpecified")
        End Set
    End Property
    
End Class
End Namespace
