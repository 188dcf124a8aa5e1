' Describes the request and response messages of a SOAP service whose operations are named inclui,
' altera, desativa, exclui, lista and consulta, and which work on the types varaED,
' autoridadeOrgaoED and setorRespOrgaoED. Each request class carries the operation's arguments as
' arg0 and, for some list operations, arg1. Each response class carries the reply in a field named
' return, or carries nothing when the operation yields no value. The message contract attributes
' make the service runtime wrap those fields in one element named after the operation, in the
' service's XML namespace, and the XML serialization attributes decide how each field is written
' inside that element. The classes hold data only: a caller fills a request, and the runtime turns
' it into XML and reads the matching response back into the reply class.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace GpnVaraWS

    ''' <summary>
    ''' inclui is an XML-serializable complex type, not a message contract. It maps to the type
    ''' inclui in the service namespace, and it tells listeners whenever its single property is
    ''' assigned. Its name matches the wrapper element that inclui1 below declares, but the two
    ''' classes do not reference each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. It holds Nothing until the setter first runs.
        ''' </summary>
        Private arg0Field As varaED

        ''' <summary>
        ''' Order 0 makes arg0 the first child element. Unqualified form writes the element without
        ''' a namespace prefix, which matches a schema whose local elements are unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As varaED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As varaED)
                Me.arg0Field = value
                ' The event is raised on every assignment, including one that assigns the value
                ' already held. Bound listeners therefore refresh even when nothing really
                ' changed.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is Protected so that derived classes can raise notifications for their own
        ''' properties. The caller passes the property name as a string, so renaming a property
        ''' without updating that string leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no Nothing
            ' check is needed before raising the event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for inclui. Because IsWrapped is true, the body becomes a single inclui
    ''' element in the service namespace, with arg0 as its only child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1

        ''' <summary>
        ''' Order 0 puts this member first inside the wrapper. The Unqualified XmlElement writes it
        ''' as a plain arg0 element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        ''' <summary>
        ''' The parameterless constructor lets the runtime create an empty instance before it fills
        ''' the fields from incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the single body member in one call.
        ''' </summary>
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to inclui: one varaED inside an incluiResponse wrapper. The field name [return] is
    ''' bracketed because return is a Visual Basic keyword, and the element is still written as
    ''' return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1

        ''' <summary>
        ''' This member appears as a single return element, and the caller reads the resulting
        ''' varaED from it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Reply of consultaAutoridadeOrgao, carrying one autoridadeOrgaoED in the return element of a
    ''' consultaAutoridadeOrgaoResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAutoridadeOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAutoridadeOrgaoResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autoridadeOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As autoridadeOrgaoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for excluiSetorRespOrgao. It sends one setorRespOrgaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSetorRespOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiSetorRespOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As setorRespOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As setorRespOrgaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply to excluiSetorRespOrgao has no body members, so its wrapper element is empty and
    ''' the operation yields no value. The constructor exists only so the runtime can create the
    ''' instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSetorRespOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiSetorRespOrgaoResponse1

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaOrgaosAtivos, with two arguments. Order 0 and Order 1 make arg0 always
    ''' precede arg1 inside the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOrgaosAtivos", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaOrgaosAtivos1

        ''' <summary>
        ''' The varaED argument is written first, as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        ''' <summary>
        ''' The propriedadesLista argument is written second, as arg1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets both body members. They are given in the same order in which they are written.
        ''' </summary>
        Public Sub New(ByVal arg0 As varaED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply to listaOrgaosAtivos. Unlike the single-value replies, it carries an array of varaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOrgaosAtivosResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaOrgaosAtivosResponse

        ''' <summary>
        ''' Naming the XmlElement return on an array field writes each varaED as its own return
        ''' element directly under the wrapper, with no enclosing array element. A reply holding
        ''' three records becomes three sibling return elements, and a Nothing array writes none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the caller's array itself rather than a copy, so changes the caller later makes
        ''' to its items show up in this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for incluiAutoridadeOrgao. It sends one autoridadeOrgaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAutoridadeOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autoridadeOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to incluiAutoridadeOrgao. It returns an autoridadeOrgaoED, the same type the request
    ''' sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAutoridadeOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAutoridadeOrgaoResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autoridadeOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As autoridadeOrgaoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaAutoridadesOrgao. It takes only a varaED, with no propriedadesLista
    ''' argument, unlike the two-argument list requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAutoridadesOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAutoridadesOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As varaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to listaAutoridadesOrgao, carrying the results as an array of autoridadeOrgaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAutoridadesOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAutoridadesOrgaoResponse

        ''' <summary>
        ''' This field uses the same flattened layout as the other array replies: one return element
        ''' per autoridadeOrgaoED, and none when the array is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As autoridadeOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As autoridadeOrgaoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for lista. It has the same two-argument shape as listaOrgaosAtivos1, with a varaED
    ''' followed by a propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        ''' <summary>
        ''' The Order 1 value keeps propriedadesLista after arg0 in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As varaED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply to lista, which carries an array of varaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse

        ''' <summary>
        ''' Each array item is written as its own return element, with no enclosing wrapper for the
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Reply to altera. It carries a single varaED in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for incluiSetorRespOrgao. It sends a setorRespOrgaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiSetorRespOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiSetorRespOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As setorRespOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As setorRespOrgaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Request for desativa. It carries one varaED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As varaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply to desativa returns a varaED, unlike the exclui replies, which are empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaPorTipoOrgaoOficialDescSetor. It uses the same
    ''' varaED-then-propriedadesLista pair as the other list requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoOrgaoOficialDescSetor", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTipoOrgaoOficialDescSetor1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        ''' <summary>
        ''' Second body member, placed after arg0 by Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As varaED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply to listaPorTipoOrgaoOficialDescSetor, carrying an array of varaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoOrgaoOficialDescSetorResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTipoOrgaoOficialDescSetorResponse

        ''' <summary>
        ''' The results are written as repeated return elements, with none written when the array is
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for alteraAutoridadeOrgao. It sends one autoridadeOrgaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraAutoridadeOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autoridadeOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Request for excluiAutoridadeOrgao. It sends one autoridadeOrgaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiAutoridadeOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autoridadeOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply to excluiAutoridadeOrgao declares no body members, so the operation returns only
    ''' an empty wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAutoridadeOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiAutoridadeOrgaoResponse1

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaSetorResp. It sends one varaED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaSetorResp", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaSetorResp1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As varaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply to listaSetorResp carries a single varaED, not an array, even though other
    ''' operations whose names begin with lista return arrays. Code that reads this reply must
    ''' expect one value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaSetorRespResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaSetorRespResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As varaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for alteraSetorRespOrgao. It sends one setorRespOrgaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSetorRespOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraSetorRespOrgao1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As setorRespOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As setorRespOrgaoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to alteraSetorRespOrgao. It returns a setorRespOrgaoED in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSetorRespOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraSetorRespOrgaoResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As setorRespOrgaoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As setorRespOrgaoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaSimples. It sends one varaED as arg0 inside a consultaSimples wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

End Namespace
