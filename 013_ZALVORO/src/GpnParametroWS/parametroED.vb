' Holds one parameter record for exchange as XML. Every property setter stores its value in a
' private field and then raises PropertyChanged with that property's name, so bound listeners can
' refresh. XmlSerializer writes the elements unqualified, in the Order numbers 0 through 9 given
' on each property. The three value-type members nomeParametroEnum, nroIntParametro and tpFormato
' each have a companion Specified flag. The serializer reads that flag to decide whether to write
' the element, and sets it when the element is present on input.
Option Strict On
Option Explicit On


Namespace GpnParametroWS
    
    ''' <summary>
    ''' The XmlType attribute places this type in the namespace it names. Child elements stay
    ''' unqualified because of the Form setting on each property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Class parametroED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        Private indAtualizacaoClienteField As String
        
        ''' <summary>
        ''' Each array entry is written as its own repeated listaValorParametroED element with no
        ''' wrapper element. The array may be Nothing.
        ''' </summary>
        Private listaValorParametroEDField() As valorParametroED
        
        Private nomeField As String
        
        Private nomeParametroEnumField As nomeParametroEnum
        
        ''' <summary>
        ''' The Specified flags start as False. On a new instance, nomeParametroEnum,
        ''' nroIntParametro and tpFormato are therefore left out of the XML until their flags are
        ''' set to True, even if values were assigned.
        ''' </summary>
        Private nomeParametroEnumFieldSpecified As Boolean
        
        Private nroIntParametroField As Integer
        
        Private nroIntParametroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a signed byte, so only values from -128 to 127 fit.
        ''' </summary>
        Private tpFormatoField As SByte
        
        Private tpFormatoFieldSpecified As Boolean
        
        Private valorParametroEDField As valorParametroED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event is raised after the field is assigned, so a handler that reads the
                ' property sees the new value. It is raised even when the new value equals the old
                ' one.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtualizacaoCliente() As String
            Get
                Return Me.indAtualizacaoClienteField
            End Get
            Set
                Me.indAtualizacaoClienteField = value
                Me.RaisePropertyChanged("indAtualizacaoCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing entry inside the array serialize as an element marked xsi:nil
        ''' instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaValorParametroED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property listaValorParametroED() As valorParametroED()
            Get
                Return Me.listaValorParametroEDField
            End Get
            Set
                ' The array is kept by reference. Changing its elements in place raises no
                ' PropertyChanged, and only assigning a new array does.
                Me.listaValorParametroEDField = value
                Me.RaisePropertyChanged("listaValorParametroED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeParametroEnum() As nomeParametroEnum
            Get
                Return Me.nomeParametroEnumField
            End Get
            Set
                ' Assigning the enum value does not touch nomeParametroEnumSpecified. Callers must
                ' also set that flag to True, or the element is omitted.
                Me.nomeParametroEnumField = value
                Me.RaisePropertyChanged("nomeParametroEnum")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer links it to
        ''' nomeParametroEnum by the Specified name suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nomeParametroEnumSpecified() As Boolean
            Get
                Return Me.nomeParametroEnumFieldSpecified
            End Get
            Set
                Me.nomeParametroEnumFieldSpecified = value
                Me.RaisePropertyChanged("nomeParametroEnumSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntParametro() As Integer
            Get
                Return Me.nroIntParametroField
            End Get
            Set
                ' An Integer defaults to 0. Without nroIntParametroSpecified set, the element is
                ' left out rather than sent with 0, so a receiver can tell "absent" from zero.
                Me.nroIntParametroField = value
                Me.RaisePropertyChanged("nroIntParametro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntParametroSpecified() As Boolean
            Get
                Return Me.nroIntParametroFieldSpecified
            End Get
            Set
                Me.nroIntParametroFieldSpecified = value
                Me.RaisePropertyChanged("nroIntParametroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 makes this single valorParametroED element come last, after the repeated list
        ''' elements written at Order 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property valorParametroED() As valorParametroED
            Get
                Return Me.valorParametroEDField
            End Get
            Set
                Me.valorParametroEDField = value
                Me.RaisePropertyChanged("valorParametroED")
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter raises this event through RaisePropertyChanged with the literal name of its
        ''' property. A renamed property needs its string updated to match.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, RaiseEvent does nothing. The method is Protected, so a
            ' derived class can raise the event for its own added properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
