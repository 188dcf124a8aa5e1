' Defines the request and response message shapes for the processopenalidademanual web service
' operations, one class per message, whose field values become the SOAP body. Each class carries a
' MessageContract whose WrapperName and WrapperNamespace set the outer body element. Each public
' field is one child element, placed by its Order value. A request class's constructor fills its
' argument fields, and a response class exposes the reply in a field named return. Classes with no
' fields describe messages whose wrapper element is empty, and every class keeps a parameterless
' constructor so the serializer can build instances when reading a message.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeManualWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTodasOrigemMedidaAdm", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaTodasOrigemMedidaAdm1
        
        ''' <summary>
        ''' First child of the wrapper: Order 0 puts it ahead of arg1. Unqualified form writes the
        ''' element name with no namespace, so the body holds a plain "arg0" inside the namespaced
        ''' wrapper. Left as Nothing, the element is omitted rather than sent empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED
        
        ''' <summary>
        ''' Second child, written after arg0 because of Order 1; swapping the two Order values
        ''' changes the element sequence the request carries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista
        
        ''' <summary>
        ''' Needed for deserialization: the serializer creates the object through this constructor
        ''' and then assigns fields from the incoming XML. DebuggerStepThrough on the class makes
        ''' the debugger step over it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both references as given, without copying or checking; the caller's objects are
        ''' what gets serialized, and a Nothing argument leaves that element out of the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTodasOrigemMedidaAdmResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaTodasOrigemMedidaAdmResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a Visual Basic keyword; the explicit "return"
        ''' name fixes the element name. As an XmlElement array, items are written as repeated
        ''' sibling "return" elements directly under the wrapper, with no container element, so a
        ''' reply with zero items carries no "return" elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED()
        
        ''' <summary>
        ''' Used by the serializer when reading the reply, before the array field is filled from the
        ''' repeated elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array instance itself, so later changes to that array show up in what
        ''' is serialized.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaProcessoHAB", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaProcessoHAB1
        
        ''' <summary>
        ''' Single argument of the verificaProcessoHAB request; its content is whatever the
        ''' processoPenalidadeManualED instance holds when the message is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The class name ends in 1 while the wrapper is named verificaProcessoHAB, because the
        ''' wire name comes from WrapperName and not from the class name; renaming the class leaves
        ''' the message unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaProcessoHABResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaProcessoHABResponse1
        
        ''' <summary>
        ''' The reply is a single condutorED object rather than a list. No name is given in
        ''' XmlElement, so the element name comes from the field name, which the brackets leave as
        ''' "return".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnProcessoPenalidadeManualWS.condutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the reply object exactly as passed in.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnProcessoPenalidadeManualWS.condutorED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraNotificacaoPostalInstauracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraNotificacaoPostalInstauracao1
        
        ''' <summary>
        ''' The geraNotificacaoPostalInstauracao request carries a processoPenalidadeED, a distinct
        ''' type from the processoPenalidadeManualED taken by several other requests here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraNotificacaoPostalInstauracaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraNotificacaoPostalInstauracaoResponse1
        
        ''' <summary>
        ''' Having no fields, this message is just the empty
        ''' geraNotificacaoPostalInstauracaoResponse wrapper, and the parameterless constructor is
        ''' all the serializer needs to build it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiVerificacaoProntuarioResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiVerificacaoProntuarioResponse1
        
        ''' <summary>
        ''' Same empty shape for the incluiVerificacaoProntuario reply: only the wrapper element is
        ''' exchanged, and no data comes back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPostalInstauracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaGeracaoNotificacaoPostalInstauracao1
        
        ''' <summary>
        ''' The query for notification generation sends a processoPenalidadeED and, per its response
        ''' class below, receives a processoPenalidadeED back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPostalInstauracaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaGeracaoNotificacaoPostalInstauracaoResponse1
        
        ''' <summary>
        ''' The reply has the same type as the request argument, but the object read here is built
        ''' from the reply XML, not the instance that was sent in arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaExameMedicoProntuario", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaExameMedicoProntuario1
        
        ''' <summary>
        ''' Takes a processoPenalidadeManualED; the matching response below returns an
        ''' exameMedicoProntuarioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaExameMedicoProntuarioResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaExameMedicoProntuarioResponse1
        
        ''' <summary>
        ''' If the reply holds no "return" element, the field keeps its default of Nothing after
        ''' reading, so callers must check for Nothing before using it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnProcessoPenalidadeManualWS.exameMedicoProntuarioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnProcessoPenalidadeManualWS.exameMedicoProntuarioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSamdInfMedica", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSamdInfMedica1
        
        ''' <summary>
        ''' Same argument type and position as the medical exam query; only the wrapper name
        ''' consultaSamdInfMedica tells the two requests apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSamdInfMedicaResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSamdInfMedicaResponse1
        
        ''' <summary>
        ''' The reply is a plain String. An absent element leaves Nothing, while an empty element
        ''' reads as an empty string, so the two cases stay distinguishable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as given, including Nothing or an empty value.
        ''' </summary>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOrigemMedidaAdm", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaOrigemMedidaAdm1
        
        ''' <summary>
        ''' Same members, types and order as listaTodasOrigemMedidaAdm1; the wrapper name
        ''' listaOrigemMedidaAdm is the only difference in the message produced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED
        
        ''' <summary>
        ''' The propriedadesLista argument follows arg0 because of Order 1, matching the layout of
        ''' the other list request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both arguments in order; as with the other list request, the references are
        ''' kept, not copied.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOrigemMedidaAdmResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaOrigemMedidaAdmResponse
        
        ''' <summary>
        ''' Repeated-element array, like the reply to listaTodasOrigemMedidaAdm: each
        ''' origemMedidaAdmED is its own "return" element under the wrapper, so an empty result
        ''' carries no "return" elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the array reference as given; its elements are serialized in index order.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiInformacaoMedica", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiInformacaoMedica1
        
        ''' <summary>
        ''' Request for incluiInformacaoMedica; like the other processoPenalidadeManualED requests,
        ''' a Nothing argument yields a wrapper with no child element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaBeneficioINSSCondutor", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaBeneficioINSSCondutor1
        
        ''' <summary>
        ''' Request for verificaBeneficioINSSCondutor, carrying one processoPenalidadeManualED under
        ''' the same wrapper namespace used by every message class here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraNotificacaoPostalImposicao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraNotificacaoPostalImposicao1
        
        ''' <summary>
        ''' geraNotificacaoPostalImposicao has the same shape as geraNotificacaoPostalInstauracao:
        ''' one processoPenalidadeED argument and, in the class below, an empty reply. Only the
        ''' wrapper names differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraNotificacaoPostalImposicaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraNotificacaoPostalImposicaoResponse1
        
        ''' <summary>
        ''' No body members; the constructor alone lets the serializer produce the object from the
        ''' empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gravaIndNotificaCondutor", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class gravaIndNotificaCondutor1
        
        ''' <summary>
        ''' The gravaIndNotificaCondutor request passes one processoPenalidadeManualED, so any value
        ''' to be recorded must already be set on that object before the message is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gravaIndNotificaCondutorResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class gravaIndNotificaCondutorResponse1
        
        ''' <summary>
        ''' Empty reply wrapper: the caller gets no returned data from gravaIndNotificaCondutor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaProcessoPenalidadeManual", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaProcessoPenalidadeManual1
        
        ''' <summary>
        ''' Cancellation takes a processoPenalidadeED, the same type used by the notification
        ''' messages, not processoPenalidadeManualED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaProcessoPenalidadeManualResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaProcessoPenalidadeManualResponse1
        
        ''' <summary>
        ''' Empty wrapper reply: reading it yields an object with no data, signalling only that the
        ''' reply message arrived.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
