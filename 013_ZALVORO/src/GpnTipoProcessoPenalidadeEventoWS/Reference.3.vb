' Defines the XML data shapes and request and response wrappers for a remote service, plus a
' client that calls it. Callers normally use the client's argument overloads. Each overload packs
' its arguments into a request wrapper and calls the matching operation through the service
' interface. That call reaches the channel owned by ClientBase, and the overload then unpacks the
' return member of the response wrapper. The data classes serialize through XmlSerializer in a
' fixed element order and raise PropertyChanged on every set. Every call on one client shares that
' single channel, so the client must be built with a usable endpoint before any call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnTipoProcessoPenalidadeEventoWS
    
    ''' <summary>
    ''' Serializable shape whose properties map to child elements in the service namespace. The
    ''' XmlInclude lets an eventoFluxoPenalidadeED instance occupy a slot declared as eventoED, with
    ''' the serializer recording its actual type in the XML. Each setter stores the value and then
    ''' raises PropertyChanged with its own property name, even when the new value equals the old
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED))>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer defaults to 0, so a 0 here cannot show whether the element was present or
        ''' absent; codEtapaFieldSpecified carries that fact instead.
        ''' </summary>
        Private codEtapaField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes the codEtapa element only while this is True, and sets it to True
        ''' when it reads a document that contains the element.
        ''' </summary>
        Private codEtapaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-type problem as codEtapaField: 0 is both the default and a possible real
        ''' value.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' Follows the same pairing rule as codEtapaFieldSpecified, but for codEvento.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date is a value type that holds Date.MinValue when never set, so its Specified flag
        ''' below decides whether it is sent.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date
        
        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this one have no Specified flag. Nothing is their absent
        ''' case, and the serializer leaves a Nothing element out of the XML.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until set; whether it is written depends on dthEventoFieldSpecified,
        ''' not on the date itself.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        Private etapaEDField As etapaED
        
        Private indAtivoField As String
        
        Private indExecAutomaticaField As String
        
        ''' <summary>
        ''' Order 0 to 9 fixes the sequence in which elements are written and expected.
        ''' XmlSerializer rejects a type where only some serialized members carry Order, so a new
        ''' property needs the next number. Unqualified form writes the child element with no
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                ' The event is raised after the store, so handlers that read codEtapa see the new
                ' value. The string must match the property name exactly for listeners keyed by
                ' name to react.
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, yet the serializer still reads it by the
        ''' name pattern codEtapa plus Specified. Example: codEtapa = 7 with this left False sends
        ''' no codEtapa element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element right after codEtapa on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' The caller must set this True for codEvento to reach the service, whatever its value.
        ''' Left False, the element is dropped even when codEvento is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object written as a child element in position 2; leaving it Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Nested object in position 3; Nothing omits it, as with controlePropriedades.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' The value is sent only while dataGeracaoRelatorioTransientSpecified is True. Setting
        ''' this property does not set that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML like the other Specified flags; it gates element 4.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 5; a Nothing string writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every setter here, this one does not touch dthEventoSpecified, so the caller must
        ''' set both for the date to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates element 6; the serializer sets it True on reading when dthEvento is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 7; the property shares its name with its own type, and the element name follows
        ''' the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                Return Me.etapaEDField
            End Get
            Set
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 8; the string is passed through unchanged, with no check on its content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, Order 9; a new serialized property would follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared through INotifyPropertyChanged so binding code can subscribe; when nothing is
        ''' subscribed, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class funnels through this method. Protected lets a derived class
        ''' raise the event for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializable type named lista that holds two arguments as properties with change
    ''' notification. The message contract lista1 below describes an element of the same name, with
    ''' arg0 and arg1 in the same order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0; starts as Nothing until set.
        ''' </summary>
        Private arg0Field As tipoProcessoPenalidadeEventoED
        
        ''' <summary>
        ''' Backing store for arg1; starts as Nothing until set.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order 0 then Order 1 fix arg0 before arg1 in the XML, matching the order in lista1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoProcessoPenalidadeEventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, so a listener that reads arg0 sees the new value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises PropertyChanged with the given name; every setter in lista calls this after
            ' storing its value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the lista operation. IsWrapped makes the channel enclose arg0 and arg1
    ''' in one element named lista in the service namespace, in MessageBodyMember order 0 then 1.
    ''' The members are public fields, with no change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeEventoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista
        
        ''' <summary>
        ''' Leaves both members Nothing; the client's overload fills them field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both arguments as given, with no validation.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for lista; the wrapper element listaResponse holds the result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Because XmlElement sits on an array, each item is a sibling element named return
        ''' directly inside the wrapper, with no container element. Example: three results arrive as
        ''' three return elements and become a three-item array. The brackets only let VB use the
        ''' keyword as a name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoProcessoPenalidadeEventoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two-argument body as lista1, but its wrapper element is named
    ''' listaEventosAssociados.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEventosAssociados", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEventosAssociados1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeEventoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as listaResponse; only the wrapper element name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEventosAssociadosResponse", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEventosAssociadosResponse
        
        ''' <summary>
        ''' Each result is a sibling return element, as in listaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoProcessoPenalidadeEventoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument request for desativa; the one body member sits at Order 0 inside the
    ''' desativa wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeEventoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so a reply is an empty desativaResponse wrapper that the client
    ''' receives and then discards.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for associa. Unlike the other requests, it carries
    ''' tipoProcessoPenalidadeEventoAssociaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associa", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associa1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeEventoAssociaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoAssociaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper, like desativaResponse1; the client's associa overload ignores it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaResponse", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaFluxoTipoProcessoPenalidade; it takes tipoProcessoPenalidadeED rather than
    ''' the event type used by the other operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFluxoTipoProcessoPenalidade", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFluxoTipoProcessoPenalidade1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying an array of etapaED, one per return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFluxoTipoProcessoPenalidadeResponse", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFluxoTipoProcessoPenalidadeResponse
        
        ''' <summary>
        ''' Uses the same repeated return element layout as listaResponse, here with etapaED items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As etapaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.etapaED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Implements the service interface on top of ClientBase, which builds the channel from the
    ''' endpoint chosen in the constructor. Each operation here only forwards to the channel, with
    ''' no retry, caching or exception handling, so any failure from the channel reaches the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnTipoProcessoPenalidadeEventoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl)
        Implements GpnTipoProcessoPenalidadeEventoRNImpl
        
        ''' <summary>
        ''' Takes the client endpoint for this contract from the application configuration;
        ''' ClientBase fails when that configuration does not identify exactly one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding from the named configuration endpoint, but sends to remoteAddress
        ''' instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration, since both the binding and the address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-level form, hidden from IntelliSense by EditorBrowsable Advanced. It is also the
        ''' interface member itself, so the cast in the overload below lands here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.lista1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaResponse Implements ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl.lista
            ' The channel belongs to ClientBase, and every call on this client instance goes
            ' through it.
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' The overload most callers use: it wraps both arguments in lista1 and returns only the
        ''' return array of the reply.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.lista1 = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast makes the call reach the Implements member. For lista that member is the
            ' public request form above. For desativa, associa and
            ' listaFluxoTipoProcessoPenalidade the implementing members are Private, so the cast
            ' is the only route.
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaResponse = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl).lista(inValue)
            ' Returns the array as it was deserialized; nothing is copied or filtered here.
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Hidden request form that also serves as the interface member, just as lista does above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaEventosAssociados(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaEventosAssociados1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaEventosAssociadosResponse Implements ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl.listaEventosAssociados
            Return MyBase.Channel.listaEventosAssociados(request)
        End Function
        
        ''' <summary>
        ''' Works like the lista overload, but wraps the arguments in listaEventosAssociados1 and
        ''' unpacks listaEventosAssociadosResponse.
        ''' </summary>
        Public Function listaEventosAssociados(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaEventosAssociados1 = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaEventosAssociados1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaEventosAssociadosResponse = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl).listaEventosAssociados(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Public request form of desativa. It is not the interface member itself; the Private
        ''' function below is, and that function forwards here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_desativa(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativa1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativaResponse1
            ' Of the three hops in this chain, only this one touches the channel.
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Private implementation of the interface's desativa, reachable only through an
        ''' interface-typed reference; it forwards to the public form above.
        ''' </summary>
        Private Function ZALVORO_GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_desativa(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativa1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativaResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl.desativa
            Return Me.GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_desativa(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in desativa1 and returns nothing, because desativaResponse1 has no members to
        ''' pass back.
        ''' </summary>
        Public Sub desativa(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED)
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativa1 = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativa1()
            inValue.arg0 = arg0
            ' The call runs from the interface cast to the Private implementation, then to the
            ' public request form, then to the channel. retVal is never read afterwards.
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.desativaResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl).desativa(inValue)
        End Sub
        
        ''' <summary>
        ''' Public request form for associa; the Private implementation below forwards to it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_associa(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associa1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associaResponse1
            Return MyBase.Channel.associa(request)
        End Function
        
        ''' <summary>
        ''' Interface entry point for associa, reached only through the cast in the overload below.
        ''' </summary>
        Private Function ZALVORO_GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_associa(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associa1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associaResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl.associa
            Return Me.GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_associa(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in associa1 and follows the same three-hop chain as desativa.
        ''' </summary>
        Public Sub associa(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoAssociaED)
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associa1 = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associa1()
            inValue.arg0 = arg0
            ' The reply has no members, so retVal is left unused.
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.associaResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl).associa(inValue)
        End Sub
        
        ''' <summary>
        ''' Public request form for listaFluxoTipoProcessoPenalidade, and the only step in this
        ''' chain that reaches the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_listaFluxoTipoProcessoPenalidade(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidade1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidadeResponse
            Return MyBase.Channel.listaFluxoTipoProcessoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Private interface implementation; it forwards to the public request form above.
        ''' </summary>
        Private Function ZALVORO_GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_listaFluxoTipoProcessoPenalidade(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidade1) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidadeResponse Implements ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl.listaFluxoTipoProcessoPenalidade
            Return Me.GpnTipoProcessoPenalidadeEventoWS_GpnTipoProcessoPenalidadeEventoRNImpl_listaFluxoTipoProcessoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Wraps the tipoProcessoPenalidadeED argument in listaFluxoTipoProcessoPenalidade1 and
        ''' unpacks the etapaED array from the reply.
        ''' </summary>
        Public Function listaFluxoTipoProcessoPenalidade(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeED) As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.etapaED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidade1 = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidade1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.listaFluxoTipoProcessoPenalidadeResponse = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl).listaFluxoTipoProcessoPenalidade(inValue)
            ' The return field holds one etapaED per return element received.
            Return retVal.return
        End Function
    End Class
End Namespace
