' Describes a licence penalty as a serializable message that groups scalar penalty data, session
' and control objects, and a list of examePenaCnhED items. XmlSerializer writes the elements in
' the sequence set by each Order value. Integer and Short members are written only when their
' Specified flag is True, except codProcessoPenalidade, which has no flag. String and object
' members are written only when they are not Nothing. Every assignment raises PropertyChanged with
' the property name, so a bound view sees each step of a multi-field update. Nested examePenaCnhED
' items raise their own events, which this class does not forward.
Namespace GpnQuantitativoGPTWS
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
Partial Public Class penaCnhED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Long with no Specified companion, so it is always serialized, and an unset instance sends
    ''' 0.
    ''' </summary>
    Private codProcessoPenalidadeField As Long
    
    ''' <summary>
    ''' Stays out of the output until codTpProcPenlSpecified is set to True.
    ''' </summary>
    Private codTpProcPenlField As Integer
    
    Private codTpProcPenlFieldSpecified As Boolean
    
    ''' <summary>
    ''' Carries no flag. A Nothing value leaves the element out, and a non-Nothing value is written
    ''' as a nested element of its own type.
    ''' </summary>
    Private controlePropriedadesField As controlePropriedadesOrg
    
    Private dadosSessaoField As sessionED
    
    Private descricaoTempoDePenaField As String
    
    ''' <summary>
    ''' Array storage for the exam list. Nothing means no list elements are written, and an empty
    ''' array writes nothing either.
    ''' </summary>
    Private examePenaCnhListaField() As examePenaCnhED
    
    ''' <summary>
    ''' The three indicator strings are passed through unchanged, with no check on length or allowed
    ''' values.
    ''' </summary>
    Private indExamesField As String
    
    Private indPrazoIndeterminadoField As String
    
    Private indSuspensaoField As String
    
    Private nroIntPenaCnhField As Integer
    
    Private nroIntPenaCnhFieldSpecified As Boolean
    
    Private observacaoField As String
    
    ''' <summary>
    ''' Years, days and months of suspension are separate Shorts, each with its own flag. For
    ''' example, sending 2 years and 0 months means setting qtdAnoSuspensaoSpecified to True and
    ''' leaving the month flag False, unless an explicit 0 must appear.
    ''' </summary>
    Private qtdAnoSuspensaoField As Short
    
    Private qtdAnoSuspensaoFieldSpecified As Boolean
    
    Private qtdDiaSuspensaoField As Short
    
    Private qtdDiaSuspensaoFieldSpecified As Boolean
    
    Private qtdMesSuspensaoField As Short
    
    Private qtdMesSuspensaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Element order runs from 0 to 13. A member added without an Order value makes XmlSerializer
    ''' reject the type when it is built.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property codProcessoPenalidade() As Long
        Get
            Return Me.codProcessoPenalidadeField
        End Get
        Set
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codTpProcPenlSpecified() As Boolean
        Get
            Return Me.codTpProcPenlFieldSpecified
        End Get
        Set
            Me.codTpProcPenlFieldSpecified = value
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
    ''' With XmlElement on an array, each item is written as a repeated examePenaCnhLista element
    ''' directly under this type, with no wrapper. IsNullable makes a Nothing entry appear as an
    ''' element marked xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
    Public Property examePenaCnhLista() As examePenaCnhED()
        Get
            Return Me.examePenaCnhListaField
        End Get
        Set
            ' The event fires only when the whole array is replaced. Changing an item in place, or
            ' a property of an item, raises nothing here.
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
    
    ''' <summary>
    ''' This flag is independent of examePenaCnhED.nroIntPenaCnhSpecified. Setting the number on
    ''' this type does not mark it specified on the nested items.
    ''' </summary>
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
    ''' One notification is raised for each assignment, including Specified flags and whole-array
    ''' replacement.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new event-args object is built on every raise, and RaiseEvent is a no-op when nothing
        ' is subscribed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
