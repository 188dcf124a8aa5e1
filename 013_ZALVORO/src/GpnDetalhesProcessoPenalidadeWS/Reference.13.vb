' Holds the XML message shapes and the client proxy for a SOAP service with four operations on
' penalty-process records, plus a person record and a request shape that notify listeners on every
' change. Each operation has a request wrapper and a response wrapper whose public fields become
' the wrapped message body. The client class either sends a caller-built wrapper straight to its
' channel, or builds that wrapper from plain arguments, sends it through the same path and unwraps
' the returned value. The notifying classes keep each value in a private field and raise
' PropertyChanged after each assignment. They pair value-type members with Specified flags that
' decide whether the element is written at all.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnDetalhesProcessoPenalidadeWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class individuoKgid251ED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The person record sends fourteen elements in the fixed sequence set by each property's
        ''' Order value, 0 through 13, starting with this session object. Because this field is a
        ''' reference type it needs no Specified flag: when it is Nothing, the XmlSerializer leaves
        ''' the dadosSessao element out.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A value-type field cannot signal absence by being Nothing, so each one is paired with a
        ''' FieldSpecified flag, and the two must be set together for the value to reach the wire.
        ''' </summary>
        Private k251CodIndivField As Integer

        ''' <summary>
        ''' This flag starts False, so a fresh instance sends no k251CodIndiv element even though
        ''' the integer holds 0. Example: setting k251CodIndiv = 42 alone writes nothing for it,
        ''' while also setting k251CodIndivSpecified = True writes the element with 42. When
        ''' reading, the serializer sets the flag True if the element is present.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Stored as a Long, so the value is numeric only: leading zeros are not kept, and a value
        ''' given as 0123 is sent as 123.
        ''' </summary>
        Private k251CpfField As Long

        Private k251CpfFieldSpecified As Boolean

        ''' <summary>
        ''' Strings have no Specified companion, and a Nothing value makes the serializer skip the
        ''' element.
        ''' </summary>
        Private k251IdentidadeField As String

        ''' <summary>
        ''' SByte limits the value to -128 through 127. Under Option Strict, assigning an Integer
        ''' needs an explicit conversion, and that conversion overflows outside this range.
        ''' </summary>
        Private k251MortoField As SByte

        Private k251MortoFieldSpecified As Boolean

        Private k251NomeField As String

        Private k251RegistroField As Long

        Private k251RegistroFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a plain Integer with its own Specified flag. The class applies no range or
        ''' format check, so whatever the caller stores is sent unchanged once k251SamdNascSpecified
        ''' is True.
        ''' </summary>
        Private k251SamdNascField As Integer

        Private k251SamdNascFieldSpecified As Boolean

        Private k251SamdValidField As Integer

        Private k251SamdValidFieldSpecified As Boolean

        Private k251SituacaoField As Integer

        Private k251SituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' The four Uf strings at the end of the sequence (Order 10 to 13) have no Specified flags
        ''' and are written whenever they are not Nothing.
        ''' </summary>
        Private k251Uf1ahabField As String

        Private k251UfDominioField As String

        Private k251UfIdentField As String

        Private k251UfPguField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' The setter stores the value before raising the event, so a PropertyChanged
                ' handler that reads dadosSessao sees the new value. The old value is not
                ' compared, so assigning the same object again still notifies.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set(ByVal value As Integer)
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Changing only the flag raises a notification under the name
                ' k251CodIndivSpecified, not k251CodIndiv. Listeners watching the value are
                ' therefore not told when its presence in the message changes.
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set(ByVal value As Long)
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CpfSpecified() As Boolean
            Get
                Return Me.k251CpfFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set(ByVal value As String)
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set(ByVal value As SByte)
                ' The value alone is not enough to send it: k251MortoSpecified must also be True,
                ' or the element is dropped even when the value is nonzero.
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251MortoSpecified() As Boolean
            Get
                Return Me.k251MortoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set(ByVal value As String)
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set(ByVal value As Long)
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set(ByVal value As Integer)
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set(ByVal value As Integer)
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set(ByVal value As Integer)
                ' As with the other value-type members, the setter does not touch
                ' k251SituacaoSpecified, so setting the value and setting its flag are two
                ' separate steps with two separate notifications.
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set(ByVal value As String)
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set(ByVal value As String)
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set(ByVal value As String)
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set(ByVal value As String)
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property

        ''' <summary>
        ''' This event satisfies INotifyPropertyChanged, and every setter in the class fires it
        ''' through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own members with the same
        ''' sender and argument shape. Each setter passes its name as a string literal, so renaming
        ''' a property without updating that literal leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same with
            ' or without listeners. Handlers run synchronously on the thread that sets the
            ' property, and an exception thrown by a handler leaves the setter after the field has
            ' already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class listaDetalhesProcessoOrdenadoPorEtapa
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These are the same two arguments as the listaDetalhesProcessoOrdenadoPorEtapa1 message
        ''' contract, but here in a notifying XML type in which arg1 can be left out. The client
        ''' methods in this file send the contract class, not this one.
        ''' </summary>
        Private arg0Field As processoPenalidadeED

        Private arg1Field As Boolean

        ''' <summary>
        ''' When False, arg1 is not written, so the receiver gets no element at all rather than the
        ''' value False.
        ''' </summary>
        Private arg1FieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As processoPenalidadeED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As Boolean)
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property

        ''' <summary>
        ''' This class has the same notification mechanism as the person record: each setter stores
        ''' its value and then raises the event under its own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for listaDetalhesProcessoOrdenadoPorEtapa. IsWrapped places both fields inside
    ''' one element named after the operation, in the service namespace, with arg0 before arg1 by
    ''' their Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesProcessoOrdenadoPorEtapa", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaDetalhesProcessoOrdenadoPorEtapa1

        ''' <summary>
        ''' These are public fields rather than properties, so assigning them raises no change
        ''' notification and runs no other code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoPenalidadeED

        ''' <summary>
        ''' Unlike the notifying class above, this field has no Specified companion, so arg1 is
        ''' always written, including when it is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As Boolean

        ''' <summary>
        ''' The parameterless constructor leaves arg0 as Nothing and arg1 as False. The client's
        ''' convenience method uses it and then fills the fields one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Lets a caller of the request-wrapper overload set both fields in one step.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response body for the list operation, which carries a single array result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesProcessoOrdenadoPorEtapaResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaDetalhesProcessoOrdenadoPorEtapaResponse

        ''' <summary>
        ''' Because XmlElementAttribute is applied to an array, each item is read from its own
        ''' sibling element named return, with no containing element around them. The brackets
        ''' escape the VB keyword Return so the field can carry that exact element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As detalhesProcessoPenalidadeED()

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As detalhesProcessoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for obtemValorCampo, carrying an andamentoProcessoED record first and a
    ''' nomeCampoAndamentoEnum value second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemValorCampo", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class obtemValorCampo1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As andamentoProcessoED

        ''' <summary>
        ''' An enum field is a value type with no Specified companion, so it is always written. If
        ''' left unset, it holds the enum's zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As nomeCampoAndamentoEnum

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As nomeCampoAndamentoEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' The response wraps a single valorCampoED in a return element, and the client's convenience
    ''' overload hands that object back directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemValorCampoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class obtemValorCampoResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As valorCampoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As valorCampoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for testaValidaPermissaoEncerramento, sending three records in Order 0, 1 and 2. Any
    ''' of them left as Nothing is omitted from the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaValidaPermissaoEncerramento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class testaValidaPermissaoEncerramento1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As tipoProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=2)>  _
        Public arg2 As motivoEncerramentoPenalidadeED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As processoPenalidadeED, ByVal arg1 As tipoProcessoPenalidadeED, ByVal arg2 As motivoEncerramentoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class

    ''' <summary>
    ''' This response wrapper has no members, so the operation's reply carries an empty wrapped
    ''' body. A caller can observe only normal completion or an exception raised by the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaValidaPermissaoEncerramentoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class testaValidaPermissaoEncerramentoResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaDetalhesAndamento, wrapping a single andamentoProcessoED as arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesAndamento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaDetalhesAndamento1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As andamentoProcessoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The response returns an andamentoProcessoED in its return element, the same type the request
    ''' sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesAndamentoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaDetalhesAndamentoResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As andamentoProcessoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As andamentoProcessoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for the service. ClientBase supplies the channel, the configuration lookup and the
    ''' channel's lifetime, and this class implements the service interface by handing each request
    ''' wrapper to that channel. An instance owns its channel, so it should be closed when done, or
    ''' aborted if the channel has faulted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnDetalhesProcessoPenalidadeRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl)
        Implements ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl

        ''' <summary>
        ''' Uses the endpoint in the application configuration that matches the contract.
        ''' Construction fails if there is no such endpoint, or if there is more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the endpoint by its configuration name, which is needed when several configured
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviors from the named endpoint but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration entry, because the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Advanced form: sends a caller-built wrapper unchanged and returns the whole response
        ''' wrapper. MyBase.Channel is opened on first use, so communication errors appear at the
        ''' first call rather than at construction.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaDetalhesProcessoOrdenadoPorEtapa(ByVal request As ZALVORO.GpnDetalhesProcessoPenalidadeWS.listaDetalhesProcessoOrdenadoPorEtapa1) As ZALVORO.GpnDetalhesProcessoPenalidadeWS.listaDetalhesProcessoOrdenadoPorEtapaResponse Implements ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl.listaDetalhesProcessoOrdenadoPorEtapa
            Return MyBase.Channel.listaDetalhesProcessoOrdenadoPorEtapa(request)
        End Function

        ''' <summary>
        ''' Convenience form: wraps the plain arguments in a new request object, calls the operation
        ''' through the interface and returns only the array. Example:
        ''' listaDetalhesProcessoOrdenadoPorEtapa(p, True) sends a body with arg0 = p and arg1 =
        ''' True, and yields the return array from the response.
        ''' </summary>
        Public Function listaDetalhesProcessoOrdenadoPorEtapa(ByVal arg0 As processoPenalidadeED, ByVal arg1 As Boolean) As detalhesProcessoPenalidadeED()
            Dim inValue As ZALVORO.GpnDetalhesProcessoPenalidadeWS.listaDetalhesProcessoOrdenadoPorEtapa1 = New ZALVORO.GpnDetalhesProcessoPenalidadeWS.listaDetalhesProcessoOrdenadoPorEtapa1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Casting Me to the interface dispatches to the Implements method above rather than
            ' back into this overload, so both forms go through the same channel call.
            Dim retVal As ZALVORO.GpnDetalhesProcessoPenalidadeWS.listaDetalhesProcessoOrdenadoPorEtapaResponse = CType(Me, ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl).listaDetalhesProcessoOrdenadoPorEtapa(inValue)
            ' retVal is not checked for Nothing, so the caller receives whatever array the
            ' response deserialized into.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtemValorCampo(ByVal request As ZALVORO.GpnDetalhesProcessoPenalidadeWS.obtemValorCampo1) As ZALVORO.GpnDetalhesProcessoPenalidadeWS.obtemValorCampoResponse1 Implements ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl.obtemValorCampo
            Return MyBase.Channel.obtemValorCampo(request)
        End Function

        ''' <summary>
        ''' Same pattern as the list operation: copy both arguments into a fresh obtemValorCampo1,
        ''' call through the interface, and return the valorCampoED from the response.
        ''' </summary>
        Public Function obtemValorCampo(ByVal arg0 As andamentoProcessoED, ByVal arg1 As nomeCampoAndamentoEnum) As valorCampoED
            Dim inValue As ZALVORO.GpnDetalhesProcessoPenalidadeWS.obtemValorCampo1 = New ZALVORO.GpnDetalhesProcessoPenalidadeWS.obtemValorCampo1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDetalhesProcessoPenalidadeWS.obtemValorCampoResponse1 = CType(Me, ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl).obtemValorCampo(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Advanced form for the closing-permission check. It returns the empty response wrapper,
        ''' so all it tells the caller is that the call completed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function testaValidaPermissaoEncerramento(ByVal request As ZALVORO.GpnDetalhesProcessoPenalidadeWS.testaValidaPermissaoEncerramento1) As ZALVORO.GpnDetalhesProcessoPenalidadeWS.testaValidaPermissaoEncerramentoResponse1 Implements ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl.testaValidaPermissaoEncerramento
            Return MyBase.Channel.testaValidaPermissaoEncerramento(request)
        End Function

        ''' <summary>
        ''' This is a Sub because the response carries no data. retVal is assigned only so the call
        ''' runs, and a return without an exception is the only success signal.
        ''' </summary>
        Public Sub testaValidaPermissaoEncerramento(ByVal arg0 As processoPenalidadeED, ByVal arg1 As tipoProcessoPenalidadeED, ByVal arg2 As motivoEncerramentoPenalidadeED)
            Dim inValue As ZALVORO.GpnDetalhesProcessoPenalidadeWS.testaValidaPermissaoEncerramento1 = New ZALVORO.GpnDetalhesProcessoPenalidadeWS.testaValidaPermissaoEncerramento1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As ZALVORO.GpnDetalhesProcessoPenalidadeWS.testaValidaPermissaoEncerramentoResponse1 = CType(Me, ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl).testaValidaPermissaoEncerramento(inValue)
        End Sub

        ''' <summary>
        ''' The interface member is exposed under this long name, so the short name
        ''' consultaDetalhesAndamento on the class refers only to the convenience overload below.
        ''' Code that needs the wrapper form must use this long name or call through the interface
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDetalhesProcessoPenalidadeWS_GpnDetalhesProcessoPenalidadeRNImpl_consultaDetalhesAndamento(ByVal request As ZALVORO.GpnDetalhesProcessoPenalidadeWS.consultaDetalhesAndamento1) As ZALVORO.GpnDetalhesProcessoPenalidadeWS.consultaDetalhesAndamentoResponse1 Implements ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl.consultaDetalhesAndamento
            Return MyBase.Channel.consultaDetalhesAndamento(request)
        End Function

        ''' <summary>
        ''' Wraps arg0 as the request's only field, calls through the interface, and returns the
        ''' andamentoProcessoED held in the response's return field.
        ''' </summary>
        Public Function consultaDetalhesAndamento(ByVal arg0 As andamentoProcessoED) As andamentoProcessoED
            Dim inValue As ZALVORO.GpnDetalhesProcessoPenalidadeWS.consultaDetalhesAndamento1 = New ZALVORO.GpnDetalhesProcessoPenalidadeWS.consultaDetalhesAndamento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDetalhesProcessoPenalidadeWS.consultaDetalhesAndamentoResponse1 = CType(Me, ZALVORO.GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl).consultaDetalhesAndamento(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
