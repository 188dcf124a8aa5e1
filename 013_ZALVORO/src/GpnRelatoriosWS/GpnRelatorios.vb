' Two plain data classes that XmlSerializer maps to and from elements in the service's XML
' namespace, writing each element in the sequence fixed by its Order value. Every public property
' is backed by a private field; its setter stores the value and then raises PropertyChanged with
' the property's own name. Optional value-type members are paired with a Boolean ...Specified
' property that XmlSerializer reads to decide whether to write the element and sets when it reads
' one. No setter touches these flags, so callers must set a value and its flag together. Both
' classes carry a sessionED in dadosSessao.
Option Strict On
Option Explicit On


Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' Thirteen serialized elements, Order 0 through 12. Nine value-type members have a Specified
    ''' partner and four reference-type members do not. DebuggerStepThrough makes the debugger step
    ''' over these accessors, so put breakpoints inside a setter to stop in one. XmlSerializer
    ''' requires every serialized member to carry a unique Order once any member has one, so a new
    ''' property needs the next free number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class recolhimentoCNHGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0. While codigoIndividuoFieldSpecified is False, the element is left out of
        ''' the XML whatever this holds, so a 0 here can mean either absent or unset.
        ''' </summary>
        Private codigoIndividuoField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a codigoIndividuo element, and leaves it
        ''' False otherwise, so after deserializing a False flag means the element was missing.
        ''' </summary>
        Private codigoIndividuoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Stored as a plain Integer with no conversion in this class, so any date encoding is the
        ''' service's and is passed through unchanged.
        ''' </summary>
        Private dataDevolucaoField As Integer
        
        Private dataDevolucaoFieldSpecified As Boolean
        
        Private dataRecolhimentoField As Integer
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        Private indINSSAtivoField As String
        
        Private nomeCondutorField As String
        
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private posseAtualField As String
        
        Private samdRecTraField As Integer
        
        Private samdRecTraFieldSpecified As Boolean
        
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127. Under Option Strict an Integer must be converted
        ''' explicitly, and CSByte throws OverflowException for a value such as 200. An out-of-range
        ''' value in incoming XML makes deserialization fail.
        ''' </summary>
        Private sitFinalField As SByte
        
        Private sitFinalFieldSpecified As Boolean
        
        Private tpDoctoField As SByte
        
        Private tpDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts this first inside the element. Unqualified means the child element is
        ''' written without a namespace prefix, so the service must expect unqualified children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigoIndividuo() As Long
            Get
                Return Me.codigoIndividuoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' codigoIndividuo sees the new value. The event is raised even when the value is
                ' unchanged.
                Me.codigoIndividuoField = value
                Me.RaisePropertyChanged("codigoIndividuo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag from becoming an element of its own. XmlSerializer links it to
        ''' codigoIndividuo purely by the name pattern &lt;member&gt;Specified, so renaming either
        ''' side breaks the link silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoIndividuoSpecified() As Boolean
            Get
                Return Me.codigoIndividuoFieldSpecified
            End Get
            Set
                Me.codigoIndividuoFieldSpecified = value
                Me.RaisePropertyChanged("codigoIndividuoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified partner, because a reference type can be Nothing. XmlSerializer omits the
        ''' element when this is Nothing and otherwise writes the nested sessionED as a child
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataDevolucao() As Integer
            Get
                Return Me.dataDevolucaoField
            End Get
            Set
                Me.dataDevolucaoField = value
                Me.RaisePropertyChanged("dataDevolucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataDevolucaoSpecified() As Boolean
            Get
                Return Me.dataDevolucaoFieldSpecified
            End Get
            Set
                Me.dataDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dataDevolucaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Set dataRecolhimentoSpecified to True as well, or this value is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataRecolhimento() As Integer
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing string is omitted from the XML, while an empty string is written as an empty
        ''' element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indINSSAtivo() As String
            Get
                Return Me.indINSSAtivoField
            End Get
            Set
                Me.indINSSAtivoField = value
                Me.RaisePropertyChanged("indINSSAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Integer members, this is sent only when samdRecTraSpecified is True. A
        ''' set value with a False flag is dropped without error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdRecTra() As Integer
            Get
                Return Me.samdRecTraField
            End Get
            Set
                Me.samdRecTraField = value
                Me.RaisePropertyChanged("samdRecTra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecTraSpecified() As Boolean
            Get
                Return Me.samdRecTraFieldSpecified
            End Get
            Set
                Me.samdRecTraFieldSpecified = value
                Me.RaisePropertyChanged("samdRecTraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 and 12 are the last two elements, and both are SByte with Specified partners.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sitFinal() As SByte
            Get
                Return Me.sitFinalField
            End Get
            Set
                Me.sitFinalField = value
                Me.RaisePropertyChanged("sitFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sitFinalSpecified() As Boolean
            Get
                Return Me.sitFinalFieldSpecified
            End Get
            Set
                Me.sitFinalFieldSpecified = value
                Me.RaisePropertyChanged("sitFinalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from every property setter, including the Specified flags, so a listener sees one
        ''' notification per assignment, not per serialized element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and subclasses can raise notifications. Setters pass their
        ''' own property name as a literal string, which must be edited by hand if a property is
        ''' renamed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers, RaiseEvent does nothing. Handlers run synchronously on the
            ' setter's thread, and an exception from a handler leaves the setter with the field
            ' already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Five serialized elements, Order 0 through 4. Only nroIntOrigemMedAdm has a Specified
    ''' partner; the other four are reference types that are left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class origemMedidaAdmED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The type controlePropriedadesOrg is serialized as a nested element at Order 0, ahead of
        ''' the session data. Because this is a reference type, a Nothing value is omitted rather
        ''' than sent empty.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' A String, not a Boolean, so the class accepts any text here. Whatever the caller stores
        ''' is written as-is.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Defaults to 0 and is written only when nroIntOrigemMedAdmFieldSpecified is True, so a
        ''' freshly built instance sends no number at all.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The setter stores the reference itself, so later changes made through a shared
                ' controlePropriedadesOrg instance are not reported by this object's
                ' PropertyChanged.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Order 2 puts descricao between dadosSessao and indAtivo in the XML, whatever order the
        ''' caller assigns them in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                ' Assigning this alone does not make it serialize. Set nroIntOrigemMedAdmSpecified
                ' to True as well.
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the name
        ''' nroIntOrigemMedAdm plus Specified, and sets it to True when the element is present on
        ''' input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser rather than sharing a base class, so a
        ''' change to notification behaviour must be made in both.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the first class. The sender is Me, so one handler attached to
            ' several instances can tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
