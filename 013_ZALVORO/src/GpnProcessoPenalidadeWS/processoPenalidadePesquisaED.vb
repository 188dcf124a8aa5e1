' Carries the criteria and results of a penalty-process search as an XML-serializable object for a
' web service exchange, extending processoPenalidadeED with a search tab, three date windows,
' filters, result lists and per-category process counts. Every property reads and writes one
' private backing field, and each setter then calls the inherited RaisePropertyChanged with the
' property's own name, so listeners see every assignment. Most value-typed members come in pairs:
' the value itself and an XmlIgnore'd Specified flag. XmlSerializer checks that flag to decide
' whether to write the element, and sets it when the element is read. Callers must therefore set
' both halves of a pair, because assigning only the value leaves its element out of the outgoing
' XML. The Order arguments fix this class's element sequence from 0 to 46, and these elements
' follow those of the base type.
Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' These attributes let the type be serialized by XmlSerializer under the XML type namespace
    ''' given here, and also by runtime serialization. DebuggerStepThrough makes the debugger step
    ''' over these one-line accessors. DesignerCategory("code") stops design tools from treating the
    ''' class as a designer component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadePesquisaED
        Inherits processoPenalidadeED
        
        ''' <summary>
        ''' Holds the selected search tab. As an enum, its default is the enum's zero value, so the
        ''' separate flag below is the only way to tell "no tab sent" apart from a tab that really
        ''' has that value.
        ''' </summary>
        Private abaPesquisaField As abaPesquisaProcessoPenalidadeEnum
        
        ''' <summary>
        ''' First of the Specified flags. Like the others, it starts False, so a new instance writes
        ''' none of the flagged elements until the caller sets each matching flag to True.
        ''' </summary>
        Private abaPesquisaFieldSpecified As Boolean
        
        Private codOatKsit521Field As Integer
        
        Private codOatKsit521FieldSpecified As Boolean
        
        ''' <summary>
        ''' Date fields start at Date.MinValue. While the matching flag is False, that default never
        ''' reaches the XML. After deserialization a missing date still reads as MinValue, so code
        ''' that reads it must check the flag rather than the date.
        ''' </summary>
        Private dataFinalField As Date
        
        Private dataFinalFieldSpecified As Boolean
        
        Private dataFinalCriterioField As Date
        
        Private dataFinalCriterioFieldSpecified As Boolean
        
        Private dataFinalMigracaoField As Date
        
        Private dataFinalMigracaoFieldSpecified As Boolean
        
        Private dataInicialField As Date
        
        Private dataInicialFieldSpecified As Boolean
        
        Private dataInicialCriterioField As Date
        
        Private dataInicialCriterioFieldSpecified As Boolean
        
        Private dataInicialMigracaoField As Date
        
        Private dataInicialMigracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members like this one have no Specified flag. Leaving the field as
        ''' Nothing is what keeps the element out of the output.
        ''' </summary>
        Private eventoEDField As eventoED
        
        Private indAtualSelecionadoField As Boolean
        
        Private indAtualSelecionadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized as a nested element of type stringBuilder. While it is Nothing, no element is
        ''' written, and the getter hands out the stored reference itself.
        ''' </summary>
        Private mensagemRetornoField As stringBuilder
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        Private nroIntOrigemAdmField As Integer
        
        Private nroIntOrigemAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' String member without a flag, so only Nothing keeps the element out of the XML.
        ''' </summary>
        Private nsuAinfrKsit521Field As String
        
        ''' <summary>
        ''' Integer with a flag. The flag is what separates an explicit 0 from "not sent", since
        ''' both leave this field at 0.
        ''' </summary>
        Private percentualLimiteVelocidadeField As Integer
        
        Private percentualLimiteVelocidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array fields are stored and returned by reference. Changing an item inside the array
        ''' therefore raises no change notification; only assigning a whole new array through the
        ''' property does.
        ''' </summary>
        Private pesquisaProcessoListaField() As pesquisaProcessoED
        
        ''' <summary>
        ''' ppLista and ppListaPGU share the item type processoPenalidadeED, the base of this class.
        ''' They are written under different element names, so the two lists stay distinct in the
        ''' XML.
        ''' </summary>
        Private ppListaField() As processoPenalidadeED
        
        Private ppListaPGUField() As processoPenalidadeED
        
        Private qtdMinimaPontosField As Integer
        
        Private qtdMinimaPontosFieldSpecified As Boolean
        
        Private qtdProcessosAInstaurarField As Integer
        
        Private qtdProcessosAInstaurarFieldSpecified As Boolean
        
        Private qtdProcessosCDD162Field As Integer
        
        Private qtdProcessosCDD162FieldSpecified As Boolean
        
        Private qtdProcessosCDD162CriadosAnteriormenteField As Integer
        
        Private qtdProcessosCDD162CriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosCDDReincidenciaField As Integer
        
        Private qtdProcessosCDDReincidenciaFieldSpecified As Boolean
        
        Private qtdProcessosCDDReincidenciaCriadosAnteriormenteField As Integer
        
        Private qtdProcessosCDDReincidenciaCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosRenainfField As Integer
        
        Private qtdProcessosRenainfFieldSpecified As Boolean
        
        Private qtdProcessosRenainfCriadosAnteriormenteField As Integer
        
        Private qtdProcessosRenainfCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosSDDI165ARecusaField As Integer
        
        Private qtdProcessosSDDI165ARecusaFieldSpecified As Boolean
        
        Private qtdProcessosSDDI244IField As Integer
        
        Private qtdProcessosSDDI244IFieldSpecified As Boolean
        
        Private qtdProcessosSDDI244IIField As Integer
        
        Private qtdProcessosSDDI244IIFieldSpecified As Boolean
        
        Private qtdProcessosSDDI244IIIField As Integer
        
        Private qtdProcessosSDDI244IIIFieldSpecified As Boolean
        
        Private qtdProcessosSDDI244IVField As Integer
        
        Private qtdProcessosSDDI244IVFieldSpecified As Boolean
        
        Private qtdProcessosSDDI244VField As Integer
        
        Private qtdProcessosSDDI244VFieldSpecified As Boolean
        
        Private qtdProcessosSDDIBloqueioField As Integer
        
        Private qtdProcessosSDDIBloqueioFieldSpecified As Boolean
        
        Private qtdProcessosSDDIBloqueioCriadosAnteriormenteField As Integer
        
        Private qtdProcessosSDDIBloqueioCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosSDDIembriaguezField As Integer
        
        Private qtdProcessosSDDIembriaguezFieldSpecified As Boolean
        
        Private qtdProcessosSDDIembriaguezCriadosAnteriormenteField As Integer
        
        Private qtdProcessosSDDIembriaguezCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosSDDIrachaField As Integer
        
        Private qtdProcessosSDDIrachaFieldSpecified As Boolean
        
        Private qtdProcessosSDDIrachaCriadosAnteriormenteField As Integer
        
        Private qtdProcessosSDDIrachaCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosSDDIvelocidadeField As Integer
        
        Private qtdProcessosSDDIvelocidadeFieldSpecified As Boolean
        
        Private qtdProcessosSDDIvelocidadeCriadosAnteriormenteField As Integer
        
        Private qtdProcessosSDDIvelocidadeCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosSDDPField As Integer
        
        Private qtdProcessosSDDPFieldSpecified As Boolean
        
        Private qtdProcessosSDDPCriadosAnteriormenteField As Integer
        
        Private qtdProcessosSDDPCriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdTotalProcessosAInstaurarField As Integer
        
        Private qtdTotalProcessosAInstaurarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean without a flag, so it is always written. If never set, it goes out as False, and
        ''' a receiver cannot tell "unset" apart from an explicit False.
        ''' </summary>
        Private renainfField As Boolean
        
        Private samdInfracaoInicialField As Integer
        
        Private samdInfracaoInicialFieldSpecified As Boolean
        
        Private situacaoProcessoField As Integer
        
        Private situacaoProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like renainf, this Boolean has no flag, so it is always written, as False if never set.
        ''' It is the last element of this class (Order 46).
        ''' </summary>
        Private ultimaListaBatchField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abaPesquisa() As abaPesquisaProcessoPenalidadeEnum
            Get
                ' Returns the stored tab even when abaPesquisaSpecified is False. The flag only
                ' affects serialization, not what this getter reports.
                Return Me.abaPesquisaField
            End Get
            Set
                Me.abaPesquisaField = value
                ' The notification fires on every assignment, even one that repeats the current
                ' value. It also fires while XmlSerializer fills an instance during
                ' deserialization, because the serializer assigns through these setters.
                Me.RaisePropertyChanged("abaPesquisa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property abaPesquisaSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the
                ' naming pattern member name plus "Specified" and checks it before writing
                ' abaPesquisa.
                Return Me.abaPesquisaFieldSpecified
            End Get
            Set
                ' Setting the flag without ever assigning abaPesquisa still writes an element,
                ' carrying the field's current content, which is the enum's zero value on a new
                ' instance.
                Me.abaPesquisaFieldSpecified = value
                ' Flag changes are announced under the flag's own name. A listener that watches
                ' only "abaPesquisa" will not notice when the element is switched on or off.
                Me.RaisePropertyChanged("abaPesquisaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOatKsit521() As Integer
            Get
                ' Worked case: with codOatKsit521 = 0 and codOatKsit521Specified = True, an
                ' element holding 0 is written. With the flag left False, nothing is written, and
                ' the reader ends up with 0 and a False flag.
                Return Me.codOatKsit521Field
            End Get
            Set
                ' Assigning a value does not touch codOatKsit521FieldSpecified. The caller has to
                ' turn the flag on separately, or the value silently stays out of the request.
                Me.codOatKsit521Field = value
                Me.RaisePropertyChanged("codOatKsit521")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatKsit521Specified() As Boolean
            Get
                Return Me.codOatKsit521FieldSpecified
            End Get
            Set
                Me.codOatKsit521FieldSpecified = value
                Me.RaisePropertyChanged("codOatKsit521Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataFinal() As Date
            Get
                ' No XmlElement DataType narrows this Date, so XmlSerializer writes it in its
                ' default date-and-time form, not as a bare date.
                Return Me.dataFinalField
            End Get
            Set
                ' Nothing here compares dataFinal with dataInicial. A final date earlier than the
                ' initial one is stored and sent exactly as given.
                Me.dataFinalField = value
                Me.RaisePropertyChanged("dataFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalSpecified() As Boolean
            Get
                Return Me.dataFinalFieldSpecified
            End Get
            Set
                ' Each of the three date windows (plain, Criterio, Migracao) has separate flags
                ' for its start and end. For example, sending only the Criterio window means
                ' setting dataInicialCriterioSpecified and dataFinalCriterioSpecified to True and
                ' leaving the other four flags False.
                Me.dataFinalFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataFinalCriterio() As Date
            Get
                ' The Order values put the three final dates (2 to 4) ahead of the three initial
                ' dates (5 to 7) in the XML. Reordering the properties in source changes nothing,
                ' but changing an Order number changes the element sequence.
                Return Me.dataFinalCriterioField
            End Get
            Set
                Me.dataFinalCriterioField = value
                Me.RaisePropertyChanged("dataFinalCriterio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalCriterioSpecified() As Boolean
            Get
                Return Me.dataFinalCriterioFieldSpecified
            End Get
            Set
                Me.dataFinalCriterioFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalCriterioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataFinalMigracao() As Date
            Get
                ' Like the other dates, returns Date.MinValue when it was never assigned or when
                ' the incoming XML left the element out.
                Return Me.dataFinalMigracaoField
            End Get
            Set
                Me.dataFinalMigracaoField = value
                Me.RaisePropertyChanged("dataFinalMigracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalMigracaoSpecified() As Boolean
            Get
                Return Me.dataFinalMigracaoFieldSpecified
            End Get
            Set
                Me.dataFinalMigracaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalMigracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataInicial() As Date
            Get
                ' The window's start is independent of its end. Sending a start with no end, or
                ' the reverse, just means turning on one flag and not the other.
                Return Me.dataInicialField
            End Get
            Set
                Me.dataInicialField = value
                Me.RaisePropertyChanged("dataInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicialSpecified() As Boolean
            Get
                Return Me.dataInicialFieldSpecified
            End Get
            Set
                ' Flag for dataInicial. It is kept separate from dataInicialCriterioFieldSpecified
                ' and dataInicialMigracaoFieldSpecified, so switching on one window never sends
                ' another.
                Me.dataInicialFieldSpecified = value
                Me.RaisePropertyChanged("dataInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataInicialCriterio() As Date
            Get
                Return Me.dataInicialCriterioField
            End Get
            Set
                Me.dataInicialCriterioField = value
                Me.RaisePropertyChanged("dataInicialCriterio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicialCriterioSpecified() As Boolean
            Get
                Return Me.dataInicialCriterioFieldSpecified
            End Get
            Set
                Me.dataInicialCriterioFieldSpecified = value
                Me.RaisePropertyChanged("dataInicialCriterioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataInicialMigracao() As Date
            Get
                ' Returns the stored migration start date, whatever the state of its flag.
                Return Me.dataInicialMigracaoField
            End Get
            Set
                Me.dataInicialMigracaoField = value
                Me.RaisePropertyChanged("dataInicialMigracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicialMigracaoSpecified() As Boolean
            Get
                Return Me.dataInicialMigracaoFieldSpecified
            End Get
            Set
                Me.dataInicialMigracaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicialMigracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property eventoED() As eventoED
            Get
                ' Returns the stored eventoED reference itself, so a caller who changes that
                ' object's members changes what this instance will serialize, and no notification
                ' is raised here.
                Return Me.eventoEDField
            End Get
            Set
                ' Assigning Nothing is the only way to drop the eventoED element, because there is
                ' no Specified flag for it.
                Me.eventoEDField = value
                Me.RaisePropertyChanged("eventoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtualSelecionado() As Boolean
            Get
                ' Unlike renainf and ultimaListaBatch, this Boolean has a flag. False with the
                ' flag on is sent as False, while an unset value is not sent at all.
                Return Me.indAtualSelecionadoField
            End Get
            Set
                Me.indAtualSelecionadoField = value
                Me.RaisePropertyChanged("indAtualSelecionado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAtualSelecionadoSpecified() As Boolean
            Get
                Return Me.indAtualSelecionadoFieldSpecified
            End Get
            Set
                ' When indAtualSelecionadoSpecified is True, indAtualSelecionado is written even
                ' if it is still False.
                Me.indAtualSelecionadoFieldSpecified = value
                Me.RaisePropertyChanged("indAtualSelecionadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property mensagemRetorno() As stringBuilder
            Get
                ' Returns the stored reference. Changes made to the returned object go straight
                ' into this instance without a notification.
                Return Me.mensagemRetornoField
            End Get
            Set
                Me.mensagemRetornoField = value
                Me.RaisePropertyChanged("mensagemRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                ' Integer paired with a flag. Its meaning is not interpreted anywhere in this
                ' class.
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                ' Turning this flag on sends nroIntMotEncerrPenl, including 0 if it was never
                ' assigned.
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntOrigemAdm() As Integer
            Get
                ' Another integer with a flag. Its value is stored without any range check.
                Return Me.nroIntOrigemAdmField
            End Get
            Set
                Me.nroIntOrigemAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrigemAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemAdmFieldSpecified
            End Get
            Set
                Me.nroIntOrigemAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nsuAinfrKsit521() As String
            Get
                ' Returns the stored string. Nothing here trims, validates or formats it.
                Return Me.nsuAinfrKsit521Field
            End Get
            Set
                Me.nsuAinfrKsit521Field = value
                Me.RaisePropertyChanged("nsuAinfrKsit521")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property percentualLimiteVelocidade() As Integer
            Get
                ' Stored as a plain Integer with no bounds. A negative or very large percentage is
                ' kept and sent unchanged.
                Return Me.percentualLimiteVelocidadeField
            End Get
            Set
                Me.percentualLimiteVelocidadeField = value
                Me.RaisePropertyChanged("percentualLimiteVelocidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percentualLimiteVelocidadeSpecified() As Boolean
            Get
                Return Me.percentualLimiteVelocidadeFieldSpecified
            End Get
            Set
                ' Must be True for percentualLimiteVelocidade to appear in the XML.
                Me.percentualLimiteVelocidadeFieldSpecified = value
                Me.RaisePropertyChanged("percentualLimiteVelocidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pesquisaProcessoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=15)>  _
        Public Property pesquisaProcessoLista() As pesquisaProcessoED()
            Get
                ' With XmlElement on an array, each item is written as its own
                ' pesquisaProcessoLista element directly under this object, with no wrapping list
                ' element. IsNullable:=True makes a Nothing item come out as a nil-marked element
                ' instead of being skipped, so item positions survive the round trip.
                Return Me.pesquisaProcessoListaField
            End Get
            Set
                ' Replacing the array raises the notification. Writing into an index of the
                ' current array does not.
                Me.pesquisaProcessoListaField = value
                Me.RaisePropertyChanged("pesquisaProcessoLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ppLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property ppLista() As processoPenalidadeED()
            Get
                ' Returns the live array, so a caller that changes its items changes what will be
                ' serialized.
                Return Me.ppListaField
            End Get
            Set
                ' ppLista is written as repeated ppLista elements. Assigning Nothing writes none
                ' of them.
                Me.ppListaField = value
                Me.RaisePropertyChanged("ppLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ppListaPGU", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property ppListaPGU() As processoPenalidadeED()
            Get
                ' Returns the same array that was last assigned, which may be Nothing.
                Return Me.ppListaPGUField
            End Get
            Set
                ' Kept entirely separate from ppLista. Filling one list does not fill or clear the
                ' other.
                Me.ppListaPGUField = value
                Me.RaisePropertyChanged("ppListaPGU")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property qtdMinimaPontos() As Integer
            Get
                ' Minimum points value with a flag. Worked case: 0 with the flag on is sent as 0,
                ' while the flag off sends nothing.
                Return Me.qtdMinimaPontosField
            End Get
            Set
                Me.qtdMinimaPontosField = value
                Me.RaisePropertyChanged("qtdMinimaPontos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMinimaPontosSpecified() As Boolean
            Get
                Return Me.qtdMinimaPontosFieldSpecified
            End Get
            Set
                Me.qtdMinimaPontosFieldSpecified = value
                Me.RaisePropertyChanged("qtdMinimaPontosSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property qtdProcessosAInstaurar() As Integer
            Get
                ' Stored independently of the per-category counts below. Nothing here derives it
                ' from them.
                Return Me.qtdProcessosAInstaurarField
            End Get
            Set
                Me.qtdProcessosAInstaurarField = value
                Me.RaisePropertyChanged("qtdProcessosAInstaurar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosAInstaurarSpecified() As Boolean
            Get
                Return Me.qtdProcessosAInstaurarFieldSpecified
            End Get
            Set
                Me.qtdProcessosAInstaurarFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosAInstaurarSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property qtdProcessosCDD162() As Integer
            Get
                ' Each category count comes in a pair with a CriadosAnteriormente count, and each
                ' half has its own flag. Sending qtdProcessosCDD162 = 5 and
                ' qtdProcessosCDD162CriadosAnteriormente = 2 takes both flags set to True; with
                ' only one flag on, the other number never reaches the receiver.
                Return Me.qtdProcessosCDD162Field
            End Get
            Set
                Me.qtdProcessosCDD162Field = value
                Me.RaisePropertyChanged("qtdProcessosCDD162")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosCDD162Specified() As Boolean
            Get
                Return Me.qtdProcessosCDD162FieldSpecified
            End Get
            Set
                Me.qtdProcessosCDD162FieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosCDD162Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property qtdProcessosCDD162CriadosAnteriormente() As Integer
            Get
                ' The previously-created count is stored as given. Nothing checks it against
                ' qtdProcessosCDD162, so it can exceed that count.
                Return Me.qtdProcessosCDD162CriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosCDD162CriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosCDD162CriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosCDD162CriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosCDD162CriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosCDD162CriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosCDD162CriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property qtdProcessosCDDReincidencia() As Integer
            Get
                ' A count with its own flag, paired with the CriadosAnteriormente count that
                ' follows it.
                Return Me.qtdProcessosCDDReincidenciaField
            End Get
            Set
                Me.qtdProcessosCDDReincidenciaField = value
                Me.RaisePropertyChanged("qtdProcessosCDDReincidencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosCDDReincidenciaSpecified() As Boolean
            Get
                Return Me.qtdProcessosCDDReincidenciaFieldSpecified
            End Get
            Set
                Me.qtdProcessosCDDReincidenciaFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosCDDReincidenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property qtdProcessosCDDReincidenciaCriadosAnteriormente() As Integer
            Get
                ' Independent of qtdProcessosCDDReincidencia. Changing either one leaves the other
                ' untouched.
                Return Me.qtdProcessosCDDReincidenciaCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosCDDReincidenciaCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosCDDReincidenciaCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosCDDReincidenciaCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosCDDReincidenciaCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosCDDReincidenciaCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosCDDReincidenciaCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property qtdProcessosRenainf() As Integer
            Get
                ' This count is unrelated to the renainf Boolean at Order 43. Setting one does not
                ' change the other.
                Return Me.qtdProcessosRenainfField
            End Get
            Set
                Me.qtdProcessosRenainfField = value
                Me.RaisePropertyChanged("qtdProcessosRenainf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosRenainfSpecified() As Boolean
            Get
                Return Me.qtdProcessosRenainfFieldSpecified
            End Get
            Set
                Me.qtdProcessosRenainfFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosRenainfSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property qtdProcessosRenainfCriadosAnteriormente() As Integer
            Get
                ' Paired with qtdProcessosRenainf, with a separate flag of its own.
                Return Me.qtdProcessosRenainfCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosRenainfCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosRenainfCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosRenainfCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosRenainfCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosRenainfCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosRenainfCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property qtdProcessosSDDI165ARecusa() As Integer
            Get
                ' Unlike most category counts here, this one has no CriadosAnteriormente partner.
                Return Me.qtdProcessosSDDI165ARecusaField
            End Get
            Set
                Me.qtdProcessosSDDI165ARecusaField = value
                Me.RaisePropertyChanged("qtdProcessosSDDI165ARecusa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDI165ARecusaSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDI165ARecusaFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDI165ARecusaFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDI165ARecusaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property qtdProcessosSDDI244I() As Integer
            Get
                Return Me.qtdProcessosSDDI244IField
            End Get
            Set
                Me.qtdProcessosSDDI244IField = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244I")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDI244ISpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDI244IFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDI244IFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244ISpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property qtdProcessosSDDI244II() As Integer
            Get
                ' A count with its own flag. It is never summed with its siblings in this class.
                Return Me.qtdProcessosSDDI244IIField
            End Get
            Set
                Me.qtdProcessosSDDI244IIField = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244II")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDI244IISpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDI244IIFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDI244IIFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244IISpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property qtdProcessosSDDI244III() As Integer
            Get
                ' Stored and returned as assigned, with no lower bound, so negative counts pass
                ' through.
                Return Me.qtdProcessosSDDI244IIIField
            End Get
            Set
                Me.qtdProcessosSDDI244IIIField = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244III")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDI244IIISpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDI244IIIFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDI244IIIFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244IIISpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property qtdProcessosSDDI244IV() As Integer
            Get
                ' Same pattern as the other 244 counts: the value and the flag are set separately.
                Return Me.qtdProcessosSDDI244IVField
            End Get
            Set
                Me.qtdProcessosSDDI244IVField = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244IV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDI244IVSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDI244IVFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDI244IVFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244IVSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property qtdProcessosSDDI244V() As Integer
            Get
                ' Last of the 244 series, at Order 31.
                Return Me.qtdProcessosSDDI244VField
            End Get
            Set
                Me.qtdProcessosSDDI244VField = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244V")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDI244VSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDI244VFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDI244VFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDI244VSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property qtdProcessosSDDIBloqueio() As Integer
            Get
                ' Category count with a CriadosAnteriormente partner at Order 33.
                Return Me.qtdProcessosSDDIBloqueioField
            End Get
            Set
                Me.qtdProcessosSDDIBloqueioField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIBloqueio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIBloqueioSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIBloqueioFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIBloqueioFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIBloqueioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property qtdProcessosSDDIBloqueioCriadosAnteriormente() As Integer
            Get
                ' Stored without any relation to qtdProcessosSDDIBloqueio.
                Return Me.qtdProcessosSDDIBloqueioCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosSDDIBloqueioCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIBloqueioCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIBloqueioCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIBloqueioCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIBloqueioCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIBloqueioCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property qtdProcessosSDDIembriaguez() As Integer
            Get
                ' Count with its own flag, paired with the CriadosAnteriormente value that follows
                ' it.
                Return Me.qtdProcessosSDDIembriaguezField
            End Get
            Set
                Me.qtdProcessosSDDIembriaguezField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIembriaguez")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIembriaguezSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIembriaguezFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIembriaguezFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIembriaguezSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property qtdProcessosSDDIembriaguezCriadosAnteriormente() As Integer
            Get
                ' Set independently. The caller is responsible for keeping it consistent with
                ' qtdProcessosSDDIembriaguez.
                Return Me.qtdProcessosSDDIembriaguezCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosSDDIembriaguezCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIembriaguezCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIembriaguezCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIembriaguezCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIembriaguezCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIembriaguezCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property qtdProcessosSDDIracha() As Integer
            Get
                ' Category count at Order 36, with its previously-created counterpart at 37.
                Return Me.qtdProcessosSDDIrachaField
            End Get
            Set
                Me.qtdProcessosSDDIrachaField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIracha")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIrachaSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIrachaFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIrachaFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIrachaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property qtdProcessosSDDIrachaCriadosAnteriormente() As Integer
            Get
                ' Stored as given, with its own flag.
                Return Me.qtdProcessosSDDIrachaCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosSDDIrachaCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIrachaCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIrachaCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIrachaCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIrachaCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIrachaCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property qtdProcessosSDDIvelocidade() As Integer
            Get
                ' This count is unrelated to percentualLimiteVelocidade. Changing the percentage
                ' does not recalculate it.
                Return Me.qtdProcessosSDDIvelocidadeField
            End Get
            Set
                Me.qtdProcessosSDDIvelocidadeField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIvelocidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIvelocidadeSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIvelocidadeFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIvelocidadeFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIvelocidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property qtdProcessosSDDIvelocidadeCriadosAnteriormente() As Integer
            Get
                ' Paired with qtdProcessosSDDIvelocidade, with a separate flag.
                Return Me.qtdProcessosSDDIvelocidadeCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosSDDIvelocidadeCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosSDDIvelocidadeCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDIvelocidadeCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDIvelocidadeCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDIvelocidadeCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDIvelocidadeCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property qtdProcessosSDDP() As Integer
            Get
                ' Last category pair before the total. It sits at Order 40, with its partner at
                ' 41.
                Return Me.qtdProcessosSDDPField
            End Get
            Set
                Me.qtdProcessosSDDPField = value
                Me.RaisePropertyChanged("qtdProcessosSDDP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDPSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDPFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDPFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDPSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property qtdProcessosSDDPCriadosAnteriormente() As Integer
            Get
                ' Independent of qtdProcessosSDDP, and it needs its own flag to be sent.
                Return Me.qtdProcessosSDDPCriadosAnteriormenteField
            End Get
            Set
                Me.qtdProcessosSDDPCriadosAnteriormenteField = value
                Me.RaisePropertyChanged("qtdProcessosSDDPCriadosAnteriormente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdProcessosSDDPCriadosAnteriormenteSpecified() As Boolean
            Get
                Return Me.qtdProcessosSDDPCriadosAnteriormenteFieldSpecified
            End Get
            Set
                Me.qtdProcessosSDDPCriadosAnteriormenteFieldSpecified = value
                Me.RaisePropertyChanged("qtdProcessosSDDPCriadosAnteriormenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property qtdTotalProcessosAInstaurar() As Integer
            Get
                ' No setter in this class adds the category counts into this total. It holds
                ' whatever was last assigned. For example, setting qtdProcessosCDD162 = 3 and
                ' qtdProcessosSDDP = 2 leaves this at 0 until the caller assigns it.
                Return Me.qtdTotalProcessosAInstaurarField
            End Get
            Set
                Me.qtdTotalProcessosAInstaurarField = value
                Me.RaisePropertyChanged("qtdTotalProcessosAInstaurar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdTotalProcessosAInstaurarSpecified() As Boolean
            Get
                Return Me.qtdTotalProcessosAInstaurarFieldSpecified
            End Get
            Set
                ' Without this flag the total is left out even when it is non-zero.
                Me.qtdTotalProcessosAInstaurarFieldSpecified = value
                Me.RaisePropertyChanged("qtdTotalProcessosAInstaurarSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property renainf() As Boolean
            Get
                ' Written on every serialization because there is no flag. Never assigned, it
                ' reads and is sent as False.
                Return Me.renainfField
            End Get
            Set
                Me.renainfField = value
                Me.RaisePropertyChanged("renainf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property samdInfracaoInicial() As Integer
            Get
                ' Integer with a flag, stored without validation.
                Return Me.samdInfracaoInicialField
            End Get
            Set
                Me.samdInfracaoInicialField = value
                Me.RaisePropertyChanged("samdInfracaoInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfracaoInicialSpecified() As Boolean
            Get
                Return Me.samdInfracaoInicialFieldSpecified
            End Get
            Set
                Me.samdInfracaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("samdInfracaoInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property situacaoProcesso() As Integer
            Get
                ' Integer status filter with a flag. It lives in this derived class, separate from
                ' anything the base type may hold.
                Return Me.situacaoProcessoField
            End Get
            Set
                Me.situacaoProcessoField = value
                Me.RaisePropertyChanged("situacaoProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoProcessoSpecified() As Boolean
            Get
                Return Me.situacaoProcessoFieldSpecified
            End Get
            Set
                ' With this flag False, situacaoProcesso is dropped, and a reader sees 0 whatever
                ' value the sender held.
                Me.situacaoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoProcessoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property ultimaListaBatch() As Boolean
            Get
                ' Always serialized as the final element of this class, and False when never set.
                Return Me.ultimaListaBatchField
            End Get
            Set
                Me.ultimaListaBatchField = value
                ' Like every setter here, it announces the change even when the same value is
                ' assigned again.
                Me.RaisePropertyChanged("ultimaListaBatch")
            End Set
        End Property
    End Class
    
End Namespace
