' Two data classes that XmlSerializer maps to and from XML: penaCnhED holds an array of
' examePenaCnhED in examePenaCnhLista, and both hold a sessionED in dadosSessao. Each property
' wraps a private field, and its setter stores the value and then raises PropertyChanged with the
' property's own name. Optional value-type members are paired with an XmlIgnore'd Specified flag
' that decides whether the element is written at all, and the Order values fix the sequence of
' child elements. No property validates or transforms its input. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace GpnEmailWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the fields, and XmlType places the type in the
    ''' given XML namespace. Form Unqualified on each element means the child elements carry no
    ''' namespace themselves. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long with no Specified companion, so XmlSerializer always writes this element, even
        ''' when it holds 0 only because it was never set.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes codTpProcPenl only when this flag is True. On reading, it sets the
        ''' flag to True only if the element was present.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this one, dadosSessaoField and the strings are left out
        ''' of the output when Nothing, so they need no Specified flag.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoTempoDePenaField As String
        
        ''' <summary>
        ''' Array of child records; the examePenaCnhLista property determines how it is laid out in
        ''' XML.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED
        
        Private indExamesField As String
        
        Private indPrazoIndeterminadoField As String
        
        Private indSuspensaoField As String
        
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767. An incoming value outside that range makes deserialization
        ''' fail instead of truncating.
        ''' </summary>
        Private qtdAnoSuspensaoField As Short
        
        Private qtdAnoSuspensaoFieldSpecified As Boolean
        
        Private qtdDiaSuspensaoField As Short
        
        Private qtdDiaSuspensaoFieldSpecified As Boolean
        
        Private qtdMesSuspensaoField As Short
        
        Private qtdMesSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 through 13 across this class sets the exact element sequence XmlSerializer
        ''' writes and expects. Once any XmlElement in a class carries an Order, every one must, so
        ''' a new property needs an Order that keeps the intended sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' The setter never compares the old and new values, so assigning the same value
                ' again still raises PropertyChanged.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        ''' <summary>
        ''' Specified flags are XmlIgnore'd so they never appear as elements; XmlSerializer finds
        ''' them by naming convention. Example: setting codTpProcPenl = 5 while this flag stays
        ''' False writes no codTpProcPenl element, and a reader then gets 0 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                ' Changing the flag raises its own notification, separate from the one for
                ' codTpProcPenl, so listeners see two events when both are set.
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoTempoDePena() As String
            Get
                Return Me.descricaoTempoDePenaField
            End Get
            Set
                Me.descricaoTempoDePenaField = value
                Me.RaisePropertyChanged("descricaoTempoDePena")
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlArray wrapper, each array entry is written as its own sibling
        ''' examePenaCnhLista element directly under this type. IsNullable makes a Nothing entry
        ''' appear as an element marked xsi:nil instead of being dropped. Only the array reference
        ''' is stored, so later changes to its items raise no PropertyChanged here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property examePenaCnhLista() As examePenaCnhED()
            Get
                Return Me.examePenaCnhListaField
            End Get
            Set
                Me.examePenaCnhListaField = value
                Me.RaisePropertyChanged("examePenaCnhLista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indExames() As String
            Get
                Return Me.indExamesField
            End Get
            Set
                Me.indExamesField = value
                Me.RaisePropertyChanged("indExames")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoIndeterminado() As String
            Get
                Return Me.indPrazoIndeterminadoField
            End Get
            Set
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdAnoSuspensao, qtdDiaSuspensao and qtdMesSuspensao each have their own Specified flag,
        ''' so any subset of the three can be sent. An unsent one is absent from the XML, not
        ''' written as zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdAnoSuspensao() As Short
            Get
                Return Me.qtdAnoSuspensaoField
            End Get
            Set
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAnoSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdAnoSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdAnoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnoSuspensaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdDiaSuspensao() As Short
            Get
                Return Me.qtdDiaSuspensaoField
            End Get
            Set
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiaSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdDiaSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdDiaSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiaSuspensaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdMesSuspensao() As Short
            Get
                Return Me.qtdMesSuspensaoField
            End Get
            Set
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implemented through the interface so that data binding and other INotifyPropertyChanged
        ''' consumers can subscribe; each instance keeps its own handler list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters also work on fresh
        ''' objects, including while XmlSerializer fills them. The property names are passed as
        ''' string literals, so a renamed property needs its string updated or listeners matching by
        ''' name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record type carried in penaCnhED.examePenaCnhLista, with the same attributes and
    ''' notification pattern. Here every value-type member has a Specified flag, so none is written
    ''' unless its flag is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codEtapaKgid602Field As Integer
        
        Private codEtapaKgid602FieldSpecified As Boolean
        
        ''' <summary>
        ''' Each exam object holds its own dadosSessao reference. Nothing here keeps it in step with
        ''' the parent penaCnhED's dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntExameGpnPenaField As Integer
        
        Private nroIntExameGpnPenaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same name and type as penaCnhED.nroIntPenaCnh, but the two are independent fields, and
        ''' neither class copies one to the other.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private qtdAulaField As Short
        
        Private qtdAulaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other members, written only when its Specified flag is True and parsed as a
        ''' plain xs:int on reading.
        ''' </summary>
        Private samdDataSistemaField As Integer
        
        Private samdDataSistemaFieldSpecified As Boolean
        
        Private tpExigePagtoField As Short
        
        Private tpExigePagtoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order here runs 0 to 6, independent of penaCnhED's numbering, because each type has its
        ''' own element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property
        
        ''' <summary>
        ''' All six Specified flags in this class default to False, so a newly constructed instance
        ''' serializes with no value-type elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set
                Me.codEtapaKgid602FieldSpecified = value
                Me.RaisePropertyChanged("codEtapaKgid602Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntExameGpnPena() As Integer
            Get
                Return Me.nroIntExameGpnPenaField
            End Get
            Set
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExameGpnPenaSpecified() As Boolean
            Get
                Return Me.nroIntExameGpnPenaFieldSpecified
            End Get
            Set
                Me.nroIntExameGpnPenaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdAula() As Short
            Get
                Return Me.qtdAulaField
            End Get
            Set
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting qtdAula = 3 and qtdAulaSpecified = True, with everything else at
        ''' defaults, writes only a qtdAula element containing 3.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAulaSpecified() As Boolean
            Get
                Return Me.qtdAulaFieldSpecified
            End Get
            Set
                Me.qtdAulaFieldSpecified = value
                Me.RaisePropertyChanged("qtdAulaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdDataSistema() As Integer
            Get
                Return Me.samdDataSistemaField
            End Get
            Set
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDataSistemaSpecified() As Boolean
            Get
                Return Me.samdDataSistemaFieldSpecified
            End Get
            Set
                Me.samdDataSistemaFieldSpecified = value
                Me.RaisePropertyChanged("samdDataSistemaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short, so with Option Strict Off an Integer assigned here is narrowed implicitly at
        ''' run time, and a value above 32767 throws OverflowException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpExigePagto() As Short
            Get
                Return Me.tpExigePagtoField
            End Get
            Set
                Me.tpExigePagtoField = value
                Me.RaisePropertyChanged("tpExigePagto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpExigePagtoSpecified() As Boolean
            Get
                Return Me.tpExigePagtoFieldSpecified
            End Get
            Set
                Me.tpExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("tpExigePagtoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in penaCnhED. Because it is Protected, a subclass can raise notifications
        ''' for its own properties through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
