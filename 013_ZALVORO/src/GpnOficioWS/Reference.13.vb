' Defines four data types that System.Xml.Serialization.XmlSerializer writes to and reads from
' XML, each public property mapping to one child element at a fixed position given by its Order.
' Every value-typed property has a Boolean companion ending in Specified that the serializer
' checks. The element is written only when that flag is True, and on reading the flag is set True
' only if the element was present. String and object-typed properties have no flag and are left
' out when Nothing. Every setter stores its value and then raises PropertyChanged with the
' property's name. valorCampoED nests a campoAndamentoED, and all four types carry a sessionED
' under dadosSessao.
Option Strict On
Option Explicit On


Namespace GpnOficioWS
    
    ''' <summary>
    ''' Carries one record as thirteen elements, Order 0 to 12, written in that sequence under the
    ''' type's XML namespace. XmlSerializer requires that once any element member has an explicit
    ''' Order, all of them do, so a new property needs its own Order value. DebuggerStepThrough
    ''' makes the debugger step over these accessors. Serializable also allows runtime binary
    ''' serialization of the private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class recolhimentoCNHGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for codigoIndividuo. A Long defaults to 0, and 0 is only sent when
        ''' codigoIndividuoFieldSpecified is True, so a real zero and an absent element stay
        ''' distinguishable.
        ''' </summary>
        Private codigoIndividuoField As Long
        
        ''' <summary>
        ''' Starts False, so a new instance writes no codigoIndividuo element until a caller sets
        ''' codigoIndividuoSpecified. Assigning codigoIndividuo alone never changes this flag.
        ''' </summary>
        Private codigoIndividuoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it has no Specified companion. Nothing omits the element, and any
        ''' instance is written as a nested element using sessionED's own XML mapping.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer-typed, so the serializer writes it as a plain Int32 number, not as date-time
        ''' text. Its presence is governed by dataDevolucaoFieldSpecified.
        ''' </summary>
        Private dataDevolucaoField As Integer
        
        Private dataDevolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Integer-plus-flag pairing as dataDevolucaoField; the two flags are independent of
        ''' each other.
        ''' </summary>
        Private dataRecolhimentoField As Integer
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements need no flag. Nothing leaves the element out, while an empty string
        ''' writes an empty element that reads back as an empty string, so the two cases differ in
        ''' the XML.
        ''' </summary>
        Private indINSSAtivoField As String
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' Long value whose element is written only while nroRequerimentoFieldSpecified is True.
        ''' </summary>
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private posseAtualField As String
        
        ''' <summary>
        ''' samdRecTraField and samdValidField are separate Integer values, each with its own flag,
        ''' so either can be sent without the other.
        ''' </summary>
        Private samdRecTraField As Integer
        
        Private samdRecTraFieldSpecified As Boolean
        
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer value paired with seqRecolheFieldSpecified like the other value fields.
        ''' </summary>
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit. An incoming number outside that range
        ''' makes deserialization throw rather than wrap.
        ''' </summary>
        Private sitFinalField As SByte
        
        Private sitFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second SByte value in this type, with the same -128 to 127 range and its own flag.
        ''' </summary>
        Private tpDoctoField As SByte
        
        Private tpDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 puts this element first. Unqualified writes the child element name without the
        ''' type's namespace, so the XML on either side must use unprefixed local names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigoIndividuo() As Long
            Get
                Return Me.codigoIndividuoField
            End Get
            Set(ByVal value As Long)
                ' The field is stored before the event is raised, so a PropertyChanged handler
                ' reading codigoIndividuo already sees the new value. The event fires on every
                ' assignment, even when the value is unchanged.
                Me.codigoIndividuoField = value
                Me.RaisePropertyChanged("codigoIndividuo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with
        ''' codigoIndividuo by the property name plus the Specified suffix, so renaming only one of
        ''' the two breaks the pairing and the element is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoIndividuoSpecified() As Boolean
            Get
                Return Me.codigoIndividuoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting the flag raises its own PropertyChanged name, separate from
                ' codigoIndividuo, so a caller that sets both the value and the flag produces two
                ' events.
                Me.codigoIndividuoFieldSpecified = value
                Me.RaisePropertyChanged("codigoIndividuoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the nested session element right after codigoIndividuo when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: dataDevolucao = 0 with dataDevolucaoSpecified = True writes an element holding
        ''' 0, while the same value with the flag False writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataDevolucao() As Integer
            Get
                Return Me.dataDevolucaoField
            End Get
            Set(ByVal value As Integer)
                Me.dataDevolucaoField = value
                Me.RaisePropertyChanged("dataDevolucao")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True by the caller for dataDevolucao to be sent; after reading, it is True
        ''' only if the element was in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataDevolucaoSpecified() As Boolean
            Get
                Return Me.dataDevolucaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dataDevolucaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Read back with dataRecolhimentoSpecified set True only when the element arrived, so a
        ''' reader should test that flag before treating a 0 here as a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataRecolhimento() As Integer
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set(ByVal value As Integer)
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 and 5 are free-text elements. Neither setter trims or checks length, so any
        ''' string is written as assigned, with markup characters escaped by the XML writer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indINSSAtivo() As String
            Get
                Return Me.indINSSAtivoField
            End Get
            Set(ByVal value As String)
                Me.indINSSAtivoField = value
                Me.RaisePropertyChanged("indINSSAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' String like indINSSAtivo, so a Nothing value simply drops this element from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set(ByVal value As String)
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        ''' <summary>
        ''' Long element at Order 6. As with the other value properties, sending it needs
        ''' nroRequerimentoSpecified set as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set(ByVal value As Long)
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property
        
        ''' <summary>
        ''' Companion of nroRequerimento. Raising its own notification lets a bound view react to
        ''' the element being switched on or off.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 7 with no companion flag; presence depends only on whether the value is
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set(ByVal value As String)
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' samdRecTra and samdValid, at Order 8 and 9, are independent Integer elements. Setting
        ''' one flag does not affect the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdRecTra() As Integer
            Get
                Return Me.samdRecTraField
            End Get
            Set(ByVal value As Integer)
                Me.samdRecTraField = value
                Me.RaisePropertyChanged("samdRecTra")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether samdRecTra is written; its default of False suppresses the element on a
        ''' new instance.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecTraSpecified() As Boolean
            Get
                Return Me.samdRecTraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdRecTraFieldSpecified = value
                Me.RaisePropertyChanged("samdRecTraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer-plus-flag pattern as samdRecTra, one position later in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set(ByVal value As Integer)
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' seqRecolhe is written at Order 10 only when seqRecolheSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set(ByVal value As Integer)
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sitFinal and tpDocto are the last two elements and the only SByte ones in this type. An
        ''' assignment outside -128 to 127 fails at the caller's conversion, before it reaches this
        ''' setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sitFinal() As SByte
            Get
                Return Me.sitFinalField
            End Get
            Set(ByVal value As SByte)
                Me.sitFinalField = value
                Me.RaisePropertyChanged("sitFinal")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set True, a sitFinal of 0 and an unset sitFinal produce identical XML,
        ''' namely no element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sitFinalSpecified() As Boolean
            Get
                Return Me.sitFinalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sitFinalFieldSpecified = value
                Me.RaisePropertyChanged("sitFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element, Order 12, written after sitFinal when its flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set(ByVal value As SByte)
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
        ''' <summary>
        ''' Companion of tpDocto, matched by name, ignored as an element itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Makes instances satisfy INotifyPropertyChanged. The serializer does not write events, so
        ''' subscribers never appear in the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Used by every setter; Protected so a derived class can raise notifications with the same
        ''' property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers. Each setter passes its name as a literal, so a renamed property keeps
            ' announcing the old name until its literal is changed too.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one record as thirteen ordered elements, Order 0 to 12, with the same Specified
    ''' pairing, serialization attributes and change notification as recolhimentoCNHGpnED. Here
    ''' dadosSessao sits at Order 4 instead of 1, and two elements hold Date values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class renachED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer code with its own presence flag; 0 is only sent while codEventoFieldSpecified is
        ''' True.
        ''' </summary>
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer, so its range is that of Int32, narrower than the Long identifiers elsewhere in
        ''' this file.
        ''' </summary>
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long value paired with codProcessoPenalidadeFieldSpecified.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcessoPenalidadeField As Integer
        
        Private codTpProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' No flag for the nested session; Nothing removes the element from position 4.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date defaults to DateTime.MinValue. With dataFinalSuspensaoFieldSpecified False, that
        ''' default is never written.
        ''' </summary>
        Private dataFinalSuspensaoField As Date
        
        Private dataFinalSuspensaoFieldSpecified As Boolean
        
        Private dataInicioSuspensaoField As Date
        
        Private dataInicioSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte value, -128 to 127, sent only when emiteCnhFieldSpecified is True.
        ''' </summary>
        Private emiteCnhField As SByte
        
        Private emiteCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only String member of this type, so the only one that omits itself through Nothing
        ''' rather than a flag.
        ''' </summary>
        Private formRenachField As String
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private samdInscrField As Integer
        
        Private samdInscrFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte value with its own flag, independent of emiteCnhField.
        ''' </summary>
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short maps to xs:short, range -32768 to 32767, and is the only 16-bit value in the file.
        ''' </summary>
        Private tipoOrigemField As Short
        
        Private tipoOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' codEvento leads the sequence at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(ByVal value As Integer)
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Companion flag for codEvento, paired by name and hidden from the XML by XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written second, only when codIndivSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Integer)
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long element at Order 2; its flag is codProcessoPenalidadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at Order 3, paired with codTpProcessoPenalidadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codTpProcessoPenalidade() As Integer
            Get
                Return Me.codTpProcessoPenalidadeField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTpProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTpProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places the nested session after the four code elements, a different position
        ''' than in recolhimentoCNHGpnED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes a Date as xs:dateTime text, including its time part. The time-zone
        ''' offset written depends on the value's Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataFinalSuspensao() As Date
            Get
                Return Me.dataFinalSuspensaoField
            End Get
            Set(ByVal value As Date)
                Me.dataFinalSuspensaoField = value
                Me.RaisePropertyChanged("dataFinalSuspensao")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for dataFinalSuspensao to appear. After reading, it tells whether the Date
        ''' came from the XML or is still the MinValue default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalSuspensaoSpecified() As Boolean
            Get
                Return Me.dataFinalSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same Date mapping. Nothing here checks that it falls before dataFinalSuspensao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataInicioSuspensao() As Date
            Get
                Return Me.dataInicioSuspensaoField
            End Get
            Set(ByVal value As Date)
                Me.dataInicioSuspensaoField = value
                Me.RaisePropertyChanged("dataInicioSuspensao")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for dataInicioSuspensao, set independently of dataFinalSuspensaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dataInicioSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte element at Order 7 with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property emiteCnh() As SByte
            Get
                Return Me.emiteCnhField
            End Get
            Set(ByVal value As SByte)
                Me.emiteCnhField = value
                Me.RaisePropertyChanged("emiteCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emiteCnhSpecified() As Boolean
            Get
                Return Me.emiteCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.emiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 8. An empty string and Nothing produce different XML, as with the other
        ''' strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set(ByVal value As String)
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at Order 9, sent with nroIntCumprCondutorSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at Order 10, sent with samdInscrSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdInscr() As Integer
            Get
                Return Me.samdInscrField
            End Get
            Set(ByVal value As Integer)
                Me.samdInscrField = value
                Me.RaisePropertyChanged("samdInscr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInscrSpecified() As Boolean
            Get
                Return Me.samdInscrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdInscrFieldSpecified = value
                Me.RaisePropertyChanged("samdInscrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte element at Order 11; an incoming value outside -128 to 127 fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set(ByVal value As SByte)
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, Order 12, and the Short one; its flag follows.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set(ByVal value As Short)
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Companion of tipoOrigem, matched by name plus the Specified suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as the other types; not part of the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for each setter in this type, with the same literal-name behavior as in
        ''' recolhimentoCNHGpnED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one value record as eight ordered elements: a nested campoAndamentoED, the session,
    ''' three Integer identifiers and three value slots typed Date, Long and String. Each slot has
    ''' its own presence control, a flag for the Date and the Long and Nothing for the String, so
    ''' any combination can be sent. The code does not choose a slot from tpFormato.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class valorCampoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference to a nested campoAndamentoED. The getter returns that same object, so edits
        ''' made through it change this record without raising this object's PropertyChanged; only
        ''' reassigning the property does.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED
        
        Private dadosSessaoField As sessionED
        
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' An identifier of the same name also exists inside campoAndamentoED. The two are stored
        ''' separately, and nothing in this type copies one to the other, so each is written as set.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer identifier at Order 4, guarded by nroIntValorCampoFieldSpecified.
        ''' </summary>
        Private nroIntValorCampoField As Integer
        
        Private nroIntValorCampoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date slot, MinValue by default, written only with valorDthFieldSpecified True.
        ''' </summary>
        Private valorDthField As Date
        
        Private valorDthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long slot with its own flag, independent of the Date slot.
        ''' </summary>
        Private valorNumField As Long
        
        Private valorNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text slot with no flag; Nothing omits it.
        ''' </summary>
        Private valorTxtField As String
        
        ''' <summary>
        ''' Order 0 writes the nested element first, and a campoAndamentoED of Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                Return Me.campoAndamentoEDField
            End Get
            Set(ByVal value As campoAndamentoED)
                Me.campoAndamentoEDField = value
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at Order 2, sent only with nroIntAndamentoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at Order 3 from this object's own field, not from the nested campoAndamentoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at Order 4 with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date slot at Order 5, written as xs:dateTime text including its time part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set(ByVal value As Date)
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property
        
        ''' <summary>
        ''' Turning this on with valorDth untouched sends DateTime.MinValue as the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long slot at Order 6; 0 is sent only when valorNumSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valorNum() As Long
            Get
                Return Me.valorNumField
            End Get
            Set(ByVal value As Long)
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, Order 7. Being a String, it is present whenever it is not Nothing,
        ''' independent of the two flags above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set(ByVal value As String)
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for this type; nested objects raise their own events separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for each setter here; notifications from the nested campoAndamentoED
        ''' are not forwarded.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one field as five ordered elements: the session, two strings, an Integer
    ''' identifier and an SByte tpFormato, the last two guarded by Specified flags. It is used
    ''' standalone and nested inside valorCampoED, where the same attributes decide its element
    ''' layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class campoAndamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session reference, written first when not Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' descricaoField and nomeField are plain strings with no flag; each is omitted when
        ''' Nothing.
        ''' </summary>
        Private descricaoField As String
        
        Private nomeField As String
        
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte value, -128 to 127, paired with tpFormatoFieldSpecified.
        ''' </summary>
        Private tpFormatoField As SByte
        
        Private tpFormatoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 here, so within a valorCampoED the nested session comes first inside the
        ''' campoAndamentoED element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 1, written as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 2, independent of descricao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set(ByVal value As String)
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at Order 3. When nested, its value is independent of
        ''' valorCampoED.nroIntCampoAndamento.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether nroIntCampoAndamento is written; False by default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, Order 4. An incoming value outside the SByte range makes deserialization
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set(ByVal value As SByte)
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property
        
        ''' <summary>
        ''' Companion of tpFormato, set True on reading only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as the other three types.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for each setter in campoAndamentoED. A containing valorCampoED is not
        ''' notified by these events.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
