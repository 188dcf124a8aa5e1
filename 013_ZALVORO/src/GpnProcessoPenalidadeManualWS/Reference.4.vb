' Defines the data objects that travel as XML in requests and replies to a penalty-process web
' service, shaped for System.Xml.Serialization.XmlSerializer. Each class keeps its values in
' private backing fields, and every property setter stores the value and then calls
' RaisePropertyChanged, so bound views or listeners learn of each assignment. Integer members have
' a companion Boolean ...Specified property that XmlSerializer reads to decide whether the element
' is written at all. alegacaoTipoPenalidadeED nests an alegacaoED, and gravaIndNotificaCondutor
' wraps a single processoPenalidadeManualED as its request argument, while
' gravaIndNotificaCondutorResponse carries no data.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeManualWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested alegacaoED, written as element 0; when it is Nothing, XmlSerializer leaves the
        ''' element out because no IsNullable is set.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        ''' <summary>
        ''' Integer is a value type and starts at 0, so 0 alone cannot mean "absent"; whether it is
        ''' sent depends on codTpProcPenlFieldSpecified.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' False by default, so codTpProcPenl is not serialized until a caller sets
        ''' codTpProcPenlSpecified to True; on reading, XmlSerializer sets it True when the element
        ''' is present.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Shared by both classes here as element 2 of this type; a reference type, so Nothing
        ''' means the element is omitted.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Kept as String rather than Boolean, so whatever text the service sends is stored
        ''' unchanged and no conversion can fail on reading.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Paired with nroIntAlegacaoFieldSpecified just like codTpProcPenl: with value 12 and the
        ''' flag False, no nroIntAlegacao element is written and the service never sees the 12.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Third integer member with its own Specified flag; each integer's flag is separate, so
        ''' setting one does not make the others visible.
        ''' </summary>
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' alegacaoED inside PropertyChanged already sees the new object.
                Me.alegacaoEDField = value
                ' Raised on every assignment, including one that stores the same reference again;
                ' the literal name must match the property name or listeners bound by name will
                ' not update.
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                ' Assigning a value does not touch codTpProcPenlSpecified; callers must set both,
                ' or the value stays local and is not serialized.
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
                ' Changing the flag raises its own notification under the name
                ' "codTpProcPenlSpecified", separate from the value's notification.
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                ' As with codTpProcPenl, storing a number here leaves nroIntAlegacaoSpecified
                ' unchanged.
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                ' Setting 7 here while nroIntAlegacaoTpPenalidadeSpecified stays False yields XML
                ' with no element at Order 6, even though the getter returns 7.
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                ' Element 7, the last in this type's sequence; the Order values fix the element
                ' order XmlSerializer reads and writes, regardless of how properties are arranged
                ' in source.
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers, VB's RaiseEvent does nothing, so setters work the same whether or
        ''' not anything is listening.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify for their own properties; it only forwards the
        ''' given name and does not check that such a property exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each String member here is a reference; Nothing leaves the element out of the XML, while
        ''' an empty string still writes an empty element.
        ''' </summary>
        Private alegacaoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Kept as raw text like the other ind... members; no allowed values are enforced on
        ''' assignment.
        ''' </summary>
        Private indAtivoField As String
        
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Same integer-plus-flag pairing as in alegacaoTipoPenalidadeED, but on this object;
        ''' setting one class's nroIntAlegacao does not change the other's.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' Must be True for nroIntAlegacao to appear in the serialized alegacaoED.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' No trimming or length check is done; the text is stored and serialized exactly
                ' as given.
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The same controlePropriedadesOrg instance may be assigned to several objects;
                ' setters store the reference, so a change made through one object is seen by all
                ' of them.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                ' Only flips the flag; the stored nroIntAlegacao value is kept when this is set to
                ' False and reappears in the XML when it is set back to True.
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as the other classes; each class declares its own event, so a
        ''' listener on alegacaoTipoPenalidadeED is not told about changes inside its nested
        ''' alegacaoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class gravaIndNotificaCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No properties, so this reply serializes as an empty element and deserializing it only
        ''' confirms that the call returned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class gravaIndNotificaCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The whole request payload travels as one child element named arg0; Nothing leaves the
        ''' request body empty.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises one notification for arg0; changes made later inside the
                ' same processoPenalidadeManualED object do not raise it again.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes; the name passed is sent to listeners as is, so it
        ''' must equal "arg0" for this class's only property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
