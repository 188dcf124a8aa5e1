' Holds the fields of a cnh record exchanged with a remote XML service, raising PropertyChanged
' whenever any property is set. Every value-type member is paired with a Boolean Specified
' property marked XmlIgnore, which XmlSerializer consults. On writing, the element is emitted only
' when its flag is True; on reading, the flag becomes True only if the element was present.
' Setting a value never sets its flag, so callers must set both or the value is silently left out
' of the message. The Order values 0 to 8 fix the element sequence the serializer writes and
' expects.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Partial Public Class cnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codIndividuoField As Integer
        
        ''' <summary>
        ''' Specified flags start False, so a freshly constructed instance serializes with none of
        ''' its value-type elements.
        ''' </summary>
        Private codIndividuoFieldSpecified As Boolean
        
        ''' <summary>
        ''' dadosSessao is a reference type with no flag; when it is Nothing, the element is left
        ''' out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields hold Date.MinValue until assigned; only the matching flag, not the date
        ''' itself, tells whether the element was sent or received.
        ''' </summary>
        Private dthDevolveCnhField As Date
        
        Private dthDevolveCnhFieldSpecified As Boolean
        
        Private dthRecolhimentoField As Date
        
        Private dthRecolhimentoFieldSpecified As Boolean
        
        Private dthRecolhimentoNovoField As Date
        
        Private dthRecolhimentoNovoFieldSpecified As Boolean
        
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        Private seqRecolheNovoField As Integer
        
        Private seqRecolheNovoFieldSpecified As Boolean
        
        Private situacaoCnhField As Short
        
        Private situacaoCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoDocto is a signed byte, so it holds only -128 to 127, and an out-of-range number in
        ''' incoming XML makes deserialization fail.
        ''' </summary>
        Private tipoDoctoField As SByte
        
        Private tipoDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes codIndividuo the first child element, and the reader expects elements in
        ''' this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndividuo() As Integer
            Get
                Return Me.codIndividuoField
            End Get
            Set
                ' Assigning here leaves codIndividuoSpecified unchanged; for example, setting 42
                ' with the flag still False writes no codIndividuo element, and the receiver sees
                ' 0.
                Me.codIndividuoField = value
                Me.RaisePropertyChanged("codIndividuo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; its setter also raises PropertyChanged,
        ''' under the flag's own name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndividuoSpecified() As Boolean
            Get
                Return Me.codIndividuoFieldSpecified
            End Get
            Set
                Me.codIndividuoFieldSpecified = value
                Me.RaisePropertyChanged("codIndividuoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replacing the whole sessionED raises a notice here, but changes made inside the
                ' existing object raise none from this class.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthDevolveCnh() As Date
            Get
                Return Me.dthDevolveCnhField
            End Get
            Set
                Me.dthDevolveCnhField = value
                Me.RaisePropertyChanged("dthDevolveCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDevolveCnhSpecified() As Boolean
            Get
                Return Me.dthDevolveCnhFieldSpecified
            End Get
            Set
                Me.dthDevolveCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolveCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthRecolhimento() As Date
            Get
                Return Me.dthRecolhimentoField
            End Get
            Set
                Me.dthRecolhimentoField = value
                Me.RaisePropertyChanged("dthRecolhimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecolhimentoSpecified() As Boolean
            Get
                Return Me.dthRecolhimentoFieldSpecified
            End Get
            Set
                Me.dthRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecolhimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthRecolhimentoNovo and seqRecolheNovo follow the same value-plus-flag pattern as
        ''' dthRecolhimento and seqRecolhe, with flags independent of those pairs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthRecolhimentoNovo() As Date
            Get
                Return Me.dthRecolhimentoNovoField
            End Get
            Set
                Me.dthRecolhimentoNovoField = value
                Me.RaisePropertyChanged("dthRecolhimentoNovo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecolhimentoNovoSpecified() As Boolean
            Get
                Return Me.dthRecolhimentoNovoFieldSpecified
            End Get
            Set
                Me.dthRecolhimentoNovoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecolhimentoNovoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property seqRecolheNovo() As Integer
            Get
                Return Me.seqRecolheNovoField
            End Get
            Set
                Me.seqRecolheNovoField = value
                Me.RaisePropertyChanged("seqRecolheNovo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheNovoSpecified() As Boolean
            Get
                Return Me.seqRecolheNovoFieldSpecified
            End Get
            Set
                Me.seqRecolheNovoFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheNovoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' situacaoCnh is a 16-bit integer, so incoming values outside -32768 to 32767 fail
        ''' deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property situacaoCnh() As Short
            Get
                Return Me.situacaoCnhField
            End Get
            Set
                Me.situacaoCnhField = value
                Me.RaisePropertyChanged("situacaoCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoCnhSpecified() As Boolean
            Get
                Return Me.situacaoCnhFieldSpecified
            End Get
            Set
                Me.situacaoCnhFieldSpecified = value
                Me.RaisePropertyChanged("situacaoCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 makes tipoDocto the last element in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoDocto() As SByte
            Get
                Return Me.tipoDoctoField
            End Get
            Set
                Me.tipoDoctoField = value
                Me.RaisePropertyChanged("tipoDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDoctoSpecified() As Boolean
            Get
                Return Me.tipoDoctoFieldSpecified
            End Get
            Set
                Me.tipoDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tipoDoctoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the property name as the literal string each setter passes; renaming a
        ''' property without changing that string breaks listeners that filter by name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy stops a handler removed between the test and the call from leaving a
            ' null delegate; PropertyChangedEvent is the hidden field behind the event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
