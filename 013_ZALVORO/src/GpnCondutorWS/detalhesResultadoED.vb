' Holds one result record: a session object, sixteen sub-record references, a service-type string
' and an array of field values, each exposed as a property that maps to one XML element. Every
' setter stores into its private field and then calls RaisePropertyChanged with its own property
' name, so listeners see each assignment. Sub-records are held by reference, and only this class's
' own setters raise its event. A change made inside a held sub-record, for example through a
' recolhimentoCNHGpnED setter, notifies that object's listeners and not this one's. Nothing is
' validated and no field is initialized here.
Imports ZALVORO.GpnCondutorWS

Namespace GpnCondutorWS
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class detalhesResultadoED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Declared through Implements so binding code that only knows INotifyPropertyChanged can
    ''' subscribe. RaiseEvent does nothing while there are no subscribers, so the setters work
    ''' without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Session data carried with the result. The same sessionED type also appears inside
    ''' recolhimentoCNHGpnED, so one message can carry a session at both levels.
    ''' </summary>
    Private dadosSessaoField As sessionED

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

    ''' <summary>
    ''' Three fields share the penaCnhED type, and only the property and element names
    ''' penaCnhCalmetecED, penaCnhED and penaCnhJudicialED tell them apart. An object put in the
    ''' wrong property serializes under the wrong element with no error.
    ''' </summary>
    Private penaCnhCalmetecEDField As penaCnhED

    Private penaCnhEDField As penaCnhED

    Private penaCnhJudicialEDField As penaCnhED

    Private processoPenalidadeManualEDField As processoPenalidadeManualED

    Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED

    Private renachEDField As renachED

    ''' <summary>
    ''' The only plain-text member of the result. A Nothing value is left out of the XML rather than
    ''' written as an empty element.
    ''' </summary>
    Private tipoServicoGPDField As String

    ''' <summary>
    ''' Replacing one item of this array in place raises no PropertyChanged; only assigning a whole
    ''' array through valorCampoLista does.
    ''' </summary>
    Private valorCampoListaField() As valorCampoED

    ''' <summary>
    ''' Every serialized member carries an explicit Order, and XmlSerializer requires that once one
    ''' member has an Order all the others do, so a new element added here needs its own Order.
    ''' Elements are written and read in Order sequence 0 through 18, whatever order the
    ''' declarations appear in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            ' Raised after the field is stored, so a handler that reads dadosSessao sees the new
            ' value. There is no equality check, so assigning the same object again still fires
            ' the event.
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property defesaRecursoED() As defesaRecursoED
        Get
            Return Me.defesaRecursoEDField
        End Get
        Set(ByVal value As defesaRecursoED)
            Me.defesaRecursoEDField = value
            Me.RaisePropertyChanged("defesaRecursoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property documentoArmazenadoED() As documentoArmazenadoED
        Get
            Return Me.documentoArmazenadoEDField
        End Get
        Set(ByVal value As documentoArmazenadoED)
            Me.documentoArmazenadoEDField = value
            Me.RaisePropertyChanged("documentoArmazenadoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property documentoExternoED() As documentoExternoED
        Get
            Return Me.documentoExternoEDField
        End Get
        Set(ByVal value As documentoExternoED)
            Me.documentoExternoEDField = value
            Me.RaisePropertyChanged("documentoExternoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property efeitoSuspensivoED() As efeitoSuspensivoED
        Get
            Return Me.efeitoSuspensivoEDField
        End Get
        Set(ByVal value As efeitoSuspensivoED)
            Me.efeitoSuspensivoEDField = value
            Me.RaisePropertyChanged("efeitoSuspensivoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
        Get
            Return Me.encerramentoProcessoPenalidadeEDField
        End Get
        Set(ByVal value As encerramentoProcessoPenalidadeED)
            Me.encerramentoProcessoPenalidadeEDField = value
            Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property impedimentosED() As impedimentosED
        Get
            Return Me.impedimentosEDField
        End Get
        Set(ByVal value As impedimentosED)
            Me.impedimentosEDField = value
            Me.RaisePropertyChanged("impedimentosED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property informacaoPostalED() As informacaoPostalED
        Get
            Return Me.informacaoPostalEDField
        End Get
        Set(ByVal value As informacaoPostalED)
            Me.informacaoPostalEDField = value
            Me.RaisePropertyChanged("informacaoPostalED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property julgamentoED() As julgamentoED
        Get
            Return Me.julgamentoEDField
        End Get
        Set(ByVal value As julgamentoED)
            Me.julgamentoEDField = value
            Me.RaisePropertyChanged("julgamentoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
        Get
            Return Me.motivoCancelamentoJulgamentoEDField
        End Get
        Set(ByVal value As motivoCancelamentoJulgamentoED)
            Me.motivoCancelamentoJulgamentoEDField = value
            Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
        Get
            Return Me.motivoCancelamentoPenalidadeEDField
        End Get
        Set(ByVal value As motivoCancelamentoPenalidadeED)
            Me.motivoCancelamentoPenalidadeEDField = value
            Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
        End Set
    End Property

    ''' <summary>
    ''' Orders 11 to 13 place the three penaCnhED elements together, with penaCnhCalmetecED first.
    ''' Swapping these numbers changes only their sequence in the XML, not which field is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property penaCnhCalmetecED() As penaCnhED
        Get
            Return Me.penaCnhCalmetecEDField
        End Get
        Set(ByVal value As penaCnhED)
            Me.penaCnhCalmetecEDField = value
            Me.RaisePropertyChanged("penaCnhCalmetecED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property penaCnhED() As penaCnhED
        Get
            Return Me.penaCnhEDField
        End Get
        Set(ByVal value As penaCnhED)
            Me.penaCnhEDField = value
            Me.RaisePropertyChanged("penaCnhED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
    Public Property penaCnhJudicialED() As penaCnhED
        Get
            Return Me.penaCnhJudicialEDField
        End Get
        Set(ByVal value As penaCnhED)
            Me.penaCnhJudicialEDField = value
            Me.RaisePropertyChanged("penaCnhJudicialED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
    Public Property processoPenalidadeManualED() As processoPenalidadeManualED
        Get
            Return Me.processoPenalidadeManualEDField
        End Get
        Set(ByVal value As processoPenalidadeManualED)
            Me.processoPenalidadeManualEDField = value
            Me.RaisePropertyChanged("processoPenalidadeManualED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
    Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
        Get
            Return Me.recolhimentoCNHGpnEDField
        End Get
        Set(ByVal value As recolhimentoCNHGpnED)
            Me.recolhimentoCNHGpnEDField = value
            Me.RaisePropertyChanged("recolhimentoCNHGpnED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
    Public Property renachED() As renachED
        Get
            Return Me.renachEDField
        End Get
        Set(ByVal value As renachED)
            Me.renachEDField = value
            Me.RaisePropertyChanged("renachED")
        End Set
    End Property

    ''' <summary>
    ''' Order 17 puts tipoServicoGPD after all the sub-record elements and before the list items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
    Public Property tipoServicoGPD() As String
        Get
            Return Me.tipoServicoGPDField
        End Get
        Set(ByVal value As String)
            Me.tipoServicoGPDField = value
            Me.RaisePropertyChanged("tipoServicoGPD")
        End Set
    End Property

    ''' <summary>
    ''' XmlElement on an array writes one valorCampoLista element per item with no wrapping element,
    ''' so three items give three sibling valorCampoLista elements after tipoServicoGPD. IsNullable
    ''' makes a Nothing item appear as an element marked xsi:nil instead of being dropped, while a
    ''' Nothing array writes no elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)> _
    Public Property valorCampoLista() As valorCampoED()
        Get
            Return Me.valorCampoListaField
        End Get
        Set(ByVal value As valorCampoED())
            ' The array reference is stored as given, so the caller and this object share the same
            ' array afterwards.
            Me.valorCampoListaField = value
            Me.RaisePropertyChanged("valorCampoLista")
        End Set
    End Property

    ''' <summary>
    ''' Every setter sends its change notification through here. It is Protected so a derived class
    ''' can raise events with the same sender. The name passed must match the property name exactly,
    ''' or bindings keyed by name will not react.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
