' Describes the XML data types and WCF message classes for a remote service with operations
' interrompeCumprCondutor and listaPorProcessoPenalidade, plus the client proxy that calls it. A
' caller passes a cumprimentoProcessoED or efeitoSuspensivoED to a plain proxy method, which wraps
' it in a message-contract object, sends it over the ClientBase channel and unwraps the reply.
' Data classes keep one private field per XML element, raise PropertyChanged on every assignment,
' and pair most value-type elements with a Specified flag that decides whether XmlSerializer
' writes them. Element names, namespaces and Order values form the wire format, so renaming or
' reordering members changes what the service receives.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEfeitoSuspensivoWS

    ''' <summary>
    ''' One exam entry inside a penaCnhED, mapped by XmlType to the service namespace. Every Integer
    ''' and Short member here has a Specified companion, while dadosSessao has none and is written
    ''' only when it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.servicos.example/")>  _
    Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing value for codEtapaKgid602. It is sent only while codEtapaKgid602FieldSpecified
        ''' is True, so assigning the value alone still leaves the element out of the request.
        ''' </summary>
        Private codEtapaKgid602Field As Integer

        Private codEtapaKgid602FieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private nroIntExameGpnPenaField As Integer

        ''' <summary>
        ''' Each FieldSpecified Boolean starts False, so a freshly created entry serializes with
        ''' none of its numeric elements present.
        ''' </summary>
        Private nroIntExameGpnPenaFieldSpecified As Boolean

        Private nroIntPenaCnhField As Integer

        Private nroIntPenaCnhFieldSpecified As Boolean

        ''' <summary>
        ''' Short, so qtdAula only holds -32768 to 32767. Under Option Strict Off, assigning a
        ''' larger Integer converts at run time and throws OverflowException instead of truncating.
        ''' </summary>
        Private qtdAulaField As Short

        Private qtdAulaFieldSpecified As Boolean

        Private samdDataSistemaField As Integer

        Private samdDataSistemaFieldSpecified As Boolean

        Private tpExigePagtoField As Short

        Private tpExigePagtoFieldSpecified As Boolean

        ''' <summary>
        ''' Order values 0 to 6 fix the element sequence XmlSerializer writes and expects. Once any
        ''' member uses Order, every serialized member must, so a new element needs Order 7 or the
        ''' serializer throws when it is created. Unqualified form writes child elements without a
        ''' namespace; only the enclosing type carries the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set
                Me.codEtapaKgid602Field = value
                ' Raised after the field is stored, so handlers read the new value. It fires on
                ' every assignment, even when the value is unchanged, and the string must match
                ' the property name exactly for bound listeners to react.
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
        ''' codEtapaKgid602 by the Specified name suffix: it writes the element only when the flag
        ''' is True and sets the flag True when it reads the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set
                ' Changing the flag never touches the stored value. Setting it False after a value
                ' was assigned only stops that value from being sent, and the value is still there
                ' if the flag is set True again.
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
        ''' tpExigePagto, Order 6, is the last element. An entry read from XML without it keeps 0
        ''' with tpExigePagtoSpecified False, which is how an absent value is told apart from a sent
        ''' 0.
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

        ''' <summary>
        ''' Declaring the event gives VB a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Copies the delegate into a local before the Nothing check, so a handler removed on
        ''' another thread between the check and the call cannot cause a NullReferenceException.
        ''' With no subscribers it does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One penalty with its exam list. The suspension length is carried as separate year, month and
    ''' day counts plus free-text strings, and the class never combines or checks them against each
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.servicos.example/")>  _
    Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Long with no Specified flag, so codProcessoPenalidade is always written, as 0 when it
        ''' was never assigned.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codTpProcPenlField As Integer

        ''' <summary>
        ''' Unlike codProcessoPenalidade, codTpProcPenl is optional on the wire: it is sent only
        ''' when codTpProcPenlSpecified is True.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' String members have no Specified flag: a Nothing string leaves its element out, while an
        ''' empty string writes an empty element, so the two reach the service differently.
        ''' </summary>
        Private descricaoTempoDePenaField As String

        ''' <summary>
        ''' Array of exam entries. XmlElement on an array writes each entry as its own repeated
        ''' examePenaCnhLista element, with no wrapper element around the group.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED

        ''' <summary>
        ''' indExames, indPrazoIndeterminado and indSuspensao are plain strings; the setters store
        ''' whatever is assigned and check for no allowed values.
        ''' </summary>
        Private indExamesField As String

        Private indPrazoIndeterminadoField As String

        Private indSuspensaoField As String

        Private nroIntPenaCnhField As Integer

        Private nroIntPenaCnhFieldSpecified As Boolean

        Private observacaoField As String

        Private qtdAnoSuspensaoField As Short

        Private qtdAnoSuspensaoFieldSpecified As Boolean

        Private qtdDiaSuspensaoField As Short

        Private qtdDiaSuspensaoFieldSpecified As Boolean

        Private qtdMesSuspensaoField As Short

        Private qtdMesSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order runs from 0 to 13 across this class, counting members with and without Specified
        ''' flags, so a new element needs Order 14.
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
        ''' IsNullable True writes a Nothing item inside the array as an element marked xsi:nil
        ''' instead of dropping it, so the item count is kept. A Nothing array itself writes no
        ''' examePenaCnhLista elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=5)>  _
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

        ''' <summary>
        ''' nroIntPenaCnh also appears on each examePenaCnhED in examePenaCnhLista; nothing here
        ''' keeps the two values in step, so the caller must set both.
        ''' </summary>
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
        ''' qtdAnoSuspensao, qtdMesSuspensao and qtdDiaSuspensao each have their own Specified flag.
        ''' For example, a suspension sent as 2 months needs qtdMesSuspensao = 2 and
        ''' qtdMesSuspensaoSpecified = True, while the year and day elements stay absent unless
        ''' their own flags are also set.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as in examePenaCnhED: the delegate is read once into a local, then invoked
        ''' only if it is not Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Serializable form of the interrompeCumprCondutor request with its single arg0 child. The
    ''' message class interrompeCumprCondutor1 below carries arg0 directly as a body member instead
    ''' of holding this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.servicos.example/")>  _
    Public Class interrompeCumprCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As cumprimentoProcessoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cumprimentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the interrompeCumprCondutor request. IsWrapped puts arg0 inside an
    ''' interrompeCumprCondutor element in the service namespace, which becomes the SOAP body the
    ''' service reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="interrompeCumprCondutor", WrapperNamespace:="http://efeitosuspensivo.gpn.servicos.example/", IsWrapped:=True)>  _
    Public Class interrompeCumprCondutor1

        ''' <summary>
        ''' Public field rather than a property. The Unqualified form writes arg0 without a
        ''' namespace inside the qualified wrapper, and Order 0 places it first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://efeitosuspensivo.gpn.servicos.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cumprimentoProcessoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Lets the proxy build the request in one step; the parameterless constructor leaves arg0
        ''' as Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As cumprimentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper with no body members, so the interrompeCumprCondutorResponse element carries
    ''' no data and the proxy has nothing to return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="interrompeCumprCondutorResponse", WrapperNamespace:="http://efeitosuspensivo.gpn.servicos.example/", IsWrapped:=True)>  _
    Public Class interrompeCumprCondutorResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request message for listaPorProcessoPenalidade: the efeitoSuspensivoED passed in is sent as
    ''' the single arg0 child of the listaPorProcessoPenalidade wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorProcessoPenalidade", WrapperNamespace:="http://efeitosuspensivo.gpn.servicos.example/", IsWrapped:=True)>  _
    Public Class listaPorProcessoPenalidade1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://efeitosuspensivo.gpn.servicos.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As efeitoSuspensivoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As efeitoSuspensivoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorProcessoPenalidadeResponse", WrapperNamespace:="http://efeitosuspensivo.gpn.servicos.example/", IsWrapped:=True)>  _
    Public Class listaPorProcessoPenalidadeResponse

        ''' <summary>
        ''' Each result becomes its own return element directly under the response wrapper. The
        ''' brackets are needed because Return is a VB keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://efeitosuspensivo.gpn.servicos.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As efeitoSuspensivoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As efeitoSuspensivoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Proxy that implements the service interface over a ClientBase channel. Each instance owns
    ''' one channel, opened on first use; it should be closed when done and, after a fault, aborted
    ''' rather than reused.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnEfeitoSuspensivoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl)
        Implements ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl

        ''' <summary>
        ''' Uses the single endpoint for this contract in configuration. If there is none, or there
        ''' are several, construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks the configuration endpoint by name, for when several endpoints share this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration endpoint but sends to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code, without reading any configuration file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit interface implementation that sends the whole message object through
        ''' MyBase.Channel. EditorBrowsable Advanced hides it from normal IntelliSense, so callers
        ''' see the plain method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEfeitoSuspensivoWS_GpnEfeitoSuspensivoRNImpl_interrompeCumprCondutor(ByVal request As ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutor1) As ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutorResponse1 Implements ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl.interrompeCumprCondutor
            Return MyBase.Channel.interrompeCumprCondutor(request)
        End Function

        ''' <summary>
        ''' Wraps arg0 in interrompeCumprCondutor1 and calls through the interface cast, which
        ''' dispatches to the explicit implementation above. The empty reply in retVal is not used,
        ''' so success shows only as a return without an exception, and service faults surface as
        ''' exceptions from the channel.
        ''' </summary>
        Public Sub interrompeCumprCondutor(ByVal arg0 As cumprimentoProcessoED)
            Dim inValue As ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutor1 = New ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutor1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutorResponse1 = CType(Me, ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl).interrompeCumprCondutor(inValue)
        End Sub

        ''' <summary>
        ''' Same forwarding as the interrompeCumprCondutor implementation: the message objects pass
        ''' unchanged between caller and channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEfeitoSuspensivoWS_GpnEfeitoSuspensivoRNImpl_listaPorProcessoPenalidade(ByVal request As ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidade1) As ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidadeResponse Implements ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl.listaPorProcessoPenalidade
            Return MyBase.Channel.listaPorProcessoPenalidade(request)
        End Function

        ''' <summary>
        ''' Same round trip as interrompeCumprCondutor: wrap arg0, call through the interface cast,
        ''' then hand back the response's [return] array, so callers receive the efeitoSuspensivoED
        ''' items as the serializer built them.
        ''' </summary>
        Public Function listaPorProcessoPenalidade(ByVal arg0 As efeitoSuspensivoED) As ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED()
            Dim inValue As ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidade1 = New ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidade1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidadeResponse = CType(Me, ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl).listaPorProcessoPenalidade(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
