' Defines the SOAP message shapes for a parameter service. The first group holds request and
' response payload classes for XmlSerializer under one XML namespace; the second holds WCF message
' contract classes that wrap those payloads for each operation. A call starts at a request wrapper
' such as consultaSimples1, whose arg0 field becomes a child of the wrapper element, and returns
' through a response wrapper whose return field carries a parametroED or valorParametroED. The
' payload classes keep each value in a private backing field and raise PropertyChanged on every
' assignment, so data-bound callers can react. Instances share no state, and the only order needed
' is to fill the argument fields before a request is sent.
Namespace GpnParametroWS
#Region "[ Contratos de mensagens (http://parametro.gpn.det.teltalix.com/) ]"

    ''' <summary>
    ''' Request payload for altering a parameter value, holding one valorParametroED under arg0.
    ''' XmlType places the type in the service namespace, DebuggerStepThrough makes the debugger
    ''' step over its accessors, and Serializable allows runtime serialization of the private field.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class alteraValorParametro
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0, Nothing until assigned. XmlSerializer reaches it only through
        ''' the public property because the field is private.
        ''' </summary>
        Private arg0Field As valorParametroED

        ''' <summary>
        ''' Unqualified form writes arg0 without a namespace even though the enclosing type is
        ''' namespaced. Order 0 fixes it as the first element of the sequence.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As valorParametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As valorParametroED)
                Me.arg0Field = value
                ' Raised after the field is written, so handlers that read arg0 see the new value.
                ' The setter does no equality check, so assigning the same object again still
                ' raises the event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Wraps the name in PropertyChangedEventArgs and raises the event. RaiseEvent does nothing
        ''' when no handler is attached, so setters work without subscribers. The string must match
        ''' the property name exactly for listeners that compare names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response payload for the alter operation. It has no properties, so it serializes as an empty
    ''' element in the service namespace.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class alteraValorParametroResponse
        Implements Global.System.ComponentModel.INotifyPropertyChanged


        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Query request carrying a parametroED under arg0, unlike the value requests further down,
    ''' which carry valorParametroED.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consulta
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for the query argument; Nothing until the property is set.
        ''' </summary>
        Private arg0Field As parametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As parametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As parametroED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Query result payload. The return property holds the parametroED sent back and stays Nothing
    ''' if the response element has no return child.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaResponse
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private returnField As parametroED

        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return; the XML element name and the name
        ''' passed to PropertyChanged are both plain return.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
         Public Property [return]() As parametroED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As parametroED)
                Me.returnField = value
                ' Raises with the plain name return, not the bracketed form, so listeners
                ' comparing against "return" match.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same single-parametroED shape as consulta, under its own XML type name, so the two
    ''' operations remain distinct on the wire.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaSimples
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As parametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As parametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As parametroED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Result payload for the simple query, again a single parametroED under return.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaSimplesResponse
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private returnField As parametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As parametroED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As parametroED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' List request with two ordered arguments: a valorParametroED in arg0 and a propriedadesLista
    ''' in arg1.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class listaValorParametro
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As valorParametroED

        ''' <summary>
        ''' Backing store for the second list argument; both fields start as Nothing and are
        ''' independent of each other.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As valorParametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As valorParametroED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 after arg0. XmlSerializer rejects a type in which some elements
        ''' carry Order and others do not, so any member added here needs an Order too.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As propriedadesLista)
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for reading one parameter value, with the valorParametroED under arg0 as both the
    ''' input shape and, through its response type, the output shape.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaValorParametro
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As valorParametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As valorParametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As valorParametroED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Result payload for the value query; return holds the valorParametroED sent back, or Nothing
    ''' if the element is absent.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaValorParametroResponse
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private returnField As valorParametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As valorParametroED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As valorParametroED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request payload whose argument is a valorParametroED, using the same arg0 layout as the
    ''' other value requests.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaParametroTipoProcessoPenalidadeEvento
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As valorParametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As valorParametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As valorParametroED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Result payload matching the request above; a single valorParametroED under return.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")> _
    Public Class consultaParametroTipoProcessoPenalidadeEventoResponse
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        Private returnField As valorParametroED

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As valorParametroED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As valorParametroED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

#End Region

#Region "[ Contrato (wrapper) de mensagens (http://parametro.gpn.det.teltalix.com/) ]"


    ''' <summary>
    ''' Message contract for the alter operation. IsWrapped makes WCF enclose the body members in an
    ''' element named by WrapperName in the service namespace, so the wire name is
    ''' alteraValorParametro while the class is alteraValorParametro1. The suffix is needed because
    ''' alteraValorParametro already names the payload class above in this namespace.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraValorParametro", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class alteraValorParametro1

        ''' <summary>
        ''' Order 0 makes arg0 the first child of the wrapper element. The unqualified XmlElement
        ''' form writes it without a namespace prefix, matching the layout of the payload classes.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As valorParametroED

        ''' <summary>
        ''' Parameterless constructor for building the message empty and filling arg0 afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the caller's object reference, not a copy, so changes made to that object before
        ''' sending appear in the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the list operation, wrapped in a listaValorParametro element. Unlike
    ''' the payload class of the same wire name, it exposes plain public fields and raises no change
    ''' events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValorParametro", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class listaValorParametro1

        ''' <summary>
        ''' First body member of the list request; the value filter or template goes here as a
        ''' valorParametroED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As Global.ZALVORO.GpnParametroWS.valorParametroED

        ''' <summary>
        ''' Order 1 keeps arg1 after arg0 inside the wrapper; swapping the Order values would swap
        ''' the element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As Global.ZALVORO.GpnParametroWS.propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets both body members in one step; either argument may be Nothing, which leaves that
        ''' field unset.
        ''' </summary>
        Public Sub New(ByVal arg0 As Global.ZALVORO.GpnParametroWS.valorParametroED, ByVal arg1 As Global.ZALVORO.GpnParametroWS.propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response contract for the list operation. It needs no suffix because no payload class above
    ''' uses this name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValorParametroResponse", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class listaValorParametroResponse

        ''' <summary>
        ''' Array field with an explicit element name. XmlSerializer writes each valorParametroED as
        ''' its own return element directly inside the wrapper, with no enclosing array element, so
        ''' three results appear as three sibling return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As Global.ZALVORO.GpnParametroWS.valorParametroED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The caller's array is stored by reference, so writes into that array after construction
        ''' show through this field.
        ''' </summary>
        Public Sub New(ByVal [return]() As Global.ZALVORO.GpnParametroWS.valorParametroED)
            MyBase.New()
            Me.return = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the penalty-event parameter operation, wrapped in an element named
    ''' after the operation. It carries the same single valorParametroED argument as the payload
    ''' class whose name it shares, apart from the suffix.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaParametroTipoProcessoPenalidadeEvento", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaParametroTipoProcessoPenalidadeEvento1

        ''' <summary>
        ''' Sole body member of this request, written unqualified as the first and only child of the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As Global.ZALVORO.GpnParametroWS.valorParametroED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills arg0 from the given reference; passing Nothing leaves the request without an
        ''' argument value.
        ''' </summary>
        Public Sub New(ByVal arg0 As Global.ZALVORO.GpnParametroWS.valorParametroED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response contract for the penalty-event operation. WrapperName gives the wire element name,
    ''' and the suffix 1 avoids a clash with the payload class of the same name above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaParametroTipoProcessoPenalidadeEventoResponse", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaParametroTipoProcessoPenalidadeEventoResponse1

        ''' <summary>
        ''' Single valorParametroED result; unlike the list response, this is one object, not an
        ''' array, so only one return element is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As Global.ZALVORO.GpnParametroWS.valorParametroED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets the result directly; the bracketed parameter name is needed because return is a
        ''' keyword.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.ZALVORO.GpnParametroWS.valorParametroED)
            MyBase.New()
            Me.return = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the simple query, wrapped in consultaSimples; its argument is a
    ''' parametroED rather than a valorParametroED.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaSimples1

        ''' <summary>
        ''' Sole body member, written unqualified inside the consultaSimples wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As Global.ZALVORO.GpnParametroWS.parametroED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds the request around an existing parametroED reference in one expression.
        ''' </summary>
        Public Sub New(ByVal arg0 As Global.ZALVORO.GpnParametroWS.parametroED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response contract for the simple query, unwrapping a consultaSimplesResponse element into
    ''' its return field.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaSimplesResponse1

        ''' <summary>
        ''' The parametroED sent back by the simple query; remains Nothing if the response carries
        ''' no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As Global.ZALVORO.GpnParametroWS.parametroED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the given result reference; used when a response instance is built in code
        ''' instead of read from the wire.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.ZALVORO.GpnParametroWS.parametroED)
            MyBase.New()
            Me.return = [return]
        End Sub
    End Class

#End Region


End Namespace
