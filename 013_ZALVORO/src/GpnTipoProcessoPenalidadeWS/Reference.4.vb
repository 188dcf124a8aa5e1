' Declares the request and response message classes for a remote service that manages penalty
' process type records, plus a client class that calls that service. Each operation has a request
' class and a response class. The request class carries the arguments, and the response class
' carries the result in a field named return. For each operation the client offers two methods. A
' convenience method takes plain arguments, wraps them in the request class, and calls the
' matching request-based method through the service interface. That method passes the message to
' the underlying channel and unwraps the returned field. No state is shared between calls, and
' operations may be called in any order on one client instance.
Option Strict On
Option Explicit On


Namespace GpnTipoProcessoPenalidadeWS
    
    ''' <summary>
    ''' Request message for the lista2 operation. Because the contract is wrapped, the body is one
    ''' element named lista2 in the service namespace. arg0 and arg1 appear inside it in the order
    ''' set by their Order values. The shape matches lista1, and only the wrapper name differs, so
    ''' the two request types cannot be swapped without the service receiving a different operation
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista2", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista21
        
        ''' <summary>
        ''' First child of the wrapper (Order 0): the penalty process type record used by the
        ''' service for this listing. The element is written unqualified, so it has no namespace of
        ''' its own inside the qualified wrapper. Renaming or reordering it would stop the service
        ''' from matching the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Second child (Order 1): the listing options object sent alongside the record. It must
        ''' stay after arg0, because the Order values set the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
        
        ''' <summary>
        ''' Parameterless constructor, needed so the serializer can create an empty instance before
        ''' filling the fields from the incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body members in one step. The same objects are stored without copying, so
        ''' later changes to them before the call is sent are included in the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for lista2. It is read from a wrapper element named lista2Response that
    ''' holds zero or more return elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista2Response", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista2Response
        
        ''' <summary>
        ''' Because XmlElementAttribute is placed on an array, each item is read as its own repeated
        ''' return element rather than from a nested array element. Three records in the reply
        ''' arrive as three sibling return elements and fill a three-item array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array as the result. The client reads only this field when it unwraps a
        ''' lista2 reply.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for altera, wrapped in an element named altera that has a single child. The
    ''' convenience method altera on the client builds this class from its one argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        ''' <summary>
        ''' Only body member (Order 0): the penalty process type record sent to the altera
        ''' operation. It is written as an unqualified child element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for altera. Unlike the listing responses, it holds a single record rather than an
    ''' array, so the convenience method returns one object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        ''' <summary>
        ''' The one record returned by altera. No element name is given, so the field name return is
        ''' used as the element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for lista, wrapped in an element named lista. It has the same two members as
    ''' lista21, so building either class gives the same body apart from the wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        ''' <summary>
        ''' Penalty process type record sent as the first child (Order 0) of the lista request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Listing options sent as the second child (Order 1). The Order value keeps it after arg0
        ''' when the body is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for lista. Its results are read as repeated return elements inside a listaResponse
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' A flat array of return elements, so the number of elements in the reply sets the length
        ''' of the array. For example, an empty wrapper gives no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for inclui. It carries one record in a wrapper element named inclui.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for inclui. It holds the single record that the service sends back after the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaAtivos. Its body has the same two ordered members, a record and
    ''' listing options, under a listaAtivos wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAtivos", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAtivos1
        
        ''' <summary>
        ''' Record sent as the first child (Order 0) of the listaAtivos request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Listing options sent second (Order 1), in the same position as in the other listing
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for listaAtivos. Results arrive as repeated return elements that fill an array of
    ''' penalty process type records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAtivosResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAtivosResponse
        
        ''' <summary>
        ''' The return element name is set explicitly, and each array item maps to one such element
        ''' without an enclosing array element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for desativa. It carries one record under a desativa wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for desativa. It holds the single record sent back by the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaInfracoesAssociadas. Unlike the other listing requests, its first
    ''' argument is an infraction and penalty type record rather than a penalty process type record.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInfracoesAssociadas", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInfracoesAssociadas1
        
        ''' <summary>
        ''' First child (Order 0): the infraction and penalty type record given to the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED
        
        ''' <summary>
        ''' Second child (Order 1): the listing options, in the same position as in the other
        ''' listing requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for listaInfracoesAssociadas. It is read as repeated return elements that each hold
    ''' an infraction and penalty type record.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInfracoesAssociadasResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInfracoesAssociadasResponse
        
        ''' <summary>
        ''' XmlElementAttribute on the array makes each item a separate return element, so the reply
        ''' has no nesting level between the wrapper and the items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for associaInfracaoTipoPenalidade. It carries one penalty process type
    ''' record followed by two independent lists of infraction and penalty type records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaInfracaoTipoPenalidade", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaInfracaoTipoPenalidade1
        
        ''' <summary>
        ''' First child (Order 0): the penalty process type record to which the two lists below
        ''' refer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Second part of the body (Order 1). Each array item is written as its own arg1 element.
        ''' An array of two items gives two consecutive arg1 elements, and all of them come before
        ''' any arg2 element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED
        
        ''' <summary>
        ''' Third part of the body (Order 2). Each item is written as a repeated arg2 element after
        ''' all arg1 elements. The service tells the two lists apart only by these element names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("arg2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2() As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three body members in one step. The arrays are stored as given, so the same
        ''' array objects are serialized when the call is sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1() As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED, ByVal arg2() As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for associaInfracaoTipoPenalidade. It has no body members, so the reply is only an
    ''' empty associaInfracaoTipoPenalidadeResponse wrapper element, and the client has no result to
    ''' read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaInfracaoTipoPenalidadeResponse", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaInfracaoTipoPenalidadeResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy built on ClientBase. ClientBase creates and manages the channel to the service
    ''' endpoint, and this class implements the service interface by passing each request message to
    ''' that channel. A single instance can be reused for several calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnTipoProcessoPenalidadeRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl)
        Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl
        
        ''' <summary>
        ''' Uses the endpoint settings from the application configuration. Which endpoint is chosen
        ''' depends on that configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint entry from configuration, for when more than one endpoint for
        ''' this contract is configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry but replaces its address with the given string, so
        ''' one configured binding can point at a different server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can carry more than a
        ''' plain URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, without reading any
        ''' endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member for consultaSimples. It is hidden from normal editor listings and sends
        ''' the request message unchanged through the channel, returning the raw response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeWS_GpnTipoProcessoPenalidadeRNImpl_consultaSimples(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.consultaSimples1) As ZALVORO.GpnTipoProcessoPenalidadeWS.consultaSimplesResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.consultaSimples
            ' MyBase.Channel gives the channel that ClientBase manages for this client.
            ' Communication failures surface here as exceptions rather than as a null result.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of consultaSimples. It wraps the single argument in a request message
        ''' and returns only the record found in the response.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.consultaSimples1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.consultaSimples1
            inValue.arg0 = arg0
            ' The cast to the interface is what sends the call to the interface member, which has
            ' a different name on this class. That member then forwards the message to the
            ' channel.
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).consultaSimples(inValue)
            ' Unwraps the response. The caller gets the record itself and not the message object.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for lista2. It passes the wrapped request to the channel and returns
        ''' the wrapped response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista2(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.lista21) As ZALVORO.GpnTipoProcessoPenalidadeWS.lista2Response Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.lista2
            Return MyBase.Channel.lista2(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of lista2. It takes the record and the listing options, and returns the
        ''' array read from the repeated return elements.
        ''' </summary>
        Public Function lista2(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.lista21 = New ZALVORO.GpnTipoProcessoPenalidadeWS.lista21
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Calling through the interface cast reaches the request-message overload instead of
            ' this one, because the argument is a lista21 message.
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.lista2Response = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).lista2(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for altera. It forwards the request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeWS_GpnTipoProcessoPenalidadeRNImpl_altera(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.altera1) As ZALVORO.GpnTipoProcessoPenalidadeWS.alteraResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of altera. It wraps one record and returns the single record from the
        ''' response.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.altera1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.altera1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.alteraResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for lista. It forwards the request message to the channel and returns
        ''' the response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.lista1) As ZALVORO.GpnTipoProcessoPenalidadeWS.listaResponse Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of lista. It works like lista2 but builds a lista1 message, so the
        ''' service receives the lista operation element.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.lista1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.listaResponse = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for inclui. It forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeWS_GpnTipoProcessoPenalidadeRNImpl_inclui(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.inclui1) As ZALVORO.GpnTipoProcessoPenalidadeWS.incluiResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of inclui. It sends one record and returns the record from the
        ''' response, so the caller gets back whatever the service returns after the call.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.inclui1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.inclui1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.incluiResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for listaAtivos. It forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaAtivos(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.listaAtivos1) As ZALVORO.GpnTipoProcessoPenalidadeWS.listaAtivosResponse Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.listaAtivos
            Return MyBase.Channel.listaAtivos(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of listaAtivos. It takes a record and listing options, and returns the
        ''' array of records from the response.
        ''' </summary>
        Public Function listaAtivos(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.listaAtivos1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.listaAtivos1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.listaAtivosResponse = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).listaAtivos(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for desativa. It forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoProcessoPenalidadeWS_GpnTipoProcessoPenalidadeRNImpl_desativa(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.desativa1) As ZALVORO.GpnTipoProcessoPenalidadeWS.desativaResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of desativa. It sends one record and returns the single record from the
        ''' response.
        ''' </summary>
        Public Function desativa(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED) As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.desativa1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.desativa1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.desativaResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).desativa(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for listaInfracoesAssociadas. It forwards the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaInfracoesAssociadas(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.listaInfracoesAssociadas1) As ZALVORO.GpnTipoProcessoPenalidadeWS.listaInfracoesAssociadasResponse Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.listaInfracoesAssociadas
            Return MyBase.Channel.listaInfracoesAssociadas(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of listaInfracoesAssociadas. It sends an infraction and penalty type
        ''' record with listing options, and returns the matching array from the response.
        ''' </summary>
        Public Function listaInfracoesAssociadas(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED, ByVal arg1 As ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED()
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.listaInfracoesAssociadas1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.listaInfracoesAssociadas1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.listaInfracoesAssociadasResponse = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).listaInfracoesAssociadas(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for associaInfracaoTipoPenalidade. It returns the empty response
        ''' message from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function associaInfracaoTipoPenalidade(ByVal request As ZALVORO.GpnTipoProcessoPenalidadeWS.associaInfracaoTipoPenalidade1) As ZALVORO.GpnTipoProcessoPenalidadeWS.associaInfracaoTipoPenalidadeResponse1 Implements ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl.associaInfracaoTipoPenalidade
            Return MyBase.Channel.associaInfracaoTipoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of associaInfracaoTipoPenalidade. It is a Sub because the response
        ''' carries no body members. The call completes when the channel returns, and any failure is
        ''' raised as an exception.
        ''' </summary>
        Public Sub associaInfracaoTipoPenalidade(ByVal arg0 As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal arg1() As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED, ByVal arg2() As ZALVORO.GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED)
            Dim inValue As ZALVORO.GpnTipoProcessoPenalidadeWS.associaInfracaoTipoPenalidade1 = New ZALVORO.GpnTipoProcessoPenalidadeWS.associaInfracaoTipoPenalidade1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            ' The response has no fields to read, so this step only makes the call and waits for
            ' the service reply.
            Dim retVal As ZALVORO.GpnTipoProcessoPenalidadeWS.associaInfracaoTipoPenalidadeResponse1 = CType(Me,ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl).associaInfracaoTipoPenalidade(inValue)
        End Sub
    End Class
End Namespace
