' Holds data classes that XmlSerializer writes to, and reads from, the XML elements of one service
' namespace. Each class maps its public properties to child elements in the sequence set by their
' Order values. Every property stores its value in a private field and then raises
' PropertyChanged, so listeners learn of each change. Integer members, and arg1 in
' consultaInfracao162IICondutor, each come with a Boolean companion ending in Specified that
' decides whether the element is written. Several classes repeat the controlePropriedades and
' dadosSessao members, and alegacaoTipoPenalidadeED nests a whole alegacaoED.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GpnControleInfracaoWS
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Partial Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' setorRespOrgaoED keeps one private field per serialized property, and nothing else is
        ''' stored on the instance. XML content reaches these fields only through the property
        ''' setters, so every change, including one made during deserialization, raises
        ''' PropertyChanged.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' The type of this field is declared elsewhere in the namespace, and the value is written
        ''' as a nested element with that type's own children. When the value is Nothing, the
        ''' element is left out of the output entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' This is an Integer, so it is 0 both when the XML carried 0 and when the element was
        ''' absent. Only nroIntSetorRespOrgaoFieldSpecified tells these two cases apart.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        ''' <summary>
        ''' This flag stays False on a new instance. A value assigned to nroIntSetorRespOrgao alone
        ''' is therefore not sent until nroIntSetorRespOrgaoSpecified is also set to True.
        ''' </summary>
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any element in a class carries an Order, XmlSerializer requires one on every
        ''' serialized element of that class. Here the values run 0 to 4 and fix the child sequence.
        ''' A new property must take a unique Order, or the serializer throws when it builds its
        ''' mapping for the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' The event is raised after the assignment, so a handler that reads
                ' controlePropriedades sees the new value. There is no equality check, so
                ' assigning the same reference again still notifies listeners.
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
        
        ''' <summary>
        ''' A String element is dropped from the output when descricao is Nothing, and no Specified
        ''' flag is needed for that. An empty string is still written as an empty element.
        ''' </summary>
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
        ''' Unqualified form writes this child element without a namespace prefix, although the
        ''' containing type belongs to the namespace given in XmlTypeAttribute. Incoming XML must
        ''' likewise use an unqualified name, or the value is ignored.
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
        ''' XmlSerializer links this member to nroIntSetorRespOrgao through the Specified suffix.
        ''' XmlIgnore stops the flag from appearing as its own element. On deserialization the
        ''' serializer sets the flag to True whenever it reads the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                ' Because the flag raises its own notification, a listener watching only
                ' nroIntSetorRespOrgao is not told when the element is switched on or off for
                ' serialization.
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Suppose nroIntVara is 5 but nroIntVaraSpecified is False: the serializer then writes no
        ''' nroIntVara element, and the receiver sees it as missing rather than as 5.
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
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters can run
        ''' safely before any subscriber exists.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed in must equal the property's name exactly. If a property is renamed
        ''' without updating its literal, bound listeners stop refreshing for that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' tipoOrgaoOficialED follows the same field, property and notification pattern as
        ''' setorRespOrgaoED. It serializes seven elements, with controlePropriedades and
        ''' dadosSessao first at Order 0 and 1.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' indAtivo is a String with no Specified companion, so whether it is written depends only
        ''' on it being Nothing or not.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' This Integer has a companion flag, nroIntTipoOrgaoOficialFieldSpecified, which must be
        ''' True for the number to appear in the XML.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private siglaField As String
        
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
        ''' The element is written at position 4, after indAtivo and before sigla. This holds only
        ''' when nroIntTipoOrgaoOficialSpecified is True. Otherwise sigla immediately follows
        ''' indAtivo.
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
        
        ''' <summary>
        ''' This flag is set to True during deserialization whenever an incoming
        ''' nroIntTipoOrgaoOficial element is read, even when its value is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sigla is last in this class with Order 5. A member added after it needs Order 6 or
        ''' higher to keep the existing sequence.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed to handlers is this instance, so one handler can serve several
            ' tipoOrgaoOficialED objects and tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaInfracao162IICondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' consultaInfracao162IICondutor carries two positional values named arg0 and arg1, written
        ''' in that order. arg0 holds a nested efeitoSuspensivoED element and is left out when
        ''' Nothing.
        ''' </summary>
        Private arg0Field As efeitoSuspensivoED
        
        ''' <summary>
        ''' arg1 has a companion Specified flag, so a default value here is not distinguished from
        ''' an absent element except by arg1FieldSpecified.
        ''' </summary>
        Private arg1Field As tipoOperacaoAITEnum
        
        Private arg1FieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As efeitoSuspensivoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' arg1 is written second, after arg0. When arg0 is Nothing and arg1Specified is True, arg1
        ''' becomes the only child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As tipoOperacaoAITEnum
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Keeping this False means arg1 is omitted no matter what value it holds. A caller that
        ''' sets arg1 must also set arg1Specified to True for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaPorCodProcessoPenalidadeComPontuacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' consultaPorCodProcessoPenalidadeComPontuacaoResponse wraps a single controleInfracaoED
        ''' value. It is written as one child element named return, or nothing at all when the value
        ''' is Nothing.
        ''' </summary>
        Private returnField As controleInfracaoED
        
        ''' <summary>
        ''' The square brackets let the reserved word Return serve as the property name. The XML
        ''' element and the notification name are the plain text return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As controleInfracaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal here has no brackets because it names the property for listeners and
                ' is not source code.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' alegacaoED serializes eight elements with Order 0 to 7, starting with alegacao. Of its
        ''' members, only nroIntAlegacao needs a Specified flag, since the rest are strings or
        ''' object references that are omitted when Nothing.
        ''' </summary>
        Private alegacaoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' indJulgamentoRevelia is stored as a String, so the code places no limit on its values.
        ''' Any text, including an empty string, is written unchanged.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' As with other Integer members, a value of 0 and an absent element look alike here. Check
        ''' nroIntAlegacaoSpecified to tell which one occurred.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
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
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order of 5 places this element after indJulgamentoRevelia and before parecer.
        ''' Incoming XML with a different child order may not deserialize into the intended
        ''' properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True together with nroIntAlegacao when building an outgoing alegacaoED.
        ''' Otherwise the number is dropped from the XML even though the property holds it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        ''' <summary>
        ''' resumo closes the sequence for alegacaoED. A missing resumo element leaves the property
        ''' at Nothing after deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' alegacaoTipoPenalidadeED nests a full alegacaoED and also keeps its own nroIntAlegacao
        ''' and indJulgamentoRevelia. These are separate storage: setting the top-level
        ''' nroIntAlegacao does not change alegacaoED.nroIntAlegacao, and the reverse is also true.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        ''' <summary>
        ''' codTpProcPenl is an Integer written only when codTpProcPenlFieldSpecified is True, just
        ''' like the other numbered members.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indJulgamentoReveliaField As String
        
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' The nested alegacaoED is written as one element at position 0, with its own eight
        ''' children in their own order. Changes made inside the nested object raise its
        ''' PropertyChanged, not this class's event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set
                Me.alegacaoEDField = value
                ' Notification happens only when a different alegacaoED object, or Nothing, is
                ' assigned here. Editing the existing nested instance does not raise anything on
                ' this class.
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, with codTpProcPenl set to 3 and codTpProcPenlSpecified True, the element is
        ''' written with value 3. With the flag left False, the element is omitted and alegacaoED is
        ''' followed directly by controlePropriedades.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        ''' <summary>
        ''' This top-level value is written at Order 5, apart from the copy inside alegacaoED. Both
        ''' can appear in one document with different values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Only this flag controls the top-level nroIntAlegacao element. The nested alegacaoED uses
        ''' its own nroIntAlegacaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntAlegacaoTpPenalidade is a third integer key in this class, and it also needs its
        ''' Specified flag set before it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' When an incoming element is read, the serializer sets this flag to True. A caller
        ''' receiving an object can test it before trusting nroIntAlegacaoTpPenalidade.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoProcessoPenalidadeED is a nested element at the end of the sequence and is omitted
        ''' when Nothing. Its value is stored independently of codTpProcPenl, and neither setter
        ''' updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class in this namespace declares its own PropertyChanged event and
        ''' RaisePropertyChanged. The classes do not share a base type, and a handler must subscribe
        ''' to each instance it wants to observe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Because the method is Protected, another partial part or a derived class can raise
        ''' notifications for computed values without going through a property setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
