' Defines the SOAP message shapes a WCF client uses to call a remote service. Each request class
' wraps one defesaRecursoED record in a field named arg0, and each response class carries the
' operation's result in a field named return. WCF writes an instance as one body element, named by
' WrapperName and placed in the shared service namespace, with the member as an unqualified child,
' and reads replies back the same way. Results arrive as a Date, one record, an array of records,
' an instrucaoAutomaticaED, or no data at all. The classes hold no logic and share no state: a
' caller fills a request, sends it, and reads the matching response field.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnDefesaRecursoWS

    ''' <summary>
    ''' IsWrapped puts the whole body inside one cancelaDefesa element in the service namespace, so
    ''' editing WrapperName or WrapperNamespace changes the XML the service receives.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="cancelaDefesa", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class cancelaDefesa1
        Inherits Object

        ''' <summary>
        ''' Order 0 places arg0 first in the wrapper. Unqualified form writes it as a plain arg0
        ''' element with no namespace, even though the wrapper around it is namespaced.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        ''' <summary>
        ''' The serializer uses this constructor to build an empty instance before it fills arg0
        ''' from XML, so arg0 holds its default until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Lets a caller build a ready-to-send request in one step; the given record becomes the
        ''' only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Request for the second-instance deadline lookup. It sends the same record type as the other
    ''' requests, and which of its fields matter is decided by the service.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaDataLimiteRecurso2Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaDataLimiteRecurso2Instancia1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Reply to the second-instance deadline lookup; its single child element, return, is read into
    ''' a Date.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaDataLimiteRecurso2InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaDataLimiteRecurso2InstanciaResponse1
        Inherits Object

        ''' <summary>
        ''' Date is a value type, so if the reply has no return element this field keeps
        ''' Date.MinValue rather than Nothing, and a caller cannot tell a missing date from that
        ''' value.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As Date

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword. Since XmlElement gives
        ''' no name, the field name makes the element return on the wire.
        ''' </summary>
        Public Sub New(ByVal [return] As Date)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request for the defense deadline lookup; it has the same single-record shape as the
    ''' second-instance query above.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaDataLimiteDefesa", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaDataLimiteDefesa1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Reply carrying the defense deadline as a Date; a missing return element likewise leaves
    ''' Date.MinValue.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaDataLimiteDefesaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaDataLimiteDefesaResponse1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As Date

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As Date)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request that sends a record to the incluiDataLimiteDefesa operation.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="incluiDataLimiteDefesa", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class incluiDataLimiteDefesa1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Unlike the deadline queries, this reply returns a whole record rather than a Date, so the
    ''' caller receives the service's version of what it sent.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="incluiDataLimiteDefesaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class incluiDataLimiteDefesaResponse1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request for a history lookup; the record passed as arg0 is its only input.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaHistoricoCodProcessoPenalidadeSDD", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaHistoricoCodProcessoPenalidadeSDD1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' The reply holds a list, so its member is an array of processoPenalidadeED instead of a
    ''' single value.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaHistoricoCodProcessoPenalidadeSDDResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaHistoricoCodProcessoPenalidadeSDDResponse
        Inherits Object

        ''' <summary>
        ''' Giving XmlElement the explicit name return on an array makes each item a sibling return
        ''' element directly inside the wrapper, with no enclosing list element. For example, a
        ''' reply with three return elements becomes a three-item array.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement("return", Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return]() As ZALVORO.GpnDefesaRecursoWS.processoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As ZALVORO.GpnDefesaRecursoWS.processoPenalidadeED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request for the consultaSimples operation, which takes one record.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaSimples", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaSimples1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Reply to consultaSimples: one record, read from the single return element.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaSimplesResponse1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request for the second history lookup; it has the same shape as the SDD request.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaHistoricoCodProcessoPenalidadeCDD", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaHistoricoCodProcessoPenalidadeCDD1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Array reply, laid out the same way as the SDD history reply, with processoPenalidadeED items
    ''' as repeated return elements.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="consultaHistoricoCodProcessoPenalidadeCDDResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class consultaHistoricoCodProcessoPenalidadeCDDResponse
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement("return", Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return]() As ZALVORO.GpnDefesaRecursoWS.processoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As ZALVORO.GpnDefesaRecursoWS.processoPenalidadeED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Reply to the second-instance deadline insert. Like the defense insert reply, it hands back a
    ''' full record.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="incluiDataLimiteRecurso2InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class incluiDataLimiteRecurso2InstanciaResponse1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' This class declares no body members, so the reply is only an empty wrapper element and gives
    ''' the caller no data to read.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="alteraDataLimiteRecurso1InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class alteraDataLimiteRecurso1InstanciaResponse1
        Inherits Object

        ''' <summary>
        ''' The only constructor, because there is no field to set.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

    End Class

    ''' <summary>
    ''' Request for the listing operation; one record is sent as arg0.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="listaDefesaRecursoAtivos", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class listaDefesaRecursoAtivos1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Listing reply whose items are defesaRecursoED records rather than processoPenalidadeED.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="listaDefesaRecursoAtivosResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class listaDefesaRecursoAtivosResponse
        Inherits Object

        ''' <summary>
        ''' As in the history replies, each array item is written as a repeated return element with
        ''' no outer list element.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement("return", Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return]() As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Reply whose result is an instrucaoAutomaticaED, the only response in this set that uses that
    ''' type.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="listaDocsProcessoDefesaPorCodProcResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class listaDocsProcessoDefesaPorCodProcResponse1
        Inherits Object

        ''' <summary>
        ''' A single object, not an array, even though the operation name suggests a list of
        ''' documents.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As ZALVORO.GpnDefesaRecursoWS.instrucaoAutomaticaED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As ZALVORO.GpnDefesaRecursoWS.instrucaoAutomaticaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request for the default-judgment validation operation; the record to check is sent as arg0.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="validaCondicoesParaJulgarRevelia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class validaCondicoesParaJulgarRevelia1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' The validation reply returns a defesaRecursoED record, so the result comes back inside the
    ''' same record type that was sent, not as a Boolean.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="validaCondicoesParaJulgarReveliaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class validaCondicoesParaJulgarReveliaResponse1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

    ''' <summary>
    ''' Request for the general judgment validation, shaped like the default-judgment one above.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="validaCondicoesParaJulgar", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class validaCondicoesParaJulgar1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub

    End Class

    ''' <summary>
    ''' Reply for the general judgment validation: one record under return, read the same way as the
    ''' other single-record replies.
    ''' </summary>
    <DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0"), MessageContract(WrapperName:="validaCondicoesParaJulgarResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=True)>
    Public Class validaCondicoesParaJulgarResponse1
        Inherits Object

        <MessageBodyMember(Namespace:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub

    End Class

End Namespace
