' Defines eventoED, an XML-serializable record in the service namespace. Each property stores its
' value into a private field and then raises PropertyChanged. XmlIncludeAttribute lets a
' serializer built for eventoED also read and write eventoFluxoPenalidadeED instances, which are
' marked with xsi:type. Value-type members pair with XmlIgnore Specified flags that decide whether
' their element is written. Reference members are left out when Nothing. Elements follow Order 0
' to 9.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEventoWS
    
    ''' <summary>
    ''' Without the XmlInclude entry, serializing a derived eventoFluxoPenalidadeED through an
    ''' eventoED reference would fail, because the serializer would not know the subtype.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ZALVORO.GpnEventoWS.eventoFluxoPenalidadeED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://evento.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds 0 by default, and that value travels only when codEtapaFieldSpecified is True.
        ''' </summary>
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference members such as this one and dadosSessao need no flag, because Nothing is
        ''' simply omitted.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date defaults to its minimum value. Unless the matching Specified flag is set, the
        ''' element is not sent.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date
        
        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean
        
        Private descricaoField As String
        
        ''' <summary>
        ''' A Date value type, so it pairs with dthEventoFieldSpecified.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field shares its name with its type. Inside this class, etapaED in an As clause
        ''' still resolves to the type.
        ''' </summary>
        Private etapaEDField As etapaED
        
        ''' <summary>
        ''' indAtivo and indExecAutomatica are sent as free text. The code checks neither their
        ''' length nor their values.
        ''' </summary>
        Private indAtivoField As String
        
        Private indExecAutomaticaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                ' Notification follows the store, so a handler that reads codEtapa sees the new
                ' value.
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                ' Must be set to True alongside codEtapa. For example, codEtapa = 12 with this
                ' flag False sends no codEtapa element.
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                ' Order 4 places this element between dadosSessao and descricao.
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set
                ' When a message is read, this flag is True only if the element was present.
                ' Otherwise dataGeracaoRelatorioTransient holds the Date default.
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                ' Must be set to True for dthEvento to be sent.
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                Return Me.etapaEDField
            End Get
            Set
                ' Replacing the reference raises the event, but edits inside the referenced
                ' etapaED do not.
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property
        
        ''' <summary>
        ''' Subclasses share this single event, so their property notifications arrive through
        ''' eventoED's PropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached. Being Protected, it lets subclasses raise
            ' notifications for their own properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
