' Defines the XML shapes a SOAP client exchanges with a driver-record service, in two families.
' The first is property-based data classes (request and response bodies and the enderCondutorGpnED
' record) whose setters store a value and then raise PropertyChanged, so bound UI can follow
' edits. The second is message wrappers whose public fields are the single body part; the
' attributes make the client wrap that part in an element named after the operation. A call runs
' one way: build a condutorGpnED (or processoPenalidadeED), pass it to a request wrapper's
' constructor, send it, and read the reply wrapper's return field. Instances share no state, and
' only value-type elements depend on companion Specified flags to reach the wire.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCondutorWS

    ''' <summary>
    ''' Reply body for the consultaCNHRecolhidaGPN operation, holding one recolhimentoCNHGpnED under
    ''' the element name return; the namespace in XmlTypeAttribute must match the service's, or the
    ''' reply's elements will not bind and the property stays Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class consultaCNHRecolhidaGPNResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for the return property, Nothing until a reply is read or a caller assigns
        ''' it.
        ''' </summary>
        Private returnField As recolhimentoCNHGpnED

        ''' <summary>
        ''' Unqualified form puts the child element in no namespace, even though the enclosing type
        ''' has one; Order 0 fixes it as the first and only element in the sequence. The property is
        ''' bracketed because Return is a Visual Basic keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As recolhimentoCNHGpnED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised after the assignment and on every set, even when the new value equals the
                ' old one, so listeners may see repeated notifications.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Single event that all setters in this class report through; the argument carries the
        ''' property name as a string, so renaming a property without changing its literal silently
        ''' breaks bindings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work the same whether or
        ''' not anything listens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the consultaCNHRecolhidaGPN operation: the lookup key travels as one
    ''' condutorGpnED in an element named arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class consultaCNHRecolhidaGPN
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the request's only argument; if left Nothing the arg0 element is simply not
        ''' written.
        ''' </summary>
        Private arg0Field As condutorGpnED

        ''' <summary>
        ''' Order 0 and unqualified form match the reply classes, so request and reply bodies follow
        ''' the same element conventions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As condutorGpnED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notification name is the literal arg0 and must stay equal to the property name
                ' for bindings to update.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Same single-event pattern as the other property-based classes; each class declares its
        ''' own event, since none inherits from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected rather than private so a derived class could reuse it for extra properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body for consultaCondutorPorFormRenach, returning one condutorGpnED rather than a
    ''' list, so at most one record comes back per call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class consultaCondutorPorFormRenachResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing here after reading a reply means the return element was absent.
        ''' </summary>
        Private returnField As condutorGpnED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As condutorGpnED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised only through the setter; assigning returnField directly inside the class
                ' would bypass notification.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Identical helper to the other classes; each copy only notifies listeners on its own
        ''' instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Address-style record with two parallel groups of string elements (the enderHab prefix and
    ''' the enderPostal prefix) plus numeric identifiers and session data, serialized in the fixed
    ''' order given by each Order value from 0 to 12.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class enderCondutorGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Value type, so it cannot be Nothing; whether it is written depends on codIndivSpecified
        ''' rather than on its value.
        ''' </summary>
        Private codIndivField As Long

        ''' <summary>
        ''' Companion flag: the serializer writes codIndiv only when this is True, and sets it True
        ''' on reading when the element was present.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Nested session object, serialized as its own element group; Nothing omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Strings are reference types and need no Specified flag: Nothing omits the element, while
        ''' an empty string writes an empty element.
        ''' </summary>
        Private enderHABField As String

        Private enderHabCepField As String

        Private enderHabMunicipioField As String

        Private enderHabUfField As String

        Private enderPostalField As String

        Private enderPostalCepField As String

        ''' <summary>
        ''' SByte accepts only -128 to 127; a larger number in incoming XML makes deserialization
        ''' fail rather than wrap around.
        ''' </summary>
        Private enderPostalCodGddOrigemField As SByte

        ''' <summary>
        ''' Flag for enderPostalCodGddOrigem, following the same rule as codIndivFieldSpecified.
        ''' </summary>
        Private enderPostalCodGddOrigemFieldSpecified As Boolean

        Private enderPostalMunicipioField As String

        Private enderPostalPlacaVeiculoField As String

        Private enderPostalUfField As String

        ''' <summary>
        ''' Integer element with its own Specified flag, so a reply can distinguish an absent rowNum
        ''' from a real 0.
        ''' </summary>
        Private rowNumField As Integer

        Private rowNumFieldSpecified As Boolean

        ''' <summary>
        ''' Order values 0 to 12 must stay unique and in step with the schema's element sequence;
        ''' inserting a member means renumbering the ones after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                ' Setting codIndiv alone does not flip codIndivSpecified; for example codIndiv = 5
                ' with the flag False still sends no codIndiv element.
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; the serializer finds it by the name
        ''' codIndiv plus Specified, so renaming either side breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' The flag change is announced separately, so a listener may get two notifications
                ' when a caller sets value and flag together.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places session data straight after codIndiv and before every address string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' First of the enderHab group; the name enderHAB differs in casing from its siblings, and
        ''' that exact spelling is the XML element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property enderHAB() As String
            Get
                Return Me.enderHABField
            End Get
            Set
                Me.enderHABField = value
                Me.RaisePropertyChanged("enderHAB")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property enderHabCep() As String
            Get
                Return Me.enderHabCepField
            End Get
            Set
                Me.enderHabCepField = value
                Me.RaisePropertyChanged("enderHabCep")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property enderHabMunicipio() As String
            Get
                Return Me.enderHabMunicipioField
            End Get
            Set
                Me.enderHabMunicipioField = value
                Me.RaisePropertyChanged("enderHabMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property enderHabUf() As String
            Get
                Return Me.enderHabUfField
            End Get
            Set
                Me.enderHabUfField = value
                Me.RaisePropertyChanged("enderHabUf")
            End Set
        End Property

        ''' <summary>
        ''' enderPostal group starts at Order 6 and runs through Order 11, with the numeric origin
        ''' code placed between the Cep and Municipio strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property enderPostal() As String
            Get
                Return Me.enderPostalField
            End Get
            Set
                Me.enderPostalField = value
                Me.RaisePropertyChanged("enderPostal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property enderPostalCep() As String
            Get
                Return Me.enderPostalCepField
            End Get
            Set
                Me.enderPostalCepField = value
                Me.RaisePropertyChanged("enderPostalCep")
            End Set
        End Property

        ''' <summary>
        ''' After a read with no such element present, this stays 0 and
        ''' enderPostalCodGddOrigemSpecified stays False; check the flag before treating 0 as a real
        ''' code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property enderPostalCodGddOrigem() As SByte
            Get
                Return Me.enderPostalCodGddOrigemField
            End Get
            Set
                Me.enderPostalCodGddOrigemField = value
                Me.RaisePropertyChanged("enderPostalCodGddOrigem")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True by the caller before sending, or the origin code is dropped from the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enderPostalCodGddOrigemSpecified() As Boolean
            Get
                Return Me.enderPostalCodGddOrigemFieldSpecified
            End Get
            Set
                Me.enderPostalCodGddOrigemFieldSpecified = value
                Me.RaisePropertyChanged("enderPostalCodGddOrigemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property enderPostalMunicipio() As String
            Get
                Return Me.enderPostalMunicipioField
            End Get
            Set
                Me.enderPostalMunicipioField = value
                Me.RaisePropertyChanged("enderPostalMunicipio")
            End Set
        End Property

        ''' <summary>
        ''' Order 10 slots this string between the postal municipality and state, so this group is
        ''' not laid out as contiguous address fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property enderPostalPlacaVeiculo() As String
            Get
                Return Me.enderPostalPlacaVeiculoField
            End Get
            Set
                Me.enderPostalPlacaVeiculoField = value
                Me.RaisePropertyChanged("enderPostalPlacaVeiculo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property enderPostalUf() As String
            Get
                Return Me.enderPostalUfField
            End Get
            Set
                Me.enderPostalUfField = value
                Me.RaisePropertyChanged("enderPostalUf")
            End Set
        End Property

        ''' <summary>
        ''' Last element in the sequence at Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property

        ''' <summary>
        ''' Same Specified contract: rowNum = 3 with this flag False is not serialized, and an
        ''' incoming rowNum element sets it True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' All fourteen setters, flag setters included, report through this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Event arguments are created on every set even when no handler is attached, since the
        ''' object is built before RaiseEvent checks for listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for consultaCondutorPorFormRenach; it shares its element name with the wrapper
    ''' consultaCondutorPorFormRenach1, which is what the message contract actually puts on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class consultaCondutorPorFormRenach
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Search criteria sent to the service, held as one condutorGpnED.
        ''' </summary>
        Private arg0Field As condutorGpnED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As condutorGpnED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Literal matches the property name, as in every setter here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the setting thread; handlers run before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Message wrapper: IsWrapped makes the body one element named by WrapperName in
    ''' WrapperNamespace, with arg0 as its only child. The class name differs from that element
    ''' name, so renaming the class is safe but changing WrapperName is not.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorFormRenach", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCondutorPorFormRenach1

        ''' <summary>
        ''' Public field rather than a property; MessageBodyMember Order 0 makes it the single body
        ''' part, and unqualified form writes arg0 without a namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As condutorGpnED

        ''' <summary>
        ''' Parameterless constructor lets the messaging stack create the wrapper before filling the
        ''' field from incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor: the criteria object is stored as given, so later changes to it
        ''' before sending are what gets sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for consultaCondutorPorFormRenach: the reply body element named by WrapperName
    ''' is unwrapped and its return child lands in the field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorFormRenachResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCondutorPorFormRenachResponse1

        ''' <summary>
        ''' One condutorGpnED, Nothing if the reply carries no return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Bracketed parameter and field names are needed because Return is a keyword; Me.[return]
        ''' distinguishes the field from the parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaCNHRecolhidaGPN, pairing with the consultaCNHRecolhidaGPN class
    ''' as the element it produces.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNHRecolhidaGPN", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCNHRecolhidaGPN1

        ''' <summary>
        ''' Same single arg0 part as the other request wrappers; only the wrapper element name tells
        ''' the operations apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper that yields many records: the result is an array of condutorSuspensoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCondutoresSuspensosResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCondutoresSuspensosResponse

        ''' <summary>
        ''' Naming the element explicitly on an array makes each item a repeated sibling return
        ''' element with no enclosing list element; three records arrive as three return elements in
        ''' a row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As condutorSuspensoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes the array as is; the wrapper does not copy or check it.
        ''' </summary>
        Public Sub New(ByVal [return]() As condutorSuspensoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for buscaCombinacaoCategorias, sending a condutorGpnED as its only argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaCombinacaoCategorias", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaCombinacaoCategorias1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper whose result is a single enum value instead of a record.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaCombinacaoCategoriasResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaCombinacaoCategoriasResponse1

        ''' <summary>
        ''' The XML text must match a categoriaEnum member name; any other text makes
        ''' deserialization fail, and an absent element leaves the enum's default value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As categoriaEnum

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Enum is a value type, so this constructor cannot pass Nothing.
        ''' </summary>
        Public Sub New(ByVal [return] As categoriaEnum)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaFormRenachAtivoPorCodIndiv, again one condutorGpnED; the
    ''' criteria presumably travel in its fields rather than as separate parameters, but only arg0
    ''' is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFormRenachAtivoPorCodIndiv", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaFormRenachAtivoPorCodIndiv1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaRenach, the only one here whose argument is a
    ''' processoPenalidadeED instead of a condutorGpnED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRenach", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRenach1

        ''' <summary>
        ''' Input type differs from the reply type: the matching reply returns a condutorGpnED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoPenalidadeED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for consultaRenach, returning one condutorGpnED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRenachResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRenachResponse1

        ''' <summary>
        ''' Same unqualified return convention as the other single-result replies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for pesquisaIndividuoInfoPessoaisHABRest, sending one condutorGpnED as the
    ''' search criteria.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuoInfoPessoaisHABRest", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaIndividuoInfoPessoaisHABRest1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for the same search; it returns an array, so one request can match several
    ''' records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuoInfoPessoaisHABRestResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaIndividuoInfoPessoaisHABRestResponse

        ''' <summary>
        ''' Each match is a repeated return element; the array order follows the element order in
        ''' the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for the process-search operation named in WrapperName, with one
    ''' condutorGpnED argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProcessosSiteCalmetec", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaProcessosSiteCalmetec1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As condutorGpnED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for that process search, carrying an array of pesquisaProcessoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProcessosSiteCalmetecResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaProcessosSiteCalmetecResponse

        ''' <summary>
        ''' Element name given explicitly so every array item is written and read as a sibling
        ''' return element, as in the other array replies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As pesquisaProcessoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given array reference directly; callers share it with the wrapper.
        ''' </summary>
        Public Sub New(ByVal [return]() As pesquisaProcessoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

End Namespace
