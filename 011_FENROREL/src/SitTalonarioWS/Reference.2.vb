' Defines the classes that XmlSerializer maps to and from the XML elements exchanged with a remote
' service. The wrapper classes editaLoteAuto and desbloqueia each carry one loteAutoED, and
' listaAuto carries one autoPesqED. Of the response classes, listaAutoResponse returns an
' autoPesqED and desbloqueiaResponse carries nothing. loteAutoED holds a batch's indicators,
' operator numbers, counters and item list, and loteAutoPesqED extends it with search filters, a
' nested result list and paging settings kept in propListaED. Every value-typed scalar is paired
' with a Specified flag that decides whether it is written, and every setter raises
' PropertyChanged so listeners such as data bindings can react. Option Strict Off lets implicit
' narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTalonarioWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class editaLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' editaLoteAuto's only content is this loteAutoED. Because the element is not marked
        ''' IsNullable, a Nothing value is left out of the XML entirely rather than written as a nil
        ''' element.
        ''' </summary>
        Private loteAutoEDField As loteAutoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                ' Returns the stored reference itself, so edits made through it change this
                ' wrapper's payload without raising any notification here.
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = value
                ' The new value is stored before the notification fires, so a handler that reads
                ' loteAutoED sees it. Nothing compares old and new, so assigning the same
                ' reference again still notifies.
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden backing delegate named
        ''' PropertyChangedEvent, which is what RaisePropertyChanged reads. The event implements
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this with its property name as a literal string.
        ''' Renaming a property without changing that string makes bindings miss the update, because
        ''' they match on the name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the test and the call cannot leave the call holding Nothing.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, for example while XmlSerializer fills a new instance through
            ' its setters, the delegate is Nothing and the call does nothing.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(loteAutoPesqED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com")>  _
    Public Class loteAutoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' loteAutoED writes its elements in the Order values 0 to 15 set on its properties. A new
        ''' property needs an Order of its own, since once any member uses Order the serializer
        ''' rejects members without one. The XmlInclude of loteAutoPesqED lets a derived instance
        ''' appear wherever this type is declared.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' The session data is serialized at Order 1 and, like controlePropriedades before it, is
        ''' omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' As an SByte this only accepts -128 to 127. An incoming value outside that range makes
        ''' deserialization fail instead of being truncated.
        ''' </summary>
        Private indBloqueadoField As SByte
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean named indBloqueadoSpecified as the presence flag for
        ''' indBloqueado. While the flag is False the element is not written, even if indBloqueado
        ''' holds a value, and reading XML sets it True when the element appears. Setting
        ''' indBloqueado alone therefore sends nothing.
        ''' </summary>
        Private indBloqueadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same value-plus-flag pattern as indBloqueado. A received 0 and an absent
        ''' element can only be told apart through indEstadoSpecified.
        ''' </summary>
        Private indEstadoField As SByte
        
        Private indEstadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same SByte range and Specified rule as the two indicators above.
        ''' </summary>
        Private indForcaField As SByte
        
        Private indForcaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short, so values run from -32768 to 32767. It still needs indSituacaoSpecified set to
        ''' True before it is written.
        ''' </summary>
        Private indSituacaoField As Short
        
        Private indSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The array is written as repeated sibling listaAutos elements with no wrapper element.
        ''' Because of IsNullable, a Nothing entry becomes an element marked xsi:nil, while a
        ''' Nothing array writes no listaAutos elements at all.
        ''' </summary>
        Private listaAutosField() As autoED
        
        ''' <summary>
        ''' The Integer numbers here and in nroIntLocal are each written only when their Specified
        ''' flag is True. A value of 0 with the flag False is indistinguishable from never having
        ''' been set.
        ''' </summary>
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntLote is a Long, unlike the Integer numbers before it, so values above 2147483647
        ''' fit here.
        ''' </summary>
        Private nroIntLoteField As Long
        
        Private nroIntLoteFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three oper fields are Longs with their own Specified flags. Each can be included or
        ''' left out independently of the others.
        ''' </summary>
        Private operAbertField As Long
        
        Private operAbertFieldSpecified As Boolean
        
        Private operFinalizaField As Long
        
        Private operFinalizaFieldSpecified As Boolean
        
        Private operIniAvalField As Long
        
        Private operIniAvalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class ties qtdAit or qtdAitAval to each other or to the length of
        ''' listaAutos. Any consistency between the counts and the list is up to whoever fills the
        ''' object.
        ''' </summary>
        Private qtdAitField As Short
        
        Private qtdAitFieldSpecified As Boolean
        
        Private qtdAitAvalField As Short
        
        Private qtdAitAvalFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only string in the class, so it needs no Specified flag. Nothing omits the element,
        ''' while an empty string is written as an empty txtObs element.
        ''' </summary>
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' Like every setter here, this raises the notification even when the same value is
                ' assigned again.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indBloqueado() As SByte
            Get
                Return Me.indBloqueadoField
            End Get
            Set
                Me.indBloqueadoField = value
                ' Raises a change for the value only. Whether it gets sent still depends on
                ' indBloqueadoSpecified, which has a notification of its own.
                Me.RaisePropertyChanged("indBloqueado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indBloqueadoSpecified() As Boolean
            Get
                Return Me.indBloqueadoFieldSpecified
            End Get
            Set
                ' The XmlIgnore attribute keeps the flag itself out of the XML. Its separate
                ' notification means a listener watching indBloqueado is not told when the value
                ' becomes included or excluded.
                Me.indBloqueadoFieldSpecified = value
                Me.RaisePropertyChanged("indBloqueadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indEstado() As SByte
            Get
                Return Me.indEstadoField
            End Get
            Set
                Me.indEstadoField = value
                Me.RaisePropertyChanged("indEstado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indEstadoSpecified() As Boolean
            Get
                Return Me.indEstadoFieldSpecified
            End Get
            Set
                Me.indEstadoFieldSpecified = value
                Me.RaisePropertyChanged("indEstadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indForca() As SByte
            Get
                Return Me.indForcaField
            End Get
            Set
                Me.indForcaField = value
                Me.RaisePropertyChanged("indForca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indForcaSpecified() As Boolean
            Get
                Return Me.indForcaFieldSpecified
            End Get
            Set
                Me.indForcaFieldSpecified = value
                Me.RaisePropertyChanged("indForcaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indSituacao() As Short
            Get
                Return Me.indSituacaoField
            End Get
            Set
                Me.indSituacaoField = value
                Me.RaisePropertyChanged("indSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSituacaoSpecified() As Boolean
            Get
                Return Me.indSituacaoFieldSpecified
            End Get
            Set
                Me.indSituacaoFieldSpecified = value
                ' Setting this flag to False drops indSituacao from the next serialization, though
                ' the stored number is kept and reappears if the flag is set True again.
                Me.RaisePropertyChanged("indSituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaAutos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaAutos() As autoED()
            Get
                Return Me.listaAutosField
            End Get
            Set
                ' Stores the caller's array reference without copying it, so later changes to its
                ' elements alter this batch without any notification.
                Me.listaAutosField = value
                Me.RaisePropertyChanged("listaAutos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntEquip() As Integer
            Get
                Return Me.nroIntEquipField
            End Get
            Set
                Me.nroIntEquipField = value
                Me.RaisePropertyChanged("nroIntEquip")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipSpecified() As Boolean
            Get
                Return Me.nroIntEquipFieldSpecified
            End Get
            Set
                Me.nroIntEquipFieldSpecified = value
                ' Flags like this one must be set by hand after assigning nroIntEquip. The value
                ' setter does not set the flag.
                Me.RaisePropertyChanged("nroIntEquipSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntLocal() As Integer
            Get
                Return Me.nroIntLocalField
            End Get
            Set
                Me.nroIntLocalField = value
                Me.RaisePropertyChanged("nroIntLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocalSpecified() As Boolean
            Get
                Return Me.nroIntLocalFieldSpecified
            End Get
            Set
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntLote() As Long
            Get
                Return Me.nroIntLoteField
            End Get
            Set
                Me.nroIntLoteField = value
                ' Setting the batch number notifies listeners under nroIntLote. The paired flag
                ' has to be turned on separately before the number reaches the service.
                Me.RaisePropertyChanged("nroIntLote")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLoteSpecified() As Boolean
            Get
                Return Me.nroIntLoteFieldSpecified
            End Get
            Set
                Me.nroIntLoteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLoteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property operAbert() As Long
            Get
                Return Me.operAbertField
            End Get
            Set
                Me.operAbertField = value
                Me.RaisePropertyChanged("operAbert")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operAbertSpecified() As Boolean
            Get
                Return Me.operAbertFieldSpecified
            End Get
            Set
                Me.operAbertFieldSpecified = value
                Me.RaisePropertyChanged("operAbertSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property operFinaliza() As Long
            Get
                Return Me.operFinalizaField
            End Get
            Set
                Me.operFinalizaField = value
                ' When operAbert, operFinaliza and operIniAval are all set, they are written in
                ' that order at Order 10, 11 and 12.
                Me.RaisePropertyChanged("operFinaliza")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operFinalizaSpecified() As Boolean
            Get
                Return Me.operFinalizaFieldSpecified
            End Get
            Set
                Me.operFinalizaFieldSpecified = value
                Me.RaisePropertyChanged("operFinalizaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property operIniAval() As Long
            Get
                Return Me.operIniAvalField
            End Get
            Set
                Me.operIniAvalField = value
                Me.RaisePropertyChanged("operIniAval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operIniAvalSpecified() As Boolean
            Get
                Return Me.operIniAvalFieldSpecified
            End Get
            Set
                Me.operIniAvalFieldSpecified = value
                Me.RaisePropertyChanged("operIniAvalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdAit() As Short
            Get
                Return Me.qtdAitField
            End Get
            Set
                Me.qtdAitField = value
                ' The count is stored as given, with no check against the Short range beyond the
                ' type itself or against listaAutos.
                Me.RaisePropertyChanged("qtdAit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAitSpecified() As Boolean
            Get
                Return Me.qtdAitFieldSpecified
            End Get
            Set
                Me.qtdAitFieldSpecified = value
                Me.RaisePropertyChanged("qtdAitSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdAitAval() As Short
            Get
                Return Me.qtdAitAvalField
            End Get
            Set
                Me.qtdAitAvalField = value
                Me.RaisePropertyChanged("qtdAitAval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAitAvalSpecified() As Boolean
            Get
                Return Me.qtdAitAvalFieldSpecified
            End Get
            Set
                Me.qtdAitAvalFieldSpecified = value
                Me.RaisePropertyChanged("qtdAitAvalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                ' The final element in the base sequence. A derived loteAutoPesqED writes its own
                ' elements after it.
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' loteAutoPesqED declares no event of its own, so this event also carries that subclass's
        ''' notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that loteAutoPesqED's setters can call it. The handler's sender is then the
        ''' derived instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' Sends this instance as the sender, so a handler shared by many batches can tell
                ' which one changed.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class loteAutoPesqED
        Inherits loteAutoED
        
        ''' <summary>
        ''' loteAutoPesqED inherits every loteAutoED element. XmlSerializer writes those base
        ''' elements first, then these with their own Order values 0 to 13. Its XmlType names a
        ''' different namespace from its base, so the two types are matched by separate qualified
        ''' names.
        ''' </summary>
        Private agenteField As String
        
        ''' <summary>
        ''' Like agente, a string with no Specified flag. Nothing omits the element and an empty
        ''' string writes an empty one.
        ''' </summary>
        Private clienteField As String
        
        ''' <summary>
        ''' codOat is written only while codOatSpecified is True, so a filter code of 0 can be sent
        ''' on purpose by setting the flag.
        ''' </summary>
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        ''' <summary>
        ''' While dtFimSpecified is False the end date is not sent, whatever value dtFim holds. An
        ''' unset Date holds Date.MinValue, which would otherwise go out as a real date.
        ''' </summary>
        Private dtFimField As Date
        
        Private dtFimFieldSpecified As Boolean
        
        Private dtInicioField As Date
        
        ''' <summary>
        ''' Nothing here checks that dtInicio comes before dtFim, or requires that both flags be set
        ''' together.
        ''' </summary>
        Private dtInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A list of batches nested inside a batch. Because of the XmlInclude on loteAutoED,
        ''' entries may also be loteAutoPesqED instances, written with an xsi:type marker, and
        ''' Nothing entries become nil elements.
        ''' </summary>
        Private listaField() As loteAutoED
        
        ''' <summary>
        ''' Each entry is an optional SByte. For example, {1, Nothing, 3} writes three
        ''' listaSituacoes elements, the middle one marked xsi:nil, and reading it back restores the
        ''' Nothing in that position.
        ''' </summary>
        Private listaSituacoesField() As System.Nullable(Of SByte)
        
        ''' <summary>
        ''' A string filter with no Specified flag. Whether it is sent depends only on it being
        ''' Nothing or not.
        ''' </summary>
        Private nsuAinfrField As String
        
        ''' <summary>
        ''' operAnalise follows the Long-plus-flag pattern of the oper fields in the base class.
        ''' </summary>
        Private operAnaliseField As Long
        
        Private operAnaliseFieldSpecified As Boolean
        
        Private placaVeicField As String
        
        ''' <summary>
        ''' The paging settings travel as a nested propListaED element. It is left out when Nothing.
        ''' </summary>
        Private propListaEDField As propListaED
        
        ''' <summary>
        ''' tpCritCompl, tpLista and tpPeriodo are SByte codes whose meanings are not defined here.
        ''' Each is sent only when its own Specified flag is True.
        ''' </summary>
        Private tpCritComplField As SByte
        
        Private tpCritComplFieldSpecified As Boolean
        
        Private tpListaField As SByte
        
        Private tpListaFieldSpecified As Boolean
        
        Private tpPeriodoField As SByte
        
        Private tpPeriodoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property agente() As String
            Get
                Return Me.agenteField
            End Get
            Set
                Me.agenteField = value
                Me.RaisePropertyChanged("agente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("cliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtFim() As Date
            Get
                Return Me.dtFimField
            End Get
            Set
                Me.dtFimField = value
                Me.RaisePropertyChanged("dtFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtFimSpecified() As Boolean
            Get
                Return Me.dtFimFieldSpecified
            End Get
            Set
                Me.dtFimFieldSpecified = value
                Me.RaisePropertyChanged("dtFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtInicio() As Date
            Get
                Return Me.dtInicioField
            End Get
            Set
                Me.dtInicioField = value
                Me.RaisePropertyChanged("dtInicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioSpecified() As Boolean
            Get
                Return Me.dtInicioFieldSpecified
            End Get
            Set
                Me.dtInicioFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property lista() As loteAutoED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSituacoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaSituacoes() As System.Nullable(Of SByte)()
            Get
                Return Me.listaSituacoesField
            End Get
            Set
                Me.listaSituacoesField = value
                ' Replacing the array raises one notification for listaSituacoes. Changing an
                ' entry inside the current array raises none.
                Me.RaisePropertyChanged("listaSituacoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property operAnalise() As Long
            Get
                Return Me.operAnaliseField
            End Get
            Set
                Me.operAnaliseField = value
                Me.RaisePropertyChanged("operAnalise")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operAnaliseSpecified() As Boolean
            Get
                Return Me.operAnaliseFieldSpecified
            End Get
            Set
                Me.operAnaliseFieldSpecified = value
                Me.RaisePropertyChanged("operAnaliseSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property placaVeic() As String
            Get
                Return Me.placaVeicField
            End Get
            Set
                Me.placaVeicField = value
                Me.RaisePropertyChanged("placaVeic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                ' The notification name matches the property, which shares its name with its type,
                ' propListaED.
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpCritCompl() As SByte
            Get
                Return Me.tpCritComplField
            End Get
            Set
                Me.tpCritComplField = value
                Me.RaisePropertyChanged("tpCritCompl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCritComplSpecified() As Boolean
            Get
                Return Me.tpCritComplFieldSpecified
            End Get
            Set
                Me.tpCritComplFieldSpecified = value
                Me.RaisePropertyChanged("tpCritComplSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpLista() As SByte
            Get
                Return Me.tpListaField
            End Get
            Set
                Me.tpListaField = value
                Me.RaisePropertyChanged("tpLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpListaSpecified() As Boolean
            Get
                Return Me.tpListaFieldSpecified
            End Get
            Set
                Me.tpListaFieldSpecified = value
                Me.RaisePropertyChanged("tpListaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpPeriodo() As SByte
            Get
                Return Me.tpPeriodoField
            End Get
            Set
                Me.tpPeriodoField = value
                Me.RaisePropertyChanged("tpPeriodo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpPeriodoSpecified() As Boolean
            Get
                Return Me.tpPeriodoFieldSpecified
            End Get
            Set
                Me.tpPeriodoFieldSpecified = value
                ' tpPeriodoSpecified is the last flag of the subclass. Clearing it leaves the
                ' period code out, whatever tpPeriodo holds.
                Me.RaisePropertyChanged("tpPeriodoSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class propListaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry is written with an xsi:type naming its runtime type, so the receiver can
        ''' rebuild it. Only types the serializer already knows, such as String or Integer, can
        ''' appear here, and a Nothing entry becomes a nil element because of IsNullable.
        ''' </summary>
        Private listaOrdemField() As Object
        
        ''' <summary>
        ''' qtdeReg, regInicial and totalReg are independent Integers, each with its own flag.
        ''' Nothing in this class computes one from the others or checks that they agree.
        ''' </summary>
        Private qtdeRegField As Integer
        
        Private qtdeRegFieldSpecified As Boolean
        
        Private regInicialField As Integer
        
        Private regInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' totalReg has its own Specified flag like the other two counts, so it can be left out of
        ''' a request and read from a reply when present.
        ''' </summary>
        Private totalRegField As Integer
        
        Private totalRegFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaOrdem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listaOrdem() As Object()
            Get
                Return Me.listaOrdemField
            End Get
            Set
                Me.listaOrdemField = value
                Me.RaisePropertyChanged("listaOrdem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                Me.qtdeRegField = value
                ' The paging counts notify listeners one at a time. Setting all three raises three
                ' separate events.
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class desbloqueiaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' desbloqueiaResponse has no properties, so it serializes to an empty element. The event
        ''' exists only to satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class desbloqueia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The property is typed loteAutoED, so a loteAutoPesqED assigned here is still accepted
        ''' and written with an xsi:type marker.
        ''' </summary>
        Private loteAutoEDField As loteAutoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = value
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload returned in listaAutoResponse. It is the same autoPesqED type that listaAuto
        ''' sends, so one class serves as both filter and result.
        ''' </summary>
        Private returnField As autoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoPesqED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets around Return in the property declaration only escape the VB
                ' keyword. The XML element and the notification both use the plain name return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' listaAuto's only content. If it is Nothing the element is omitted, and the request
        ''' carries an empty listaAuto element.
        ''' </summary>
        Private autoPesqEDField As autoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoPesqED() As autoPesqED
            Get
                Return Me.autoPesqEDField
            End Get
            Set
                Me.autoPesqEDField = value
                ' As in the other wrappers, assigning a new autoPesqED raises one notification
                ' here, but changes made later inside that object do not reach this wrapper's
                ' listeners.
                Me.RaisePropertyChanged("autoPesqED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
