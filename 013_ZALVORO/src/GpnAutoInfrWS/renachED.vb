' Carries one record of penalty and suspension data exchanged as XML with the service: event,
' individual and process codes, session data, suspension start and end dates, several small status
' codes and a form string. Each setter stores into its backing field and raises PropertyChanged
' with the property name. Every value-typed element has a companion Specified flag that
' XmlSerializer checks before writing the element and sets after reading it. A caller must
' therefore set both the value and its flag for the element to be sent. Elements are written in
' the Order sequence 0 to 12.
Namespace GpnAutoInfrWS
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.servico.example/")> _
Public Class renachED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each value-typed field below is paired with a Boolean flag. A 0 or Date.MinValue left with
    ''' its flag False is not written, so the default cannot be mistaken for real data.
    ''' </summary>
    Private codEventoField As Integer
    Private codEventoFieldSpecified As Boolean
    Private codIndivField As Integer
    Private codIndivFieldSpecified As Boolean
    ''' <summary>
    ''' Long, unlike the other codes, so the process number may go beyond the Integer limit of
    ''' 2147483647.
    ''' </summary>
    Private codProcessoPenalidadeField As Long
    Private codProcessoPenalidadeFieldSpecified As Boolean
    Private codTpProcessoPenalidadeField As Integer
    Private codTpProcessoPenalidadeFieldSpecified As Boolean
    Private dadosSessaoField As sessionED
    ''' <summary>
    ''' Both suspension dates hold Date.MinValue until assigned.
    ''' </summary>
    Private dataFinalSuspensaoField As Date
    Private dataFinalSuspensaoFieldSpecified As Boolean
    Private dataInicioSuspensaoField As Date
    Private dataInicioSuspensaoFieldSpecified As Boolean
    ''' <summary>
    ''' SByte holds only -128 to 127. Converting a larger number into it raises OverflowException
    ''' unless integer overflow checks are switched off.
    ''' </summary>
    Private emiteCnhField As SByte
    Private emiteCnhFieldSpecified As Boolean
    ''' <summary>
    ''' Has no Specified flag: as a String it is left out of the XML when Nothing and written
    ''' otherwise, even when empty.
    ''' </summary>
    Private formRenachField As String
    Private nroIntCumprCondutorField As Integer
    Private nroIntCumprCondutorFieldSpecified As Boolean
    Private samdInscrField As Integer
    Private samdInscrFieldSpecified As Boolean
    ''' <summary>
    ''' Same -128 to 127 range as emiteCnh.
    ''' </summary>
    Private situacaoField As SByte
    Private situacaoFieldSpecified As Boolean
    ''' <summary>
    ''' Short limits this to -32768 to 32767.
    ''' </summary>
    Private tipoOrigemField As Short
    Private tipoOrigemFieldSpecified As Boolean

    ''' <summary>
    ''' Order values must stay unique within the class. XmlSerializer rejects the type if some
    ''' serialized members carry an Order and others do not; the Specified flags are exempt because
    ''' they are ignored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property codEvento() As Integer
        Get
            Return Me.codEventoField
        End Get
        Set(ByVal value As Integer)
            ' Storing a value leaves codEventoSpecified unchanged. Setting codEvento to 15 with
            ' the flag still False produces XML with no codEvento element.
            Me.codEventoField = value
            Me.RaisePropertyChanged("codEvento")
        End Set
    End Property

    ''' <summary>
    ''' Found by XmlSerializer through its name alone. XmlIgnore stops it from becoming an element
    ''' of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codEventoSpecified() As Boolean
        Get
            Return Me.codEventoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codEventoFieldSpecified = value
            Me.RaisePropertyChanged("codEventoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property codIndiv() As Integer
        Get
            Return Me.codIndivField
        End Get
        Set(ByVal value As Integer)
            Me.codIndivField = value
            Me.RaisePropertyChanged("codIndiv")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codIndivSpecified() As Boolean
        Get
            Return Me.codIndivFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codIndivFieldSpecified = value
            Me.RaisePropertyChanged("codIndivSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property codProcessoPenalidade() As Long
        Get
            Return Me.codProcessoPenalidadeField
        End Get
        Set(ByVal value As Long)
            Me.codProcessoPenalidadeField = value
            ' Notification fires on every assignment, including one that repeats the current
            ' value.
            Me.RaisePropertyChanged("codProcessoPenalidade")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codProcessoPenalidadeSpecified() As Boolean
        Get
            Return Me.codProcessoPenalidadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codProcessoPenalidadeFieldSpecified = value
            Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property codTpProcessoPenalidade() As Integer
        Get
            Return Me.codTpProcessoPenalidadeField
        End Get
        Set(ByVal value As Integer)
            Me.codTpProcessoPenalidadeField = value
            Me.RaisePropertyChanged("codTpProcessoPenalidade")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codTpProcessoPenalidadeSpecified() As Boolean
        Get
            Return Me.codTpProcessoPenalidadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codTpProcessoPenalidadeFieldSpecified = value
            Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
        End Set
    End Property

    ''' <summary>
    ''' sessionED is a reference type, so its presence is signalled by Nothing rather than by a
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property dataFinalSuspensao() As Date
        Get
            Return Me.dataFinalSuspensaoField
        End Get
        Set(ByVal value As Date)
            ' No check ties this date to dataInicioSuspensao; whatever order the two dates have is
            ' stored as given.
            Me.dataFinalSuspensaoField = value
            Me.RaisePropertyChanged("dataFinalSuspensao")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dataFinalSuspensaoSpecified() As Boolean
        Get
            Return Me.dataFinalSuspensaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this True together with dataFinalSuspensao when sending a suspension end. If it
            ' stays False, the date element is left out even though a date was assigned.
            Me.dataFinalSuspensaoFieldSpecified = value
            Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property dataInicioSuspensao() As Date
        Get
            Return Me.dataInicioSuspensaoField
        End Get
        Set(ByVal value As Date)
            Me.dataInicioSuspensaoField = value
            Me.RaisePropertyChanged("dataInicioSuspensao")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dataInicioSuspensaoSpecified() As Boolean
        Get
            Return Me.dataInicioSuspensaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dataInicioSuspensaoFieldSpecified = value
            Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property emiteCnh() As SByte
        Get
            Return Me.emiteCnhField
        End Get
        Set(ByVal value As SByte)
            ' An XML value outside the SByte range makes deserialization fail instead of reaching
            ' this setter.
            Me.emiteCnhField = value
            Me.RaisePropertyChanged("emiteCnh")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property emiteCnhSpecified() As Boolean
        Get
            Return Me.emiteCnhFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.emiteCnhFieldSpecified = value
            Me.RaisePropertyChanged("emiteCnhSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property formRenach() As String
        Get
            Return Me.formRenachField
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing removes formRenach from the next serialized output.
            Me.formRenachField = value
            Me.RaisePropertyChanged("formRenach")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property nroIntCumprCondutor() As Integer
        Get
            Return Me.nroIntCumprCondutorField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntCumprCondutorField = value
            Me.RaisePropertyChanged("nroIntCumprCondutor")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntCumprCondutorSpecified() As Boolean
        Get
            Return Me.nroIntCumprCondutorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Like the other flags, this only controls whether the element is written; the stored
            ' number is kept either way.
            Me.nroIntCumprCondutorFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property samdInscr() As Integer
        Get
            Return Me.samdInscrField
        End Get
        Set(ByVal value As Integer)
            Me.samdInscrField = value
            Me.RaisePropertyChanged("samdInscr")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property samdInscrSpecified() As Boolean
        Get
            Return Me.samdInscrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.samdInscrFieldSpecified = value
            Me.RaisePropertyChanged("samdInscrSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property situacao() As SByte
        Get
            Return Me.situacaoField
        End Get
        Set(ByVal value As SByte)
            Me.situacaoField = value
            ' The setter accepts any SByte; no set of allowed situation codes is enforced here.
            Me.RaisePropertyChanged("situacao")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property situacaoSpecified() As Boolean
        Get
            Return Me.situacaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.situacaoFieldSpecified = value
            Me.RaisePropertyChanged("situacaoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property tipoOrigem() As Short
        Get
            Return Me.tipoOrigemField
        End Get
        Set(ByVal value As Short)
            Me.tipoOrigemField = value
            Me.RaisePropertyChanged("tipoOrigem")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tipoOrigemSpecified() As Boolean
        Get
            Return Me.tipoOrigemFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tipoOrigemFieldSpecified = value
            ' Listeners receive flag changes under their own names, which end in Specified,
            ' separately from changes to the values.
            Me.RaisePropertyChanged("tipoOrigemSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Declared with Implements so that listeners reached through INotifyPropertyChanged receive
    ''' this same event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this record, and the argument carries the exact property name. When no
        ' handler is attached, RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
