' Defines the SOAP data object that is sent to and returned by the talonário service. It adds
' search dates, warning fields, a result list and annulment reason and justification to the
' inherited autoED fields. XmlSerializer writes the elements in the Order values 0 to 11. Each
' value-type field has a companion Specified flag marked XmlIgnore, and its element is written
' only while that flag is True; the serializer sets the flag when it reads the element. Every
' setter raises the inherited RaisePropertyChanged with the property's name, even if the value did
' not change.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace SitTalonarioWS

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class autoPesqED
        Inherits autoED

        ''' <summary>
        ''' The value is written only while codMotivoAnuFieldSpecified is True, and setting
        ''' codMotivoAnu leaves the flag unchanged. For example, Geral.ExcluirAuto sets none of
        ''' these flags, so its request carries only codOat, nsuAinfr, txtMotivo and txtJustif.
        ''' </summary>
        Private codMotivoAnuField As Short

        Private codMotivoAnuFieldSpecified As Boolean

        ''' <summary>
        ''' Date defaults to Date.MinValue. Without dtInfrFimSpecified the element is left out
        ''' instead of being sent with that value.
        ''' </summary>
        Private dtInfrFimField As Date

        Private dtInfrFimFieldSpecified As Boolean

        ''' <summary>
        ''' This date pairs with dtInfrFim as the other end of the infraction date range, and it
        ''' follows the same Specified rule.
        ''' </summary>
        Private dtInfrIniField As Date

        Private dtInfrIniFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds -128 to 127, and assigning a wider value throws OverflowException.
        ''' </summary>
        Private indAvisoField As SByte

        Private indAvisoFieldSpecified As Boolean

        ''' <summary>
        ''' Because XmlElement is used without XmlArray, each item is written as its own repeated
        ''' "lista" element with no wrapper. A Nothing array writes no element at all, while a
        ''' Nothing item inside the array is written as a nil element because IsNullable is set.
        ''' </summary>
        Private listaField() As autoED

        ''' <summary>
        ''' Strings and object fields have no Specified flag. A Nothing value is simply left out of
        ''' the XML.
        ''' </summary>
        Private msgAvisoField As String

        Private propListaEDField As propListaED

        Private respAvisoField As SByte

        Private respAvisoFieldSpecified As Boolean

        Private siglaClienteField As String

        Private tpListaField As SByte

        Private tpListaFieldSpecified As Boolean

        Private txtJustifField As String

        Private txtMotivoField As String

        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires every serialized member of the class
        ''' to have one. A new property therefore needs the next free Order number, or serialization
        ''' fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMotivoAnu() As Short
            Get
                Return Me.codMotivoAnuField
            End Get
            Set
                Me.codMotivoAnuField = value
                Me.RaisePropertyChanged("codMotivoAnu")
            End Set
        End Property

        ''' <summary>
        ''' The flag itself never appears in the XML. On reading, it becomes True only when a
        ''' codMotivoAnu element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMotivoAnuSpecified() As Boolean
            Get
                Return Me.codMotivoAnuFieldSpecified
            End Get
            Set
                Me.codMotivoAnuFieldSpecified = value
                Me.RaisePropertyChanged("codMotivoAnuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtInfrFim() As Date
            Get
                Return Me.dtInfrFimField
            End Get
            Set
                Me.dtInfrFimField = value
                Me.RaisePropertyChanged("dtInfrFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInfrFimSpecified() As Boolean
            Get
                Return Me.dtInfrFimFieldSpecified
            End Get
            Set
                Me.dtInfrFimFieldSpecified = value
                Me.RaisePropertyChanged("dtInfrFimSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtInfrIni() As Date
            Get
                Return Me.dtInfrIniField
            End Get
            Set
                Me.dtInfrIniField = value
                Me.RaisePropertyChanged("dtInfrIni")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInfrIniSpecified() As Boolean
            Get
                Return Me.dtInfrIniFieldSpecified
            End Get
            Set
                Me.dtInfrIniFieldSpecified = value
                Me.RaisePropertyChanged("dtInfrIniSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indAviso() As SByte
            Get
                Return Me.indAvisoField
            End Get
            Set
                Me.indAvisoField = value
                Me.RaisePropertyChanged("indAviso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAvisoSpecified() As Boolean
            Get
                Return Me.indAvisoFieldSpecified
            End Get
            Set
                Me.indAvisoFieldSpecified = value
                Me.RaisePropertyChanged("indAvisoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Filled by the service with the autoED results, so it may come back as Nothing when no
        ''' lista element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property lista() As autoED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msgAviso() As String
            Get
                Return Me.msgAvisoField
            End Get
            Set
                Me.msgAvisoField = value
                Me.RaisePropertyChanged("msgAviso")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property respAviso() As SByte
            Get
                Return Me.respAvisoField
            End Get
            Set
                Me.respAvisoField = value
                Me.RaisePropertyChanged("respAviso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property respAvisoSpecified() As Boolean
            Get
                Return Me.respAvisoFieldSpecified
            End Get
            Set
                Me.respAvisoFieldSpecified = value
                Me.RaisePropertyChanged("respAvisoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property siglaCliente() As String
            Get
                Return Me.siglaClienteField
            End Get
            Set
                Me.siglaClienteField = value
                Me.RaisePropertyChanged("siglaCliente")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same Specified rule, so a tpLista of 0 is sent only when tpListaSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpLista() As SByte
            Get
                Return Me.tpListaField
            End Get
            Set
                Me.tpListaField = value
                Me.RaisePropertyChanged("tpLista")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpListaSpecified() As Boolean
            Get
                Return Me.tpListaFieldSpecified
            End Get
            Set
                Me.tpListaFieldSpecified = value
                Me.RaisePropertyChanged("tpListaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Set by Geral.ExcluirAuto together with txtMotivo. Both are sent whenever they are not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property txtJustif() As String
            Get
                Return Me.txtJustifField
            End Get
            Set
                Me.txtJustifField = value
                Me.RaisePropertyChanged("txtJustif")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property txtMotivo() As String
            Get
                Return Me.txtMotivoField
            End Get
            Set
                Me.txtMotivoField = value
                Me.RaisePropertyChanged("txtMotivo")
            End Set
        End Property
    End Class

End Namespace
