' Defines the XML-serialized data for an e-mail request in a separate service namespace: subject,
' body, MIME type, sender, three recipient lists, attachments and session data. Each property
' stores its value in a private field and raises PropertyChanged on each assignment, and
' XmlSerializer writes the elements in Order 0 to 8. No member has a Specified flag, so a Nothing
' value simply leaves its element out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEmailWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.servicos.example/")>  _
    Public Class emailED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private assuntoField As String

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' destinatarios, destinatariosBCC and destinatariosCC are separate arrays. The class
        ''' neither merges them nor removes duplicates, so an address listed in two arrays is sent
        ''' in both.
        ''' </summary>
        Private destinatariosField() As String

        Private destinatariosBCCField() As String

        Private destinatariosCCField() As String

        Private listaAnexosField() As emailAnexosED

        Private mensagemField As String

        Private mimeTypeField As String

        Private remetenteField As String

        ''' <summary>
        ''' Orders 0 to 8 follow the alphabetical order of the members. A new element needs Order 9,
        ''' since XmlSerializer rejects a mix of ordered and unordered members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property assunto() As String
            Get
                Return Me.assuntoField
            End Get
            Set
                Me.assuntoField = value
                Me.RaisePropertyChanged("assunto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Each address becomes its own destinatarios element with no wrapper. IsNullable True
        ''' writes a Nothing entry as xsi:nil, keeping its position in the list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("destinatarios", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)>  _
        Public Property destinatarios() As String()
            Get
                Return Me.destinatariosField
            End Get
            Set
                Me.destinatariosField = value
                Me.RaisePropertyChanged("destinatarios")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("destinatariosBCC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
        Public Property destinatariosBCC() As String()
            Get
                Return Me.destinatariosBCCField
            End Get
            Set
                Me.destinatariosBCCField = value
                Me.RaisePropertyChanged("destinatariosBCC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("destinatariosCC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)>  _
        Public Property destinatariosCC() As String()
            Get
                Return Me.destinatariosCCField
            End Get
            Set
                Me.destinatariosCCField = value
                Me.RaisePropertyChanged("destinatariosCC")
            End Set
        End Property

        ''' <summary>
        ''' listaAnexos uses the same layout: one listaAnexos element per emailAnexosED, with
        ''' Nothing items marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAnexos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=5)>  _
        Public Property listaAnexos() As emailAnexosED()
            Get
                Return Me.listaAnexosField
            End Get
            Set
                Me.listaAnexosField = value
                Me.RaisePropertyChanged("listaAnexos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property mensagem() As String
            Get
                Return Me.mensagemField
            End Get
            Set
                Me.mensagemField = value
                Me.RaisePropertyChanged("mensagem")
            End Set
        End Property

        ''' <summary>
        ''' mimeType is a free string sent alongside mensagem; nothing here checks that it matches
        ''' the message content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property mimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
                Me.RaisePropertyChanged("mimeType")
            End Set
        End Property

        ''' <summary>
        ''' remetente is a single string, unlike the recipient arrays, and no address here is
        ''' checked for format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property remetente() As String
            Get
                Return Me.remetenteField
            End Get
            Set
                Me.remetenteField = value
                Me.RaisePropertyChanged("remetente")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Copies the delegate before the Nothing check, so a concurrent unsubscribe cannot raise a
        ''' NullReferenceException; with no subscribers it does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
