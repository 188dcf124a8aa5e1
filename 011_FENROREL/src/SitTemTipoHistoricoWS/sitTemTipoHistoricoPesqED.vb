' Extends sitTemTipoHistoricoED with an array of sitTemTipoHistoricoED records and one propListaED
' object, both written as unqualified XML elements. Each setter stores its value before calling
' the inherited RaisePropertyChanged with the property's name, so a handler that reads the
' property gets the new value.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTemTipoHistoricoWS
    
    ''' <summary>
    ''' Search type that inherits every element of sitTemTipoHistoricoED. XmlSerializer writes those
    ''' inherited elements before lista and propListaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com")>  _
    Public Class sitTemTipoHistoricoPesqED
        Inherits sitTemTipoHistoricoED
        
        Private listaField() As sitTemTipoHistoricoED
        
        Private propListaEDField As FENROREL.SitTemTipoHistoricoWS.propListaED
        
        ''' <summary>
        ''' Each array item becomes its own repeated lista element, and IsNullable writes a Nothing
        ''' item as an element with xsi:nil instead of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property lista() As sitTemTipoHistoricoED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = Value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this after every lista element; without IsNullable, Nothing leaves the
        ''' element out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propListaED() As FENROREL.SitTemTipoHistoricoWS.propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = Value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
End Namespace
