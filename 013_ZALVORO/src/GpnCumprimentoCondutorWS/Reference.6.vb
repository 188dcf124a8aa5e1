' Defines a typed client for a remote SOAP service about driver penalty processes. It holds
' XML-serializable data classes that raise change notifications, request and response message
' wrappers, and a client that sends them. A caller builds data objects and passes them to one of
' the client's plain methods. That method packs them into the matching request wrapper, sends it
' through the channel of the service interface, and hands back the single return member of the
' response wrapper. Value-type members of the data classes travel with a companion Specified flag,
' and every member has a fixed element order, so edits must keep both in line with what the remote
' side expects.
Namespace GpnCumprimentoCondutorWS

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. This class has the same two members as the lista1 request
        ''' wrapper, but the client below sends lista1, not this class.
        ''' </summary>
        Private arg0Field As cumprimentoCondutorED

        Private arg1Field As propriedadesLista

        ''' <summary>
        ''' Order fixes the element sequence, so arg0 is always written before arg1. Unqualified
        ''' writes the child element name without a namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cumprimentoCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As cumprimentoCondutorED)
                Me.arg0Field = value
                ' The event fires after the field is stored, so handlers that read arg0 see the
                ' new value. There is no comparison with the old value, so assigning the same
                ' object again still raises the event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As propriedadesLista)
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class calls this helper. RaiseEvent does nothing when no handler is
        ''' subscribed, so objects used only for serialization need no listener.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class processoCumprCondED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Long can't be Nothing, so whether this value is sent depends on the matching Specified
        ''' flag, not on the number stored here.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        ''' <summary>
        ''' Stays False until set. While it is False, the serializer leaves codProcessoPenalidade
        ''' out of the XML, even if the field holds a nonzero number.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTipoProcessoPenalidadeField As Integer

        Private codTipoProcessoPenalidadeFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private dthFimSuspCnhField As Date

        Private dthFimSuspCnhFieldSpecified As Boolean

        Private dthInicioSuspCnhField As Date

        Private dthInicioSuspCnhFieldSpecified As Boolean

        Private reabilitacaoField As String

        Private txtDescricaoTpProcessoPenalidadeField As String

        ''' <summary>
        ''' Members of this type are written in Order 0 to 7, in alphabetical order of their names.
        ''' A new member needs an Order that fits the sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                ' Assigning the value does not touch codProcessoPenalidadeSpecified. To send, for
                ' example, 42, a caller must set codProcessoPenalidade = 42 and also
                ' codProcessoPenalidadeSpecified = True.
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the member
        ''' name plus Specified, reads it to decide whether to write codProcessoPenalidade, and sets
        ''' it to True when that element arrives in a received message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as codProcessoPenalidade. The Integer default of 0 is sent only
        ''' when codTipoProcessoPenalidadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoProcessoPenalidade() As Integer
            Get
                Return Me.codTipoProcessoPenalidadeField
            End Get
            Set(ByVal value As Integer)
                Me.codTipoProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTipoProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTipoProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTipoProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTipoProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Reference-typed members like this one have no Specified flag. Left as Nothing, the
        ''' element is simply omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' A Date can't be empty either. If a received message lacks this element, the field stays
        ''' at the Date default and dthFimSuspCnhSpecified stays False, so check the flag before
        ''' using the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthFimSuspCnh() As Date
            Get
                Return Me.dthFimSuspCnhField
            End Get
            Set(ByVal value As Date)
                Me.dthFimSuspCnhField = value
                Me.RaisePropertyChanged("dthFimSuspCnh")
            End Set
        End Property

        ''' <summary>
        ''' This flag covers only dthFimSuspCnh. dthInicioSuspCnh has its own flag, so a message can
        ''' carry one date without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimSuspCnhSpecified() As Boolean
            Get
                Return Me.dthFimSuspCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthFimSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthFimSuspCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInicioSuspCnh() As Date
            Get
                Return Me.dthInicioSuspCnhField
            End Get
            Set(ByVal value As Date)
                Me.dthInicioSuspCnhField = value
                Me.RaisePropertyChanged("dthInicioSuspCnh")
            End Set
        End Property

        ''' <summary>
        ''' Like the other flags, it must be set to True by hand before sending, or dthInicioSuspCnh
        ''' is dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSuspCnhSpecified() As Boolean
            Get
                Return Me.dthInicioSuspCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInicioSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSuspCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A String needs no Specified flag. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property reabilitacao() As String
            Get
                Return Me.reabilitacaoField
            End Get
            Set(ByVal value As String)
                Me.reabilitacaoField = value
                Me.RaisePropertyChanged("reabilitacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property txtDescricaoTpProcessoPenalidade() As String
            Get
                Return Me.txtDescricaoTpProcessoPenalidadeField
            End Get
            Set(ByVal value As String)
                Me.txtDescricaoTpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("txtDescricaoTpProcessoPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter of this class, including the Specified flags, so a listener sees
        ''' two notifications when both a value and its flag are set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listaProcessosCumprimentoCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. This class mirrors the listaProcessosCumprimentoCondutorED1
        ''' request wrapper; the client sends the wrapper, not this class.
        ''' </summary>
        Private arg0Field As cumprimentoCondutorED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cumprimentoCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As cumprimentoCondutorED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosCumprimentoCondutorED", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaProcessosCumprimentoCondutorED1

        ''' <summary>
        ''' As a message body member with Order 0, arg0 becomes the first child of the wrapper
        ''' element named in the contract. The XmlElement settings make it serialize the same way as
        ''' in the data classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cumprimentoCondutorED

        ''' <summary>
        ''' A parameterless constructor lets the serializer create the wrapper when reading a
        ''' message; the client below also uses it and then assigns arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience form that fills arg0 in one step.
        ''' </summary>
        Public Sub New(ByVal arg0 As cumprimentoCondutorED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosCumprimentoCondutorEDResponse", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaProcessosCumprimentoCondutorEDResponse

        ''' <summary>
        ''' Declared as an array with XmlElement, so each item arrives as its own repeated return
        ''' element directly inside the wrapper, with no enclosing list element. The client passes
        ''' this array to the caller unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoCumprCondED

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the caller's array reference as it is.
        ''' </summary>
        Public Sub New(ByVal [return] As processoCumprCondED())
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class lista1

        ''' <summary>
        ''' Together with arg1 at Order 1, this sets the two parameters of lista in a fixed sequence
        ''' inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cumprimentoCondutorED

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        ''' <summary>
        ''' Used by the client and by the serializer; both public fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As cumprimentoCondutorED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaResponse

        ''' <summary>
        ''' Repeated return elements, as in the listaProcessosCumprimentoCondutorED response. Here
        ''' the items are cumprimentoCondutorED, the same type lista takes as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As cumprimentoCondutorED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As cumprimentoCondutorED())
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="corrigePenaInconsistente", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class corrigePenaInconsistente1

        ''' <summary>
        ''' processoPenalidadeED is also the argument of encerraCumprimentoPena, so one object can
        ''' be passed to both operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="corrigePenaInconsistenteResponse", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class corrigePenaInconsistenteResponse1

        ''' <summary>
        ''' A single Boolean rather than an array; the plain client method returns this field as its
        ''' result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As Boolean)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="calculaDatasCumprimentoProcesso", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class calculaDatasCumprimentoProcesso1

        ''' <summary>
        ''' The only operation that takes an impedimentoGidHabED; its response carries a
        ''' cumprimentoCalculadoED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As impedimentoGidHabED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As impedimentoGidHabED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="calculaDatasCumprimentoProcessoResponse", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class calculaDatasCumprimentoProcessoResponse1

        ''' <summary>
        ''' Return member of calculaDatasCumprimentoProcesso, returned directly by the plain client
        ''' method.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cumprimentoCalculadoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As cumprimentoCalculadoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesCumprimentoCondutor", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaDetalhesCumprimentoCondutor1

        ''' <summary>
        ''' Same argument type as listaProcessosCumprimentoCondutorED, but this operation returns a
        ''' single detalhesCumprimentoCondutorED instead of an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cumprimentoCondutorED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As cumprimentoCondutorED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesCumprimentoCondutorResponse", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaDetalhesCumprimentoCondutorResponse1

        ''' <summary>
        ''' Return member of listaDetalhesCumprimentoCondutor, passed straight back to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As detalhesCumprimentoCondutorED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As detalhesCumprimentoCondutorED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraCumprimentoPena", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class encerraCumprimentoPena1

        ''' <summary>
        ''' Single argument of encerraCumprimentoPena, sent in the wrapper named by the contract
        ''' above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraCumprimentoPenaResponse", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class encerraCumprimentoPenaResponse1

        ''' <summary>
        ''' This response has no body member, so the plain encerraCumprimentoPena method returns
        ''' nothing. The caller still waits for this reply, and a fault from the service comes back
        ''' as an exception rather than a value.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class GpnCumprimentoCondutorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl)
        Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl

        ''' <summary>
        ''' Uses the single endpoint configured for this contract. ClientBase throws here when the
        ''' configuration has no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Picks a named endpoint from configuration, which is needed when several endpoints share
        ''' the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding and settings from the named endpoint and replaces only its address with
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as above, but the address comes as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration file at all; the binding and address passed in fully define the
        ''' connection.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit interface implementation under a long name, hidden from normal member lists by
        ''' EditorBrowsable Advanced. The plain method below reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCumprimentoCondutorWS_GpnCumprimentoCondutorRNImpl_listaProcessosCumprimentoCondutorED(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED1) As ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorEDResponse Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl.listaProcessosCumprimentoCondutorED
            ' ClientBase creates and opens the channel on first use, and later calls on this
            ' client instance reuse it.
            Return MyBase.Channel.listaProcessosCumprimentoCondutorED(request)
        End Function

        ''' <summary>
        ''' Plain form for callers: takes the bare argument and returns the array of processes,
        ''' hiding the wrapper types.
        ''' </summary>
        Public Function listaProcessosCumprimentoCondutorED(ByVal arg0 As cumprimentoCondutorED) As processoCumprCondED()
            Dim inValue As ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED1 = New ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED1
            inValue.arg0 = arg0
            ' The cast to the interface is required because the request-taking method is an
            ' explicit implementation with a different name. Calling through the interface
            ' dispatches to it, which forwards to the channel.
            Dim retVal As ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorEDResponse = CType(Me, ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl).listaProcessosCumprimentoCondutorED(inValue)
            ' Only the return member is handed back; the response wrapper is discarded.
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Here the interface method keeps the plain name lista and is Public. The two lista
        ''' overloads differ only by parameters: one lista1 request versus two data objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.lista1) As ZALVORO.GpnCumprimentoCondutorWS.listaResponse Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl.lista
            ' Forwards the wrapper unchanged; the caller must have filled arg0 and arg1
            ' beforehand.
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Plain form: wraps the two data objects in a lista1, with arg0 sent before arg1, and
        ''' returns the array of cumprimentoCondutorED.
        ''' </summary>
        Public Function lista(ByVal arg0 As cumprimentoCondutorED, ByVal arg1 As propriedadesLista) As cumprimentoCondutorED()
            Dim inValue As ZALVORO.GpnCumprimentoCondutorWS.lista1 = New ZALVORO.GpnCumprimentoCondutorWS.lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' This goes through the interface like the other operations. Since the request-taking
            ' lista is public under the same name, calling it directly would reach the same code.
            Dim retVal As ZALVORO.GpnCumprimentoCondutorWS.listaResponse = CType(Me, ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl).lista(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Explicit implementation for corrigePenaInconsistente; it is reached only through the
        ''' interface cast in the plain method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCumprimentoCondutorWS_GpnCumprimentoCondutorRNImpl_corrigePenaInconsistente(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente1) As ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse1 Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl.corrigePenaInconsistente
            Return MyBase.Channel.corrigePenaInconsistente(request)
        End Function

        ''' <summary>
        ''' Plain form: sends one processoPenalidadeED and returns the service's Boolean answer from
        ''' the response wrapper.
        ''' </summary>
        Public Function corrigePenaInconsistente(ByVal arg0 As processoPenalidadeED) As Boolean
            Dim inValue As ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente1 = New ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente1
            inValue.arg0 = arg0
            ' The interface cast routes the call to the explicit implementation above, which
            ' passes the request to the channel.
            Dim retVal As ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse1 = CType(Me, ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl).corrigePenaInconsistente(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCumprimentoCondutorWS_GpnCumprimentoCondutorRNImpl_calculaDatasCumprimentoProcesso(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso1) As ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse1 Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl.calculaDatasCumprimentoProcesso
            Return MyBase.Channel.calculaDatasCumprimentoProcesso(request)
        End Function

        ''' <summary>
        ''' Plain form: wraps the impedimentoGidHabED, sends it, and returns the calculated
        ''' cumprimentoCalculadoED.
        ''' </summary>
        Public Function calculaDatasCumprimentoProcesso(ByVal arg0 As impedimentoGidHabED) As cumprimentoCalculadoED
            Dim inValue As ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso1 = New ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse1 = CType(Me, ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl).calculaDatasCumprimentoProcesso(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCumprimentoCondutorWS_GpnCumprimentoCondutorRNImpl_listaDetalhesCumprimentoCondutor(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor1) As ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse1 Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl.listaDetalhesCumprimentoCondutor
            Return MyBase.Channel.listaDetalhesCumprimentoCondutor(request)
        End Function

        ''' <summary>
        ''' Plain form: wraps the cumprimentoCondutorED and returns the single details object from
        ''' the response.
        ''' </summary>
        Public Function listaDetalhesCumprimentoCondutor(ByVal arg0 As cumprimentoCondutorED) As detalhesCumprimentoCondutorED
            Dim inValue As ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor1 = New ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse1 = CType(Me, ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl).listaDetalhesCumprimentoCondutor(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCumprimentoCondutorWS_GpnCumprimentoCondutorRNImpl_encerraCumprimentoPena(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena1) As ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse1 Implements ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl.encerraCumprimentoPena
            ' Returns the empty response wrapper from the channel, which the plain method below
            ' ignores.
            Return MyBase.Channel.encerraCumprimentoPena(request)
        End Function

        ''' <summary>
        ''' A Sub because the response has no body member. It returns only after the reply arrives,
        ''' so a fault still reaches the caller as an exception.
        ''' </summary>
        Public Sub encerraCumprimentoPena(ByVal arg0 As processoPenalidadeED)
            Dim inValue As ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena1 = New ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena1
            inValue.arg0 = arg0
            ' retVal is kept only to complete the call through the interface; it has no member to
            ' read.
            Dim retVal As ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse1 = CType(Me, ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl).encerraCumprimentoPena(inValue)
        End Sub
    End Class

End Namespace
