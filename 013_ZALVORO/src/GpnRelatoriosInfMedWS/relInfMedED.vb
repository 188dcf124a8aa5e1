Option Strict On
Option Explicit On


Namespace GpnRelatoriosInfMedWS
    
    ''' <summary>
    ''' Report query contract for the relatórios service. It follows the same rules as the
    ''' recolhimento contracts: Order fixes the element sequence, and Specified flags gate optional
    ''' value-type elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.example/")>  _
    Public Class relInfMedED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0, so it is the first element. Nothing omits it from the request.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Backing array for listaRegistros. When the array is Nothing or empty, no listaRegistros
        ''' element is written. A Nothing entry inside the array is written as a nil element rather
        ''' than skipped.
        ''' </summary>
        Private listaRegistrosField() As relInfMedDadosED
        
        ''' <summary>
        ''' Defaults to 0. Because of that, a 0 read back from qtdRegVez means nothing unless
        ''' qtdRegVezSpecified is also True.
        ''' </summary>
        Private qtdRegVezField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance sends no qtdRegVez. The value setter never touches this
        ''' flag; callers must set both.
        ''' </summary>
        Private qtdRegVezFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the samdFim value. It is paired with the flag below and, like the other Integer
        ''' members, defaults to 0.
        ''' </summary>
        Private samdFimField As Integer
        
        ''' <summary>
        ''' Presence flag for samdFim. XmlSerializer reads it through the samdFimSpecified property.
        ''' </summary>
        Private samdFimFieldSpecified As Boolean
        
        Private samdIniField As Integer
        
        Private samdIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean value with its own Boolean presence flag gives three states on the wire:
        ''' omitted, explicit True, explicit False.
        ''' </summary>
        Private somenteMaisRecenteField As Boolean
        
        Private somenteMaisRecenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as a plain integer at Order 6. No range check is applied here, so any Integer
        ''' reaches the service as given.
        ''' </summary>
        Private tpDestInfRelatorioField As Integer
        
        Private tpDestInfRelatorioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the ultimaPosicao value, paired with the flag on the next field and sent only when
        ''' that flag is True.
        ''' </summary>
        Private ultimaPosicaoField As Integer
        
        Private ultimaPosicaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns whatever was last assigned. This is Nothing on a new instance, which
                ' would leave the first element out of the request.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event is raised after the assignment, so handlers that read dadosSessao see
                ' the new value. It is raised even when the same value is assigned again.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped repeated listaRegistros elements; a Nothing item is written as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaRegistros", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property listaRegistros() As relInfMedDadosED()
            Get
                ' Hands back the stored array itself.
                Return Me.listaRegistrosField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Changing elements of the
                ' current array in place raises nothing.
                Me.listaRegistrosField = value
                Me.RaisePropertyChanged("listaRegistros")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdRegVez and ultimaPosicao are sent only when their Specified flags are True. Setting
        ''' just the number leaves the element out, and the service sees no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property qtdRegVez() As Integer
            Get
                ' Holds the value used both when sending and after reading a response. It is
                ' meaningful only together with qtdRegVezSpecified.
                Return Me.qtdRegVezField
            End Get
            Set
                ' Assigning a number here leaves qtdRegVezSpecified as it was.
                Me.qtdRegVezField = value
                Me.RaisePropertyChanged("qtdRegVez")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with qtdRegVez by the
        ''' name suffix Specified. When deserializing, the serializer sets it True if the element
        ''' was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdRegVezSpecified() As Boolean
            Get
                ' Returns the presence flag for qtdRegVez.
                Return Me.qtdRegVezFieldSpecified
            End Get
            Set
                Me.qtdRegVezFieldSpecified = value
                Me.RaisePropertyChanged("qtdRegVezSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' samdFim has Order 3 and samdIni Order 4, which is alphabetical rather than
        ''' start-then-end. Keep that order, or the sequence no longer matches the service schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property samdFim() As Integer
            Get
                ' Meaningful only when samdFimSpecified is True. A 0 left from construction is
                ' otherwise indistinguishable from an explicit 0.
                Return Me.samdFimField
            End Get
            Set
                Me.samdFimField = value
                Me.RaisePropertyChanged("samdFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified convention as qtdRegVezSpecified. It is excluded from the XML and
        ''' controls whether samdFim is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimSpecified() As Boolean
            Get
                Return Me.samdFimFieldSpecified
            End Get
            Set
                Me.samdFimFieldSpecified = value
                Me.RaisePropertyChanged("samdFimSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Keep Order 4 here. Moving samdIni before samdFim changes the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property samdIni() As Integer
            Get
                Return Me.samdIniField
            End Get
            Set
                Me.samdIniField = value
                Me.RaisePropertyChanged("samdIni")
            End Set
        End Property
        
        ''' <summary>
        ''' A date range needs both ends set together with both flags. Otherwise only one bound, or
        ''' neither, is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniSpecified() As Boolean
            Get
                Return Me.samdIniFieldSpecified
            End Get
            Set
                Me.samdIniFieldSpecified = value
                Me.RaisePropertyChanged("samdIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With the flag False nothing is sent. With the flag True, an explicit False is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property somenteMaisRecente() As Boolean
            Get
                Return Me.somenteMaisRecenteField
            End Get
            Set
                Me.somenteMaisRecenteField = value
                Me.RaisePropertyChanged("somenteMaisRecente")
            End Set
        End Property
        
        ''' <summary>
        ''' When True, somenteMaisRecente is written even if its value is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property somenteMaisRecenteSpecified() As Boolean
            Get
                Return Me.somenteMaisRecenteFieldSpecified
            End Get
            Set
                Me.somenteMaisRecenteFieldSpecified = value
                Me.RaisePropertyChanged("somenteMaisRecenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when tpDestInfRelatorioSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpDestInfRelatorio() As Integer
            Get
                Return Me.tpDestInfRelatorioField
            End Get
            Set
                Me.tpDestInfRelatorioField = value
                Me.RaisePropertyChanged("tpDestInfRelatorio")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether tpDestInfRelatorio is written. A response without the element leaves
        ''' this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDestInfRelatorioSpecified() As Boolean
            Get
                Return Me.tpDestInfRelatorioFieldSpecified
            End Get
            Set
                Me.tpDestInfRelatorioFieldSpecified = value
                Me.RaisePropertyChanged("tpDestInfRelatorioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 makes this the last element of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ultimaPosicao() As Integer
            Get
                Return Me.ultimaPosicaoField
            End Get
            Set
                Me.ultimaPosicaoField = value
                Me.RaisePropertyChanged("ultimaPosicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether ultimaPosicao is written, following the same Specified pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ultimaPosicaoSpecified() As Boolean
            Get
                Return Me.ultimaPosicaoFieldSpecified
            End Get
            Set
                Me.ultimaPosicaoFieldSpecified = value
                Me.RaisePropertyChanged("ultimaPosicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter through RaisePropertyChanged, including the Specified
        ''' flags. Each change therefore produces its own notification.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise notifications too. Handlers match on the
        ''' name string, so each literal passed in must equal its property name exactly, or bindings
        ''' silently miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds new event args on each call. RaiseEvent does nothing when no handler is
            ' attached, so setters work without any subscriber.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
