' Carries the result details of a GpnEventoWS call as one container whose slots each hold a
' different nested record, so one response can return whichever of them apply. XmlSerializer
' writes the slots as unqualified child elements in the fixed Order 0 to 18 sequence, and leaves
' out any slot that is Nothing. Every setter stores the value and then raises PropertyChanged
' under its own property name, so bound views see each replacement. Unlike defesaRecursoED, every
' member is a reference type or an array, so there are no Specified flags to keep in step.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace GpnEventoWS
    
    ''' <summary>
    ''' XmlType sets the schema namespace of this type, while the Unqualified form on each property
    ''' writes the child elements without a namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class detalhesResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field starts as Nothing, so a new instance serializes as an element with no
        ''' children until its slots are filled.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This slot holds a defesaRecursoED, whose own number, date and Boolean elements still
        ''' depend on their Specified flags when this container is written.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        Private documentoExternoEDField As documentoExternoED
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        Private impedimentosEDField As impedimentosED
        
        Private informacaoPostalEDField As informacaoPostalED
        
        Private julgamentoEDField As julgamentoED
        
        Private motivoCancelamentoJulgamentoEDField As motivoCancelamentoJulgamentoED
        
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED
        
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private processoPenalidadeManualEDField As processoPenalidadeManualED
        
        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
        
        Private renachEDField As renachED
        
        ''' <summary>
        ''' tipoServicoGPD is the only plain string slot: Nothing leaves it out, and an empty string
        ''' writes an empty element.
        ''' </summary>
        Private tipoServicoGPDField As String
        
        ''' <summary>
        ''' There is no separate count field; the array length is the number of valorCampoLista
        ''' items.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED
        
        ''' <summary>
        ''' Each Order value must stay unique, and every element member must carry one, or
        ''' XmlSerializer rejects the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' This is raised even when the same reference is assigned again; with no
                ' subscriber, RaiseEvent does nothing.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                Return Me.efeitoSuspensivoEDField
            End Get
            Set
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impedimentosED() As impedimentosED
            Get
                Return Me.impedimentosEDField
            End Get
            Set
                Me.impedimentosEDField = value
                Me.RaisePropertyChanged("impedimentosED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property julgamentoED() As julgamentoED
            Get
                Return Me.julgamentoEDField
            End Get
            Set
                Me.julgamentoEDField = value
                Me.RaisePropertyChanged("julgamentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' The two motivoCancelamento slots have different types, and each is matched by its own
        ''' element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
            Get
                Return Me.motivoCancelamentoJulgamentoEDField
            End Get
            Set
                Me.motivoCancelamentoJulgamentoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set
                Me.motivoCancelamentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' penaCnhCalmetecED, penaCnhED and penaCnhJudicialED all use the type penaCnhED, and only
        ''' the element name tells them apart. Renaming one of these properties moves its data into
        ''' a different slot.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set
                Me.penaCnhJudicialEDField = value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property processoPenalidadeManualED() As processoPenalidadeManualED
            Get
                Return Me.processoPenalidadeManualEDField
            End Get
            Set
                Me.processoPenalidadeManualEDField = value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other slot, recolhimentoCNHGpnED may be Nothing in a response, so readers
        ''' should check before use.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
            Get
                Return Me.recolhimentoCNHGpnEDField
            End Get
            Set
                Me.recolhimentoCNHGpnEDField = value
                Me.RaisePropertyChanged("recolhimentoCNHGpnED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property renachED() As renachED
            Get
                Return Me.renachEDField
            End Get
            Set
                Me.renachEDField = value
                Me.RaisePropertyChanged("renachED")
            End Set
        End Property
        
        ''' <summary>
        ''' The only string slot comes at Order 17, just before the repeated list that ends the
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoServicoGPD() As String
            Get
                Return Me.tipoServicoGPDField
            End Get
            Set
                Me.tipoServicoGPDField = value
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array, with no XmlArray wrapper, writes each item as its own repeated
        ''' valorCampoLista element with no enclosing list element. For example, three items give
        ''' three sibling elements. IsNullable True writes a Nothing item as an element marked
        ''' xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                Return Me.valorCampoListaField
            End Get
            Set
                ' The array reference is stored as given. Replacing an item inside the array
                ' raises no PropertyChanged; only assigning a new array does.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners get the container as sender and the slot's property name, not the nested
        ''' record that changed inside it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so a derived class can raise the same notification. Its name string
        ''' must match a property name for bound listeners to refresh the right slot.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
