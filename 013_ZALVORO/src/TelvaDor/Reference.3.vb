' Defines XML-serializable data classes whose properties map one-to-one onto child elements under
' a single XML type namespace, shaped for XmlSerializer. Every class keeps a private backing field
' per property, and every setter stores the value and then calls RaisePropertyChanged, so bound
' listeners see each assignment, including the ones XmlSerializer makes while reading. Classes
' with arg0/arg1 properties carry positional arguments as ordered child elements, and the two
' ...Response classes carry a single [return] value. tipoProfissionalED pairs most value-type
' elements with a Boolean ...Specified flag that decides whether the element is written, and
' registers its derived type so it can appear where the base type is declared.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace TelvaDor

    ''' <summary>
    ''' foneED writes its five elements in Order 0 to 4, so changing an Order value changes the
    ''' element sequence in the output; XmlSerializer rejects a class where some elements carry
    ''' Order and others do not, so any property added here needs an Order as well.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class foneED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a sessionED object written as a nested dadosSessao element; when it is Nothing,
        ''' XmlSerializer leaves the element out, because the attribute does not set IsNullable.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' The four phone parts are plain strings with no length or digit checks; Nothing omits the
        ''' element, while an empty string still writes an empty element.
        ''' </summary>
        Private dddCelField As String

        Private dddFoneField As String

        Private nroCelField As String

        Private nroFoneField As String

        ''' <summary>
        ''' Form Unqualified makes XmlSerializer write this child without the type's namespace, so
        ''' the element name appears bare inside the namespaced parent; switching to Qualified would
        ''' change the element's namespace in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event fires after the field is stored, so a handler that reads dadosSessao
                ' sees the new value; it fires on every assignment, even one that repeats the
                ' current value.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dddCel() As String
            Get
                Return Me.dddCelField
            End Get
            Set
                Me.dddCelField = value
                Me.RaisePropertyChanged("dddCel")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dddFone() As String
            Get
                Return Me.dddFoneField
            End Get
            Set
                Me.dddFoneField = value
                Me.RaisePropertyChanged("dddFone")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroCel() As String
            Get
                Return Me.nroCelField
            End Get
            Set
                Me.nroCelField = value
                Me.RaisePropertyChanged("nroCel")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroFone() As String
            Get
                Return Me.nroFoneField
            End Get
            Set
                Me.nroFoneField = value
                Me.RaisePropertyChanged("nroFone")
            End Set
        End Property

        ''' <summary>
        ''' Satisfies INotifyPropertyChanged; handlers receive this instance as sender and the exact
        ''' string passed to RaisePropertyChanged as the property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name is passed through unchecked, so it must match the property name exactly for
        ''' name-based listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on objects
            ' without subscribers; handlers run synchronously inside the setter, so an exception
            ' thrown by a handler surfaces from the property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' listaProfis wraps a single profisPesqED as arg0; if arg0 is Nothing, the listaProfis element
    ''' is still written, only with no child.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class listaProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a reference, not a copy, so later changes to the assigned profisPesqED show up
        ''' when this object is serialized.
        ''' </summary>
        Private arg0Field As profisPesqED

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As profisPesqED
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
    ''' listaProfis3 carries the same profisPesqED as listaProfis plus a propriedadesLista; Order
    ''' places arg0 before arg1, and either may be Nothing on its own, in which case only that
    ''' element is left out.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class listaProfis3
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As profisPesqED

        ''' <summary>
        ''' Second argument, written after arg0 because of Order 1; it is independent of arg0, so
        ''' setting it raises only the arg1 notification.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As profisPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' consultaNomeProfisResponse carries one string result; a missing element on read leaves the
    ''' property Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class consultaNomeProfisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As String

        ''' <summary>
        ''' The brackets escape the VB keyword Return; XmlSerializer takes the element name from the
        ''' property name, so the element is named return, and the notification string below uses
        ''' the same name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As String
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
    ''' consultaNomeProfis holds a profissionalED as arg0, unlike listaProfis and contaListaProfis,
    ''' whose arg0 is a profisPesqED, so an argument built for one cannot be assigned to the other.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class consultaNomeProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As profissionalED

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As profissionalED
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

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class contaListaProfisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Long value type with no Specified flag, so it is always written; a new object reports
        ''' 0, and a response that lacks the element also reads as 0, which cannot be told apart
        ''' from a real zero.
        ''' </summary>
        Private returnField As Long

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As Long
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
    ''' contaListaProfis has the same single profisPesqED arg0 as listaProfis, so one instance can
    ''' be assigned to both wrappers; both then hold the same reference.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class contaListaProfis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As profisPesqED

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As profisPesqED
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
    ''' XmlInclude registers tipoProfissionalPesqED, so when a member declared as tipoProfissionalED
    ''' holds the derived type, XmlSerializer writes it with an xsi:type attribute and reads it back
    ''' as the derived class; without the registration, serializing such an instance throws
    ''' InvalidOperationException.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoProfissionalPesqED))>  _
    Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' As a string, codCliente needs no Specified flag: Nothing already means the element is
        ''' absent.
        ''' </summary>
        Private codClienteField As String

        ''' <summary>
        ''' Each value-type field from here on has a Boolean ...FieldSpecified companion, because a
        ''' value type cannot be Nothing and the flag is the only way to tell an absent element from
        ''' a real zero.
        ''' </summary>
        Private codTarifaField As Short

        ''' <summary>
        ''' Starts False, so a new instance omits codTarifa until the flag is set; XmlSerializer
        ''' sets it to True when it reads a codTarifa element.
        ''' </summary>
        Private codTarifaFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private exigeFuncaoField As SByte

        Private exigeFuncaoFieldSpecified As Boolean

        Private gadAnualField As SByte

        Private gadAnualFieldSpecified As Boolean

        Private hmsTransField As Integer

        Private hmsTransFieldSpecified As Boolean

        Private indCredenField As SByte

        Private indCredenFieldSpecified As Boolean

        Private indDisponibField As SByte

        Private indDisponibFieldSpecified As Boolean

        Private nomeField As String

        Private operadorField As Long

        Private operadorFieldSpecified As Boolean

        Private qtdAnosField As SByte

        Private qtdAnosFieldSpecified As Boolean

        Private samdTransField As Integer

        Private samdTransFieldSpecified As Boolean

        Private seqAtuField As Integer

        Private seqAtuFieldSpecified As Boolean

        Private tpProfisField As Short

        Private tpProfisFieldSpecified As Boolean

        Private usaSoeField As SByte

        Private usaSoeFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCliente() As String
            Get
                Return Me.codClienteField
            End Get
            Set
                Me.codClienteField = value
                Me.RaisePropertyChanged("codCliente")
            End Set
        End Property

        ''' <summary>
        ''' Setting codTarifa does not touch codTarifaSpecified: after obj.codTarifa = 5 alone, the
        ''' serialized XML has no codTarifa element, and 5 is written only once codTarifaSpecified =
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codTarifa() As Short
            Get
                Return Me.codTarifaField
            End Get
            Set
                Me.codTarifaField = value
                Me.RaisePropertyChanged("codTarifa")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer pairs it with codTarifa by
        ''' name alone, so renaming either property breaks the pairing without an error, and the
        ''' element is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTarifaSpecified() As Boolean
            Get
                Return Me.codTarifaFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, named codTarifaSpecified, so a listener
                ' sees two events when both the value and its flag are set.
                Me.codTarifaFieldSpecified = value
                Me.RaisePropertyChanged("codTarifaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Reference type placed at Order 2 between two flagged value types; it has no flag and is
        ''' omitted only when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' exigeFuncao, gadAnual, indCreden, indDisponib, qtdAnos and usaSoe are SByte, so only
        ''' values from -128 to 127 fit; reading an element whose text lies outside that range fails
        ''' during deserialization instead of wrapping around.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property exigeFuncao() As SByte
            Get
                Return Me.exigeFuncaoField
            End Get
            Set
                Me.exigeFuncaoField = value
                Me.RaisePropertyChanged("exigeFuncao")
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as codTarifaSpecified: exigeFuncao is written only while this is True, and
        ''' the value is kept even while the flag is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exigeFuncaoSpecified() As Boolean
            Get
                Return Me.exigeFuncaoFieldSpecified
            End Get
            Set
                Me.exigeFuncaoFieldSpecified = value
                Me.RaisePropertyChanged("exigeFuncaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gadAnual() As SByte
            Get
                Return Me.gadAnualField
            End Get
            Set
                Me.gadAnualField = value
                Me.RaisePropertyChanged("gadAnual")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gadAnualSpecified() As Boolean
            Get
                Return Me.gadAnualFieldSpecified
            End Get
            Set
                Me.gadAnualFieldSpecified = value
                Me.RaisePropertyChanged("gadAnualSpecified")
            End Set
        End Property

        ''' <summary>
        ''' hmsTrans and samdTrans are Integer with the same Specified pairing; the code sets no
        ''' rule on their values beyond the Int32 range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hmsTrans() As Integer
            Get
                Return Me.hmsTransField
            End Get
            Set
                Me.hmsTransField = value
                Me.RaisePropertyChanged("hmsTrans")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransSpecified() As Boolean
            Get
                Return Me.hmsTransFieldSpecified
            End Get
            Set
                Me.hmsTransFieldSpecified = value
                Me.RaisePropertyChanged("hmsTransSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indCreden() As SByte
            Get
                Return Me.indCredenField
            End Get
            Set
                Me.indCredenField = value
                Me.RaisePropertyChanged("indCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCredenSpecified() As Boolean
            Get
                Return Me.indCredenFieldSpecified
            End Get
            Set
                Me.indCredenFieldSpecified = value
                Me.RaisePropertyChanged("indCredenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indDisponib() As SByte
            Get
                Return Me.indDisponibField
            End Get
            Set
                Me.indDisponibField = value
                Me.RaisePropertyChanged("indDisponib")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indDisponibSpecified() As Boolean
            Get
                Return Me.indDisponibFieldSpecified
            End Get
            Set
                Me.indDisponibFieldSpecified = value
                Me.RaisePropertyChanged("indDisponibSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like codCliente, nome is a String without a flag, so this element at Order 8 is written
        ''' whenever the value is not Nothing, regardless of the flags around it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' operador is a Long: with operadorSpecified True, a value of 0 is written as 0, while
        ''' with the flag False nothing is written, whatever the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property operador() As Long
            Get
                Return Me.operadorField
            End Get
            Set
                Me.operadorField = value
                Me.RaisePropertyChanged("operador")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operadorSpecified() As Boolean
            Get
                Return Me.operadorFieldSpecified
            End Get
            Set
                Me.operadorFieldSpecified = value
                Me.RaisePropertyChanged("operadorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qtdAnos() As SByte
            Get
                Return Me.qtdAnosField
            End Get
            Set
                Me.qtdAnosField = value
                Me.RaisePropertyChanged("qtdAnos")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAnosSpecified() As Boolean
            Get
                Return Me.qtdAnosFieldSpecified
            End Get
            Set
                Me.qtdAnosFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnosSpecified")
            End Set
        End Property

        ''' <summary>
        ''' On read, XmlSerializer fills samdTrans and sets samdTransSpecified together; a caller
        ''' that copies only samdTrans into another instance loses the element on the next write
        ''' unless it copies the flag too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdTrans() As Integer
            Get
                Return Me.samdTransField
            End Get
            Set
                Me.samdTransField = value
                Me.RaisePropertyChanged("samdTrans")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdTransSpecified() As Boolean
            Get
                Return Me.samdTransFieldSpecified
            End Get
            Set
                Me.samdTransFieldSpecified = value
                Me.RaisePropertyChanged("samdTransSpecified")
            End Set
        End Property

        ''' <summary>
        ''' seqAtu follows the same rule: an unset seqAtuSpecified means the element is never sent,
        ''' even if seqAtu holds a nonzero number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tpProfis is a Short at Order 13, so values up to 32767 fit; like codTarifa, it depends
        ''' on its flag to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpProfis() As Short
            Get
                Return Me.tpProfisField
            End Get
            Set
                Me.tpProfisField = value
                Me.RaisePropertyChanged("tpProfis")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisSpecified() As Boolean
            Get
                Return Me.tpProfisFieldSpecified
            End Get
            Set
                Me.tpProfisFieldSpecified = value
                Me.RaisePropertyChanged("tpProfisSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element, at Order 14; the Order values run 0 to 14 across the serialized
        ''' properties, and the flags take no Order because XmlIgnore removes them from the
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property usaSoe() As SByte
            Get
                Return Me.usaSoeField
            End Get
            Set
                Me.usaSoeField = value
                Me.RaisePropertyChanged("usaSoe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property usaSoeSpecified() As Boolean
            Get
                Return Me.usaSoeFieldSpecified
            End Get
            Set
                Me.usaSoeFieldSpecified = value
                Me.RaisePropertyChanged("usaSoeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tipoProfissionalPesqED inherits this event, so handlers attached to a derived instance
        ''' receive notifications from every inherited setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so tipoProfissionalPesqED inherits this helper and could raise notifications
        ''' for properties of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' tipoProfissionalPesqED adds no members and inherits every property, flag and the change
    ''' event; in XML it differs from the base only by its type name, which XmlSerializer writes as
    ''' xsi:type when an instance sits in a member declared as tipoProfissionalED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class tipoProfissionalPesqED
        Inherits tipoProfissionalED

    End Class

End Namespace
