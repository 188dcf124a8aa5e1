' Holds one record exchanged as XML with the service: a properties block, session data, a
' description, an active indicator and an integer number. Each property setter stores the value in
' its backing field and then raises PropertyChanged with the property's own name, so listeners see
' every assignment. XmlSerializer writes the elements in the sequence given by each Order value.
' The integer number is written only when its companion Specified flag is True.
Namespace GpnAutoInfrWS
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.servico.example/")> _
Public Class origemMedidaAdmED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Reference-typed fields such as this start as Nothing, and XmlSerializer leaves a Nothing
    ''' element out of the output because none of these elements is marked nullable.
    ''' </summary>
    Private controlePropriedadesField As controlePropriedadesOrg
    Private dadosSessaoField As sessionED
    Private descricaoField As String
    Private indAtivoField As String
    ''' <summary>
    ''' Starts at 0, which cannot be told apart from an absent value; the flag on the next line
    ''' marks presence instead.
    ''' </summary>
    Private nroIntOrigemMedAdmField As Integer
    Private nroIntOrigemMedAdmFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property controlePropriedades() As controlePropriedadesOrg
        Get
            Return Me.controlePropriedadesField
        End Get
        Set(ByVal value As controlePropriedadesOrg)
            Me.controlePropriedadesField = value
            ' Raised even when the new value equals the old one, since the setter makes no
            ' comparison.
            Me.RaisePropertyChanged("controlePropriedades")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property descricao() As String
        Get
            Return Me.descricaoField
        End Get
        Set(ByVal value As String)
            Me.descricaoField = value
            Me.RaisePropertyChanged("descricao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property indAtivo() As String
        Get
            Return Me.indAtivoField
        End Get
        Set(ByVal value As String)
            Me.indAtivoField = value
            Me.RaisePropertyChanged("indAtivo")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property nroIntOrigemMedAdm() As Integer
        Get
            Return Me.nroIntOrigemMedAdmField
        End Get
        Set(ByVal value As Integer)
            ' Assigning a number does not set nroIntOrigemMedAdmSpecified. A caller who sets this
            ' to 7 but leaves the flag False sends no nroIntOrigemMedAdm element at all.
            Me.nroIntOrigemMedAdmField = value
            Me.RaisePropertyChanged("nroIntOrigemMedAdm")
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a Boolean named after a member plus Specified with that member. False
    ''' omits the element on write, and reading a document that contains the element sets the flag
    ''' True. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntOrigemMedAdmSpecified() As Boolean
        Get
            Return Me.nroIntOrigemMedAdmFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntOrigemMedAdmFieldSpecified = value
            Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The name passed must match a property name exactly for listeners that look properties up by
    ''' name. Being Protected, it lets derived classes raise the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
