' Carries the payload of one operation exchanged with the service: nested detail objects, two
' scalar codes and a repeated list of field values. Together these form nineteen elements,
' serialized in the fixed sequence Order 0 to 18. Reference-typed parts are written only when they
' are not Nothing, so an instance can hold any subset of them. The two value-type members,
' codProcesso and codigoEventoEnum, depend on their Specified flags instead. Every setter stores
' the value and raises PropertyChanged with the property name. This is the object exposed by
' executaOperacaoResponse.return.
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace GpnEventoWS

    ''' <summary>
    ''' XmlType puts the type in the service namespace. Each element below uses Form Unqualified, so
    ''' child element names carry no namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")> _
    Public Class operacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each field typed as a nested object may be Nothing. A Nothing field means its element is
        ''' absent from the XML, and parts missing from a received message stay Nothing.
        ''' </summary>
        Private andamentoProcessoEDField As andamentoProcessoED

        Private cnhEDField As cnhED

        ''' <summary>
        ''' Defaults to 0. Only codProcessoFieldSpecified tells whether a process code was actually
        ''' sent or received.
        ''' </summary>
        Private codProcessoField As Long

        Private codProcessoFieldSpecified As Boolean

        ''' <summary>
        ''' Defaults to the enum's 0 value. codigoEventoEnumFieldSpecified decides whether the value
        ''' is serialized, so that default never reaches the XML unless a caller asks for it.
        ''' </summary>
        Private codigoEventoEnumField As codigoEventoEnum

        Private codigoEventoEnumFieldSpecified As Boolean

        Private cumprimentoCondutorEDField As cumprimentoCondutorED

        ''' <summary>
        ''' This field is exposed as dadosSessao while its type is sessionED. The XML element
        ''' therefore takes the property name, not the type name.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private defesaRecursoEDField As defesaRecursoED

        Private editalEDField As editalED

        Private efeitoSuspensivoEDField As efeitoSuspensivoED

        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED

        Private impedimentoGidHabEDField As impedimentoGidHabED

        Private julgamentoEDField As julgamentoED

        Private oficioEDField As oficioED

        Private pdfEDField As pdfED

        Private processoPenalidadeEDField As processoPenalidadeED

        Private processoPenalidadeManualEDField As processoPenalidadeManualED

        Private recolhimentoEDField As recolhimentoED

        Private renachEDField As renachED

        ''' <summary>
        ''' When this array is Nothing or empty, no valorCampoLista elements are written.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED

        ''' <summary>
        ''' The Order values 0 to 18 fix the sequence in which the elements are written, and they
        ''' follow the order of the properties in this class. Adding an element means choosing an
        ''' Order that fits that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property andamentoProcessoED() As andamentoProcessoED
            Get
                Return Me.andamentoProcessoEDField
            End Get
            Set(ByVal value As andamentoProcessoED)
                Me.andamentoProcessoEDField = value
                Me.RaisePropertyChanged("andamentoProcessoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property cnhED() As cnhED
            Get
                Return Me.cnhEDField
            End Get
            Set(ByVal value As cnhED)
                Me.cnhEDField = value
                Me.RaisePropertyChanged("cnhED")
            End Set
        End Property

        ''' <summary>
        ''' Assigning codProcesso = 123 alone still writes no codProcesso element.
        ''' codProcessoSpecified must also be set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codProcesso() As Long
            Get
                Return Me.codProcessoField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoField = value
                Me.RaisePropertyChanged("codProcesso")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with codProcesso only
        ''' by the name suffix "Specified".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoSpecified() As Boolean
            Get
                Return Me.codProcessoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes an enum as the text of its member name, not as its number. A value
        ''' with no matching member cannot be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codigoEventoEnum() As codigoEventoEnum
            Get
                Return Me.codigoEventoEnumField
            End Get
            Set(ByVal value As codigoEventoEnum)
                Me.codigoEventoEnumField = value
                Me.RaisePropertyChanged("codigoEventoEnum")
            End Set
        End Property

        ''' <summary>
        ''' Set this to True together with codigoEventoEnum. On read, it becomes True only when the
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codigoEventoEnumSpecified() As Boolean
            Get
                Return Me.codigoEventoEnumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codigoEventoEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoEnumSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property cumprimentoCondutorED() As cumprimentoCondutorED
            Get
                Return Me.cumprimentoCondutorEDField
            End Get
            Set(ByVal value As cumprimentoCondutorED)
                Me.cumprimentoCondutorEDField = value
                Me.RaisePropertyChanged("cumprimentoCondutorED")
            End Set
        End Property

        ''' <summary>
        ''' The element is named dadosSessao even though its content has the sessionED layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set(ByVal value As defesaRecursoED)
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property editalED() As editalED
            Get
                Return Me.editalEDField
            End Get
            Set(ByVal value As editalED)
                Me.editalEDField = value
                Me.RaisePropertyChanged("editalED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                Return Me.efeitoSuspensivoEDField
            End Get
            Set(ByVal value As efeitoSuspensivoED)
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set(ByVal value As encerramentoProcessoPenalidadeED)
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property impedimentoGidHabED() As impedimentoGidHabED
            Get
                Return Me.impedimentoGidHabEDField
            End Get
            Set(ByVal value As impedimentoGidHabED)
                Me.impedimentoGidHabEDField = value
                Me.RaisePropertyChanged("impedimentoGidHabED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property julgamentoED() As julgamentoED
            Get
                Return Me.julgamentoEDField
            End Get
            Set(ByVal value As julgamentoED)
                Me.julgamentoEDField = value
                Me.RaisePropertyChanged("julgamentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property oficioED() As oficioED
            Get
                Return Me.oficioEDField
            End Get
            Set(ByVal value As oficioED)
                Me.oficioEDField = value
                Me.RaisePropertyChanged("oficioED")
            End Set
        End Property

        ''' <summary>
        ''' Like every other part, this is written only when non-Nothing. Its content is serialized
        ''' according to the pdfED type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property pdfED() As pdfED
            Get
                Return Me.pdfEDField
            End Get
            Set(ByVal value As pdfED)
                Me.pdfEDField = value
                Me.RaisePropertyChanged("pdfED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set(ByVal value As processoPenalidadeED)
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property processoPenalidadeManualED() As processoPenalidadeManualED
            Get
                Return Me.processoPenalidadeManualEDField
            End Get
            Set(ByVal value As processoPenalidadeManualED)
                Me.processoPenalidadeManualEDField = value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property recolhimentoED() As recolhimentoED
            Get
                Return Me.recolhimentoEDField
            End Get
            Set(ByVal value As recolhimentoED)
                Me.recolhimentoEDField = value
                Me.RaisePropertyChanged("recolhimentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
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
        ''' An explicit element name on an array makes each item its own sibling element, with no
        ''' wrapping parent. For example, an array of three items yields three consecutive
        ''' valorCampoLista elements. IsNullable True writes a Nothing item as a nil-marked element
        ''' instead of dropping it, so the item's position is kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)> _
        Public Property valorCampoLista() As valorCampoED()
            Get
                Return Me.valorCampoListaField
            End Get
            Set(ByVal value As valorCampoED())
                ' Only the array reference is stored. Changing items inside it raises no
                ' PropertyChanged; only assigning a whole new array does.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property

        ''' <summary>
        ''' RaiseEvent with no subscribers does nothing, so setters work the same whether or not
        ''' anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this with its own property name. Listeners rely on that string
        ''' matching the public property exactly, including the Specified flags and valorCampoLista.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
