' Defines two XML-serializable data holders. In penaCnhED, the examePenaCnhLista property carries
' a sequence of examePenaCnhED records. XmlSerializer maps each public property to an unqualified
' child element, in the fixed sequence set by its Order value. The Boolean …Specified companions
' are marked XmlIgnore and tell the serializer whether the matching value-type element is present.
' Every setter stores its value and then fires PropertyChanged with the property's own name, so
' listeners see each write, even one that leaves the value the same. Neither class validates or
' computes anything, so callers must keep each value and its Specified flag in step themselves.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCondutorWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Partial Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This Long has no Specified companion, so XmlSerializer always writes its element, as 0
        ''' if it was never set. When reading, an absent element also leaves it at 0, and the two
        ''' cases cannot be told apart.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' This element is written only when codTpProcPenlFieldSpecified is True. Otherwise it is
        ''' left out, even if the field holds a nonzero code.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' The codTpProcPenl setter does not touch this flag. Assigning codTpProcPenl = 3 on its
        ''' own still serializes nothing for it until this flag is also set to True. XmlSerializer
        ''' sets the flag to True when it reads the element.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Object references and strings need no Specified flag. If the value is Nothing,
        ''' XmlSerializer omits the element; an empty string still writes an empty element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoTempoDePenaField As String
        
        ''' <summary>
        ''' The array is mapped without a wrapper element, so each item becomes its own repeated
        ''' examePenaCnhLista element. Because IsNullable is set, a Nothing item is written as an
        ''' element marked xsi:nil instead of being skipped. A Nothing array writes no elements at
        ''' all.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED
        
        ''' <summary>
        ''' The indicator strings are kept as free text, and no setter here restricts which values
        ''' they may hold.
        ''' </summary>
        Private indExamesField As String
        
        Private indPrazoIndeterminadoField As String
        
        Private indSuspensaoField As String
        
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' The three suspension counts are Short, so each must fit in -32768 to 32767. A larger
        ''' number in incoming XML makes deserialization throw rather than wrap.
        ''' </summary>
        Private qtdAnoSuspensaoField As Short
        
        ''' <summary>
        ''' Each count has its own flag. For example, setting qtdMesSuspensao = 6 with only
        ''' qtdMesSuspensaoSpecified True writes that one element, and neither the year nor the day
        ''' element.
        ''' </summary>
        Private qtdAnoSuspensaoFieldSpecified As Boolean
        
        Private qtdDiaSuspensaoField As Short
        
        Private qtdDiaSuspensaoFieldSpecified As Boolean
        
        Private qtdMesSuspensaoField As Short
        
        Private qtdMesSuspensaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads
                ' codProcessoPenalidade inside PropertyChanged sees the new value.
                Me.codProcessoPenalidadeField = value
                ' No equality check comes before the notification, so assigning the value the
                ' property already holds still raises PropertyChanged.
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, named codTpProcPenlSpecified,
                ' separate from the one for codTpProcPenl. Listeners that track whether a value is
                ' present must handle both names.
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoTempoDePena() As String
            Get
                Return Me.descricaoTempoDePenaField
            End Get
            Set
                Me.descricaoTempoDePenaField = value
                Me.RaisePropertyChanged("descricaoTempoDePena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property examePenaCnhLista() As examePenaCnhED()
            Get
                ' The getter returns the held array itself. Replacing an item in it, as in
                ' lista(0) = x, changes this object without raising PropertyChanged. Only
                ' assigning a whole array through the setter notifies.
                Return Me.examePenaCnhListaField
            End Get
            Set
                ' The setter keeps the reference it is given. Later changes the caller makes to
                ' that same array show up here, with no notification.
                Me.examePenaCnhListaField = value
                Me.RaisePropertyChanged("examePenaCnhLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indExames() As String
            Get
                Return Me.indExamesField
            End Get
            Set
                Me.indExamesField = value
                Me.RaisePropertyChanged("indExames")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoIndeterminado() As String
            Get
                Return Me.indPrazoIndeterminadoField
            End Get
            Set
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                ' As with the other flags, setting nroIntPenaCnh to a value does not make it
                ' serialize. This flag must be set to True as well.
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdAnoSuspensao() As Short
            Get
                Return Me.qtdAnoSuspensaoField
            End Get
            Set
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAnoSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdAnoSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdAnoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnoSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdDiaSuspensao() As Short
            Get
                Return Me.qtdDiaSuspensaoField
            End Get
            Set
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiaSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdDiaSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdDiaSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiaSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdMesSuspensao() As Short
            Get
                Return Me.qtdMesSuspensaoField
            End Get
            Set
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause lets this one event serve INotifyPropertyChanged. Handlers
        ''' attached through the interface or through the class receive the same notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Being Protected, only this class and derived classes can raise the event. Each setter
        ''' passes its property name as a string literal, which has to be edited by hand if the
        ''' property is renamed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. XmlSerializer calls the setters
            ' while reading, so each element it reads raises a notification that is simply
            ' dropped.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Partial Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every value-type member of examePenaCnhED has a Specified flag. A freshly created
        ''' instance therefore serializes as an empty element until some flag is set to True or
        ''' dadosSessao is assigned.
        ''' </summary>
        Private codEtapaKgid602Field As Integer
        
        Private codEtapaKgid602FieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private nroIntExameGpnPenaField As Integer
        
        Private nroIntExameGpnPenaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This has the same name and type as penaCnhED.nroIntPenaCnh, but nothing here links the
        ''' two. Each object keeps its own value and its own Specified flag.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private qtdAulaField As Short
        
        Private qtdAulaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a plain Integer, and the class applies no parsing or range check to it.
        ''' </summary>
        Private samdDataSistemaField As Integer
        
        Private samdDataSistemaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Being Short, it is limited to -32768 through 32767, and an incoming value outside that
        ''' range makes deserialization throw.
        ''' </summary>
        Private tpExigePagtoField As Short
        
        Private tpExigePagtoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set
                ' The store-then-notify order matches penaCnhED, so handlers always read the
                ' updated value.
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set
                ' XmlSerializer reads this flag when writing. If it is False, codEtapaKgid602 is
                ' omitted, even after a value has been assigned to it.
                Me.codEtapaKgid602FieldSpecified = value
                Me.RaisePropertyChanged("codEtapaKgid602Specified")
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
        Public Property nroIntExameGpnPena() As Integer
            Get
                Return Me.nroIntExameGpnPenaField
            End Get
            Set
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExameGpnPenaSpecified() As Boolean
            Get
                Return Me.nroIntExameGpnPenaFieldSpecified
            End Get
            Set
                Me.nroIntExameGpnPenaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdAula() As Short
            Get
                Return Me.qtdAulaField
            End Get
            Set
                ' A value of 0 is written as 0 when qtdAulaSpecified is True. Only the flag, not a
                ' zero value, decides whether the element is omitted.
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAulaSpecified() As Boolean
            Get
                Return Me.qtdAulaFieldSpecified
            End Get
            Set
                Me.qtdAulaFieldSpecified = value
                Me.RaisePropertyChanged("qtdAulaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdDataSistema() As Integer
            Get
                Return Me.samdDataSistemaField
            End Get
            Set
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDataSistemaSpecified() As Boolean
            Get
                Return Me.samdDataSistemaFieldSpecified
            End Get
            Set
                Me.samdDataSistemaFieldSpecified = value
                Me.RaisePropertyChanged("samdDataSistemaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpExigePagto() As Short
            Get
                Return Me.tpExigePagtoField
            End Get
            Set
                Me.tpExigePagtoField = value
                Me.RaisePropertyChanged("tpExigePagto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpExigePagtoSpecified() As Boolean
            Get
                Return Me.tpExigePagtoFieldSpecified
            End Get
            Set
                ' Assigning False both hides tpExigePagto from serialization and raises
                ' tpExigePagtoSpecified. The stored value stays and reappears if the flag is set
                ' True again.
                Me.tpExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("tpExigePagtoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from penaCnhED's. A listener on a parent penaCnhED hears nothing
        ''' when a property of an item in examePenaCnhLista changes, so edits to items need their
        ''' own subscriptions.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so one handler attached to many list items can tell which item
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
