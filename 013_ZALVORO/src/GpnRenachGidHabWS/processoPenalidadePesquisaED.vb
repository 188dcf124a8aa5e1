' Carries the criteria and result counters of a penalty-process search as an XML data contract,
' adding its own elements after those of the inherited processoPenalidadeED. XmlSerializer drives
' it: on write it reads each public property in Order sequence, and on read it creates the object
' through the implicit parameterless constructor and assigns each element it finds through the
' matching setter. Every setter stores into its private backing field and then calls the inherited
' RaisePropertyChanged. The fields are therefore the only state, and every change, including one
' made by the serializer, produces a notification. No member computes, validates or relates one
' value to another.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRenachGidHabWS
    
    ''' <summary>
    ''' Serializable lets runtime formatters copy every private field, the Specified flags included,
    ''' without going through the setters, so a copy made that way raises no notifications.
    ''' XmlTypeAttribute puts the type name in the namespace given here, while each element below is
    ''' marked Unqualified and so is written without a namespace. DebuggerStepThrough makes the
    ''' debugger step over these accessors rather than into them. No constructor is declared, so
    ''' XmlSerializer calls the implicit public parameterless one. It leaves integers at 0, Booleans
    ''' at False, dates at Date.MinValue and references at Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadePesquisaED
        Inherits processoPenalidadeED
        
        ''' <summary>
        ''' Holds the enum value sent as abaPesquisa. XmlSerializer writes an enum as the text of
        ''' its member name, and an unset field holds whichever member equals zero, so that default
        ''' alone cannot show whether a caller chose it.
        ''' </summary>
        Private abaPesquisaField As abaPesquisaProcessoPenalidadeEnum
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with abaPesquisa purely by the name suffix Specified. When
        ''' the flag is False, the abaPesquisa element is skipped on write; on read, the serializer
        ''' sets it True only when the element is present. Storing abaPesquisa never changes this
        ''' flag, so a caller who assigns the value and forgets the flag sends nothing. Renaming
        ''' either member breaks the pairing without any compile error.
        ''' </summary>
        Private abaPesquisaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer fields cannot be Nothing, so the value alone cannot mark absence. For example,
        ''' with codOatKsit521Field at 0 and its flag True the element is written as 0, but at 7
        ''' with the flag False no element appears at all.
        ''' </summary>
        Private codOatKsit521Field As Integer
        
        Private codOatKsit521FieldSpecified As Boolean
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, and XmlSerializer writes a Date as an xs:dateTime.
        ''' Without the companion flag, every request would carry that minimum value for dataFinal.
        ''' </summary>
        Private dataFinalField As Date
        
        Private dataFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' dataFinalCriterio and dataInicialCriterio form a second range, independent of dataFinal
        ''' and dataInicial. Each end has its own flag, so a range can be sent open on one side by
        ''' leaving one flag False.
        ''' </summary>
        Private dataFinalCriterioField As Date
        
        Private dataFinalCriterioFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Migracao pair is a third such range. None of the three ranges is checked here for
        ''' its initial date preceding its final date, so a reversed range is stored and sent as
        ''' given.
        ''' </summary>
        Private dataFinalMigracaoField As Date
        
        Private dataFinalMigracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' dataInicial pairs with dataFinal. The Order values put all three final dates (Order 2 to
        ''' 4) before the three initial dates (Order 5 to 7), so in the XML the end of each range
        ''' appears before its start.
        ''' </summary>
        Private dataInicialField As Date
        
        Private dataInicialFieldSpecified As Boolean
        
        Private dataInicialCriterioField As Date
        
        Private dataInicialCriterioFieldSpecified As Boolean
        
        Private dataInicialMigracaoField As Date
        
        Private dataInicialMigracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as eventoED need no Specified partner. When the field is
        ''' Nothing the element is left out; otherwise the object is written as a nested element
        ''' with its own child elements.
        ''' </summary>
        Private eventoEDField As eventoED
        
        ''' <summary>
        ''' Backs a Boolean that, unlike renainf and ultimaListaBatch, has a Specified partner, so
        ''' False can either be sent explicitly or left out entirely.
        ''' </summary>
        Private indAtualSelecionadoField As Boolean
        
        Private indAtualSelecionadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the mensagemRetorno object. Like the other reference members, it is omitted on
        ''' write while Nothing, and after a read it stays Nothing if the message had no such
        ''' element.
        ''' </summary>
        Private mensagemRetornoField As stringBuilder
        
        ''' <summary>
        ''' nroIntMotEncerrPenl and nroIntOrigemAdm are plain Integer values with Specified
        ''' partners. No range or lookup check happens here, so any Integer, negative ones included,
        ''' is accepted and sent.
        ''' </summary>
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        Private nroIntOrigemAdmField As Integer
        
        Private nroIntOrigemAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string member without a Specified flag. Nothing omits the element, while an empty
        ''' string writes an empty element that reads back as an empty string, so the two cases stay
        ''' distinct across the wire.
        ''' </summary>
        Private nsuAinfrKsit521Field As String
        
        ''' <summary>
        ''' No bounds are applied: with the flag True, a value of 150 or of -10 is stored and
        ''' written exactly as given.
        ''' </summary>
        Private percentualLimiteVelocidadeField As Integer
        
        Private percentualLimiteVelocidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element arrays here are flattened: each item becomes its own pesquisaProcessoLista
        ''' element directly inside this type, with no wrapping list element, and an array that is
        ''' Nothing writes none.
        ''' </summary>
        Private pesquisaProcessoListaField() As pesquisaProcessoED
        
        ''' <summary>
        ''' ppLista and ppListaPGU share one item type but use different element names, and those
        ''' names are the only thing that keeps their items apart in the XML. Renaming either
        ''' element changes which list incoming items land in.
        ''' </summary>
        Private ppListaField() As processoPenalidadeED
        
        Private ppListaPGUField() As processoPenalidadeED
        
        ''' <summary>
        ''' This class only carries the number and compares nothing against it. For example,
        ''' qtdMinimaPontos = 20 with its flag left False writes no element, so the other side
        ''' receives no value at all.
        ''' </summary>
        Private qtdMinimaPontosField As Integer
        
        Private qtdMinimaPontosFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdProcessosAInstaurar and qtdTotalProcessosAInstaurar are separate fields; neither is
        ''' derived from the other or from the per-category counters below.
        ''' </summary>
        Private qtdProcessosAInstaurarField As Integer
        
        Private qtdProcessosAInstaurarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Most counters from here on come in a pair: a count and a matching CriadosAnteriormente
        ''' count, each with its own flag. They are stored and sent independently, so for instance
        ''' qtdProcessosCDD162 = 3 with qtdProcessosCDD162CriadosAnteriormente = 5 is accepted as
        ''' is.
        ''' </summary>
        Private qtdProcessosCDD162Field As Integer
        
        Private qtdProcessosCDD162FieldSpecified As Boolean
        
        Private qtdProcessosCDD162CriadosAnteriormenteField As Integer
        
        Private qtdProcessosCDD162CriadosAnteriormenteFieldSpecified As Boolean
        
        Private qtdProcessosCDDReincidenciaField As Integer
        
        Private qtdProcessosCDDReincidenciaFieldSpecified As Boolean
        
        Private qtdProcessosCDDReincidenciaCriadosAnteriormenteField As Integer
        
        Private qtdProcessosCDDReincidenciaCriadosAnteriormenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Renainf counters are unrelated in code to the renainf Boolean near the end of the
        ''' type; setting one does not change the other.
        ''' </summary>
        Private qtdProcessosRenainfField As Integer
        
        Private qtdProcessosRenainfFieldSpecified As Boolean
        
        Private qtdProcessosRenainfCriadosAnteriormenteField As Integer
        
        Private qtdProcessosRenainfCriadosAnteriormenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdProcessosSDDI165ARecusa has no CriadosAnteriormente partner, unlike the pairs before
        ''' and after it.
        ''' </summary>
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
        
        ''' <summary>
        ''' The Bloqueio count and its CriadosAnteriormente partner are written one after the other
        ''' (Order 32 and 33), each only when its own flag is True. Either one can therefore appear
        ''' without the other.
        ''' </summary>
        Private qtdProcessosSDDIBloqueioField As Integer
        
        Private qtdProcessosSDDIBloqueioFieldSpecified As Boolean
        
        Private qtdProcessosSDDIBloqueioCriadosAnteriormenteField As Integer
        
        Private qtdProcessosSDDIBloqueioCriadosAnteriormenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' The embriaguez, racha, velocidade and SDDP counters all follow the same
        ''' count-plus-CriadosAnteriormente pattern, each value with its own flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Holds whatever total the caller assigns. It is not recomputed from the category
        ''' counters, so it can differ from their sum; for example, counters of 2 and 3 can sit
        ''' alongside a total still at 4.
        ''' </summary>
        Private qtdTotalProcessosAInstaurarField As Integer
        
        Private qtdTotalProcessosAInstaurarFieldSpecified As Boolean
        
        ''' <summary>
        ''' On read, a message that lacks the renainf element leaves this field at False. Because
        ''' there is no Specified flag, absence and an explicit false cannot be told apart
        ''' afterwards.
        ''' </summary>
        Private renainfField As Boolean
        
        ''' <summary>
        ''' samdInfracaoInicial and situacaoProcesso are Integer values with Specified partners and
        ''' no validation, handled like the other numeric members.
        ''' </summary>
        Private samdInfracaoInicialField As Integer
        
        Private samdInfracaoInicialFieldSpecified As Boolean
        
        Private situacaoProcessoField As Integer
        
        Private situacaoProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' ultimaListaBatch, like renainf, has no Specified partner, so it is present in every
        ''' written message.
        ''' </summary>
        Private ultimaListaBatchField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abaPesquisa() As abaPesquisaProcessoPenalidadeEnum
            Get
                ' Order values on this class run from 0 at abaPesquisa to 46 at ultimaListaBatch
                ' with no gaps, and XmlSerializer writes the elements in that sequence. The
                ' serializer rejects the type if some element members carry Order and others do
                ' not, so a new element property must be given an Order too.
                Return Me.abaPesquisaField
            End Get
            Set
                ' The value is stored before the notification, so a handler reading abaPesquisa
                ' from inside it already sees the new value. There is no comparison with the old
                ' value, so assigning the same value again notifies as well.
                Me.abaPesquisaField = value
                ' The property name is a string literal that the compiler does not check against
                ' the property. Renaming abaPesquisa requires editing this string to keep the two
                ' in agreement.
                Me.RaisePropertyChanged("abaPesquisa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property abaPesquisaSpecified() As Boolean
            Get
                ' XmlSerializer calls this getter during write to decide whether to emit
                ' abaPesquisa. Because it is marked XmlIgnore, the flag itself never becomes an
                ' element.
                Return Me.abaPesquisaFieldSpecified
            End Get
            Set
                ' XmlSerializer also assigns this flag during read when the element is present. A
                ' deserialized object therefore raises notifications for both abaPesquisa and this
                ' flag.
                Me.abaPesquisaFieldSpecified = value
                ' The flag notifies under its own name, abaPesquisaSpecified, so a listener
                ' watching only abaPesquisa does not hear when the flag alone changes.
                Me.RaisePropertyChanged("abaPesquisaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOatKsit521() As Integer
            Get
                ' The getter returns the stored Integer by value, so callers can change
                ' codOatKsit521Field only through the setter, and each such change notifies.
                Return Me.codOatKsit521Field
            End Get
            Set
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
                ' Returns the stored Date even when dataFinalSpecified is False. A caller must
                ' check the flag to know whether a Date.MinValue here means unset or was present
                ' in the message.
                Return Me.dataFinalField
            End Get
            Set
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
                ' Setting this flag False withdraws dataFinal from the next write without clearing
                ' the stored date. The date remains and is sent again once the flag is set True.
                Me.dataFinalFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataFinalCriterio() As Date
            Get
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
                Return Me.dataInicialField
            End Get
            Set
                ' Assigning dataInicial does not compare it with dataFinal; the two notify
                ' separately under their own names.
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
                Return Me.eventoEDField
            End Get
            Set
                ' Assigning Nothing removes the nested element from the next write and still
                ' raises the eventoED notification.
                Me.eventoEDField = value
                Me.RaisePropertyChanged("eventoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtualSelecionado() As Boolean
            Get
                Return Me.indAtualSelecionadoField
            End Get
            Set
                ' Because this Boolean has a flag, setting indAtualSelecionado = False alone sends
                ' nothing; False reaches the XML only when indAtualSelecionadoSpecified is set
                ' True.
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
                Me.indAtualSelecionadoFieldSpecified = value
                Me.RaisePropertyChanged("indAtualSelecionadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property mensagemRetorno() As stringBuilder
            Get
                Return Me.mensagemRetornoField
            End Get
            Set
                ' Replacing mensagemRetorno swaps the whole object and notifies once; nothing from
                ' the previous object is carried over.
                Me.mensagemRetornoField = value
                Me.RaisePropertyChanged("mensagemRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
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
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntOrigemAdm() As Integer
            Get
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
                Return Me.nsuAinfrKsit521Field
            End Get
            Set
                ' The string is stored as given, with no trimming, padding or length check.
                Me.nsuAinfrKsit521Field = value
                Me.RaisePropertyChanged("nsuAinfrKsit521")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property percentualLimiteVelocidade() As Integer
            Get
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
                Me.percentualLimiteVelocidadeFieldSpecified = value
                Me.RaisePropertyChanged("percentualLimiteVelocidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pesquisaProcessoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=15)>  _
        Public Property pesquisaProcessoLista() As pesquisaProcessoED()
            Get
                ' Returns the array itself, not a copy. Replacing an item in it changes this
                ' object's list without passing through the setter, and therefore without a
                ' notification; assign a new array to notify.
                Return Me.pesquisaProcessoListaField
            End Get
            Set
                ' IsNullable True on these arrays means a Nothing item is written as an element
                ' carrying xsi:nil. For example, an array of three with the middle slot Nothing
                ' yields three elements, the second nil, so item positions survive the round trip.
                Me.pesquisaProcessoListaField = value
                Me.RaisePropertyChanged("pesquisaProcessoLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ppLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property ppLista() As processoPenalidadeED()
            Get
                Return Me.ppListaField
            End Get
            Set
                ' Assigning ppLista leaves ppListaPGU untouched; the two lists are never merged or
                ' compared here.
                Me.ppListaField = value
                Me.RaisePropertyChanged("ppLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ppListaPGU", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property ppListaPGU() As processoPenalidadeED()
            Get
                Return Me.ppListaPGUField
            End Get
            Set
                ' Items held here may be the same objects held in ppLista, since nothing prevents
                ' sharing. A shared item is written in full under each element name.
                Me.ppListaPGUField = value
                Me.RaisePropertyChanged("ppListaPGU")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property qtdMinimaPontos() As Integer
            Get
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
                Return Me.qtdProcessosCDD162Field
            End Get
            Set
                ' qtdProcessosCDD162 and its CriadosAnteriormente partner notify under separate
                ' names, so a listener tracking the pair has to react to both names.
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
                Return Me.qtdProcessosSDDI244VField
            End Get
            Set
                ' qtdProcessosSDDI244V ends the 244 group at Order 31 and Order 32 onward is
                ' taken. A new counter placed here would need the later Order values renumbered,
                ' while one appended after 46 keeps them but appears at the end of the XML.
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
                Return Me.qtdProcessosSDDIvelocidadeField
            End Get
            Set
                ' Stores the velocidade count only. percentualLimiteVelocidade is set
                ' independently, and nothing in this class filters or checks counts against it.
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
                Return Me.qtdTotalProcessosAInstaurarField
            End Get
            Set
                ' Setting the total fires only its own notification; changes to the per-category
                ' counters never cause it to be updated.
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
                Me.qtdTotalProcessosAInstaurarFieldSpecified = value
                Me.RaisePropertyChanged("qtdTotalProcessosAInstaurarSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property renainf() As Boolean
            Get
                Return Me.renainfField
            End Get
            Set
                ' With no flag to consult, assigning False here still produces a renainf element
                ' containing false on the next write.
                Me.renainfField = value
                Me.RaisePropertyChanged("renainf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property samdInfracaoInicial() As Integer
            Get
                Return Me.samdInfracaoInicialField
            End Get
            Set
                ' samdInfracaoInicial is written only when samdInfracaoInicialSpecified is True. A
                ' value of 0 with the flag True is sent as 0, which is distinct from omission.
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
                Return Me.situacaoProcessoField
            End Get
            Set
                ' situacaoProcesso is carried as a raw Integer, so this setter enforces no set of
                ' permitted values. By contrast, abaPesquisa text that matches no enum member
                ' makes XmlSerializer fail on read.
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
                Me.situacaoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoProcessoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property ultimaListaBatch() As Boolean
            Get
                ' Last element of the type at Order 46. A property added after it should take
                ' Order 47 so that the existing sequence stays unchanged.
                Return Me.ultimaListaBatchField
            End Get
            Set
                Me.ultimaListaBatchField = value
                Me.RaisePropertyChanged("ultimaListaBatch")
            End Set
        End Property
    End Class
    
End Namespace
