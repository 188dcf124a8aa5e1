' Stand-in for PRInfraStr.Servidor.Webservices.ScaEquiptoWS (the PRInfraStr framework is not in
' this tree): the SOAP client of the SCA system's equipment service (EquiptoSoap), in the form of
' the SIT clients of 011_FENROREL (message contracts, XmlSerializer EDs).
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Servidor.Webservices.ScaEquiptoWS

    ''' <summary>
    ''' A device (ticket terminal) of the SCA system.
    ''' </summary>
    <XmlType([Namespace]:="http://remote.sca.teltalix.com/"), XmlInclude(GetType(equiptoPesqED))>
    Public Class equiptoED
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> Public Property nroIntEquip As Integer
        <XmlIgnore()> Public Property nroIntEquipSpecified As Boolean
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> Public Property descricao As String
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> Public Property imei As String
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> Public Property modelo As String
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> Public Property cliente As String
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> Public Property descrTipo As String
        <XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> Public Property ativo As Integer
        <XmlIgnore()> Public Property ativoSpecified As Boolean
    End Class

    ''' <summary>
    ''' Search criteria; the reply brings the devices found in lista.
    ''' </summary>
    <XmlType([Namespace]:="http://remote.sca.teltalix.com/")>
    Public Class equiptoPesqED
        Inherits equiptoED
        <XmlElement("lista", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)> Public Property lista As equiptoED()
    End Class

    <ServiceContract([Namespace]:="http://remote.sca.teltalix.com/", ConfigurationName:="ScaEquiptoWS.EquiptoSoap")>
    Public Interface EquiptoSoap
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat()>
        Function consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat()>
        Function lista(ByVal request As lista1) As listaResponse1
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat()>
        Function inclui(ByVal request As inclui1) As incluiResponse1
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat()>
        Function altera(ByVal request As altera1) As alteraResponse1
    End Interface

    <MessageContract(WrapperName:="consultaSimples", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class consultaSimples1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class consultaSimplesResponse1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As equiptoED
    End Class

    <MessageContract(WrapperName:="lista", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class lista1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoPesqED As equiptoPesqED
    End Class

    <MessageContract(WrapperName:="listaResponse", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class listaResponse1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As equiptoPesqED
    End Class

    <MessageContract(WrapperName:="inclui", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class inclui1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="incluiResponse", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class incluiResponse1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As equiptoED
    End Class

    <MessageContract(WrapperName:="altera", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class altera1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.sca.teltalix.com/", IsWrapped:=True)>
    Public Class alteraResponse1
        <MessageBodyMember([Namespace]:="http://remote.sca.teltalix.com/", Order:=0), XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As equiptoED
    End Class

    Public Class EquiptoSoapClient
        Inherits ClientBase(Of EquiptoSoap)
        Implements EquiptoSoap

        Public Sub New(ByVal binding As Channels.Binding, ByVal remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        Private Function EquiptoSoap_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements EquiptoSoap.consultaSimples
            Return Channel.consultaSimples(request)
        End Function

        Private Function EquiptoSoap_lista(ByVal request As lista1) As listaResponse1 Implements EquiptoSoap.lista
            Return Channel.lista(request)
        End Function

        Private Function EquiptoSoap_inclui(ByVal request As inclui1) As incluiResponse1 Implements EquiptoSoap.inclui
            Return Channel.inclui(request)
        End Function

        Private Function EquiptoSoap_altera(ByVal request As altera1) As alteraResponse1 Implements EquiptoSoap.altera
            Return Channel.altera(request)
        End Function

        Public Function consultaSimples(ByVal equiptoED As equiptoED) As equiptoED
            Return CType(Me, EquiptoSoap).consultaSimples(New consultaSimples1 With {.equiptoED = equiptoED}).[return]
        End Function

        Public Function lista(ByVal equiptoPesqED As equiptoPesqED) As equiptoPesqED
            Return CType(Me, EquiptoSoap).lista(New lista1 With {.equiptoPesqED = equiptoPesqED}).[return]
        End Function

        Public Function inclui(ByVal equiptoED As equiptoED) As equiptoED
            Return CType(Me, EquiptoSoap).inclui(New inclui1 With {.equiptoED = equiptoED}).[return]
        End Function

        Public Function altera(ByVal equiptoED As equiptoED) As equiptoED
            Return CType(Me, EquiptoSoap).altera(New altera1 With {.equiptoED = equiptoED}).[return]
        End Function
    End Class

End Namespace
