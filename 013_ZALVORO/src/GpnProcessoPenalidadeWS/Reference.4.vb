' Four data classes hold field values that XmlSerializer turns into XML elements and reads back.
' Every property writes its private field and then raises PropertyChanged with its own name, so
' listeners hear of each assignment. The XmlElement Order values fix the sequence of child
' elements on output and on input. Each value-typed element is paired with an XmlIgnore
' ...Specified flag that decides whether the element is written at all, so callers must set the
' value and its flag together. The classes share sessionED, controlePropriedadesOrg and
' documentoExternoED members, and one class nests processoPenalidadeED and
' motivoEncerramentoPenalidadeED.
Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' XmlType puts this type's name in the namespace given here, but each property below uses the
    ''' Unqualified form, so its child elements are written with no namespace. Changing either side
    ''' changes the XML shape that both ends must agree on. Serializable lets formatter-based
    ''' serializers copy the private fields as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed, so it has no Specified flag. Nothing makes XmlSerializer write no
        ''' controlePropriedades element, and a missing element leaves it Nothing after reading.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Same rule as the field above: Nothing means the dadosSessao element is left out, and
        ''' nothing here creates a default sessionED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nothing omits the descricao element. An empty string is still written, as an empty
        ''' element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' An Integer can't be Nothing, so 0 is both the default and a real value. Only the
        ''' Specified field below tells the two cases apart.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance omits nroIntSetorRespOrgao from the XML even after the
        ''' number is assigned, until this flag is set True as well.
        ''' </summary>
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts this element first. With Orders 0 to 4 in this class, output runs
        ''' controlePropriedades, dadosSessao, descricao, nroIntSetorRespOrgao, nroIntVara.
        ''' XmlSerializer requires Order on every serialized member once any member uses it, so a
        ''' new property needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.controlePropriedadesField = value
                ' There is no equality check, so assigning the value the property already holds
                ' still raises PropertyChanged.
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
        ''' Setting this number alone does not put it in the XML. For example, nroIntSetorRespOrgao
        ''' = 5 with nroIntSetorRespOrgaoSpecified still False writes no element, and the receiver
        ''' sees the value as absent.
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it by name with
        ''' nroIntSetorRespOrgao, writing that element only when this is True and setting it True
        ''' when reading finds the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own PropertyChanged, separate from the one for the
                ' number, so listeners can track presence and value on their own.
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sits last in the sequence at Order 4. Like the number above, it is written only when
        ''' nroIntVaraSpecified is True.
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
        
        ''' <summary>
        ''' Paired by name with nroIntVara. If the element is missing on read, nroIntVara stays 0
        ''' and this flag stays False.
        ''' </summary>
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
        ''' Raised synchronously from every property setter in this class, including the setters of
        ''' the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and any class derived from it can raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers, RaiseEvent does nothing. An exception thrown by a handler
            ' leaves the setter after the field has already changed, so the new value stays in
            ' place.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same property and event pattern as the class above, with six serialized elements at Orders 0
    ''' to 5. Only the identifier number has a Specified flag; the string members are simply omitted
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nothing omits the descricao element; an empty string writes an empty element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Held as a String rather than a Boolean, so any text passes through as written. Nothing
        ''' omits the element, because strings have no Specified flag here.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Defaults to 0, and 0 is only written when nroIntTipoOrgaoOficialSpecified is True.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        ''' <summary>
        ''' Starts False. It must be set True before serializing, or the number is left out even
        ''' when it is non-zero.
        ''' </summary>
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized last, at Order 5, and omitted when Nothing.
        ''' </summary>
        Private siglaField As String
        
        ''' <summary>
        ''' Order 0 again, because Order only ranks elements within one type. This class's sequence
        ''' is controlePropriedades, dadosSessao, descricao, indAtivo, nroIntTipoOrgaoOficial,
        ''' sigla.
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
        ''' Written at Order 3, between descricao and nroIntTipoOrgaoOficial. Moving its Order
        ''' changes where the element appears in the XML.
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
        ''' A value assigned here stays out of the XML until nroIntTipoOrgaoOficialSpecified is
        ''' True.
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
        ''' XmlSerializer finds this flag by matching its name to nroIntTipoOrgaoOficial. Renaming
        ''' either property breaks the pairing, and the number is then always written.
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
        ''' Order 5 is the largest in this class, so sigla always comes after every other element
        ''' that is written.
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
        
        ''' <summary>
        ''' Subscribers are notified of every assignment, whether it comes from a caller or from
        ''' XmlSerializer filling the object while reading.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class passes its own property name as a literal string, so renaming
        ''' a property also means editing the string in its setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest class here, with seventeen serialized elements at Orders 0 to 16. Most are value
    ''' types with Specified flags; the rest are strings and nested objects that are omitted when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short holds -32768 to 32767. Assigning a wider value that falls outside that range
        ''' throws OverflowException, because Visual Basic checks narrowing conversions.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        ''' <summary>
        ''' Decides whether codGddMotEfeitoSusp is written. False by default, so a 0 or any other
        ''' value stays out of the XML until this is set.
        ''' </summary>
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long, unlike the Integer identifiers beside it, so values beyond 2147483647 fit here.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Three separate documentoExternoED members, each serialized as its own element under its
        ''' own name. Sharing one instance between them writes the same content three times.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        ''' <summary>
        ''' A Date can't be Nothing and defaults to Date.MinValue. Only dthLiberacaoSpecified keeps
        ''' that default from being sent as a real date.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as dthLiberacao: the date is sent only when dthSuspensaoSpecified is True.
        ''' </summary>
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class keeps this number in step with documentoExternoEDInc; callers have
        ''' to keep the two consistent if both are sent.
        ''' </summary>
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same as the Inc number above: it is independent of documentoExternoEDLib and written
        ''' only when its Specified flag is True.
        ''' </summary>
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        ''' <summary>
        ''' SByte holds -128 to 127. For example, assigning the Integer 200 throws
        ''' OverflowException, while 127 is stored as is.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Also an SByte here, whereas the tpSituacao of the closure class below is a Short, so a
        ''' value that fits one class may not fit the other.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The first element, at Order 0; its Specified flag alone decides whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotEfeitoSusp() As Short
            Get
                Return Me.codGddMotEfeitoSuspField
            End Get
            Set
                Me.codGddMotEfeitoSuspField = value
                Me.RaisePropertyChanged("codGddMotEfeitoSusp")
            End Set
        End Property
        
        ''' <summary>
        ''' When the XML being read has no codGddMotEfeitoSusp element, this stays False and the
        ''' value stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotEfeitoSuspSpecified() As Boolean
            Get
                Return Me.codGddMotEfeitoSuspFieldSpecified
            End Get
            Set
                Me.codGddMotEfeitoSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotEfeitoSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotLiberSusp() As Short
            Get
                Return Me.codGddMotLiberSuspField
            End Get
            Set
                Me.codGddMotLiberSuspField = value
                Me.RaisePropertyChanged("codGddMotLiberSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotLiberSuspSpecified() As Boolean
            Get
                Return Me.codGddMotLiberSuspFieldSpecified
            End Get
            Set
                Me.codGddMotLiberSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotLiberSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2. A caller that sets only this Long and forgets codProcessoPenalidadeSpecified
        ''' sends no identifier.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for codProcessoPenalidade to reach the XML. After reading, it shows whether
        ''' the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Here at Order 3, not 0 as in the first two classes, because each class ranks its own
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Order 5. Nothing omits this element and the nested documentoExternoED is not checked
        ''' here; the three documento properties differ only in name and position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6, written between documentoExternoED and documentoExternoEDLib.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property documentoExternoEDInc() As documentoExternoED
            Get
                Return Me.documentoExternoEDIncField
            End Get
            Set
                Me.documentoExternoEDIncField = value
                Me.RaisePropertyChanged("documentoExternoEDInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. When Nothing, only this element is dropped; the elements around it keep their
        ''' relative order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property documentoExternoEDLib() As documentoExternoED
            Get
                Return Me.documentoExternoEDLibField
            End Get
            Set
                Me.documentoExternoEDLibField = value
                Me.RaisePropertyChanged("documentoExternoEDLib")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime value. The element appears only when
        ''' dthLiberacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading XML that has a dthLiberacao element sets this True. Without one, dthLiberacao
        ''' stays Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9, right after dthLiberacao. Like every value-typed element here, it has to be
        ''' switched on through its Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthSuspensao() As Date
            Get
                Return Me.dthSuspensaoField
            End Get
            Set
                Me.dthSuspensaoField = value
                Me.RaisePropertyChanged("dthSuspensao")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with dthSuspensao and kept out of the XML by XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSuspensaoSpecified() As Boolean
            Get
                Return Me.dthSuspensaoFieldSpecified
            End Get
            Set
                Me.dthSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when nroIntDocExtIncSpecified is True, whatever documentoExternoEDInc
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntDocExtInc() As Integer
            Get
                Return Me.nroIntDocExtIncField
            End Get
            Set
                Me.nroIntDocExtIncField = value
                Me.RaisePropertyChanged("nroIntDocExtInc")
            End Set
        End Property
        
        ''' <summary>
        ''' False by default. Set it True together with nroIntDocExtInc to send the number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExtIncSpecified() As Boolean
            Get
                Return Me.nroIntDocExtIncFieldSpecified
            End Get
            Set
                Me.nroIntDocExtIncFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. Written only with nroIntDocExtLibSpecified set, and not tied in code to
        ''' documentoExternoEDLib.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDocExtLib() As Integer
            Get
                Return Me.nroIntDocExtLibField
            End Get
            Set
                Me.nroIntDocExtLibField = value
                Me.RaisePropertyChanged("nroIntDocExtLib")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, this is set only if a nroIntDocExtLib element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExtLibSpecified() As Boolean
            Get
                Return Me.nroIntDocExtLibFieldSpecified
            End Get
            Set
                Me.nroIntDocExtLibFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtLibSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The identifier number at Order 12. With its Specified flag False, even a non-zero value
        ''' is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEfeitoSuspensivo() As Integer
            Get
                Return Me.nroIntEfeitoSuspensivoField
            End Get
            Set
                Me.nroIntEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntEfeitoSuspensivo. Both properties raise their own change events when
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.nroIntEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.nroIntEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string at Order 13. Nothing omits it and an empty string writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property observacaoEfeito() As String
            Get
                Return Me.observacaoEfeitoField
            End Get
            Set
                Me.observacaoEfeitoField = value
                Me.RaisePropertyChanged("observacaoEfeito")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14, after observacaoEfeito. The same omission rule applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property observacaoLiberacao() As String
            Get
                Return Me.observacaoLiberacaoField
            End Get
            Set
                Me.observacaoLiberacaoField = value
                Me.RaisePropertyChanged("observacaoLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Typed SByte, so XmlSerializer maps it to xs:byte. Incoming text outside -128 to 127
        ''' fails when read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpEfeitoSuspensivo() As SByte
            Get
                Return Me.tpEfeitoSuspensivoField
            End Get
            Set
                Me.tpEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivo")
            End Set
        End Property
        
        ''' <summary>
        ''' The SByte default is 0, so this flag is the only way to tell a sent 0 from an absent
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.tpEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, at Order 16, and subject to the same SByte range as
        ''' tpEfeitoSuspensivo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting tpSituacao does not set this flag; both need assigning for the element to be
        ''' written.
        ''' </summary>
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
        
        ''' <summary>
        ''' Raised once per setter call. For example, setting tpSituacao and then
        ''' tpSituacaoSpecified produces two notifications, in that order.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Takes the name as a plain string, so a misspelled name would reach listeners without any
        ''' error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Thirteen serialized elements at Orders 0 to 12. A closure record nests full
    ''' processoPenalidadeED and motivoEncerramentoPenalidadeED objects alongside their numeric
    ''' identifiers, and nothing here checks that the two agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short, written only when codGddMotCancInfrSpecified is True.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long identifier, and, as in efeitoSuspensivoED, sent only with its Specified flag set.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 2 in this class, and omitted when Nothing. There is no controlePropriedades member
        ''' in this class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' Defaults to Date.MinValue. dthEncerramentoSpecified decides whether any date is sent.
        ''' </summary>
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with a Specified flag gives three states on the wire: element absent, False or
        ''' True.
        ''' </summary>
        Private indAlterouDocumentoField As Boolean
        
        ''' <summary>
        ''' With this False, indAlterouDocumento is not written even when it is True. A receiver
        ''' then sees no value rather than True.
        ''' </summary>
        Private indAlterouDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object, written as a whole element when set and left out when Nothing.
        ''' nroIntMotEncerrPenl carries a number alongside it, independently.
        ''' </summary>
        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED
        
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntEncerrProcField As Integer
        
        Private nroIntEncerrProcFieldSpecified As Boolean
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' A nested processoPenalidadeED written as one element at Order 11. This class raises no
        ''' event when properties inside the nested object change.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' A Short here, unlike the SByte tpSituacao of efeitoSuspensivoED. For example, 200 fits
        ''' this field but not that one.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The first element, at Order 0. It is written only together with
        ''' codGddMotCancInfrSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, False means the XML had no codGddMotCancInfr element and the value stayed
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. A caller must set codProcessoPenalidadeSpecified as well, or the identifier is
        ''' not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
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
        ''' Order 3. When Nothing, the element is left out; nroIntDocExterno is serialized
        ''' separately at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:dateTime only when dthEncerramentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, False with the flag True writes an element holding false, while the flag
        ''' False writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this True on reading whenever the indAlterouDocumento element is
        ''' present, even if its value is false.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Replacing the reference raises PropertyChanged, but changes inside the nested
        ''' object do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when nroIntDocExternoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8. The value 0 is sent only if nroIntEncerrProcSpecified is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. The number and the nested motivoEncerramentoPenalidadeED at Order 6 are written
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' String at Order 10, left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11, just before tpSituacao. Assigning the same instance again still raises the
        ''' change event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Short range -32768 to 32767. It is the last element and is written only with
        ''' tpSituacaoSpecified set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with tpSituacao. It starts False, so a new closure record sends no
        ''' tpSituacao.
        ''' </summary>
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
        
        ''' <summary>
        ''' Setters on the nested objects do not raise this event; subscribers only hear of
        ''' assignments made to this object's own properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter after the field is written. No check is made on whether the value
        ''' actually changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
