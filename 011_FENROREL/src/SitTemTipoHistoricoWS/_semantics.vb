' Defines the XML-serializable data and wrapper types passed to and from a web service. Four
' wrappers (inclui, consultaSimples, altera, lista) each hold one record object. Their Response
' counterparts hold the returned record, except alteraResponse, which has no content.
' XmlSerializer writes each public property as an unqualified child element, in the sequence given
' by its Order value. Value-type properties are written only when their paired Specified flag is
' True. Every setter stores the value first and then raises PropertyChanged, with no validation or
' equality check, so listeners always read the new value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTemTipoHistoricoWS

    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(sitTemTipoHistoricoPesqED))>  _
    Partial Public Class sitTemTipoHistoricoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Record type held by inclui, consultaSimples and altera, and returned by incluiResponse
        ''' and consultaSimplesResponse. Its XML type belongs to a different namespace from every
        ''' other class here, which shows up in xsi:type values, while its child elements stay
        ''' unqualified. The XmlInclude on the class lets the serializer accept a
        ''' sitTemTipoHistoricoPesqED wherever this type is declared. Reference fields start as
        ''' Nothing and are left out of the written XML while Nothing.
        ''' </summary>
        Private chInternaField As String

        ''' <summary>
        ''' Nested controlePropriedadesOrg instance written at position 1; if the element is absent
        ''' on read, the field stays Nothing, so callers reading it must allow for Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Written at position 2 like any other reference member, and left out while Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' SByte maps to xs:byte, with a range of -128 to 127. A wider Integer such as 200
        ''' overflows when converted to SByte, before this setter ever runs.
        ''' </summary>
        Private indUsoField As SByte

        ''' <summary>
        ''' Follows the XmlSerializer Specified convention. The serializer writes indUso only when
        ''' this flag is True, and sets the flag to True when it reads an indUso element. A value of
        ''' 0 with the flag False therefore sends nothing, which looks the same as no value.
        ''' </summary>
        Private indUsoFieldSpecified As Boolean

        ''' <summary>
        ''' Long maps to xs:long. Assigning 15 to nroIntTpHist without setting nroIntTpHistSpecified
        ''' to True emits no element, and the receiver sees the default 0.
        ''' </summary>
        Private nroIntTpHistField As Long

        Private nroIntTpHistFieldSpecified As Boolean

        ''' <summary>
        ''' Order values 0 to 5 fix the element sequence. Once any member uses Order, XmlSerializer
        ''' requires it on every serialized member, so a new property needs its own Order value.
        ''' Renumbering changes the written element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chInterna() As String
            Get
                Return Me.chInternaField
            End Get
            Set
                Me.chInternaField = value
                ' Raised unconditionally after the assignment, so assigning the same string twice
                ' notifies twice. The literal must match the property name exactly for bindings to
                ' react.
                Me.RaisePropertyChanged("chInterna")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Setting indUso leaves indUsoSpecified untouched. Callers must set both, in either order,
        ''' for the value to be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indUso() As SByte
            Get
                Return Me.indUsoField
            End Get
            Set
                Me.indUsoField = value
                Me.RaisePropertyChanged("indUso")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, yet the serializer still finds it by its
        ''' name. Renaming either indUso or this property silently breaks the pairing, and the value
        ''' is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indUsoSpecified() As Boolean
            Get
                Return Me.indUsoFieldSpecified
            End Get
            Set
                Me.indUsoFieldSpecified = value
                Me.RaisePropertyChanged("indUsoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntTpHist() As Long
            Get
                Return Me.nroIntTpHistField
            End Get
            Set
                Me.nroIntTpHistField = value
                Me.RaisePropertyChanged("nroIntTpHist")
            End Set
        End Property

        ''' <summary>
        ''' Paired with nroIntTpHist by name, exactly as indUsoSpecified is paired with indUso.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpHistSpecified() As Boolean
            Get
                Return Me.nroIntTpHistFieldSpecified
            End Get
            Set
                Me.nroIntTpHistFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpHistSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With no handlers attached, RaiseEvent in Visual Basic does nothing, so setters behave
        ''' the same without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived types can raise notifications too. It passes Me as sender and does
        ''' not check the name, so a misspelt name still raises an event that bindings ignore.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Eight serialized values in Order 0 to 7. Two Date values and two Long values each carry
        ''' a Specified flag, and four String values are omitted when Nothing. Date defaults to
        ''' Date.MinValue and Long defaults to 0, and both are written only when the matching flag
        ''' is True.
        ''' </summary>
        Private ctrDthAtuField As Date

        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Date is written as xs:dateTime. The Kind of the assigned value decides whether the
        ''' output carries a local offset, a Z suffix or neither, so the Kind should be consistent
        ''' across callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True together with ctrDthAtu, or the date is not sent. After
        ''' deserialization, False means the element was absent, not that the date is Date.MinValue
        ''' on the sender side.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Strings have no Specified flag. Nothing omits the element, while an empty string writes
        ''' an empty element, so the two cases differ on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc follow the Date pattern: a value such as 7 is written only when
        ''' the matching Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same notification pattern as in sitTemTipoHistoricoED: each setter raises after storing,
        ''' and the names passed are the property names, including the Specified ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the single result element. The bracketed Visual Basic name escapes the keyword,
        ''' while both the XML element and the notification use the plain name return.
        ''' </summary>
        Private returnField As sitTemTipoHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As sitTemTipoHistoricoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification string is return without brackets, which matches what
                ' PropertyChangedEventArgs consumers compare against.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Wraps one record under the element tipoHistoricoED. If the record is Nothing, the
        ''' element is omitted and the wrapper serializes empty.
        ''' </summary>
        Private tipoHistoricoEDField As sitTemTipoHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoHistoricoED() As sitTemTipoHistoricoED
            Get
                ' Returns the stored reference itself, so changes made through it alter this
                ' wrapper's content without raising PropertyChanged here.
                Return Me.tipoHistoricoEDField
            End Get
            Set
                Me.tipoHistoricoEDField = value
                Me.RaisePropertyChanged("tipoHistoricoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same shape as incluiResponse. The two differ only in their XML type name.
        ''' </summary>
        Private returnField As sitTemTipoHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As sitTemTipoHistoricoED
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

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same shape as inclui, with a single sitTemTipoHistoricoED. Only the XML type name tells
        ''' the two messages apart.
        ''' </summary>
        Private tipoHistoricoEDField As sitTemTipoHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoHistoricoED() As sitTemTipoHistoricoED
            Get
                Return Me.tipoHistoricoEDField
            End Get
            Set
                Me.tipoHistoricoEDField = value
                Me.RaisePropertyChanged("tipoHistoricoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Has no data members, so it always serializes as an empty element. Nothing in this class
        ''' calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same single-record shape as inclui and consultaSimples. The record is sent as-is, with
        ''' whichever Specified flags the caller has set.
        ''' </summary>
        Private tipoHistoricoEDField As sitTemTipoHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoHistoricoED() As sitTemTipoHistoricoED
            Get
                Return Me.tipoHistoricoEDField
            End Get
            Set
                Me.tipoHistoricoEDField = value
                Me.RaisePropertyChanged("tipoHistoricoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679")>  _
    Partial Public Class listaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Unlike the other responses, the result is typed as sitTemTipoHistoricoPesqED, matching
        ''' the type held by lista.
        ''' </summary>
        Private returnField As sitTemTipoHistoricoPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As sitTemTipoHistoricoPesqED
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

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class propListaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Object array written as repeated listaOrdem elements with no wrapping element. Each item
        ''' carries an xsi:type naming its runtime type. Because IsNullable is True, a Nothing item
        ''' is written as an xsi:nil element. An item whose type the serializer does not know causes
        ''' an InvalidOperationException during serialization. A Nothing array writes no elements at
        ''' all.
        ''' </summary>
        Private listaOrdemField() As Object

        ''' <summary>
        ''' The three Integer values each pair with a Specified flag. For example, qtdeReg = 10 with
        ''' qtdeRegSpecified left False writes no qtdeReg element.
        ''' </summary>
        Private qtdeRegField As Integer

        Private qtdeRegFieldSpecified As Boolean

        Private regInicialField As Integer

        Private regInicialFieldSpecified As Boolean

        Private totalRegField As Integer

        Private totalRegFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 places the repeated listaOrdem items before qtdeReg, regInicial and totalReg in
        ''' the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaOrdem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listaOrdem() As Object()
            Get
                Return Me.listaOrdemField
            End Get
            Set
                ' Stores the array reference as given. Replacing items inside the array later
                ' raises no PropertyChanged; only assigning a new array does.
                Me.listaOrdemField = value
                Me.RaisePropertyChanged("listaOrdem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property regInicial() As Integer
            Get
                Return Me.regInicialField
            End Get
            Set
                Me.regInicialField = value
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                Return Me.regInicialFieldSpecified
            End Get
            Set
                Me.regInicialFieldSpecified = value
                Me.RaisePropertyChanged("regInicialSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property totalReg() As Integer
            Get
                Return Me.totalRegField
            End Get
            Set
                Me.totalRegField = value
                Me.RaisePropertyChanged("totalReg")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRegSpecified() As Boolean
            Get
                Return Me.totalRegFieldSpecified
            End Get
            Set
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Wraps a sitTemTipoHistoricoPesqED under the element tipoHistoricoPesqED. The element is
        ''' omitted when the value is Nothing.
        ''' </summary>
        Private tipoHistoricoPesqEDField As sitTemTipoHistoricoPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoHistoricoPesqED() As sitTemTipoHistoricoPesqED
            Get
                Return Me.tipoHistoricoPesqEDField
            End Get
            Set
                Me.tipoHistoricoPesqEDField = value
                Me.RaisePropertyChanged("tipoHistoricoPesqED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
