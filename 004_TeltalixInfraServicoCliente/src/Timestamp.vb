' Maps an XML Timestamp element in the WS-Security utility namespace for XmlSerializer. Created
' and Expires are written as child elements in that order, and Id as a namespace-qualified
' attribute. The class only carries values and does not check that Expires comes after Created.
Imports System.CodeDom.Compiler

<Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
Global.System.Xml.Serialization.XmlRootAttribute(Namespace:="http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd", IsNullable:=False), _
Global.System.Diagnostics.DebuggerStepThrough(), _
Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Class Timestamp
    ''' <summary>
    ''' Date is a value type, so an unset Created or Expires stays at Date.MinValue and is still
    ''' serialized.
    ''' </summary>
    Private createdField As Date
    Private expiresField As Date
    Private idField As String

    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set(ByVal value As Date)
            Me.createdField = value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property Expires() As Date
        Get
            Return Me.expiresField
        End Get
        Set(ByVal value As Date)
            Me.expiresField = value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlAttributeAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Qualified)> _
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class
