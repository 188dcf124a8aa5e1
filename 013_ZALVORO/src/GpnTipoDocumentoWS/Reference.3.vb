' Defines the XML-serializable data contracts exchanged with a document-type web service: one rich
' record (textoED) plus small wrapper classes that each hold either a single argument element
' named arg0 or a single result element named return. Every class follows the same pattern: a
' private backing field per element, a public property that writes the field and then raises
' PropertyChanged through its own RaisePropertyChanged, and attributes that tell XmlSerializer the
' element order and namespace form. Value-typed elements in textoED are paired with an XmlIgnore'd
' ...Specified flag that decides whether the element is written. Callers must set both the value
' and its flag before serializing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnTipoDocumentoWS

    ''' <summary>
    ''' Record with fourteen XML elements, serialized in the fixed sequence given by each property's
    ''' Order (0 for associado through 13 for vigente); XmlSerializer requires Order on every
    ''' serialized member once any member uses it, so a new property here needs its own distinct
    ''' Order value.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class textoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the associado element; a Boolean defaults to False, so without the
        ''' matching Specified flag the serializer could not tell "false" from "never set".
        ''' </summary>
        Private associadoField As Boolean
        
        ''' <summary>
        ''' Companion flag read by XmlSerializer through associadoSpecified: when False the
        ''' associado element is omitted on write, and on read it becomes True only if the element
        ''' was present.
        ''' </summary>
        Private associadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767; an incoming XML value outside that range makes
        ''' deserialization fail instead of truncating.
        ''' </summary>
        Private codGddTipoTextoField As Short
        
        Private codGddTipoTextoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed element with no Specified companion: the serializer omits it when the
        ''' field is Nothing and creates an instance only when the element appears.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue; that default is what a reader sees when
        ''' dthFinalVigenciaFieldSpecified stays False and the element is not written.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements carry no Specified flag; a Nothing value simply produces no element,
        ''' while an empty string produces an empty element.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTextoField As Integer
        
        Private nroIntTextoFieldSpecified As Boolean
        
        Private nroIntTextoTipoDocField As Integer
        
        Private nroIntTextoTipoDocFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private siglaField As String
        
        Private textoField As String
        
        Private vigenteField As Boolean
        
        Private vigenteFieldSpecified As Boolean

        ''' <summary>
        ''' Form Unqualified writes the child element without the type's XML namespace, so the name
        ''' on the wire is the bare property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property associado() As Boolean
            Get
                Return Me.associadoField
            End Get
            Set
                ' The setter stores the value unconditionally and never touches
                ' associadoFieldSpecified; assigning True here still leaves the element out of the
                ' XML until associadoSpecified is also set.
                Me.associadoField = value
                ' Raised on every assignment, even when the new value equals the old one, so bound
                ' listeners may refresh redundantly.
                Me.RaisePropertyChanged("associado")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; the serializer recognises it only by
        ''' the "Specified" suffix matching the associado property name, so renaming either side
        ''' breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property associadoSpecified() As Boolean
            Get
                Return Me.associadoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the name
                ' "associadoSpecified", separate from the value's notification.
                Me.associadoFieldSpecified = value
                Me.RaisePropertyChanged("associadoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoTexto() As Short
            Get
                Return Me.codGddTipoTextoField
            End Get
            Set
                ' Worked case: setting codGddTipoTexto to 3 with codGddTipoTextoSpecified False
                ' emits nothing for this element; after codGddTipoTextoSpecified is set True the
                ' output contains codGddTipoTexto with text 3.
                Me.codGddTipoTextoField = value
                Me.RaisePropertyChanged("codGddTipoTexto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoTextoSpecified() As Boolean
            Get
                Return Me.codGddTipoTextoFieldSpecified
            End Get
            Set
                Me.codGddTipoTextoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoTextoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places this element between codGddTipoTexto and dadosSessao; it is written
        ''' whenever the field is non-Nothing, regardless of any flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Holds a sessionED instance by reference; the getter returns that same object, so changes
        ''' made through it do not raise PropertyChanged on this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' A descricao of Nothing yields no element on write; reading a message without the
                ' element leaves the field Nothing.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                ' Date values are written in xs:dateTime form; the value's Kind affects whether a
                ' time-zone offset appears in the text.
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property

        ''' <summary>
        ''' Pairs with dthFinalVigencia by name; left False, the end date is never transmitted even
        ''' if dthFinalVigencia was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                ' Independent of dthFinalVigencia: no code here checks that the start precedes the
                ' end, so any ordering of the two dates is accepted and sent as is.
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside dthInicioVigencia for the start date to be written; after
        ''' reading it shows whether the sender included the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' indAtivo is a free String with no validation in this class; whatever text is
                ' assigned is sent unchanged.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntTexto() As Integer
            Get
                Return Me.nroIntTextoField
            End Get
            Set
                ' Worked case: nroIntTexto = 42 with nroIntTextoSpecified False sends no element,
                ' so a reader receives 0 with its flag False; only both assignments together put
                ' 42 on the wire.
                Me.nroIntTextoField = value
                Me.RaisePropertyChanged("nroIntTexto")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntTexto, following the same name-based pairing as the other Specified
        ''' properties.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoSpecified() As Boolean
            Get
                Return Me.nroIntTextoFieldSpecified
            End Get
            Set
                Me.nroIntTextoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntTextoTipoDoc() As Integer
            Get
                Return Me.nroIntTextoTipoDocField
            End Get
            Set
                ' Integer element at Order 9; its value and nroIntTextoTipoDocSpecified are stored
                ' separately and must be kept in step by the caller.
                Me.nroIntTextoTipoDocField = value
                Me.RaisePropertyChanged("nroIntTextoTipoDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTextoTipoDocFieldSpecified
            End Get
            Set
                ' When False, nroIntTextoTipoDoc is skipped during serialization; deserialization
                ' sets it True only if the element arrives.
                Me.nroIntTextoTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoTipoDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                ' Integer element at Order 10, written only under nroIntTipoDocSpecified.
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                ' Flag for nroIntTipoDoc; a reader that sees False should treat nroIntTipoDoc as
                ' absent rather than as zero.
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                ' String element at Order 11 with no companion flag; Nothing means omitted.
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                ' String element at Order 12, written between sigla and vigente in the output
                ' sequence.
                Me.textoField = value
                Me.RaisePropertyChanged("texto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property vigente() As Boolean
            Get
                Return Me.vigenteField
            End Get
            Set
                ' Last element in the sequence (Order 13); like associado it is a Boolean, so it
                ' needs vigenteSpecified to be sent.
                Me.vigenteField = value
                Me.RaisePropertyChanged("vigente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vigenteSpecified() As Boolean
            Get
                Return Me.vigenteFieldSpecified
            End Get
            Set
                ' Flag for vigente; False hides the element from the XML whatever vigente holds.
                Me.vigenteFieldSpecified = value
                Me.RaisePropertyChanged("vigenteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Single event shared by every property in textoED; handlers run synchronously inside the
        ''' setter, so an exception from a handler escapes the assignment after the field has
        ''' already changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each property calls this right after storing its field, passing its own name as the
        ''' text; a typo in that text would notify the wrong property without any error at build
        ''' time.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the properties work the same
            ' with or without listeners.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result holder for associarTexto: its only element, return, carries a textoTipoDocED, while
    ''' the matching argument class carries a textoED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class associarTextoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the incoming message has no return element, so callers must check
        ''' before using it.
        ''' </summary>
        Private returnField As textoTipoDocED

        ''' <summary>
        ''' Brackets let the property be named after the keyword Return; the XML element name is
        ''' taken from the property name, giving return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As textoTipoDocED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification text is "return" without brackets, matching the property name
                ' seen by binding code.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Argument holder whose single element arg0 carries a full textoED record, including the
    ''' Specified flags that decide which of its fields are sent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class associarTexto
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here means no arg0 element is written at all.
        ''' </summary>
        Private arg0Field As textoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As textoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replaces the whole record reference; later edits made directly on the textoED
                ' raise that object's own events, not this holder's.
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
    ''' Result holder for consultaSimples; both sides of that pair use tipoDocumentoED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Left Nothing when the reply contains no return element.
        ''' </summary>
        Private returnField As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoDocumentoED
            Get
                Return Me.returnField
            End Get
            Set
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
    ''' Argument holder for consultaSimples; the same tipoDocumentoED type travels in and out, so
    ''' one instance could be passed as arg0 and a new one read back from the reply.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' arg0 is the only element; an unset value yields an empty wrapper element.
        ''' </summary>
        Private arg0Field As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result holder for altera, carrying a tipoDocumentoED in its return element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoDocumentoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Setting return raises "return", the same name every result holder uses.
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
    ''' Argument holder for altera; structurally identical to inclui and consultaSimples, differing
    ''' only in class name, which XmlSerializer uses as the default XML type name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class altera
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given; no copy is taken, so the caller and this wrapper
                ' share one tipoDocumentoED.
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
    ''' Result holder for inclui, carrying a tipoDocumentoED in its return element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoDocumentoED
            Get
                Return Me.returnField
            End Get
            Set
                ' A reply without the element leaves this field Nothing.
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
    ''' Argument holder for inclui with a single tipoDocumentoED in arg0.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Raises "arg0" on every assignment, including assigning Nothing.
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
    ''' Argument holder with a single tipoDocumentoED in arg0, built on the same field, property and
    ''' notification pattern as the other holders.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class listaTipoDocumentoEditalDetJud
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoDocumentoED

        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assignment stores the reference and then notifies under "arg0"; order matters
                ' because handlers reading arg0 must see the new value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same null-safe RaiseEvent as in every other class here; each class declares its own
            ' event and helper rather than sharing a base type.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
