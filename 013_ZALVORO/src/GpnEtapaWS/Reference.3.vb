' These four classes carry records to and from XML. XmlSerializer reads and writes each public
' property as a child element, in the order its Order value sets, and each setter tells
' INotifyPropertyChanged listeners which property changed. A value-type element that may be
' missing is paired with a Boolean Specified property. The serializer checks that flag before
' writing the element and sets it to True when it reads one, so a caller building an object must
' set both the value and its flag. Strings have no flag: a Nothing string is left out. All four
' classes use sessionED for dadosSessao, and three of them use controlePropriedadesOrg.
Option Strict On
Option Explicit On


Namespace GpnEtapaWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Partial Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In setorRespOrgaoED the setters store what they are given with no check. A
        ''' controlePropriedadesOrg or sessionED assigned here is the same instance the caller
        ''' holds, so later changes made through either reference are seen by both.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntSetorRespOrgaoField As Integer
        
        ''' <summary>
        ''' This flag stays False until a caller sets nroIntSetorRespOrgaoSpecified or the
        ''' serializer reads the element. While it is False, nroIntSetorRespOrgao is not written,
        ''' even if it holds a nonzero number.
        ''' </summary>
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        ''' <summary>
        ''' This flag plays the same role for nroIntVara. For example, assigning nroIntVara = 12
        ''' alone writes no nroIntVara element. Also setting nroIntVaraSpecified = True makes it
        ''' appear.
        ''' </summary>
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create instances while
        ''' reading. A new object starts with every reference Nothing, every number 0 and every flag
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Order values fix the element sequence from 0 to 4. Once any member carries an Order,
        ''' XmlSerializer requires every serialized member to carry one, so an added element needs
        ''' its own number. Renumbering changes the order in which elements are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' The event fires even when the new value equals the old one. The name is a string
                ' literal, so renaming the property without editing this string sends listeners a
                ' name that no longer exists.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Replacing the session object raises the event. Changes made inside the existing
                ' sessionED do not, because this class sees only the reference.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' This Integer is written as an xs:int element. If the element is missing on read, the
        ''' property stays 0, so use nroIntSetorRespOrgaoSpecified to tell a real 0 from a missing
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set
                Me.nroIntSetorRespOrgaoField = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' nroIntSetorRespOrgao by the Specified suffix and uses it to decide whether that element
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                ' The flag raises its own notification, separate from the number's, so a caller
                ' who sets both gets two events.
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntVara comes last, at Order 4, after the flag-controlled nroIntSetorRespOrgao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements makes this event satisfy INotifyPropertyChanged. Visual Basic keeps its
        ''' handlers in the hidden PropertyChangedEvent field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so a derived class can raise the same notification for
        ''' properties it adds, passing the property's name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the test and the call cannot leave the call pointing at Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without creating
            ' event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run on the setter's thread, one after another. If a handler throws, the
                ' exception leaves the property setter after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' tipoOrgaoOficialED has the same layout. Its only value-type element,
        ''' nroIntTipoOrgaoOficial, is its only one with a Specified flag. descricao, indAtivo and
        ''' sigla are written whenever they are not Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' indAtivo is kept as text, not Boolean. Nothing here limits which strings are accepted,
        ''' so any value given is written as it is.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTipoOrgaoOficialField As Integer
        
        ''' <summary>
        ''' This flag decides whether nroIntTipoOrgaoOficial is written. A new instance writes no
        ''' such element until the flag is set.
        ''' </summary>
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private siglaField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Order values run from 0 to 5, giving the element sequence controlePropriedades,
        ''' dadosSessao, descricao, indAtivo, nroIntTipoOrgaoOficial, sigla.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        ''' A Nothing indAtivo is left out of the XML, while an empty string is written as an empty
        ''' element. The two give different XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' If the element is missing on read, this property keeps 0 and
        ''' nroIntTipoOrgaoOficialSpecified stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                ' Clearing this flag back to False drops the element from the next write, but
                ' nroIntTipoOrgaoOficial keeps its number.
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sigla is a string placed after the numeric element. Like the other strings, it is
        ''' written only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own event and helper because none of them shares a base type other
        ''' than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Partial Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' motivoEncerramentoPenalidadeED has two optional value types, nroIntMotEncerrPenl and
        ''' tpEncerramento. Their two Specified flags decide which numeric elements appear.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        Private nroIntMotEncerrPenlField As Integer
        
        ''' <summary>
        ''' This flag is for nroIntMotEncerrPenl only. Setting it does not affect whether
        ''' tpEncerramento is written.
        ''' </summary>
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to an xs:byte element, which holds -128 through 127. Under Option Strict, a
        ''' caller holding an Integer must convert it explicitly before assigning, and a value out
        ''' of range fails at that conversion.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        ''' <summary>
        ''' While this flag is False, tpEncerramento is left out even when its value is nonzero. For
        ''' example, tpEncerramento = 3 with the flag False writes nothing for it.
        ''' </summary>
        Private tpEncerramentoFieldSpecified As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        ''' indAtivo is free text here as in tipoOrgaoOficialED. Its element sits at Order 3,
        ''' between descricao and the numeric elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' If the XML being read holds a tpEncerramento outside the SByte range, XmlSerializer
        ''' fails the whole read, not just this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                ' After a successful read that included tpEncerramento, this property reports True
                ' without any caller having set it.
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The notifications work the same way as in the other classes: a local copy of the
        ''' delegate is checked, then invoked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Partial Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' individuoKgid251ED has no controlePropriedades element. dadosSessao takes Order 0 and
        ''' the k251 elements follow at 1 through 13.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k251CodIndivField As Integer
        
        Private k251CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long maps to an xs:long element. With k251CpfSpecified False the element is left out,
        ''' and a read without it leaves 0.
        ''' </summary>
        Private k251CpfField As Long
        
        Private k251CpfFieldSpecified As Boolean
        
        Private k251IdentidadeField As String
        
        ''' <summary>
        ''' This is an SByte element with the same -128 through 127 range as tpEncerramento. It has
        ''' its own flag, k251MortoSpecified.
        ''' </summary>
        Private k251MortoField As SByte
        
        Private k251MortoFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' k251SamdNasc and k251SamdValid are plain Integers. Nothing here checks or converts what
        ''' they hold.
        ''' </summary>
        Private k251SamdNascField As Integer
        
        Private k251SamdNascFieldSpecified As Boolean
        
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
        Private k251SituacaoField As Integer
        
        Private k251SituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four k251Uf strings, at Orders 10 through 13, have no flags. Each is omitted when
        ''' Nothing.
        ''' </summary>
        Private k251Uf1ahabField As String
        
        Private k251UfDominioField As String
        
        Private k251UfIdentField As String
        
        Private k251UfPguField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, a record read with a k251CodIndiv element holding 0 gives k251CodIndiv = 0
        ''' and k251CodIndivSpecified = True. A record without that element gives 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CpfSpecified() As Boolean
            Get
                Return Me.k251CpfFieldSpecified
            End Get
            Set
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k251Identidade is a string at Order 3, so it is written between the two flag-controlled
        ''' numbers k251Cpf and k251Morto whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251MortoSpecified() As Boolean
            Get
                Return Me.k251MortoFieldSpecified
            End Get
            Set
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' This Long at Order 6 follows k251Nome. Its element is written only when
        ''' k251RegistroSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k251Situacao is the last numeric element, at Order 9. After it come only the flagless
        ''' strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set
                Me.k251SituacaoFieldSpecified = value
                ' This class has seven value-type elements, each with its own flag. Writing a full
                ' record means setting all seven flags as well as the values.
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers added here receive notices from every setter in this class, including the
        ''' seven Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As in the other classes, the local copy keeps the Nothing test and the call working
            ' on the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
