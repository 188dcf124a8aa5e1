' Defines the XML data contracts exchanged with a SOAP event service, read and written by
' XmlSerializer: record types (pdfED, recolhimentoED, ordem, propriedadesLista) and operation
' wrappers (executaOperacao, altera, lista, alteraResponse) whose arg0/arg1 members nest the
' records inside a message body. Each class follows one pattern: a private backing field per
' member, a public property whose XmlElement attribute fixes element name, qualification and
' sequence, and a setter that raises PropertyChanged after storing the value. Value-typed members
' that may be absent from the XML carry a companion xxxSpecified flag that the serializer consults
' instead of the value. No class validates or derives anything; they only hold and announce state.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEventoWS

    ''' <summary>
    ''' Serializes as a complex type in the service's namespace. DebuggerStepThrough makes the
    ''' debugger step over its accessors, so breakpoints inside them won't be hit by stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class pdfED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private andamentoProcessoEDField As andamentoProcessoED

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' An enum is a value type and can never be Nothing, so the serializer cannot infer absence
        ''' from the value; faixaCepEnumFieldSpecified supplies that.
        ''' </summary>
        Private faixaCepEnumField As faixaCepEnum

        Private faixaCepEnumFieldSpecified As Boolean

        Private filePdfField As String

        Private indImpressoField As String

        Private nomeDoArquivoField As String

        Private nroIntOficioField As Integer

        Private nroIntOficioFieldSpecified As Boolean

        ''' <summary>
        ''' SByte maps to the signed 8-bit xs:byte type, range -128 to 127. With Option Strict Off,
        ''' an Integer such as 200 can be assigned without a cast, but the narrowing then raises an
        ''' OverflowException at run time under default integer checking.
        ''' </summary>
        Private nroPaginasField As SByte

        Private nroPaginasFieldSpecified As Boolean

        ''' <summary>
        ''' pdfField and pdfBase64Field are independent stores: nothing in this class converts one
        ''' into the other, so setting pdf leaves pdfBase64 unchanged, and the reverse is also true.
        ''' </summary>
        Private pdfField() As Byte

        Private pdfBase64Field As String

        ''' <summary>
        ''' Once one member of a class has an Order, XmlSerializer requires Order on every
        ''' serialized member, so a new element added without one makes serializer construction
        ''' fail. Elements are written in ascending Order, here 0 to 9. Unqualified form writes
        ''' child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property andamentoProcessoED() As andamentoProcessoED
            Get
                Return Me.andamentoProcessoEDField
            End Get
            Set
                Me.andamentoProcessoEDField = value
                ' The notification fires after the field is assigned, so a handler reading the
                ' property sees the new value. It fires on every assignment, including one that
                ' repeats the current value.
                Me.RaisePropertyChanged("andamentoProcessoED")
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
        Public Property faixaCepEnum() As faixaCepEnum
            Get
                Return Me.faixaCepEnumField
            End Get
            Set
                Me.faixaCepEnumField = value
                Me.RaisePropertyChanged("faixaCepEnum")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer instead reads it to decide
        ''' whether to write faixaCepEnum, and sets it to True when it reads that element. Assigning
        ''' faixaCepEnum alone leaves the flag False, so the element is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property faixaCepEnumSpecified() As Boolean
            Get
                Return Me.faixaCepEnumFieldSpecified
            End Get
            Set
                Me.faixaCepEnumFieldSpecified = value
                ' Setting the flag raises its own notification, so a caller that assigns both the
                ' value and its flag triggers two PropertyChanged events.
                Me.RaisePropertyChanged("faixaCepEnumSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property filePdf() As String
            Get
                Return Me.filePdfField
            End Get
            Set
                Me.filePdfField = value
                Me.RaisePropertyChanged("filePdf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeDoArquivo() As String
            Get
                Return Me.nomeDoArquivoField
            End Get
            Set
                Me.nomeDoArquivoField = value
                Me.RaisePropertyChanged("nomeDoArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Example: after nroIntOficio = 5 with nroIntOficioSpecified still False, the request
        ''' carries no nroIntOficio element. After setting the flag to True, the request carries an
        ''' nroIntOficio element holding 5. On reading, a missing element leaves the value at 0 and
        ''' the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntOficio() As Integer
            Get
                Return Me.nroIntOficioField
            End Get
            Set
                Me.nroIntOficioField = value
                Me.RaisePropertyChanged("nroIntOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOficioSpecified() As Boolean
            Get
                Return Me.nroIntOficioFieldSpecified
            End Get
            Set
                Me.nroIntOficioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOficioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property

        ''' <summary>
        ''' Same protocol as the other Specified flags. Without it, nroPaginas could not be
        ''' distinguished from an explicit 0 when the element is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPaginasSpecified() As Boolean
            Get
                Return Me.nroPaginasFieldSpecified
            End Get
            Set
                Me.nroPaginasFieldSpecified = value
                Me.RaisePropertyChanged("nroPaginasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The byte array is written as base64 text inside one element and decoded back into bytes
        ''' on read. A Nothing array produces no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=8)>  _
        Public Property pdf() As Byte()
            Get
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
                Me.RaisePropertyChanged("pdf")
            End Set
        End Property

        ''' <summary>
        ''' Plain string element: whatever text is assigned is written as-is, with no base64
        ''' encoding or checking applied here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property pdfBase64() As String
            Get
                Return Me.pdfBase64Field
            End Get
            Set
                Me.pdfBase64Field = value
                Me.RaisePropertyChanged("pdfBase64")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every property setter in this class. A subscriber is called synchronously on
        ''' the thread that performs the assignment, including during deserialization, when the
        ''' serializer assigns each property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can announce their own members. RaiseEvent with no
        ''' subscribers does nothing, so setters work before any handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A record whose optional numeric members (codIndiv, nroFormCnh, nroIntRecolhimento,
    ''' samdDocto, samdRec, tpDocto, tpSituacao) each pair with a Specified flag. Its string and
    ''' object members need no flag because Nothing already means absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class recolhimentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Integer backing value. It defaults to 0 and is only written when codIndivFieldSpecified
        ''' is True.
        ''' </summary>
        Private codIndivField As Integer

        Private codIndivFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private nroDoctoField As String

        ''' <summary>
        ''' Long maps to the 64-bit xs:long type, so values beyond the Integer range fit here
        ''' without narrowing.
        ''' </summary>
        Private nroFormCnhField As Long

        Private nroFormCnhFieldSpecified As Boolean

        Private nroIntRecolhimentoField As Integer

        Private nroIntRecolhimentoFieldSpecified As Boolean

        Private orgacoDoctoField As String

        Private posseAtualField As String

        Private samdDoctoField As Integer

        Private samdDoctoFieldSpecified As Boolean

        Private samdRecField As Integer

        Private samdRecFieldSpecified As Boolean

        ''' <summary>
        ''' SByte again, range -128 to 127. An out-of-range Integer assigned implicitly fails at run
        ''' time instead of wrapping.
        ''' </summary>
        Private tpDoctoField As SByte

        Private tpDoctoFieldSpecified As Boolean

        ''' <summary>
        ''' Short maps to xs:short, range -32768 to 32767.
        ''' </summary>
        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A reference member with no IsNullable setting: while it is Nothing the element is
        ''' omitted entirely rather than written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Strings follow the same rule: Nothing omits the element, while an empty string writes an
        ''' empty element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroDocto() As String
            Get
                Return Me.nroDoctoField
            End Get
            Set
                Me.nroDoctoField = value
                Me.RaisePropertyChanged("nroDocto")
            End Set
        End Property

        ''' <summary>
        ''' nroFormCnh is only written once nroFormCnhSpecified is True. Assigning a number here
        ''' does not set the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set
                Me.nroFormCnhField = value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set
                Me.nroFormCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntRecolhimento() As Integer
            Get
                Return Me.nroIntRecolhimentoField
            End Get
            Set
                Me.nroIntRecolhimentoField = value
                Me.RaisePropertyChanged("nroIntRecolhimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRecolhimentoSpecified() As Boolean
            Get
                Return Me.nroIntRecolhimentoFieldSpecified
            End Get
            Set
                Me.nroIntRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRecolhimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property orgacoDocto() As String
            Get
                Return Me.orgacoDoctoField
            End Get
            Set
                Me.orgacoDoctoField = value
                Me.RaisePropertyChanged("orgacoDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdDocto() As Integer
            Get
                Return Me.samdDoctoField
            End Get
            Set
                Me.samdDoctoField = value
                Me.RaisePropertyChanged("samdDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDoctoSpecified() As Boolean
            Get
                Return Me.samdDoctoFieldSpecified
            End Get
            Set
                Me.samdDoctoFieldSpecified = value
                Me.RaisePropertyChanged("samdDoctoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property samdRec() As Integer
            Get
                Return Me.samdRecField
            End Get
            Set
                Me.samdRecField = value
                Me.RaisePropertyChanged("samdRec")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecSpecified() As Boolean
            Get
                Return Me.samdRecFieldSpecified
            End Get
            Set
                Me.samdRecFieldSpecified = value
                Me.RaisePropertyChanged("samdRecSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order continues through 11 for this class. The Specified companions are ignored, so they
        ''' carry no Order of their own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps a single operacaoED as the arg0 child element of the operation element. Its one member
    ''' carries no Specified flag because it is a reference type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class executaOperacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As operacaoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As operacaoED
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
    ''' Has no data members, so it serializes as an empty element. RaisePropertyChanged exists only
    ''' to keep the same shape as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose arg0 child carries an eventoED. If arg0 is Nothing, the wrapper
    ''' element is written with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As eventoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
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
    ''' One sort entry: crescente and propriedade pair a direction flag with a property name, both
    ''' sent as elements in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private crescenteField As Boolean

        Private propriedadeField As String

        ''' <summary>
        ''' crescente has no Specified companion, so it is always written. A freshly created ordem
        ''' therefore sends False rather than omitting the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        ''' <summary>
        ''' When propriedade is Nothing, the element is omitted and the entry carries only
        ''' crescente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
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
    ''' Groups a list of ordem entries with two Integer members, primeiro and quantidade, that are
    ''' always sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private ordenacaoField() As ordem

        Private primeiroField As Integer

        Private quantidadeField As Integer

        ''' <summary>
        ''' The array is written as repeated ordenacao elements directly inside this type, with no
        ''' wrapping element. IsNullable makes a Nothing item appear as an xsi:nil element, so
        ''' positions in the array are preserved. An empty or Nothing array writes no ordenacao
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' The setter stores the array reference it is given. Replacing an item inside that
                ' array bypasses this setter and raises no notification.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' Unlike the optional numbers elsewhere in this file, primeiro has no Specified flag, so
        ''' its default of 0 is sent whenever the caller leaves it unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        ''' <summary>
        ''' Same as primeiro: always written, 0 when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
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
    ''' Request wrapper with two children in fixed order: arg0 holds an eventoED and arg1 holds a
    ''' propriedadesLista. Either one is omitted while it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As eventoED

        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' arg1 is written after arg0 because of its Order of 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
