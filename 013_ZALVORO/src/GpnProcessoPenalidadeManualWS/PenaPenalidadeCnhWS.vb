' Defines three XML-serializable data objects for penalty-process service messages: a CNH penalty
' record (penaCnhED) that carries a repeated list of exam records (examePenaCnhED), and a
' penalty-process type record (tipoProcessoPenalidadeED). Every public property wraps one private
' field, and its setter stores the value and then calls RaisePropertyChanged, so any
' INotifyPropertyChanged subscriber sees each assignment. XmlSerializer writes and reads the child
' elements in the sequence fixed by each Order value, without namespace prefixes on them. Most
' value-type members are paired with an XmlIgnore'd ...Specified flag: the serializer writes the
' element only when the flag is True, and sets the flag when it reads the element, so callers must
' set both the value and its flag.
Imports System.ComponentModel

Namespace GpnProcessoPenalidadeManualWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")> _
    Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Unlike most value-type fields here, this Long has no Specified companion, so
        ''' XmlSerializer always writes it, including the default 0 when nothing was assigned.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        ''' <summary>
        ''' Written to XML only while codTpProcPenlFieldSpecified is True; after reading a message
        ''' without this element, it stays 0 and its flag stays False.
        ''' </summary>
        Private codTpProcPenlField As Integer

        ''' <summary>
        ''' Drives codTpProcPenlSpecified. The serializer checks it before writing element Order 1
        ''' and sets it to True when that element is read.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed member without IsNullable, so XmlSerializer omits the element entirely
        ''' while this is Nothing rather than writing a nil marker.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Same omission rule as controlePropriedadesField: left as Nothing, no dadosSessao element
        ''' is written.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Strings have no Specified flag. Nothing omits the element, while an empty string still
        ''' writes an empty element, so the receiver can tell them apart.
        ''' </summary>
        Private descricaoTempoDePenaField As String

        ''' <summary>
        ''' Backing array for examePenaCnhLista. The property setter stores the caller's array
        ''' reference as given.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED

        ''' <summary>
        ''' Indicator strings are stored exactly as assigned. Nothing in this class checks their
        ''' content or length.
        ''' </summary>
        Private indExamesField As String

        Private indPrazoIndeterminadoField As String

        Private indSuspensaoField As String

        ''' <summary>
        ''' Written only when nroIntPenaCnhFieldSpecified is True. The examePenaCnhED records carry
        ''' a field of the same name that this class does not keep in step.
        ''' </summary>
        Private nroIntPenaCnhField As Integer

        Private nroIntPenaCnhFieldSpecified As Boolean

        Private observacaoField As String

        ''' <summary>
        ''' Int16 limits the count to -32768..32767. For example, qtdAnoSuspensao = 2 with
        ''' qtdAnoSuspensaoSpecified left False sends no year element at all, so the receiver sees
        ''' the default 0.
        ''' </summary>
        Private qtdAnoSuspensaoField As Int16

        Private qtdAnoSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' Day, month and year counts are independent fields, each with its own Specified flag.
        ''' This class does not normalise them; 40 days are not turned into months.
        ''' </summary>
        Private qtdDiaSuspensaoField As Int16

        Private qtdDiaSuspensaoFieldSpecified As Boolean

        Private qtdMesSuspensaoField As Int16

        Private qtdMesSuspensaoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Returns the stored field with no defaulting or validation. Because no Specified
                ' flag exists for this member, 0 is indistinguishable from "not sent".
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                ' The field is assigned before the event is raised, so a handler that reads
                ' codProcessoPenalidade sees the new value. The event fires even when the value is
                ' unchanged.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codTpProcPenl() As Integer
            Get
                ' Meaningful to a receiver only when codTpProcPenlSpecified is True; otherwise the
                ' value stays in memory but is not serialized.
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                ' Setting the value does not set codTpProcPenlSpecified; a caller who forgets that
                ' flag produces XML without this element.
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the message itself. XmlSerializer only consults
                ' it through the naming convention <member>Specified.
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                ' Raises a separate notification named for the flag, so binding code watching
                ' codTpProcPenl is not told when only the flag changes.
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the same instance that was assigned. Changes made inside it do not raise
                ' PropertyChanged on this object.
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored dadosSessao reference unchanged; Nothing means the element
                ' will be left out when serializing.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property descricaoTempoDePena() As String
            Get
                ' Free text returned as stored. XmlSerializer escapes any markup characters when
                ' writing.
                Return Me.descricaoTempoDePenaField
            End Get
            Set(ByVal value As String)
                Me.descricaoTempoDePenaField = value
                Me.RaisePropertyChanged("descricaoTempoDePena")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=5)> _
        Public Property examePenaCnhLista() As examePenaCnhED()
            Get
                ' Returns the same array instance that is held, so editing its elements in place
                ' changes this object without raising PropertyChanged; only assigning a new array
                ' through the setter notifies.
                Return Me.examePenaCnhListaField
            End Get
            Set(ByVal value As examePenaCnhED())
                ' Because of XmlElement on an array, each item is written as a sibling
                ' examePenaCnhLista element with no wrapper; IsNullable makes a Nothing item
                ' appear as an xsi:nil element instead of being dropped.
                Me.examePenaCnhListaField = value
                Me.RaisePropertyChanged("examePenaCnhLista")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property indExames() As String
            Get
                ' Returned as stored. Interpretation of the indicator value belongs to the code
                ' that reads it.
                Return Me.indExamesField
            End Get
            Set(ByVal value As String)
                Me.indExamesField = value
                Me.RaisePropertyChanged("indExames")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property indPrazoIndeterminado() As String
            Get
                ' Returned as stored. No cross-check is made against the qtd*Suspensao counts.
                Return Me.indPrazoIndeterminadoField
            End Get
            Set(ByVal value As String)
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property indSuspensao() As String
            Get
                ' Returned as stored, with the same omit-on-Nothing rule as the other strings.
                Return Me.indSuspensaoField
            End Get
            Set(ByVal value As String)
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                ' Returns the field even when nroIntPenaCnhSpecified is False, so callers should
                ' check the flag before trusting a 0.
                Return Me.nroIntPenaCnhField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                ' True after deserialization only if the nroIntPenaCnh element was present in the
                ' incoming XML.
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property observacao() As String
            Get
                ' Free-text remark, serialized as element Order 10 and omitted when Nothing.
                Return Me.observacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property qtdAnoSuspensao() As Int16
            Get
                ' Returns the year count; default 0 when neither assigned nor deserialized.
                Return Me.qtdAnoSuspensaoField
            End Get
            Set(ByVal value As Int16)
                ' Assigning a value outside Int16 range fails in the caller's conversion before
                ' reaching this setter, since the parameter is typed Int16.
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdAnoSuspensaoSpecified() As Boolean
            Get
                ' Controls whether qtdAnoSuspensao (Order 11) is written at all.
                Return Me.qtdAnoSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdAnoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnoSuspensaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property qtdDiaSuspensao() As Int16
            Get
                ' Day count, same Int16 range and Specified rule as the year count.
                Return Me.qtdDiaSuspensaoField
            End Get
            Set(ByVal value As Int16)
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdDiaSuspensaoSpecified() As Boolean
            Get
                ' Controls whether qtdDiaSuspensao (Order 12) is written.
                Return Me.qtdDiaSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdDiaSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiaSuspensaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property qtdMesSuspensao() As Int16
            Get
                ' Month count, serialized after the day count because its Order is 13, not in
                ' year-month-day sequence.
                Return Me.qtdMesSuspensaoField
            End Get
            Set(ByVal value As Int16)
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                ' Controls whether qtdMesSuspensao (Order 13) is written.
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Declared with Implements so INotifyPropertyChanged consumers receive the notifications
        ''' raised by every setter in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Single point through which all setters notify. Being Protected, a derived class can
        ''' raise the same event for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects used only for
            ' serialization pay no cost beyond creating the event argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")> _
    Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written only when codEtapaKgid602FieldSpecified is True; otherwise a read leaves it at 0
        ''' with the flag False.
        ''' </summary>
        Private codEtapaKgid602Field As Integer

        Private codEtapaKgid602FieldSpecified As Boolean

        ''' <summary>
        ''' Each exam record can hold its own session reference, separate from the one on its parent
        ''' penaCnhED; nothing here copies one into the other.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Identifier of this exam record, paired with nroIntExameGpnPenaFieldSpecified for XML
        ''' presence.
        ''' </summary>
        Private nroIntExameGpnPenaField As Integer

        Private nroIntExameGpnPenaFieldSpecified As Boolean

        ''' <summary>
        ''' Same name and type as penaCnhED.nroIntPenaCnh, but this class keeps no reference to the
        ''' parent, so the two values can differ unless the caller sets both.
        ''' </summary>
        Private nroIntPenaCnhField As Integer

        Private nroIntPenaCnhFieldSpecified As Boolean

        ''' <summary>
        ''' Int16 count limited to -32768..32767, written only when qtdAulaFieldSpecified is True.
        ''' </summary>
        Private qtdAulaField As Int16

        Private qtdAulaFieldSpecified As Boolean

        ''' <summary>
        ''' Plain Integer with no date parsing or range check in this class; the value is passed
        ''' through as stored.
        ''' </summary>
        Private samdDataSistemaField As Integer

        Private samdDataSistemaFieldSpecified As Boolean

        ''' <summary>
        ''' Int16 code whose meaning is not defined in this class. It is written only when
        ''' tpExigePagtoFieldSpecified is True.
        ''' </summary>
        Private tpExigePagtoField As Int16

        Private tpExigePagtoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codEtapaKgid602() As Integer
            Get
                ' Returned even when its Specified flag is False, so 0 may mean "absent".
                Return Me.codEtapaKgid602Field
            End Get
            Set(ByVal value As Integer)
                ' Setting the value leaves codEtapaKgid602Specified untouched; set both to send
                ' the element.
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                ' Read by XmlSerializer before writing element Order 0; set by it when that
                ' element is read.
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codEtapaKgid602FieldSpecified = value
                Me.RaisePropertyChanged("codEtapaKgid602Specified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                ' Element Order 1, omitted when Nothing because no IsNullable is declared.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property nroIntExameGpnPena() As Integer
            Get
                ' Returned as stored; pair with nroIntExameGpnPenaSpecified to know if it was
                ' sent.
                Return Me.nroIntExameGpnPenaField
            End Get
            Set(ByVal value As Integer)
                ' The event fires on every assignment, including one that repeats the current
                ' value.
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntExameGpnPenaSpecified() As Boolean
            Get
                ' Controls presence of element Order 2 in the XML.
                Return Me.nroIntExameGpnPenaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntExameGpnPenaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                ' Returned as stored, independent of any penaCnhED that lists this record.
                Return Me.nroIntPenaCnhField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                ' Controls presence of element Order 3 in the XML.
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property qtdAula() As Int16
            Get
                ' Returned as stored; no lower bound is enforced, so negative counts pass through.
                Return Me.qtdAulaField
            End Get
            Set(ByVal value As Int16)
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdAulaSpecified() As Boolean
            Get
                ' Controls presence of element Order 4 in the XML.
                Return Me.qtdAulaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdAulaFieldSpecified = value
                Me.RaisePropertyChanged("qtdAulaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property samdDataSistema() As Integer
            Get
                ' Returned as the raw integer; no conversion to Date happens here.
                Return Me.samdDataSistemaField
            End Get
            Set(ByVal value As Integer)
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdDataSistemaSpecified() As Boolean
            Get
                ' Controls presence of element Order 5 in the XML.
                Return Me.samdDataSistemaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdDataSistemaFieldSpecified = value
                Me.RaisePropertyChanged("samdDataSistemaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property tpExigePagto() As Int16
            Get
                ' Returned as stored; element Order 6 is the last one written for an exam record.
                Return Me.tpExigePagtoField
            End Get
            Set(ByVal value As Int16)
                Me.tpExigePagtoField = value
                Me.RaisePropertyChanged("tpExigePagto")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpExigePagtoSpecified() As Boolean
            Get
                ' Controls presence of element Order 6 in the XML.
                Return Me.tpExigePagtoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("tpExigePagtoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Independent of the parent penaCnhED event; a listener on the parent is not told when an
        ''' exam inside its array changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification helper as in penaCnhED, with its own event, so each class notifies
        ''' only its own subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")> _
    Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' First element (Order 0) of a process type record. Strings have no Specified flag and are
        ''' omitted only when Nothing.
        ''' </summary>
        Private abreviaturaField As String

        ''' <summary>
        ''' Array serialized as repeated alegacaoTipoPenalidadeEDLista elements; Nothing items
        ''' become xsi:nil because of IsNullable on the property.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED

        Private clienteRespField As String

        ''' <summary>
        ''' Short is the same 16-bit type as Int16 used elsewhere, so the range is -32768..32767.
        ''' </summary>
        Private codGddFatoField As Short

        Private codGddFatoFieldSpecified As Boolean

        ''' <summary>
        ''' Written only when codPrimeiroEventoFieldSpecified is True.
        ''' </summary>
        Private codPrimeiroEventoField As Integer

        Private codPrimeiroEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Same name as penaCnhED.codTpProcPenl; the two objects are not linked here, so matching
        ''' them is the caller's job.
        ''' </summary>
        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' XmlSerializer writes enum values by member name, so a numeric value that matches no
        ''' member cannot be serialized and makes serialization fail.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum

        ''' <summary>
        ''' Controls presence of the enum element (Order 6).
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean

        ''' <summary>
        ''' Omitted from XML when Nothing, as in penaCnhED.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Free-text description, element Order 9.
        ''' </summary>
        Private descricaoField As String

        ''' <summary>
        ''' Date defaults to Date.MinValue when unset. It is written as an xs:dateTime only while
        ''' its Specified flag is True, so the default is not sent by accident.
        ''' </summary>
        Private dthInicioInstauracaoField As Date

        Private dthInicioInstauracaoFieldSpecified As Boolean

        ''' <summary>
        ''' The three ind* strings are stored without validation; their accepted values are set by
        ''' the code that reads them.
        ''' </summary>
        Private indAtivoField As String

        Private indCassacaoField As String

        Private indReterCnhField As String

        ''' <summary>
        ''' Written only when nroIntPenaCnhDefaultFieldSpecified is True.
        ''' </summary>
        Private nroIntPenaCnhDefaultField As Integer

        Private nroIntPenaCnhDefaultFieldSpecified As Boolean

        ''' <summary>
        ''' Omitted from XML when Nothing, like the other strings.
        ''' </summary>
        Private setorRespField As String

        Private siglaField As String

        ''' <summary>
        ''' Int16 code, written only when tpInstauracaoFieldSpecified is True; last element (Order
        ''' 17) of the record.
        ''' </summary>
        Private tpInstauracaoField As Int16

        Private tpInstauracaoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property abreviatura() As String
            Get
                ' Returned as stored; element Order 0.
                Return Me.abreviaturaField
            End Get
            Set(ByVal value As String)
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)> _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                ' Returns the held array instance; in-place element edits raise no
                ' PropertyChanged.
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set(ByVal value As alegacaoTipoPenalidadeED())
                ' Replacing the array raises a single notification, regardless of how many items
                ' changed.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property clienteResp() As String
            Get
                Return Me.clienteRespField
            End Get
            Set(ByVal value As String)
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codGddFato() As Short
            Get
                ' Returned as stored; check codGddFatoSpecified to tell a real 0 from an absent
                ' element.
                Return Me.codGddFatoField
            End Get
            Set(ByVal value As Short)
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddFatoSpecified() As Boolean
            Get
                ' Controls presence of element Order 3.
                Return Me.codGddFatoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codPrimeiroEvento() As Integer
            Get
                ' Returned as stored; default 0 when absent.
                Return Me.codPrimeiroEventoField
            End Get
            Set(ByVal value As Integer)
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                ' Controls presence of element Order 4.
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codTpProcPenl() As Integer
            Get
                ' Returned as stored; default 0 when absent.
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                ' Controls presence of element Order 5.
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                ' Returns the enum even when its flag is False; then it holds the enum's zero
                ' value.
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set(ByVal value As codigoTipoProcessoPenalidadeEnum)
                ' Assigning the enum does not set codigoTipoProcessoPenalidadeEnumSpecified, so
                ' the element stays out of the XML until the flag is also set.
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                ' Set to True by the serializer only when the enum element was present on read.
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the same instance that was assigned; changes inside it are not reported
                ' here.
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference; Nothing omits element Order 8.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property descricao() As String
            Get
                ' Returned as stored; an empty string still produces an empty element.
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property dthInicioInstauracao() As Date
            Get
                ' Returns Date.MinValue when never assigned or deserialized.
                Return Me.dthInicioInstauracaoField
            End Get
            Set(ByVal value As Date)
                ' The Kind of the assigned Date is kept and affects how XmlSerializer writes the
                ' time-zone part of the xs:dateTime.
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                ' Controls presence of element Order 10; leave False to send no date at all.
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property indAtivo() As String
            Get
                ' Returned as stored; element Order 11.
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property indCassacao() As String
            Get
                ' Returned as stored; element Order 12.
                Return Me.indCassacaoField
            End Get
            Set(ByVal value As String)
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property indReterCnh() As String
            Get
                ' Returned as stored; element Order 13.
                Return Me.indReterCnhField
            End Get
            Set(ByVal value As String)
                Me.indReterCnhField = value
                Me.RaisePropertyChanged("indReterCnh")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                ' Returned as stored; check nroIntPenaCnhDefaultSpecified before relying on a 0.
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                ' Controls presence of element Order 14.
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property setorResp() As String
            Get
                ' Returned as stored; element Order 15.
                Return Me.setorRespField
            End Get
            Set(ByVal value As String)
                Me.setorRespField = value
                Me.RaisePropertyChanged("setorResp")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property sigla() As String
            Get
                ' Returned as stored; element Order 16.
                Return Me.siglaField
            End Get
            Set(ByVal value As String)
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property tpInstauracao() As Int16
            Get
                ' Returned as stored; element Order 17.
                Return Me.tpInstauracaoField
            End Get
            Set(ByVal value As Int16)
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                ' Controls presence of element Order 17; while False the record ends after sigla.
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Only this object's own setters raise it; changes inside nested objects or arrays are not
        ''' forwarded.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called after each field assignment, so subscribers always observe the updated state; the
        ''' event argument carries only the property name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
