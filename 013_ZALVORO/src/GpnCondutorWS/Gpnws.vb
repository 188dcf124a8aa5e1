' Defines two data classes, renachED and origemMedidaAdmED, that XmlSerializer maps to and from
' XML elements in a fixed type namespace. Each class keeps plain backing fields behind properties,
' and every setter raises PropertyChanged. Each value-typed member has a Boolean ...Specified
' companion that is kept out of the XML. That companion decides whether the element is written,
' and it records whether the element was read, so callers must set both the value and its flag.
' Reference-typed members carry no flag and are omitted when Nothing. Output element order follows
' each property's Order value.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace GpnCondutorWS
	
	
	''' <summary>
	''' Holds one renachED record. A new instance serializes as an element with no children until
	''' values and their flags are set. Orders run 0 to 12. Once any member has an Order,
	''' XmlSerializer requires one on every serialized member, so an added property needs its own
	''' unused Order value.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
	Public Class renachED
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Defaults to 0, so a received 0 and a missing element look the same here unless
		''' codEventoFieldSpecified is checked.
		''' </summary>
		Private codEventoField As  Integer
		
		''' <summary>
		''' XmlSerializer sets this to True when a codEvento element is read. On writing, the
		''' element is emitted only while it is True: codEvento = 5 with this False produces no
		''' codEvento element at all.
		''' </summary>
		Private codEventoFieldSpecified As  Boolean
		
		Private codIndivField As  Integer
		
		Private codIndivFieldSpecified As  Boolean
		
		''' <summary>
		''' Long maps to xs:long, giving this code a wider range than the Integer codes around it.
		''' </summary>
		Private codProcessoPenalidadeField As  Long
		
		Private codProcessoPenalidadeFieldSpecified As  Boolean
		
		Private codTpProcessoPenalidadeField As  Integer
		
		Private codTpProcessoPenalidadeFieldSpecified As  Boolean
		
		''' <summary>
		''' Has no Specified pair because it is a reference type: a Nothing session is left out of
		''' the XML, and a missing element leaves this Nothing.
		''' </summary>
		Private dadosSessaoField As  sessionED
		
		''' <summary>
		''' Date members default to DateTime.MinValue when absent. Only
		''' dataFinalSuspensaoFieldSpecified tells whether the value came from the XML.
		''' </summary>
		Private dataFinalSuspensaoField As  Date
		
		Private dataFinalSuspensaoFieldSpecified As  Boolean
		
		Private dataInicioSuspensaoField As  Date
		
		Private dataInicioSuspensaoFieldSpecified As  Boolean
		
		''' <summary>
		''' SByte maps to xs:byte, so values are limited to -128 through 127.
		''' </summary>
		Private emiteCnhField As  SByte
		
		Private emiteCnhFieldSpecified As  Boolean
		
		''' <summary>
		''' A String member with no Specified flag, so the element is written whenever this is not
		''' Nothing.
		''' </summary>
		Private formRenachField As  String
		
		Private nroIntCumprCondutorField As  Integer
		
		Private nroIntCumprCondutorFieldSpecified As  Boolean
		
		Private samdInscrField As  Integer
		
		Private samdInscrFieldSpecified As  Boolean
		
		Private situacaoField As  SByte
		
		Private situacaoFieldSpecified As  Boolean
		
		''' <summary>
		''' Short maps to xs:short, limiting values to -32768 through 32767.
		''' </summary>
		Private tipoOrigemField As  Short
		
		Private tipoOrigemFieldSpecified As  Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property codEvento() As Integer
			Get
				Return Me.codEventoField
			End Get
			Set
				' The setter leaves codEventoSpecified untouched, so a value assigned here is
				' still dropped from the XML until the flag is set separately.
				Me.codEventoField = value
				' Raised on every assignment, including when the new value equals the old one.
				Me.RaisePropertyChanged("codEvento")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codEventoSpecified() As Boolean
			Get
				Return Me.codEventoFieldSpecified
			End Get
			Set
				' Setting the flag raises its own notification, so assigning a value and then its
				' flag raises two events in that order.
				Me.codEventoFieldSpecified = value
				Me.RaisePropertyChanged("codEventoSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property codIndiv() As Integer
			Get
				Return Me.codIndivField
			End Get
			Set
				Me.codIndivField = value
				Me.RaisePropertyChanged("codIndiv")
			End Set
		End Property
		
		'''<remarks/>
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
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property codProcessoPenalidade() As Long
			Get
				Return Me.codProcessoPenalidadeField
			End Get
			Set
				' Like the other setters, this accepts any Long without range checks and leaves
				' codProcessoPenalidadeSpecified as it was.
				Me.codProcessoPenalidadeField = value
				Me.RaisePropertyChanged("codProcessoPenalidade")
			End Set
		End Property
		
		'''<remarks/>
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
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property codTpProcessoPenalidade() As Integer
			Get
				Return Me.codTpProcessoPenalidadeField
			End Get
			Set
				Me.codTpProcessoPenalidadeField = value
				Me.RaisePropertyChanged("codTpProcessoPenalidade")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codTpProcessoPenalidadeSpecified() As Boolean
			Get
				Return Me.codTpProcessoPenalidadeFieldSpecified
			End Get
			Set
				Me.codTpProcessoPenalidadeFieldSpecified = value
				Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property dadosSessao() As sessionED
			Get
				Return Me.dadosSessaoField
			End Get
			Set
				' Stores the reference as given. Changes made later inside the same sessionED
				' object do not raise PropertyChanged on this class.
				Me.dadosSessaoField = value
				Me.RaisePropertyChanged("dadosSessao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property dataFinalSuspensao() As Date
			Get
				Return Me.dataFinalSuspensaoField
			End Get
			Set
				' Written as xs:dateTime, so the time-of-day part travels with the date.
				Me.dataFinalSuspensaoField = value
				Me.RaisePropertyChanged("dataFinalSuspensao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property dataFinalSuspensaoSpecified() As Boolean
			Get
				Return Me.dataFinalSuspensaoFieldSpecified
			End Get
			Set
				Me.dataFinalSuspensaoFieldSpecified = value
				Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property dataInicioSuspensao() As Date
			Get
				Return Me.dataInicioSuspensaoField
			End Get
			Set
				Me.dataInicioSuspensaoField = value
				Me.RaisePropertyChanged("dataInicioSuspensao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property dataInicioSuspensaoSpecified() As Boolean
			Get
				Return Me.dataInicioSuspensaoFieldSpecified
			End Get
			Set
				Me.dataInicioSuspensaoFieldSpecified = value
				Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property emiteCnh() As SByte
			Get
				Return Me.emiteCnhField
			End Get
			Set
				' Any SByte is stored as is. No range of meaningful values is enforced here.
				Me.emiteCnhField = value
				Me.RaisePropertyChanged("emiteCnh")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property emiteCnhSpecified() As Boolean
			Get
				Return Me.emiteCnhFieldSpecified
			End Get
			Set
				Me.emiteCnhFieldSpecified = value
				Me.RaisePropertyChanged("emiteCnhSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property formRenach() As String
			Get
				Return Me.formRenachField
			End Get
			Set
				' Accepts any string, including Nothing, which removes the element from the next
				' serialization.
				Me.formRenachField = value
				Me.RaisePropertyChanged("formRenach")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property nroIntCumprCondutor() As Integer
			Get
				Return Me.nroIntCumprCondutorField
			End Get
			Set
				Me.nroIntCumprCondutorField = value
				Me.RaisePropertyChanged("nroIntCumprCondutor")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property nroIntCumprCondutorSpecified() As Boolean
			Get
				Return Me.nroIntCumprCondutorFieldSpecified
			End Get
			Set
				Me.nroIntCumprCondutorFieldSpecified = value
				Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property samdInscr() As Integer
			Get
				Return Me.samdInscrField
			End Get
			Set
				Me.samdInscrField = value
				Me.RaisePropertyChanged("samdInscr")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property samdInscrSpecified() As Boolean
			Get
				Return Me.samdInscrFieldSpecified
			End Get
			Set
				Me.samdInscrFieldSpecified = value
				Me.RaisePropertyChanged("samdInscrSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property situacao() As SByte
			Get
				Return Me.situacaoField
			End Get
			Set
				Me.situacaoField = value
				Me.RaisePropertyChanged("situacao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property situacaoSpecified() As Boolean
			Get
				Return Me.situacaoFieldSpecified
			End Get
			Set
				Me.situacaoFieldSpecified = value
				Me.RaisePropertyChanged("situacaoSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property tipoOrigem() As Short
			Get
				Return Me.tipoOrigemField
			End Get
			Set
				' Stores the value without touching tipoOrigemFieldSpecified. Both must be set for
				' tipoOrigem to appear in the output.
				Me.tipoOrigemField = value
				Me.RaisePropertyChanged("tipoOrigem")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property tipoOrigemSpecified() As Boolean
			Get
				Return Me.tipoOrigemFieldSpecified
			End Get
			Set
				' Last flag in Order sequence; clearing it after a read makes a later write drop
				' tipoOrigem even though the value stays in the field.
				Me.tipoOrigemFieldSpecified = value
				Me.RaisePropertyChanged("tipoOrigemSpecified")
			End Set
		End Property
		
		''' <summary>
		''' Each class declares its own event and raiser because both inherit only from Object.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' RaiseEvent does nothing when no handler is attached, so the setters work without
			' listeners. Handlers run synchronously, before the setter returns.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
	Public Class origemMedidaAdmED
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Starts origemMedidaAdmED, whose members use Orders 0 to 4. This nested object, the
		''' session, and the two strings are omitted when Nothing.
		''' </summary>
		Private controlePropriedadesField As  controlePropriedadesOrg
		
		Private dadosSessaoField As  sessionED
		
		Private descricaoField As  String
		
		''' <summary>
		''' Kept as a free string rather than a Boolean, so whatever text arrives is stored
		''' unchanged.
		''' </summary>
		Private indAtivoField As  String
		
		Private nroIntOrigemMedAdmField As  Integer
		
		''' <summary>
		''' The only value-typed member of this class, hence its only Specified flag.
		''' nroIntOrigemMedAdm = 0 with this False omits the id element entirely.
		''' </summary>
		Private nroIntOrigemMedAdmFieldSpecified As  Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property controlePropriedades() As controlePropriedadesOrg
			Get
				Return Me.controlePropriedadesField
			End Get
			Set
				' Holds the assigned object by reference. Edits made inside it are not reported
				' through this class's event.
				Me.controlePropriedadesField = value
				Me.RaisePropertyChanged("controlePropriedades")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property dadosSessao() As sessionED
			Get
				Return Me.dadosSessaoField
			End Get
			Set
				Me.dadosSessaoField = value
				Me.RaisePropertyChanged("dadosSessao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property descricao() As String
			Get
				Return Me.descricaoField
			End Get
			Set
				Me.descricaoField = value
				Me.RaisePropertyChanged("descricao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property indAtivo() As String
			Get
				Return Me.indAtivoField
			End Get
			Set
				Me.indAtivoField = value
				Me.RaisePropertyChanged("indAtivo")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
		Public Property nroIntOrigemMedAdm() As Integer
			Get
				Return Me.nroIntOrigemMedAdmField
			End Get
			Set
				' Does not set nroIntOrigemMedAdmSpecified, so an id assigned here alone is not
				' serialized.
				Me.nroIntOrigemMedAdmField = value
				Me.RaisePropertyChanged("nroIntOrigemMedAdm")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property nroIntOrigemMedAdmSpecified() As Boolean
			Get
				Return Me.nroIntOrigemMedAdmFieldSpecified
			End Get
			Set
				' Raises a second, separate notification after any value change made by the
				' caller.
				Me.nroIntOrigemMedAdmFieldSpecified = value
				Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
			End Set
		End Property
		
		''' <summary>
		''' Serves the same role as renachED's event. Subscribers get the property name string,
		''' including the ...Specified names.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' Same synchronous, no-handler-safe raise as in renachED. The sender is this instance.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
