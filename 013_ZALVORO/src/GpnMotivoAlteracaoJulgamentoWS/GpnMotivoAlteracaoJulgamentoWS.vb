' Holds the data classes that XmlSerializer turns into and reads from XML elements in one shared
' XML namespace, in matched request and response pairs. The request classes inclui, altera,
' desativa and lista each carry an arg0 of type motivoAlteracaoJulgamentoED. lista also carries an
' arg1 of type propriedadesLista, which in turn holds an array of ordem entries. incluiResponse
' returns a motivoAlteracaoJulgamentoED, while alteraResponse and desativaResponse carry no data.
' Every class raises PropertyChanged from each setter through its own RaisePropertyChanged, so
' bound views see each assignment.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace GpnMotivoAlteracaoJulgamentoWS

    ''' <summary>
    ''' Only the value-typed members here (two Date and two Long) have Specified companions, because
    ''' a value type cannot be Nothing and so cannot show an absent element by itself; the four
    ''' String members need no flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Date.MinValue, but that value is not written unless ctrDthAtuFieldSpecified is
        ''' True, so an unset date never appears in the XML.
        ''' </summary>
        Private ctrDthAtuField As Date

        ''' <summary>
        ''' Defaults to False, so a new instance serializes without a ctrDthAtu element until the
        ''' caller sets ctrDthAtuSpecified.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' Strings have no Specified flag; a Nothing value makes XmlSerializer leave the element
        ''' out, while an empty string is written as an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' Defaults to 0, and that 0 is only sent when ctrUsuAtuFieldSpecified is True.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Order fixes this element's position in the output sequence, from 0 to 7 across the
        ''' class; XmlSerializer rejects a type where some serialized members have Order and others
        ''' do not, so a new member needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Storing the date does not set the Specified flag: for example, assigning a date
                ' to ctrDthAtu and leaving ctrDthAtuSpecified False still drops the element, so
                ' callers must set both.
                Me.ctrDthAtuField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer instead reads it by the
        ''' Specified suffix to decide whether ctrDthAtu is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' On deserialization XmlSerializer sets this to True when a ctrDthAtu element was
                ' present, so a False value after reading means the element was absent, not that
                ' it held MinValue.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as ctrDthAtu, but ctrDthIncSpecified is a separate flag, so
        ''' each date must be switched on independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=1)>  _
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
        ''' The element is omitted when this is Nothing, since no Specified flag guards it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=5)>  _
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
        ''' For example, ctrUsuAtu = 0 with ctrUsuAtuSpecified True writes a ctrUsuAtu element
        ''' holding 0, but with the flag False the element is missing, and a reader cannot tell 0
        ''' from unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        ''' <summary>
        ''' Guards ctrUsuAtu in the same way ctrDthAtuSpecified guards ctrDthAtu.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        ''' <summary>
        ''' Keep the name in step with ctrUsuInc: XmlSerializer matches the flag to its property
        ''' only by the exact name plus Specified.
        ''' </summary>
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
        ''' Shared by all properties of the instance; handlers tell the changes apart only by
        ''' PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise change notices; the string passed must match the
        ''' public property name for binding to pick it up.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work the same with
            ' or without listeners.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no serialized members, so an instance turns into an element with no children; the event
    ''' is only there to match the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps one motivoAlteracaoJulgamentoED as the single child element arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing here leaves the arg0 element out of the XML.
        ''' </summary>
        Private arg0Field As motivoAlteracaoJulgamentoED

        ''' <summary>
        ''' With only one member, Order 0 is still needed so the class keeps the explicit ordering
        ''' used across these types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As motivoAlteracaoJulgamentoED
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
    ''' Pairs a Boolean crescente with a String propriedade; instances appear only inside
    ''' propriedadesLista.ordenacao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private crescenteField As Boolean

        Private propriedadeField As String

        ''' <summary>
        ''' A plain Boolean with no Specified flag is always written, as false when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' Nothing leaves out the propriedade element inside the ordem entry.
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
    ''' Serialized order is the ordenacao elements first, then primeiro, then quantidade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The array is held by reference; replacing an item inside it does not run the setter, so
        ''' no PropertyChanged is raised for that change.
        ''' </summary>
        Private ordenacaoField() As ordem

        Private primeiroField As Integer

        Private quantidadeField As Integer

        ''' <summary>
        ''' XmlElement on an array writes one ordenacao element per item with no wrapper element
        ''' around them; IsNullable True makes a Nothing item appear as an element with xsi:nil
        ''' instead of being skipped, while a Nothing array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, [Order]:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' Integer with no Specified flag, so it is always sent, as 0 when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=1)>  _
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
        ''' Also always written; for example, a new propriedadesLista with only ordenacao set still
        ''' sends primeiro 0 and quantidade 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=2)>  _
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
    ''' The only request here with two children: arg0 of type motivoAlteracaoJulgamentoED, then arg1
    ''' of type propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As motivoAlteracaoJulgamentoED

        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As motivoAlteracaoJulgamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 after arg0; readers that follow the sequence expect that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=1)>  _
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

    ''' <summary>
    ''' Like alteraResponse, it has no members and serializes to an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class desativaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as inclui and altera, a single arg0; only the type name, and so the element name,
    ''' differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class desativa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As motivoAlteracaoJulgamentoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As motivoAlteracaoJulgamentoED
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
    ''' The only response here that carries data, one motivoAlteracaoJulgamentoED in an element
    ''' named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As motivoAlteracaoJulgamentoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As motivoAlteracaoJulgamentoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notice uses return without brackets, which is the name binding code sees for
                ' this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Its single arg0 is serialized with the same element name and Order as in altera and
    ''' desativa.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As motivoAlteracaoJulgamentoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As motivoAlteracaoJulgamentoED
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

End Namespace
