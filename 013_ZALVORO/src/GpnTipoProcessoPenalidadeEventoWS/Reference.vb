' Holds the XML-serializable message types for a SOAP service that works on
' tipoProcessoPenalidadeEventoED records: the request wrappers desativa, associa and
' listaEventosAssociados, the data-less replies desativaResponse and associaResponse, the
' change-set type tipoProcessoPenalidadeEventoAssociaED and the session record sessionED. A caller
' fills a request wrapper's arg properties. XmlSerializer then writes them as child elements in
' the sequence set by each Order value, and a reply is read back into the matching response type.
' Every property setter stores its value and then raises PropertyChanged with the property's
' public name. In sessionED, several value-typed fields are paired with XmlIgnore'd Specified
' flags that decide whether those fields are written at all.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnTipoProcessoPenalidadeEventoWS

	''' <summary>
	''' Request wrapper whose single element, arg0, carries the record to act on. The XmlType
	''' namespace qualifies the wrapper type, while Form Unqualified keeps the child element names
	''' free of a namespace.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class desativa
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Nothing until assigned. This is an XmlElement reference property without IsNullable, so
		''' a Nothing arg0 is left out of the XML rather than written as a nil element.
		''' </summary>
		Private arg0Field As tipoProcessoPenalidadeEventoED
		
		''' <summary>
		''' Order 0 is required here even with a single element: once any member of a type uses
		''' Order, XmlSerializer expects every serialized member of that type to carry one.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property arg0() As tipoProcessoPenalidadeEventoED
			Get
				Return Me.arg0Field
			End Get
			Set
				' The event fires on every assignment, even when value is the instance already
				' stored. Listeners can therefore see repeated notifications with no real change.
				Me.arg0Field = value
				Me.RaisePropertyChanged("arg0")
			End Set
		End Property
		
		''' <summary>
		''' Declared in each class separately. VB's RaiseEvent does nothing when no handler is
		''' attached, so assigning properties with no subscribers costs only the event-args
		''' allocation.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Protected so that subclasses can raise notifications for their own properties. The name
		''' passed is the public property name, for example "arg0", not the backing field name,
		''' because listeners match on that string.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' Reply type for desativa with no data members. XmlSerializer has no property to map any child
	''' content of the response element to, so an instance carries nothing beyond its
	''' PropertyChanged event.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class desativaResponse
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' Request wrapper for the association call. Unlike desativa, its arg0 is the change-set
	''' subtype, so the body carries the base record's own elements plus the alterados, incluidos
	''' and removidos lists.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class associa
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Typed as the subtype, so a plain tipoProcessoPenalidadeEventoED cannot be assigned here
		''' without a cast.
		''' </summary>
		Private arg0Field As tipoProcessoPenalidadeEventoAssociaED
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property arg0() As tipoProcessoPenalidadeEventoAssociaED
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
	''' Extends the base record with three lists that together describe a change set. Its setters
	''' call RaisePropertyChanged, which this class does not declare and therefore inherits from
	''' tipoProcessoPenalidadeEventoED. As a result, handlers attached through the base type's event
	''' also hear about these three lists.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class tipoProcessoPenalidadeEventoAssociaED
		Inherits tipoProcessoPenalidadeEventoED
		
		''' <summary>
		''' The three arrays are independent. Nothing here stops a record from appearing in more
		''' than one of them or checks for duplicates within one.
		''' </summary>
		Private alteradosField() As tipoProcessoPenalidadeEventoED
		
		Private incluidosField() As tipoProcessoPenalidadeEventoED
		
		Private removidosField() As tipoProcessoPenalidadeEventoED
		
		''' <summary>
		''' XmlElement on an array flattens it: each item becomes its own alterados element directly
		''' under the parent, with no wrapping container. IsNullable true makes a Nothing item come
		''' out as an element marked xsi:nil. A Nothing array and a zero-length array both produce
		''' no elements, so the two cannot be told apart on the wire.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("alterados", Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
		Public Property alterados() As tipoProcessoPenalidadeEventoED()
			Get
				Return Me.alteradosField
			End Get
			Set
				Me.alteradosField = value
				Me.RaisePropertyChanged("alterados")
			End Set
		End Property
		
		''' <summary>
		''' Order 1 places every incluidos element after all alterados elements and before any
		''' removidos ones, whatever order the arrays were assigned in.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("incluidos", Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
		Public Property incluidos() As tipoProcessoPenalidadeEventoED()
			Get
				Return Me.incluidosField
			End Get
			Set
				Me.incluidosField = value
				Me.RaisePropertyChanged("incluidos")
			End Set
		End Property
		
		''' <summary>
		''' Same flattening and nil rules as alterados. For example, an array of two records whose
		''' second entry is Nothing writes two removidos elements, the second marked xsi:nil.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("removidos", Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
		Public Property removidos() As tipoProcessoPenalidadeEventoED()
			Get
				Return Me.removidosField
			End Get
			Set
				Me.removidosField = value
				Me.RaisePropertyChanged("removidos")
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Reply type for associa. Like desativaResponse it declares no data, so it exposes nothing
	''' beyond the PropertyChanged event.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class associaResponse
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' Request wrapper for listing associated events: arg0 is the record to look up by and arg1
	''' holds the list settings. The Order values write arg0 first and arg1 second.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class listaEventosAssociados
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private arg0Field As tipoProcessoPenalidadeEventoED
		
		''' <summary>
		''' A Nothing arg1 produces no element at all, since this property is not marked IsNullable.
		''' </summary>
		Private arg1Field As propriedadesLista
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property arg0() As tipoProcessoPenalidadeEventoED
			Get
				Return Me.arg0Field
			End Get
			Set
				Me.arg0Field = value
				Me.RaisePropertyChanged("arg0")
			End Set
		End Property
		
		''' <summary>
		''' Order 1 puts arg1 after arg0. Swapping the Order values would change the element
		''' sequence the service receives.
		''' </summary>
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
	''' Session and user context record. Its members fall into three groups on the wire. Strings and
	''' Object arrays are written only when not Nothing. Value-typed members without a companion
	''' flag are always written, even at 0 or False. Value-typed members with a companion Specified
	''' flag are written only when that flag is True.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
	Public Class sessionED
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private sES_MensagemField As String
		
		Private sES_Nro_IPField As String
		
		''' <summary>
		''' SES_Porta has no Specified flag, so it is always serialized, and an unset port goes out
		''' as 0.
		''' </summary>
		Private sES_PortaField As Integer
		
		''' <summary>
		''' Untyped array. Each item is written with an xsi:type attribute naming its runtime type,
		''' and an item of a type the serializer was not built to know makes serialization throw.
		''' </summary>
		Private sOE_AcoesField() As Object
		
		Private sOE_CodOrganizacaoField As Integer
		
		Private sOE_CodRetornoField As Integer
		
		''' <summary>
		''' Companion flag for sOE_CodRetornoField. It stays False until set, so a freshly
		''' constructed instance sends no SOE_CodRetorno element.
		''' </summary>
		Private sOE_CodRetornoFieldSpecified As Boolean
		
		Private sOE_EmailLogonField As String
		
		Private sOE_FuncRHEField As Integer
		
		Private sOE_FuncRHEFieldSpecified As Boolean
		
		Private sOE_IdeDocLogonField As String
		
		Private sOE_IndRHEField As Integer
		
		Private sOE_IndRHEFieldSpecified As Boolean
		
		Private sOE_ListaField() As Object
		
		Private sOE_MatriculaField As Long
		
		Private sOE_MsgPrazoOpeField As String
		
		Private sOE_Nome_UsuarioField As String
		
		Private sOE_NrDiasPrazoOpeField As Integer
		
		Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
		
		Private sOE_OrgSCAField As String
		
		Private sOE_PrazoSisField As Date
		
		Private sOE_PrazoSisFieldSpecified As Boolean
		
		Private sOE_SetorField As String
		
		Private sOE_SiglaOrganizacaoField As String
		
		Private sOE_SistemaField As String
		
		Private sOE_TicketField As String
		
		Private sOE_TicketUnisysField As String
		
		Private sOE_TipoAutenticacaoField As Integer
		
		Private sOE_TipoDocLogonField As String
		
		Private sOE_UfDocLogonField As String
		
		Private sOE_UsuarioField As Integer
		
		Private sOE_UsuarioFieldSpecified As Boolean
		
		Private sOE_VerificaAutorizacaoField As Boolean
		
		Private sOE_VincRHEField As Integer
		
		Private sOE_VincRHEFieldSpecified As Boolean
		
		''' <summary>
		''' Order values 0 through 27 fix the element sequence. The Specified properties carry no
		''' Order because XmlIgnore keeps them out of the XML.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SES_Mensagem() As String
			Get
				Return Me.sES_MensagemField
			End Get
			Set
				Me.sES_MensagemField = value
				Me.RaisePropertyChanged("SES_Mensagem")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SES_Nro_IP() As String
			Get
				Return Me.sES_Nro_IPField
			End Get
			Set
				Me.sES_Nro_IPField = value
				Me.RaisePropertyChanged("SES_Nro_IP")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SES_Porta() As Integer
			Get
				Return Me.sES_PortaField
			End Get
			Set
				Me.sES_PortaField = value
				Me.RaisePropertyChanged("SES_Porta")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
		Public Property SOE_Acoes() As Object()
			Get
				Return Me.sOE_AcoesField
			End Get
			Set
				Me.sOE_AcoesField = value
				Me.RaisePropertyChanged("SOE_Acoes")
			End Set
		End Property
		
		''' <summary>
		''' No Specified flag, so SOE_CodOrganizacao is always sent and defaults to 0.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_CodOrganizacao() As Integer
			Get
				Return Me.sOE_CodOrganizacaoField
			End Get
			Set
				Me.sOE_CodOrganizacaoField = value
				Me.RaisePropertyChanged("SOE_CodOrganizacao")
			End Set
		End Property
		
		''' <summary>
		''' Setting SOE_CodRetorno does not set SOE_CodRetornoSpecified. Assigning 5 while the flag
		''' is still False writes no element, so the 5 is never sent.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_CodRetorno() As Integer
			Get
				Return Me.sOE_CodRetornoField
			End Get
			Set
				Me.sOE_CodRetornoField = value
				Me.RaisePropertyChanged("SOE_CodRetorno")
			End Set
		End Property
		
		''' <summary>
		''' XmlSerializer pairs a public Boolean named after a member plus Specified with that
		''' member. When serializing, it emits SOE_CodRetorno only if this is True. When
		''' deserializing, it sets this to True if the element was present, which lets a reader tell
		''' an absent value from a real 0.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_CodRetornoSpecified() As Boolean
			Get
				Return Me.sOE_CodRetornoFieldSpecified
			End Get
			Set
				Me.sOE_CodRetornoFieldSpecified = value
				Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_EmailLogon() As String
			Get
				Return Me.sOE_EmailLogonField
			End Get
			Set
				Me.sOE_EmailLogonField = value
				Me.RaisePropertyChanged("SOE_EmailLogon")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_FuncRHE() As Integer
			Get
				Return Me.sOE_FuncRHEField
			End Get
			Set
				Me.sOE_FuncRHEField = value
				Me.RaisePropertyChanged("SOE_FuncRHE")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_FuncRHESpecified() As Boolean
			Get
				Return Me.sOE_FuncRHEFieldSpecified
			End Get
			Set
				Me.sOE_FuncRHEFieldSpecified = value
				Me.RaisePropertyChanged("SOE_FuncRHESpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_IdeDocLogon() As String
			Get
				Return Me.sOE_IdeDocLogonField
			End Get
			Set
				Me.sOE_IdeDocLogonField = value
				Me.RaisePropertyChanged("SOE_IdeDocLogon")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_IndRHE() As Integer
			Get
				Return Me.sOE_IndRHEField
			End Get
			Set
				Me.sOE_IndRHEField = value
				Me.RaisePropertyChanged("SOE_IndRHE")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_IndRHESpecified() As Boolean
			Get
				Return Me.sOE_IndRHEFieldSpecified
			End Get
			Set
				Me.sOE_IndRHEFieldSpecified = value
				Me.RaisePropertyChanged("SOE_IndRHESpecified")
			End Set
		End Property
		
		''' <summary>
		''' Same untyped, nil-capable array handling as SOE_Acoes; a Nothing entry becomes an
		''' SOE_Lista element with xsi:nil.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
		Public Property SOE_Lista() As Object()
			Get
				Return Me.sOE_ListaField
			End Get
			Set
				Me.sOE_ListaField = value
				Me.RaisePropertyChanged("SOE_Lista")
			End Set
		End Property
		
		''' <summary>
		''' Long with no Specified flag, so it is always written, and an unset value goes out as 0.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_Matricula() As Long
			Get
				Return Me.sOE_MatriculaField
			End Get
			Set
				Me.sOE_MatriculaField = value
				Me.RaisePropertyChanged("SOE_Matricula")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_MsgPrazoOpe() As String
			Get
				Return Me.sOE_MsgPrazoOpeField
			End Get
			Set
				Me.sOE_MsgPrazoOpeField = value
				Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_Nome_Usuario() As String
			Get
				Return Me.sOE_Nome_UsuarioField
			End Get
			Set
				Me.sOE_Nome_UsuarioField = value
				Me.RaisePropertyChanged("SOE_Nome_Usuario")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_NrDiasPrazoOpe() As Integer
			Get
				Return Me.sOE_NrDiasPrazoOpeField
			End Get
			Set
				Me.sOE_NrDiasPrazoOpeField = value
				Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
			Get
				Return Me.sOE_NrDiasPrazoOpeFieldSpecified
			End Get
			Set
				Me.sOE_NrDiasPrazoOpeFieldSpecified = value
				Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_OrgSCA() As String
			Get
				Return Me.sOE_OrgSCAField
			End Get
			Set
				Me.sOE_OrgSCAField = value
				Me.RaisePropertyChanged("SOE_OrgSCA")
			End Set
		End Property
		
		''' <summary>
		''' Serialized as an xs:dateTime. Left unset, the field holds Date's default value, so
		''' whether it is sent depends on SOE_PrazoSisSpecified rather than on the value itself.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_PrazoSis() As Date
			Get
				Return Me.sOE_PrazoSisField
			End Get
			Set
				Me.sOE_PrazoSisField = value
				Me.RaisePropertyChanged("SOE_PrazoSis")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_PrazoSisSpecified() As Boolean
			Get
				Return Me.sOE_PrazoSisFieldSpecified
			End Get
			Set
				Me.sOE_PrazoSisFieldSpecified = value
				Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_Setor() As String
			Get
				Return Me.sOE_SetorField
			End Get
			Set
				Me.sOE_SetorField = value
				Me.RaisePropertyChanged("SOE_Setor")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_SiglaOrganizacao() As String
			Get
				Return Me.sOE_SiglaOrganizacaoField
			End Get
			Set
				Me.sOE_SiglaOrganizacaoField = value
				Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_Sistema() As String
			Get
				Return Me.sOE_SistemaField
			End Get
			Set
				Me.sOE_SistemaField = value
				Me.RaisePropertyChanged("SOE_Sistema")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_Ticket() As String
			Get
				Return Me.sOE_TicketField
			End Get
			Set
				Me.sOE_TicketField = value
				Me.RaisePropertyChanged("SOE_Ticket")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_TicketUnisys() As String
			Get
				Return Me.sOE_TicketUnisysField
			End Get
			Set
				Me.sOE_TicketUnisysField = value
				Me.RaisePropertyChanged("SOE_TicketUnisys")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=22, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_TipoAutenticacao() As Integer
			Get
				Return Me.sOE_TipoAutenticacaoField
			End Get
			Set
				Me.sOE_TipoAutenticacaoField = value
				Me.RaisePropertyChanged("SOE_TipoAutenticacao")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=23, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_TipoDocLogon() As String
			Get
				Return Me.sOE_TipoDocLogonField
			End Get
			Set
				Me.sOE_TipoDocLogonField = value
				Me.RaisePropertyChanged("SOE_TipoDocLogon")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=24, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_UfDocLogon() As String
			Get
				Return Me.sOE_UfDocLogonField
			End Get
			Set
				Me.sOE_UfDocLogonField = value
				Me.RaisePropertyChanged("SOE_UfDocLogon")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=25, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_Usuario() As Integer
			Get
				Return Me.sOE_UsuarioField
			End Get
			Set
				Me.sOE_UsuarioField = value
				Me.RaisePropertyChanged("SOE_Usuario")
			End Set
		End Property
		
		''' <summary>
		''' After a reply is read, this is True only if the SOE_Usuario element arrived. With no
		''' such element, SOE_Usuario reads 0 and this reads False.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_UsuarioSpecified() As Boolean
			Get
				Return Me.sOE_UsuarioFieldSpecified
			End Get
			Set
				Me.sOE_UsuarioFieldSpecified = value
				Me.RaisePropertyChanged("SOE_UsuarioSpecified")
			End Set
		End Property
		
		''' <summary>
		''' Boolean with no Specified flag, so False cannot be told apart from not set, and the
		''' element is always sent.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=26, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_VerificaAutorizacao() As Boolean
			Get
				Return Me.sOE_VerificaAutorizacaoField
			End Get
			Set
				Me.sOE_VerificaAutorizacaoField = value
				Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=27, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property SOE_VincRHE() As Integer
			Get
				Return Me.sOE_VincRHEField
			End Get
			Set
				Me.sOE_VincRHEField = value
				Me.RaisePropertyChanged("SOE_VincRHE")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SOE_VincRHESpecified() As Boolean
			Get
				Return Me.sOE_VincRHEFieldSpecified
			End Get
			Set
				Me.sOE_VincRHEFieldSpecified = value
				Me.RaisePropertyChanged("SOE_VincRHESpecified")
			End Set
		End Property
		
		''' <summary>
		''' Fires for every setter above, including the Specified flags. Toggling
		''' SOE_UsuarioSpecified raises an event just as setting SOE_Usuario does.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Builds a new PropertyChangedEventArgs on each call. The string passed must match a
		''' public property name for bindings to pick up the change.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
End Namespace
