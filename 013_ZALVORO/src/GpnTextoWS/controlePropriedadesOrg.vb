' Defines the XML message shapes for a text web service. Request classes wrap a textoED in an arg0
' element; listaTextoPorTipoDocumento adds a propriedadesLista in arg1. Response classes wrap a
' textoED in a return element, and controlePropriedadesOrg holds paired inclusion and update
' values. XmlSerializer writes each object's members as elements in their declared Order, and the
' ...Specified flags decide whether value-type members of controlePropriedadesOrg are written at
' all. Every setter stores its value and then raises PropertyChanged with that property's name, so
' listeners see each assignment.
Option Strict Off
Option Explicit On


Namespace GpnTextoWS
    
    ''' <summary>
    ''' XmlType places the type in the service's namespace, while each member's Unqualified form
    ''' writes its child elements without that namespace. DebuggerStepThrough makes the debugger
    ''' step over these accessors, and DesignerCategory("code") makes the IDE open the file in code
    ''' view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
   <System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")>  _
   Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Date defaults to DateTime.MinValue. Unless ctrDthAtuFieldSpecified is True, the
        ''' serializer leaves this element out entirely, so an unset date is never sent as that
        ''' minimum value.
        ''' </summary>
        Private ctrDthAtuField As Date

        ''' <summary>
        ''' Linked to ctrDthAtu by the Specified naming convention. XmlSerializer reads it before
        ''' writing the element and sets it to True when the element is found while reading.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' Strings have no Specified partner. Nothing leaves the element out, while any other
        ''' value, including an empty string, is written.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' A Long defaults to 0. Without ctrUsuAtuFieldSpecified, a real 0 and an unset value
        ''' cannot be told apart, so the flag decides whether anything is sent.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Order fixes this element's position in the output sequence. Once one member of a class
        ''' uses Order, every serialized member must, and renumbering changes the element layout the
        ''' service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set(ByVal value As Date)
                ' Assigning here does not set ctrDthAtuSpecified. For example, setting ctrDthAtu
                ' to Now alone produces no ctrDthAtu element until ctrDthAtuSpecified is also set
                ' to True.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still consults it by name
        ''' when deciding whether to write ctrDthAtu.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Second in the sequence, after ctrDthAtu. It follows the same rule of being written only
        ''' while ctrDthIncSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set(ByVal value As Date)
                ' Callers must also set ctrDthIncSpecified to True, or this value is dropped from
                ' the request.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        ''' <summary>
        ''' Hidden from the XML like the other flags, and set to True by the serializer when
        ''' ctrDthInc arrives in a response.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Third element. Because it is a reference type, Nothing is enough to omit it, and no flag
        ''' is needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set(ByVal value As String)
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        ''' <summary>
        ''' Fourth element. It is written whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set(ByVal value As String)
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        ''' <summary>
        ''' Fifth element, and like the other strings it has no Specified gate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set(ByVal value As String)
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        ''' <summary>
        ''' Sixth element, with the same omission rule for Nothing as the other strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set(ByVal value As String)
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        ''' <summary>
        ''' Seventh element. It is written only when ctrUsuAtuSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set(ByVal value As Long)
                ' Storing a value here, including 0, does not mark it as present. The caller also
                ' sets ctrUsuAtuSpecified for it to reach the service.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        ''' <summary>
        ''' Ignored as an element but consulted by name, as with the date flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element of the sequence. It is gated by ctrUsuIncSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set(ByVal value As Long)
                ' As with ctrUsuAtu, a value of 0 with the flag False sends nothing, and a value
                ' of 0 with the flag True sends an explicit 0.
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter in this class after the backing field is stored, even when the
        ''' new value equals the old one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise notifications too. The string passed must match
        ''' the property name exactly, or listeners keyed on that name will not react. RaiseEvent
        ''' with no handlers attached does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for the altera operation. Its one return element carries the textoED the
    ''' service sends back, and it is Nothing if the element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class alteraResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the deserialized return element, and stays Nothing when the response has none.
        ''' </summary>
        Private returnField As textoED

        ''' <summary>
        ''' The brackets escape the Return keyword, so the element name and the notification string
        ''' are both the plain word return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As textoED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As textoED)
                Me.returnField = value
                ' Notifies with "return", without brackets, matching the serialized name rather
                ' than the escaped identifier.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for altera. Its single arg0 element carries the textoED to send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class altera
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Left as Nothing, the arg0 element is omitted and the request body is empty.
        ''' </summary>
        Private arg0Field As textoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As textoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As textoED)
                Me.arg0Field = value
                ' Raised on every assignment, including reassigning the same object.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for consultaTextoPorTipoTexto. It has the same return-element layout as
    ''' alteraResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class consultaTextoPorTipoTextoResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As textoED

        ''' <summary>
        ''' Position 0 is the only element, so Order here matters only for consistency with the
        ''' other wrappers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As textoED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As textoED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaTextoPorTipoTexto. It carries one textoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class consultaTextoPorTipoTexto
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As textoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As textoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As textoED)
                ' Stores the caller's reference, so later changes inside the textoED are not
                ' announced by this object.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for consultaSimples, returning a single textoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class consultaSimplesResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As textoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As textoED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As textoED)
                ' Raises "return" after storing, as the other response wrappers do.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaSimples, with one textoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class consultaSimples
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As textoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As textoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As textoED)
                ' The stored object is serialized as it stands when the request is sent, not as it
                ' was when assigned.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request with two ordered elements: a textoED in arg0, then a propriedadesLista in arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class listaTextoPorTipoDocumento
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As textoED

        ''' <summary>
        ''' If this is Nothing, arg1 is left out and only arg0 is sent.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As textoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As textoED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 after arg0, and swapping the numbers would reverse their positions
        ''' in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Settings object passed as arg1 of listaTextoPorTipoDocumento. It holds an array of ordem
    ''' entries and two integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class propriedadesLista
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Array of ordem. Nothing and an empty array both produce no ordenacao elements.
        ''' </summary>
        Private ordenacaoField() As ordem

        ''' <summary>
        ''' An Integer without a Specified partner is always written, as 0 when never assigned.
        ''' </summary>
        Private primeiroField As Integer

        Private quantidadeField As Integer

        ''' <summary>
        ''' On an array, XmlElement writes each ordem as its own repeated ordenacao element with no
        ''' wrapping element. Because IsNullable is True, a Nothing entry is written as an xsi:nil
        ''' element instead of being skipped, so array positions survive. For example, an array of
        ''' three with the middle entry Nothing yields three ordenacao elements, the second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)> _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set(ByVal value() As ordem)
                ' Keeps the caller's array reference. Replacing an item inside the array raises no
                ' notification; only assigning a new array does.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized. An unset value goes out as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set(ByVal value As Integer)
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized as well, appearing as 0 when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set(ByVal value As Integer)
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Single entry of the ordenacao array: a Boolean followed by a property name string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class ordem
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private crescenteField As Boolean

        Private propriedadeField As String

        ''' <summary>
        ''' A Boolean has no Specified flag here, so it is always written. A freshly created ordem
        ''' sends false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set(ByVal value As Boolean)
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        ''' <summary>
        ''' Written after crescente. A Nothing string drops this element, while the crescente
        ''' element is still sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set(ByVal value As String)
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response for the exclui operation. It has no data members, so it serializes as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")> _
    Public Class excluiResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. With no properties, nothing in this class
        ''' ever raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Kept so derived classes that add properties can raise notifications the same way as the
        ''' other wrappers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
