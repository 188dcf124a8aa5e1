' Declares two XML-serializable data types for a SOAP web service: penaCnhED, whose
' examePenaCnhLista holds an array of examePenaCnhED, and examePenaCnhED itself. XmlSerializer
' writes and reads each public property as an unqualified child element, in the sequence set by
' its Order value. The paired ...Specified booleans are left out of the XML and decide whether
' optional value-type elements are written; on read they report whether those elements were
' present. Every setter stores the value and then raises PropertyChanged with the property's name,
' so listeners also see the assignments the serializer makes while deserializing.
Option Strict On
Option Explicit On


Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' XmlType puts this type in the service's namespace; its child elements stay unqualified
    ''' because each member uses Form Unqualified. DebuggerStepThrough makes the debugger step over
    ''' these accessors, and DesignerCategory("code") makes the designer open the class as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")> _
    Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs codProcessoPenalidade, which has no Specified companion, so the serializer always
        ''' writes it; an instance nobody filled in sends 0.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs a Boolean named XSpecified with member X: when it is False, the
        ''' element is not written; when an element is read, the flag is set to True. Setting
        ''' codTpProcPenl does not set this flag, so callers must set both.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members need no Specified flag: leaving them Nothing omits the element,
        ''' because IsNullable is not set on them.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoTempoDePenaField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned; with Nothing, no examePenaCnhLista elements are written at
        ''' all.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED
        
        Private indExamesField As String
        
        Private indPrazoIndeterminadoField As String
        
        Private indSuspensaoField As String
        
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' The three suspension counts are Short, so under Option Strict an Integer must be
        ''' narrowed with CShort, and values above 32767 cannot be stored.
        ''' </summary>
        Private qtdAnoSuspensaoField As Short
        
        Private qtdAnoSuspensaoFieldSpecified As Boolean
        
        Private qtdDiaSuspensaoField As Short
        
        Private qtdDiaSuspensaoFieldSpecified As Boolean
        
        Private qtdMesSuspensaoField As Short
        
        Private qtdMesSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes this the first child element. Once any member carries Order, XmlSerializer
        ''' requires it on every serialized member, so a new property needs an unused Order value
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(value As Long)
                Me.codProcessoPenalidadeField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter makes no comparison.
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set(value As Integer)
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML while the serializer still reads and sets
        ''' it through the naming convention.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property descricaoTempoDePena() As String
            Get
                Return Me.descricaoTempoDePenaField
            End Get
            Set(value As String)
                Me.descricaoTempoDePenaField = value
                Me.RaisePropertyChanged("descricaoTempoDePena")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array, not XmlArray, writes each item as a repeated examePenaCnhLista
        ''' sibling with no wrapper element. IsNullable True writes a Nothing entry as an element
        ''' marked xsi:nil instead of dropping it. An empty array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)> _
        Public Property examePenaCnhLista() As examePenaCnhED()
            Get
                Return Me.examePenaCnhListaField
            End Get
            Set(value As examePenaCnhED())
                Me.examePenaCnhListaField = value
                Me.RaisePropertyChanged("examePenaCnhLista")
            End Set
        End Property
        
        ''' <summary>
        ''' The three ind... indicators are plain strings, and no check limits their values here;
        ''' Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property indExames() As String
            Get
                Return Me.indExamesField
            End Get
            Set(value As String)
                Me.indExamesField = value
                Me.RaisePropertyChanged("indExames")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property indPrazoIndeterminado() As String
            Get
                Return Me.indPrazoIndeterminadoField
            End Get
            Set(value As String)
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set(value As String)
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property
        
        ''' <summary>
        ''' Has its own Specified flag, unlike codProcessoPenalidade, so a zero can be told apart
        ''' from an absent value only through nroIntPenaCnhSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set(value As Integer)
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(value As String)
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting qtdAnoSuspensao to 2 with qtdAnoSuspensaoSpecified still False sends no
        ''' qtdAnoSuspensao element. The value reaches the XML only once the flag is set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property qtdAnoSuspensao() As Short
            Get
                Return Me.qtdAnoSuspensaoField
            End Get
            Set(value As Short)
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdAnoSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdAnoSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdAnoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnoSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The day, month and year counts are separate optional elements; nothing here relates them
        ''' to descricaoTempoDePena or checks them against indPrazoIndeterminado.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property qtdDiaSuspensao() As Short
            Get
                Return Me.qtdDiaSuspensaoField
            End Get
            Set(value As Short)
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdDiaSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdDiaSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdDiaSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiaSuspensaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property qtdMesSuspensao() As Short
            Get
                Return Me.qtdMesSuspensaoField
            End Get
            Set(value As Short)
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No handler is required; RaiseEvent with no subscribers does nothing in Visual Basic.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter of this class calls this with the property name as a literal, so renaming a
        ''' property means changing the matching string as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' Handlers run synchronously on the thread that performs the assignment, which
            ' includes the thread that deserializes a response.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of penaCnhED.examePenaCnhLista; it follows the same element ordering, Specified
    ''' and change-notification rules as the outer class.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every value-type member of this class has a Specified companion, so any of them can be
        ''' left out of the XML.
        ''' </summary>
        Private codEtapaKgid602Field As Integer
        
        Private codEtapaKgid602FieldSpecified As Boolean
        
        ''' <summary>
        ''' Each item carries its own dadosSessao reference; nothing here copies the value from the
        ''' owning penaCnhED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntExameGpnPenaField As Integer
        
        Private nroIntExameGpnPenaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds its own copy of nroIntPenaCnh, and nothing keeps it equal to the owning
        ''' penaCnhED's nroIntPenaCnh.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private qtdAulaField As Short
        
        Private qtdAulaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as an Integer, so the serializer writes it as a number, not as an XML date type.
        ''' </summary>
        Private samdDataSistemaField As Integer
        
        Private samdDataSistemaFieldSpecified As Boolean
        
        Private tpExigePagtoField As Short
        
        Private tpExigePagtoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set(value As Integer)
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside codEtapaKgid602, or the element is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set(value As Boolean)
                Me.codEtapaKgid602FieldSpecified = value
                Me.RaisePropertyChanged("codEtapaKgid602Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property nroIntExameGpnPena() As Integer
            Get
                Return Me.nroIntExameGpnPenaField
            End Get
            Set(value As Integer)
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntExameGpnPenaSpecified() As Boolean
            Get
                Return Me.nroIntExameGpnPenaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntExameGpnPenaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set(value As Integer)
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, so an Integer count needs CShort under Option Strict.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property qtdAula() As Short
            Get
                Return Me.qtdAulaField
            End Get
            Set(value As Short)
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdAulaSpecified() As Boolean
            Get
                Return Me.qtdAulaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdAulaFieldSpecified = value
                Me.RaisePropertyChanged("qtdAulaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places it after qtdAula and before tpExigePagto in the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property samdDataSistema() As Integer
            Get
                Return Me.samdDataSistemaField
            End Get
            Set(value As Integer)
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdDataSistemaSpecified() As Boolean
            Get
                Return Me.samdDataSistemaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.samdDataSistemaFieldSpecified = value
                Me.RaisePropertyChanged("samdDataSistemaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property tpExigePagto() As Short
            Get
                Return Me.tpExigePagtoField
            End Get
            Set(value As Short)
                Me.tpExigePagtoField = value
                Me.RaisePropertyChanged("tpExigePagto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpExigePagtoSpecified() As Boolean
            Get
                Return Me.tpExigePagtoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("tpExigePagtoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class, so a handler attached to a penaCnhED does not receive
        ''' changes made inside its examePenaCnhED items.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
