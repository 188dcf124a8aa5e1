' Defines the SOAP message bodies for a set of service operations, one class per request or reply,
' each bound to a wrapper element named after the operation in a single XML namespace. A caller
' fills a request through its parameterized constructor, or through the parameterless one followed
' by field assignment, and the service model writes the public fields as child elements of the
' wrapper in the sequence set by each member's Order. Two reply classes have no members and carry
' only an empty wrapper, while listaProcessoArquivamentoResponse returns an array. Payload types
' such as processoPenalidadeED are reused across many operations, and instances share no state.
' Option Strict Off allows implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnProcessoPenalidadeWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraVinculos", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class encerraVinculosRequest
        
        ''' <summary>
        ''' Order 0 puts arg0 first inside the encerraVinculos wrapper element. Orders 1 and 2 below
        ''' fix the rest of the sequence the service reads, so renumbering these attributes changes
        ''' the wire format. The Unqualified form tells XmlSerializer to write this child element
        ''' with no namespace, even though the wrapper itself is in the service namespace. When arg0
        ''' is Nothing, the element is left out of the body rather than sent empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg1 is an enumeration, which is a value type, so unlike arg0 it can never be Nothing
        ''' and its element cannot be omitted. An instance built with the parameterless constructor
        ''' holds the enum's zero value here until a caller assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As statusProcessoKGPN001DEnum
        
        ''' <summary>
        ''' Order 2 makes arg2 the last child of the wrapper. The value-type rule for arg1 applies
        ''' here as well, so both enum fields need an explicit assignment whenever their zero value
        ''' is not the intended one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As codigoEventoEnum
        
        ''' <summary>
        ''' Leaves arg0 as Nothing and both enums at zero. XmlSerializer needs a public
        ''' parameterless constructor to create the instance when it reads a message, so this
        ''' constructor must stay even if no caller uses it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills every body member in one call. The parameter order matches the Order values, so
        ''' New encerraVinculosRequest(ed, status, evento) yields three child elements in the
        ''' sequence arg0, arg1, arg2.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED, ByVal arg1 As statusProcessoKGPN001DEnum, ByVal arg2 As codigoEventoEnum)
            MyBase.New
            ' Me. is needed because each parameter has the same name as its field and hides it
            ' inside the constructor. Without the qualifier, the parameter would be assigned to
            ' itself and the field would stay unset. The same pattern is used in every constructor
            ' below.
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="instauraPenalidadeAutomatica", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class instauraPenalidadeAutomaticaRequest
        
        ''' <summary>
        ''' The only body member of the instauraPenalidadeAutomatica wrapper. It uses
        ''' processoPenalidadePesquisaED, the same type that pesquisaProcessoPenalidadeRequest and
        ''' pesquisaProcessoPorCondutorRequest take as arg0, so a change to that type alters all
        ''' three messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' Used by the serializer on receipt, and by callers that set arg0 afterwards. Until arg0
        ''' is set, the wrapper goes out with no child element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given object as the single body member of the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadePesquisaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoDocumento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaTipoDocumentoRequest
        
        ''' <summary>
        ''' processoPenalidadeED is the payload type this file uses most. Because the XmlElement
        ''' attribute gives no name, the element name comes from the field name, arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, so the listaTipoDocumento wrapper is sent empty unless a caller
        ''' assigns the field first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the given object as the single child of listaTipoDocumento.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliaInfracoesSIT", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class reavaliaInfracoesSITRequest
        
        ''' <summary>
        ''' eventoED comes first in the reavaliaInfracoesSIT wrapper. The same type appears as arg1
        ''' of confirmaNotificacaoRequest, so its element layout is shared by both operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As eventoED
        
        ''' <summary>
        ''' Because this array uses XmlElement rather than XmlArray, each entry becomes its own arg1
        ''' element directly inside the wrapper, with no enclosing container. For example, an array
        ''' of three items is written after arg0 as three consecutive arg1 elements. A Nothing array
        ''' and an empty array both produce no arg1 elements, so the receiver cannot tell them
        ''' apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As processoPenalidadeInfracaoReavaliacaoED
        
        ''' <summary>
        ''' Leaves both members unset. The array stays Nothing, so no arg1 elements are written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's array, since assigning an array does not copy it. Any
        ''' change made to its items before the call is sent changes what goes on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As eventoED, ByVal arg1() As processoPenalidadeInfracaoReavaliacaoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliaInfracoesSITResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class reavaliaInfracoesSITResponse1
        
        ''' <summary>
        ''' This reply contract has no body members, so the reply is only an empty
        ''' reavaliaInfracoesSITResponse wrapper and returns no data to the caller. The element name
        ''' on the wire comes from WrapperName, not from the class name with its trailing 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' The consultaSimples request carries one processoPenalidadeED, with the same unqualified
        ''' element mapping as the other single-member requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Needed by the serializer. arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member of consultaSimples.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProtocoloGPD", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaProtocoloGPDRequest
        
        ''' <summary>
        ''' protocoloGpdED is used only by this request, so changes to that type affect
        ''' consultaProtocoloGPD alone within this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As protocoloGpdED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, which sends an empty consultaProtocoloGPD wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member of the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As protocoloGpdED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaNotificacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmaNotificacaoRequest
        
        ''' <summary>
        ''' This is the first of two members of confirmaNotificacao. Order 0 keeps it ahead of the
        ''' eventoED element that follows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Order 1 places the eventoED after arg0. When either field is Nothing, only that element
        ''' is omitted, and the other keeps its position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As eventoED
        
        ''' <summary>
        ''' Both members start as Nothing, which produces an empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence, so the first argument becomes the first child
        ''' element.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED, ByVal arg1 As eventoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemTipoCumprimentoPenaImposicao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemTipoCumprimentoPenaImposicaoRequest
        
        ''' <summary>
        ''' The obtemTipoCumprimentoPenaImposicao request has a single processoPenalidadeED body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Parameterless form required by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoProcesso", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaHistoricoProcessoRequest
        
        ''' <summary>
        ''' The listaHistoricoProcesso request has one processoPenalidadeED body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member of the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoPenalidade", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaProcessoPenalidadeRequest
        
        ''' <summary>
        ''' Search criteria come first in pesquisaProcessoPenalidade. This type is shared with
        ''' instauraPenalidadeAutomaticaRequest and pesquisaProcessoPorCondutorRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' propriedadesLista is the second element. The same type is arg1 of
        ''' pesquisaProcessoPorCondutorRequest and listaProcessoArquivamentoRequest, so all three
        ''' list-style requests send it in second position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Both members start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches Order 0 and Order 1 on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadePesquisaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoPorCondutor", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaProcessoPorCondutorRequest
        
        ''' <summary>
        ''' This message has the same layout as pesquisaProcessoPenalidadeRequest, and only the
        ''' wrapper name pesquisaProcessoPorCondutor differs. The service tells the two apart by
        ''' that element name alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' Order 1 keeps propriedadesLista after the criteria element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Serializer entry point. Both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the criteria and the list properties in Order sequence.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadePesquisaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosCassacaoIndividuo", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaProcessosCassacaoIndividuoRequest
        
        ''' <summary>
        ''' The listaProcessosCassacaoIndividuo request has a single processoPenalidadeED body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaInclusaoProcessoCassacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaInclusaoProcessoCassacaoRequest
        
        ''' <summary>
        ''' The verificaInclusaoProcessoCassacao request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Needed when the serializer creates the instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAcaoBotao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaAcaoBotaoRequest
        
        ''' <summary>
        ''' The consultaAcaoBotao request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaBotaoRequerimentoAntecipacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class ativaBotaoRequerimentoAntecipacaoRequest
        
        ''' <summary>
        ''' The ativaBotaoRequerimentoAntecipacao request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="solicitaEmissaoNotificaoPostal", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class solicitaEmissaoNotificaoPostalRequest
        
        ''' <summary>
        ''' andamentoProcessoED is the payload here and in the two cancel-notification requests,
        ''' cancelaRequerimentoAntecipacao and confirmaRequerimentoAntecipacao. The wrapper name is
        ''' spelled solicitaEmissaoNotificaoPostal, and it must match the service's element exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaNotificacaoPostal", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaNotificacaoPostalRequest
        
        ''' <summary>
        ''' The cancelaNotificacaoPostal request carries one andamentoProcessoED, with the same
        ''' mapping as solicitaEmissaoNotificaoPostal.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' Parameterless form for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaNotificacaoPessoal", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaNotificacaoPessoalRequest
        
        ''' <summary>
        ''' Same body layout as cancelaNotificacaoPostal. Only the wrapper name
        ''' cancelaNotificacaoPessoal separates the two operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissaoPostal", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class habilitaBotaoEmissaoPostalRequest
        
        ''' <summary>
        ''' The habilitaBotaoEmissaoPostal request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRequerimentoAntecipacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaRequerimentoAntecipacaoRequest
        
        ''' <summary>
        ''' The cancelaRequerimentoAntecipacao request carries one andamentoProcessoED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' Needed by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaEmissaoRequerimentoAntecipado", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class executaEmissaoRequerimentoAntecipadoRequest
        
        ''' <summary>
        ''' The executaEmissaoRequerimentoAntecipado request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executa2ViaRequerimentoAntecipadoJari", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class executa2ViaRequerimentoAntecipadoJariRequest
        
        ''' <summary>
        ''' The wrapper name executa2ViaRequerimentoAntecipadoJari is all that separates this
        ''' message from the Cetran variant below, since both carry one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executa2ViaRequerimentoAntecipadoCetran", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class executa2ViaRequerimentoAntecipadoCetranRequest
        
        ''' <summary>
        ''' This request has the same layout as the Jari variant and is routed by the
        ''' executa2ViaRequerimentoAntecipadoCetran wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Parameterless form for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoRequerimentoAntecipado", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class habilitaBotaoRequerimentoAntecipadoRequest
        
        ''' <summary>
        ''' The habilitaBotaoRequerimentoAntecipado request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaRequerimentoAntecipacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmaRequerimentoAntecipacaoRequest
        
        ''' <summary>
        ''' The confirmaRequerimentoAntecipacao request carries one andamentoProcessoED. Its reply
        ''' is the empty contract that follows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaRequerimentoAntecipacaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmaRequerimentoAntecipacaoResponse1
        
        ''' <summary>
        ''' The reply for confirmaRequerimentoAntecipacao has no members, so only an empty
        ''' confirmaRequerimentoAntecipacaoResponse wrapper is exchanged and no value reaches the
        ''' caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class habilitaBotaoEmissaoRequest
        
        ''' <summary>
        ''' The habilitaBotaoEmissao request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaEmissao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class executaEmissaoRequest
        
        ''' <summary>
        ''' The executaEmissao request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Needed by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaSegundaViaInstauracao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class executaSegundaViaInstauracaoRequest
        
        ''' <summary>
        ''' The executaSegundaViaInstauracao request carries one processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaSegundaViaImposicao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class executaSegundaViaImposicaoRequest
        
        ''' <summary>
        ''' This request has the same layout as executaSegundaViaInstauracao, and its
        ''' executaSegundaViaImposicao wrapper name selects the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Parameterless form for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessoArquivamento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaProcessoArquivamentoRequest
        
        ''' <summary>
        ''' processoArquivamentoED serves here as the filter. The same type comes back as the items
        ''' of listaProcessoArquivamentoResponse, and geraRelProcessoArquivamentoRequest takes it
        ''' too.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoArquivamentoED
        
        ''' <summary>
        ''' Order 1 sends the list properties after the filter, in the same position used by the two
        ''' search requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Both members start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the element order on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoArquivamentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessoArquivamentoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaProcessoArquivamentoResponse
        
        ''' <summary>
        ''' [return] is bracketed because Return is a Visual Basic keyword, and the XmlElement
        ''' attribute names the element return explicitly. Since the array is mapped as elements,
        ''' each item arrives as a separate return element inside the wrapper. For example, two
        ''' entries are two consecutive return elements, and a reply with none has no return
        ''' elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoArquivamentoED
        
        ''' <summary>
        ''' The serializer uses this constructor to build the reply before it fills [return] from
        ''' the incoming elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given array without copying it.
        ''' </summary>
        Public Sub New(ByVal [return]() As processoArquivamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelProcessoArquivamento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraRelProcessoArquivamentoRequest
        
        ''' <summary>
        ''' The geraRelProcessoArquivamento request carries a single processoArquivamentoED, the
        ''' same type used by the archive-listing request and its reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoArquivamentoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, which sends an empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member of the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoArquivamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
