' Request message contracts for operations in the processopenalidademanual namespace. Each class
' has IsWrapped set, so its public fields are serialized inside one element named by WrapperName,
' in ascending Order. A caller builds a request, usually through the argument constructor, and
' hands it to the service runtime. The parameterless constructors let the serializer create an
' instance before it assigns fields. Of the twenty-four contracts, twenty-one carry a single arg0;
' listaOrigemMedidaAdm, listaTodasOrigemMedidaAdm and incluiVerificacaoProntuario also carry arg1.
' The classes share no state and need no call order.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeManualWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidade", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPorCodProcessoPenalidadeRequest
        
        ''' <summary>
        ''' This is the only body part inside the consultaPorCodProcessoPenalidade wrapper, and
        ''' Order 0 makes it the first child. Form Unqualified tells the XmlSerializer to write the
        ''' arg0 element without namespace qualification.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' The XmlSerializer requires a public parameterless constructor. An instance built this
        ''' way keeps arg0 at its default value until a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument goes straight into the field with no validation or null check. Any check on
        ''' the process data must happen before the request is built.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeAndTpSituacao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPorCodProcessoPenalidadeAndTpSituacaoRequest
        
        ''' <summary>
        ''' Same element type, position and qualification as in
        ''' consultaPorCodProcessoPenalidadeRequest. The two message bodies differ only in the name
        ''' of the wrapper element.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Under Option Strict On, the argument must be a processoPenalidadeManualED or widen to
        ''' it. Changing the parameter type without changing the field's type would stop this
        ''' assignment from compiling.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="verificaProcessoHAB", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaProcessoHABRequest
        
        ''' <summary>
        ''' No ElementName is given, so the XML element takes the member name arg0. Renaming the
        ''' field would rename the element inside the verificaProcessoHAB wrapper.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body part, so a request built here needs nothing else before it is sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="verificaBeneficioINSSCondutor", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaBeneficioINSSCondutorRequest
        
        ''' <summary>
        ''' The verificaBeneficioINSSCondutor body has exactly one child, this arg0 at Order 0, of
        ''' the same type most operations in this namespace use.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps whatever the caller passes. The request is a plain holder and adds nothing to the
        ''' process data.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaResultante", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaResultanteRequest
        
        ''' <summary>
        ''' Body part of the consultaPenaResultante wrapper. Like the other single-argument
        ''' contracts, its only ordering rule is Order 0.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Gives a one-step way to build the request. It is equivalent to the parameterless
        ''' constructor followed by assigning arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="gravaIndNotificaCondutor", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class gravaIndNotificaCondutorRequest
        
        ''' <summary>
        ''' Body part of gravaIndNotificaCondutor. The element's type and name come only from this
        ''' declaration and its attributes, so editing them changes the XML the runtime produces.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No copy or check is made here. The request carries the argument exactly as the caller
        ''' supplied it.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaProcessoPenalidadeManual", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaProcessoPenalidadeManualRequest
        
        ''' <summary>
        ''' Unlike the manual-process requests above it, this contract takes processoPenalidadeED.
        ''' The notification queries and generators further down use the same type.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Needs a processoPenalidadeED. Under Option Strict, a processoPenalidadeManualED is
        ''' accepted only if it widens to that type.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="validaCancelaProcessoPenalidadeManual", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class validaCancelaProcessoPenalidadeManualRequest
        
        ''' <summary>
        ''' Within this namespace, validaCancelaProcessoPenalidadeManual is the only contract whose
        ''' argument is a pesquisaProcessoED.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pesquisaProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single search argument becomes the whole body inside the
        ''' validaCancelaProcessoPenalidadeManual wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As pesquisaProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPostalImposicao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaGeracaoNotificacaoPostalImposicaoRequest
        
        ''' <summary>
        ''' First of four query contracts (postal and personal, each for imposicao and instauracao)
        ''' with the same shape. Each holds one processoPenalidadeED at Order 0, and only the
        ''' wrapper name tells them apart.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same processoPenalidadeED instance may be placed in more than one of the four query
        ''' requests, since the constructor only assigns it.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPessoalImposicao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaGeracaoNotificacaoPessoalImposicaoRequest
        
        ''' <summary>
        ''' Body part of the consultaGeracaoNotificacaoPessoalImposicao wrapper, shaped the same as
        ''' the postal imposicao query above.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPostalInstauracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaGeracaoNotificacaoPostalInstauracaoRequest
        
        ''' <summary>
        ''' Body part of the consultaGeracaoNotificacaoPostalInstauracao wrapper, with the same type
        ''' and Order 0 as the other three queries.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPessoalInstauracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaGeracaoNotificacaoPessoalInstauracaoRequest
        
        ''' <summary>
        ''' Last of the four query contracts. Its type, order and qualification match the others
        ''' exactly.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="geraNotificacaoPostalImposicao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraNotificacaoPostalImposicaoRequest
        
        ''' <summary>
        ''' Body part for geraNotificacaoPostalImposicao. It takes the same processoPenalidadeED as
        ''' the matching consultaGeracaoNotificacaoPostalImposicao query, so one object can feed
        ''' both requests.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the process data that the postal imposicao generation request carries.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoPenalidadeManualMigracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiProcessoPenalidadeManualMigracaoRequest
        
        ''' <summary>
        ''' Body part for incluiProcessoPenalidadeManualMigracao, typed as
        ''' processoPenalidadeManualED like the other inclusion requests in this namespace.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument becomes the wrapper's only child and is written as an unqualified arg0
        ''' element.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaOrigemMedidaAdm", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaOrigemMedidaAdmRequest
        
        ''' <summary>
        ''' First of two body parts. With Order 0, arg0 is written before arg1 inside the
        ''' listaOrigemMedidaAdm wrapper.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As origemMedidaAdmED
        
        ''' <summary>
        ''' With Order 1, arg1 follows arg0. If the Order values were swapped, the body would read
        ''' arg1 then arg0, which is not the sequence this contract declares.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' A request built this way has both fields at their defaults. Each must be assigned
        ''' separately before use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the element order: the origemMedidaAdmED filter first, then the
        ''' propriedadesLista list settings.
        ''' </summary>
        Public Sub New(ByVal arg0 As origemMedidaAdmED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaTodasOrigemMedidaAdm", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaTodasOrigemMedidaAdmRequest
        
        ''' <summary>
        ''' Same two-part shape as listaOrigemMedidaAdmRequest. Here arg0 is the origemMedidaAdmED
        ''' at Order 0 inside the listaTodasOrigemMedidaAdm wrapper.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As origemMedidaAdmED
        
        ''' <summary>
        ''' Second element of the listaTodasOrigemMedidaAdm body, typed propriedadesLista, with
        ''' Order 1 placing it after arg0.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both parts in one call. Neither argument is checked, so either can be left at its
        ''' default by the caller.
        ''' </summary>
        Public Sub New(ByVal arg0 As origemMedidaAdmED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaOrigemMedidaAdm", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaOrigemMedidaAdmRequest
        
        ''' <summary>
        ''' Takes the same origemMedidaAdmED as the two list contracts but has no propriedadesLista
        ''' part. Its body therefore has one child instead of two.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As origemMedidaAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the origemMedidaAdmED is needed to build this request.
        ''' </summary>
        Public Sub New(ByVal arg0 As origemMedidaAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="incluiInformacaoMedica", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiInformacaoMedicaRequest
        
        ''' <summary>
        ''' Body part of incluiInformacaoMedica. The medical-information requests that follow all
        ''' share this processoPenalidadeManualED at Order 0.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the process data that the incluiInformacaoMedica wrapper will contain.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaInformacaoMedica", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaInformacaoMedicaRequest
        
        ''' <summary>
        ''' Body part of listaInformacaoMedica. Unlike the origemMedidaAdm list contracts, it has no
        ''' propriedadesLista part.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaExameMedicoProntuario", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaExameMedicoProntuarioRequest
        
        ''' <summary>
        ''' Body part of consultaExameMedicoProntuario, shaped exactly like the other
        ''' single-argument processoPenalidadeManualED requests.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSamdInfMedica", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSamdInfMedicaRequest
        
        ''' <summary>
        ''' Body part of consultaSamdInfMedica, with an unqualified arg0 at Order 0 like the rest.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="incluiVerificacaoProntuario", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiVerificacaoProntuarioRequest
        
        ''' <summary>
        ''' First of two parts in the incluiVerificacaoProntuario body. Order 0 puts the process
        ''' data ahead of the event code.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' With Order 1, the codigoEventoEnum element is written after arg0. Among these contracts,
        ''' this is the only second part that is not a propriedadesLista.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As codigoEventoEnum
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the process data and the event code in the same order the elements are serialized.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED, ByVal arg1 As codigoEventoEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="geraNotificacaoPostalInstauracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraNotificacaoPostalInstauracaoRequest
        
        ''' <summary>
        ''' Body part for geraNotificacaoPostalInstauracao, matching its query counterpart
        ''' consultaGeracaoNotificacaoPostalInstauracao in type and position.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="validaEdicaoDetJudCond", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class validaEdicaoDetJudCondRequest
        
        ''' <summary>
        ''' Body part of validaEdicaoDetJudCond, the last contract in this file, with one
        ''' processoPenalidadeManualED at Order 0.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument without validation. Any validation this operation does is not in
        ''' this class.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
