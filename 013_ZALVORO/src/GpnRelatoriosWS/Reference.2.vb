' Defines the XML message types that XmlSerializer reads and writes: an archived-process record, a
' request wrapper that pairs that record with list settings, the sort entry used by those
' settings, and a response wrapping a record of four Long counters. Every setter stores the value
' and then calls the class's own RaisePropertyChanged, so listeners see each change, including
' changes made while the serializer fills an object from XML. Value-type members that may be
' absent each have a companion Specified flag. The serializer reads that flag before writing and
' sets it after reading. On the wire, elements follow each member's Order value, not the order the
' fields are declared in.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class processoArquivamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written to XML only when cnhSpecified is True, because a Long cannot be Nothing and so
        ''' has no other way to be left out. Example: cnh = 12345 with cnhSpecified False produces
        ''' no cnh element at all, and with the flag True it produces a cnh element containing
        ''' 12345.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' Backing store for cnhSpecified. The XmlIgnore on that property keeps the flag itself off
        ''' the wire, and reading XML that contains a cnh element sets it to True.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same value-plus-flag pairing as cnh. Assigning codTpProcPenl does not touch
        ''' codTpProcPenlSpecified, so a caller must set both, or the value is silently dropped when
        ''' serialized.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members like this one have no Specified flag. A Nothing string is simply
        ''' left out of the XML, and a missing element leaves the field Nothing after reading.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        ''' <summary>
        ''' Nested object written as a child element named dadosSessao. It is left out entirely when
        ''' the reference is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' If incoming XML lacks dataFinal, this keeps the default Date value and
        ''' dataFinalSpecified stays False, so consumers should check the flag before trusting the
        ''' date.
        ''' </summary>
        Private dataFinalField As Date
        
        Private dataFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with dataInicialSpecified under the same rule as dataFinal. The code does not
        ''' check that this date comes before dataFinal.
        ''' </summary>
        Private dataInicialField As Date
        
        Private dataInicialFieldSpecified As Boolean
        
        Private dataSituacaoField As Date
        
        Private dataSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each array item is written as its own listaCodEventos element, with no wrapping list
        ''' element. Because IsNullable is True, a Nothing item is still written and marked xsi:nil.
        ''' Example: {3, Nothing, 7} yields three listaCodEventos elements, the second one nil.
        ''' </summary>
        Private listaCodEventosField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same repeated-element layout as listaCodEventos. A Nothing array writes no elements at
        ''' all.
        ''' </summary>
        Private listaCodTpProcPenlField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable items allow nil entries, as in the other two lists. This list has no Specified
        ''' flag, because a Nothing array already omits it.
        ''' </summary>
        Private listaNroIntLocalField() As System.Nullable(Of Integer)
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' nroIntAgrup and the other Integer members with flags follow the value-plus-flag rule. An
        ''' unset Integer reads as 0, so a 0 alone does not show whether the element was actually
        ''' sent.
        ''' </summary>
        Private nroIntAgrupField As Integer
        
        Private nroIntAgrupFieldSpecified As Boolean
        
        ''' <summary>
        ''' Scalar counterpart of listaNroIntLocal. The code keeps the two independent and does not
        ''' check them against each other.
        ''' </summary>
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Absent from the XML unless nroIntOrigemMedAdmSpecified is True, just like the other
        ''' flagged Integers.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members from here to tipoProcessoPenalidade carry no flag. Each is written only
        ''' when it is not Nothing, in Order 14 through 22.
        ''' </summary>
        Private origemMedAdmField As String
        
        Private posseUltimoRequerimentoField As String
        
        Private requerimentoCetranFormatadoField As String
        
        Private requerimentoDefesaFormatadoField As String
        
        Private requerimentoJariFormatadoField As String
        
        Private requerimentoSDDFormatadoField As String
        
        Private situacaoField As String
        
        Private statusField As String
        
        Private tipoProcessoPenalidadeField As String
        
        ''' <summary>
        ''' Last serialized member, at Order 23. A new serialized member needs its own Order value,
        ''' because XmlSerializer rejects a type where some serialized members carry Order and
        ''' others do not.
        ''' </summary>
        Private tpInstauracaoField As Integer
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                ' Returns the stored number even when cnhSpecified is False, so a 0 here may mean
                ' "never sent".
                Return Me.cnhField
            End Get
            Set
                ' The setter only stores the value and leaves cnhSpecified unchanged.
                Me.cnhField = value
                ' Raised on every assignment, even when the new value equals the old one, and also
                ' when the deserializer fills the object through this setter.
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                ' Setting this to False suppresses the cnh element on the next serialization
                ' without clearing the stored number.
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                ' Meaningful only together with codTpProcPenlSpecified.
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                ' Also set to True by the deserializer when codTpProcPenl is present in the
                ' incoming XML.
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoProcessoFormatado() As String
            Get
                Return Me.codigoProcessoFormatadoField
            End Get
            Set
                Me.codigoProcessoFormatadoField = value
                Me.RaisePropertyChanged("codigoProcessoFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the reference as given. Later changes made through that object raise its
                ' own events, not this one's.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataFinal() As Date
            Get
                Return Me.dataFinalField
            End Get
            Set
                ' Stored exactly as given, including its DateTime Kind, which affects how
                ' XmlSerializer writes the time-zone part of the value.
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
                ' Setting True makes dataFinal be written even if it still holds the default Date
                ' value.
                Me.dataFinalFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataInicial() As Date
            Get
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
                ' Controls dataInicial output in the same way dataFinalSpecified controls
                ' dataFinal.
                Me.dataInicialFieldSpecified = value
                Me.RaisePropertyChanged("dataInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataSituacao() As Date
            Get
                Return Me.dataSituacaoField
            End Get
            Set
                Me.dataSituacaoField = value
                Me.RaisePropertyChanged("dataSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataSituacaoSpecified() As Boolean
            Get
                Return Me.dataSituacaoFieldSpecified
            End Get
            Set
                ' Must be True for dataSituacao to reach the XML.
                Me.dataSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("dataSituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaCodEventos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaCodEventos() As System.Nullable(Of Integer)()
            Get
                ' Returns the stored array itself, so editing its items bypasses PropertyChanged.
                Return Me.listaCodEventosField
            End Get
            Set
                Me.listaCodEventosField = value
                ' Fires only when the whole array is replaced, not when its items change.
                Me.RaisePropertyChanged("listaCodEventos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaCodTpProcPenl", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaCodTpProcPenl() As System.Nullable(Of Integer)()
            Get
                Return Me.listaCodTpProcPenlField
            End Get
            Set
                ' Nothing is a valid value here and results in no listaCodTpProcPenl elements
                ' being written.
                Me.listaCodTpProcPenlField = value
                Me.RaisePropertyChanged("listaCodTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaNroIntLocal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaNroIntLocal() As System.Nullable(Of Integer)()
            Get
                Return Me.listaNroIntLocalField
            End Get
            Set
                ' The array is kept by reference, so the caller and this object share the same
                ' items.
                Me.listaNroIntLocalField = value
                Me.RaisePropertyChanged("listaNroIntLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                ' A Nothing value drops the nomeCondutor element from the output.
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntAgrup() As Integer
            Get
                Return Me.nroIntAgrupField
            End Get
            Set
                ' Leaves nroIntAgrupSpecified as it was, so the new value may still not be
                ' written.
                Me.nroIntAgrupField = value
                Me.RaisePropertyChanged("nroIntAgrup")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAgrupSpecified() As Boolean
            Get
                Return Me.nroIntAgrupFieldSpecified
            End Get
            Set
                ' Set to True by the deserializer when nroIntAgrup is present in the XML.
                Me.nroIntAgrupFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAgrupSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntLocal() As Integer
            Get
                Return Me.nroIntLocalField
            End Get
            Set
                ' Independent of listaNroIntLocal: both can be sent in one message.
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
                ' Must be set along with nroIntLocal for the element to be written.
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                ' Stored without validation. Any Integer, including negatives, is accepted.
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
                ' Governs whether nroIntOrigemMedAdm appears on the wire.
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property origemMedAdm() As String
            Get
                Return Me.origemMedAdmField
            End Get
            Set
                ' Holds text only. The code does not relate it to nroIntOrigemMedAdm.
                Me.origemMedAdmField = value
                Me.RaisePropertyChanged("origemMedAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property posseUltimoRequerimento() As String
            Get
                Return Me.posseUltimoRequerimentoField
            End Get
            Set
                Me.posseUltimoRequerimentoField = value
                Me.RaisePropertyChanged("posseUltimoRequerimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property requerimentoCetranFormatado() As String
            Get
                Return Me.requerimentoCetranFormatadoField
            End Get
            Set
                ' Each formatted-text member is stored verbatim. No formatting is applied here.
                Me.requerimentoCetranFormatadoField = value
                Me.RaisePropertyChanged("requerimentoCetranFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property requerimentoDefesaFormatado() As String
            Get
                Return Me.requerimentoDefesaFormatadoField
            End Get
            Set
                Me.requerimentoDefesaFormatadoField = value
                Me.RaisePropertyChanged("requerimentoDefesaFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property requerimentoJariFormatado() As String
            Get
                Return Me.requerimentoJariFormatadoField
            End Get
            Set
                Me.requerimentoJariFormatadoField = value
                Me.RaisePropertyChanged("requerimentoJariFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property requerimentoSDDFormatado() As String
            Get
                Return Me.requerimentoSDDFormatadoField
            End Get
            Set
                Me.requerimentoSDDFormatadoField = value
                Me.RaisePropertyChanged("requerimentoSDDFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property situacao() As String
            Get
                Return Me.situacaoField
            End Get
            Set
                ' The value is kept as plain text and not checked against a fixed set of values.
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                ' Also plain text. A Nothing value omits the status element.
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tipoProcessoPenalidade() As String
            Get
                Return Me.tipoProcessoPenalidadeField
            End Get
            Set
                Me.tipoProcessoPenalidadeField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property tpInstauracao() As Integer
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                ' Takes effect on the wire only when tpInstauracaoSpecified is also True.
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set
                ' Last flag of the class. Reading XML with tpInstauracao present sets it to True.
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, since each derives directly from Object. Listeners
        ''' receive the name string passed to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can raise the event too. The name string is not checked
        ''' against real property names, so renaming a property means updating its string by hand.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without any
            ' subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class listaProcessoArquivamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The archived-process record, sent as element arg0 (Order 0) ahead of the list settings.
        ''' </summary>
        Private arg0Field As processoArquivamentoED
        
        ''' <summary>
        ''' Paging and sort settings for the same message, written after arg0 as element arg1.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoArquivamentoED
            Get
                ' Returns the shared record reference, not a copy.
                Return Me.arg0Field
            End Get
            Set
                ' Storing a new record raises arg0 here, but later edits inside that record raise
                ' only the record's own PropertyChanged.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' A Nothing value omits arg1 from the XML entirely.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification helper as in processoArquivamentoED. Each class keeps its own copy
            ' of it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sort entries are written as repeated ordenacao elements in array order. IsNullable lets
        ''' a Nothing entry be written as xsi:nil instead of being skipped.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Has no Specified flag, so primeiro is always written, as 0 when never set.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Likewise always written. A caller that never sets it sends 0.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' Replacing the array raises the event, but reordering its items in place does
                ' not.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                ' Negative values are accepted as they are. No range check is done here.
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                ' Stored unchecked, like primeiro.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Always serialized. Its default of False is sent when the caller never sets it.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Free-text property name for this sort entry. It is left out of the XML when Nothing.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                ' Notifies even when the flag is set to its current value.
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' The text is not checked against actual member names.
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class relCondutoresSuspensosCassadosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field name avoids the reserved word return. The property below escapes it with
        ''' brackets, so the XML element is named return.
        ''' </summary>
        Private returnField As relCondutoresSuspensosED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As relCondutoresSuspensosED
            Get
                ' Can be Nothing when the response XML lacks a return element.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Reports the plain name return, without brackets, which matches the property's
                ' name as reflection sees it.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class relCondutoresSuspensosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested session object, the first element (Order 0) of this record.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Each of the four Long counters pairs with a Specified flag. A counter absent from the
        ''' XML reads as 0 with its flag False, which tells it apart from a real count of 0.
        ''' </summary>
        Private qtdCondCassadosField As Long
        
        Private qtdCondCassadosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent at Order 2, right after qtdCondCassados.
        ''' </summary>
        Private qtdCondCassadosCumprindoField As Long
        
        Private qtdCondCassadosCumprindoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent at Order 3.
        ''' </summary>
        Private qtdCondSuspensosField As Long
        
        Private qtdCondSuspensosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last counter, at Order 4. It follows the same flag rule as the others.
        ''' </summary>
        Private qtdCondSuspensosCumprindoField As Long
        
        Private qtdCondSuspensosCumprindoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdCondCassados() As Long
            Get
                Return Me.qtdCondCassadosField
            End Get
            Set
                ' Assigning a counter leaves its flag unchanged, so set qtdCondCassadosSpecified
                ' too when building this record for output.
                Me.qtdCondCassadosField = value
                Me.RaisePropertyChanged("qtdCondCassados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdCondCassadosSpecified() As Boolean
            Get
                Return Me.qtdCondCassadosFieldSpecified
            End Get
            Set
                ' The deserializer sets this to True when qtdCondCassados appears in the XML.
                Me.qtdCondCassadosFieldSpecified = value
                Me.RaisePropertyChanged("qtdCondCassadosSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property qtdCondCassadosCumprindo() As Long
            Get
                Return Me.qtdCondCassadosCumprindoField
            End Get
            Set
                Me.qtdCondCassadosCumprindoField = value
                Me.RaisePropertyChanged("qtdCondCassadosCumprindo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdCondCassadosCumprindoSpecified() As Boolean
            Get
                Return Me.qtdCondCassadosCumprindoFieldSpecified
            End Get
            Set
                ' Check this flag before reading qtdCondCassadosCumprindo as a real count.
                Me.qtdCondCassadosCumprindoFieldSpecified = value
                Me.RaisePropertyChanged("qtdCondCassadosCumprindoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property qtdCondSuspensos() As Long
            Get
                Return Me.qtdCondSuspensosField
            End Get
            Set
                ' Stored as given. No relation to the other counters is enforced.
                Me.qtdCondSuspensosField = value
                Me.RaisePropertyChanged("qtdCondSuspensos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdCondSuspensosSpecified() As Boolean
            Get
                Return Me.qtdCondSuspensosFieldSpecified
            End Get
            Set
                ' False means qtdCondSuspensos was not present in the XML.
                Me.qtdCondSuspensosFieldSpecified = value
                Me.RaisePropertyChanged("qtdCondSuspensosSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdCondSuspensosCumprindo() As Long
            Get
                Return Me.qtdCondSuspensosCumprindoField
            End Get
            Set
                ' Shares the value-plus-flag rule with the three counters above.
                Me.qtdCondSuspensosCumprindoField = value
                Me.RaisePropertyChanged("qtdCondSuspensosCumprindo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdCondSuspensosCumprindoSpecified() As Boolean
            Get
                Return Me.qtdCondSuspensosCumprindoFieldSpecified
            End Get
            Set
                ' Last flag of the file. It decides whether qtdCondSuspensosCumprindo is written.
                Me.qtdCondSuspensosCumprindoFieldSpecified = value
                Me.RaisePropertyChanged("qtdCondSuspensosCumprindoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Fired by every setter in this class, flags included.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always Me, and the argument carries only the name, not the old or new
            ' value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
