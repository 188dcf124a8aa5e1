' Defines the reply of the inclui operation in two layers. incluiResponse is the XML body object:
' it holds a destinatarioVocativoED, arrays of msgErroNegocio and msgInfo, and three isoOK_E
' flags. incluiResponse1 is the message contract that places one incluiResponse inside a wrapper
' element with that same name. Every setter stores its value and then calls RaisePropertyChanged.
' Listeners therefore see each assignment, including the ones XmlSerializer makes through the
' setters while it reads a reply.
Option Strict Off
Option Explicit On

Imports System.ServiceModel

Namespace GpnDestinatarioVocativoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the three isoOK_E fields starts at that enum's zero value. If a reply lacks one
        ''' of these elements, the zero value stays in place.
        ''' </summary>
        Private alteracaoRequerOcorrenciaField As isoOK_E
        
        Private destinatarioVocativoED0Field As destinatarioVocativoED
        
        ''' <summary>
        ''' Both arrays start as Nothing, and the setters accept Nothing. A reader must test for
        ''' Nothing before iterating over either array.
        ''' </summary>
        Private listaErroNegocioField() As msgErroNegocio
        
        Private listaMsgInfoField() As msgInfo
        
        Private outroTipoDestinatarioVocativoField As isoOK_E
        
        Private tentativaInclusaoDuplicadaField As isoOK_E
        
        ''' <summary>
        ''' No setter compares the old value with the new one, so assigning the same value again
        ''' still raises PropertyChanged.
        ''' </summary>
        Public Property alteracaoRequerOcorrencia() As isoOK_E
            Get
                Return Me.alteracaoRequerOcorrenciaField
            End Get
            Set
                Me.alteracaoRequerOcorrenciaField = value
                Me.RaisePropertyChanged("alteracaoRequerOcorrencia")
            End Set
        End Property
        
        Public Property destinatarioVocativoED0() As destinatarioVocativoED
            Get
                Return Me.destinatarioVocativoED0Field
            End Get
            Set
                Me.destinatarioVocativoED0Field = value
                Me.RaisePropertyChanged("destinatarioVocativoED0")
            End Set
        End Property
        
        Public Property listaErroNegocio() As msgErroNegocio()
            Get
                Return Me.listaErroNegocioField
            End Get
            Set
                Me.listaErroNegocioField = value
                Me.RaisePropertyChanged("listaErroNegocio")
            End Set
        End Property
        
        Public Property listaMsgInfo() As msgInfo()
            Get
                Return Me.listaMsgInfoField
            End Get
            Set
                Me.listaMsgInfoField = value
                Me.RaisePropertyChanged("listaMsgInfo")
            End Set
        End Property
        
        Public Property outroTipoDestinatarioVocativo() As isoOK_E
            Get
                Return Me.outroTipoDestinatarioVocativoField
            End Get
            Set
                Me.outroTipoDestinatarioVocativoField = value
                Me.RaisePropertyChanged("outroTipoDestinatarioVocativo")
            End Set
        End Property
        
        Public Property tentativaInclusaoDuplicada() As isoOK_E
            Get
                Return Me.tentativaInclusaoDuplicadaField
            End Get
            Set
                Me.tentativaInclusaoDuplicadaField = value
                Me.RaisePropertyChanged("tentativaInclusaoDuplicada")
            End Set
        End Property
        
        ''' <summary>
        ''' Copies the event's backing delegate, PropertyChangedEvent, into a local variable before
        ''' testing it. A handler removed on another thread between the test and the call therefore
        ''' cannot cause a call through Nothing. With no subscribers, the method does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://destinatariovocativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' Order 0 makes this the first and only body member inside the wrapper element. Its type
        ''' is fully qualified because the field shares the name incluiResponse with the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://destinatariovocativo.gpn.det.teltalix.com/", Order:=0)>  _
        Public incluiResponse As GpnDestinatarioVocativoWS.incluiResponse
        
        ''' <summary>
        ''' Leaves the body as Nothing. This lets WCF create an empty message and fill it in while
        ''' reading a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the same object reference that was passed in, not a copy, so later changes to that
        ''' object show up in this message.
        ''' </summary>
        Public Sub New(ByVal incluiResponse As GpnDestinatarioVocativoWS.incluiResponse)
            MyBase.New
            Me.incluiResponse = incluiResponse
        End Sub
    End Class
    
End Namespace
