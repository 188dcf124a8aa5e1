' Defines XML-serializable message objects for SOAP operations in the recolhimentocnh namespace.
' Request classes carry their argument, if there is one, in an arg0 element. Response classes
' carry the result in a return element, or they are empty elements when they have no members.
' XmlSerializer moves these objects into and out of the SOAP body and reads and writes child
' elements in the sequence set by each Order value. Every class reports property assignments
' through INotifyPropertyChanged, so listeners see changes made by callers and by the serializer.
' recParamEncamED is both the argument and the result of
' obtemChaveInternaEncaminhamentoAutomatico, and its Specified flags decide which value-type
' elements are sent.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace HabRecRecolhimentoCnhWS

    ''' <summary>
    ''' The attribute block places the class in the service's XML namespace, so the wrapper element
    ''' is matched by that namespace. Its child elements are marked Unqualified and carry none.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of stopping inside
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class recolheCnhExame
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the single argument of the request. When it is Nothing, XmlSerializer leaves the
        ''' arg0 element out because the element is not declared nillable. The argument type here is
        ''' recRecolhimentoCnhCobolED, not the recRecolhimentoCnhED used by the other record
        ''' requests.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhCobolED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhCobolED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As recRecolhimentoCnhCobolED)
                ' The setter stores the value without comparing it to the old one, so assigning
                ' the same object again still raises PropertyChanged.
                Me.arg0Field = value
                ' The string must match the property name exactly, because listeners that filter
                ' on PropertyName miss the change if one is renamed without the other.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Listeners attach here, and the setters raise the event, including the setters
        ''' XmlSerializer calls while it fills an instance from XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is Protected, so a derived class can report its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so assignments work without
            ' subscribers. Handlers run synchronously inside the setter, on the thread that made
            ' the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class obtemSiglaCalmetecResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the string result of obtemSiglaCalmetec as read from the return element. It stays
        ''' Nothing when the response has no such element, so check for Nothing before use.
        ''' </summary>
        Private returnField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As String)
                ' Assignment is unconditional, so deserializing a response raises PropertyChanged
                ' once for this property.
                Me.returnField = value
                ' The name passed is return without brackets. The brackets in the declaration only
                ' escape the Visual Basic keyword, and return is also the XML element name
                ' XmlSerializer uses.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class obtemSiglaCalmetec
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class has no members, so the request carries no arguments and is written as an
        ''' empty obtemSiglaCalmetec element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class listaDocumentosArquivados
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The argument of listaDocumentosArquivados is a recRecolhimentoCnhED, the same record
        ''' type that consultaSimples and devolveCNH send.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As recRecolhimentoCnhED)
                Me.arg0Field = value
                ' This is the same arg0 notification name that every request wrapper uses, so one
                ' handler can serve several request types.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class devolveCNHResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' devolveCNHResponse has no serialized members, so deserializing it yields an empty
        ''' instance, and devolveCNH returns no data to the caller.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class devolveCNH
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' devolveCNH sends its record in arg0. If arg0 is Nothing, the request goes out as an
        ''' empty devolveCNH element.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As recRecolhimentoCnhED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The result of consultaSimples is a recRecolhimentoCnhED, the same type its request sends
        ''' in arg0.
        ''' </summary>
        Private returnField As recRecolhimentoCnhED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As recRecolhimentoCnhED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As recRecolhimentoCnhED)
                Me.returnField = value
                ' The response object is populated only through this setter, so a listener sees
                ' one change for return per deserialized response.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' consultaSimples sends its query record here, and the server's answer comes back in
        ''' consultaSimplesResponse.return.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As recRecolhimentoCnhED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class obtemChaveInternaEncaminhamentoAutomaticoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The result comes back as a recParamEncamED, the same type sent in the request, so the
        ''' caller reads the same fields and Specified flags it filled in.
        ''' </summary>
        Private returnField As recParamEncamED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As recParamEncamED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As recParamEncamED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class recParamEncamED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' chaveInterna is a reference type, so it needs no Specified flag. When the value is
        ''' Nothing, the element is simply omitted.
        ''' </summary>
        Private chaveInternaField As String

        ''' <summary>
        ''' Each Boolean or Long field below is paired with a Specified flag because a value type
        ''' cannot be Nothing. XmlSerializer writes the element only when the matching flag is True,
        ''' and it sets the flag to True when it reads that element.
        ''' </summary>
        Private cnhDanificadaField As Boolean

        ''' <summary>
        ''' The flag defaults to False, so a new instance sends no cnhDanificada element, even after
        ''' cnhDanificada is set to True, until this flag is also set.
        ''' </summary>
        Private cnhDanificadaFieldSpecified As Boolean

        Private cnhVencidaField As Boolean

        Private cnhVencidaFieldSpecified As Boolean

        ''' <summary>
        ''' If codIndivSpecified is False, a codIndiv of 0 looks the same as a missing element.
        ''' Check the flag in a response before treating 0 as a real value.
        ''' </summary>
        Private codIndivField As Long

        Private codIndivFieldSpecified As Boolean

        ''' <summary>
        ''' dadosSessao is a reference type with no Specified flag, so it is sent whenever it is not
        ''' Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private processoAtivoGPNField As Boolean

        Private processoAtivoGPNFieldSpecified As Boolean

        Private processoBloqueadoField As Boolean

        Private processoBloqueadoFieldSpecified As Boolean

        Private ultimaViaEmitidaField As Boolean

        Private ultimaViaEmitidaFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chaveInterna() As String
            Get
                ' Order values 0 to 7 fix the element sequence as chaveInterna, cnhDanificada,
                ' cnhVencida, codIndiv, dadosSessao, processoAtivoGPN, processoBloqueado,
                ' ultimaViaEmitida. Once any member has an Order, XmlSerializer requires one on
                ' every element member, so a new element needs its own number.
                Return Me.chaveInternaField
            End Get
            Set(ByVal value As String)
                Me.chaveInternaField = value
                Me.RaisePropertyChanged("chaveInterna")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhDanificada() As Boolean
            Get
                Return Me.cnhDanificadaField
            End Get
            Set(ByVal value As Boolean)
                ' Setting the value does not touch cnhDanificadaSpecified. For example,
                ' cnhDanificada = True alone writes nothing for this element; the caller must also
                ' set cnhDanificadaSpecified = True, which raises a second PropertyChanged.
                Me.cnhDanificadaField = value
                Me.RaisePropertyChanged("cnhDanificada")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhDanificadaSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. The serializer links the flag to
                ' cnhDanificada only through the Specified name suffix, so renaming either side
                ' breaks the pairing silently.
                Return Me.cnhDanificadaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cnhDanificadaFieldSpecified = value
                Me.RaisePropertyChanged("cnhDanificadaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.[Unqualified], Order:=2)>  _
        Public Property cnhVencida() As Boolean
            Get
                Return Me.cnhVencidaField
            End Get
            Set(ByVal value As Boolean)
                ' As with cnhDanificada, this value reaches the XML only when cnhVencidaSpecified
                ' is True.
                Me.cnhVencidaField = value
                Me.RaisePropertyChanged("cnhVencida")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhVencidaSpecified() As Boolean
            Get
                Return Me.cnhVencidaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cnhVencidaFieldSpecified = value
                Me.RaisePropertyChanged("cnhVencidaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Long)
                ' A Long covers the full 64-bit range. Without codIndivSpecified set to True, even
                ' a nonzero value such as 12345 is not sent.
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
            Set(ByVal value As Boolean)
                ' Setting this flag to True with codIndiv left at its default writes an element
                ' with value 0, which differs from sending no element at all.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Replacing the session object raises PropertyChanged for dadosSessao only.
                ' Changes made inside the sessionED instance are not reported here.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property processoAtivoGPN() As Boolean
            Get
                Return Me.processoAtivoGPNField
            End Get
            Set(ByVal value As Boolean)
                ' The value is sent only when processoAtivoGPNSpecified is True, and it is read
                ' back into the same pair of properties.
                Me.processoAtivoGPNField = value
                Me.RaisePropertyChanged("processoAtivoGPN")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property processoAtivoGPNSpecified() As Boolean
            Get
                Return Me.processoAtivoGPNFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag after a response has been read makes the next request omit
                ' processoAtivoGPN, even though the property keeps its value.
                Me.processoAtivoGPNFieldSpecified = value
                Me.RaisePropertyChanged("processoAtivoGPNSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property processoBloqueado() As Boolean
            Get
                Return Me.processoBloqueadoField
            End Get
            Set(ByVal value As Boolean)
                ' As with the other Boolean members, the value is sent only when
                ' processoBloqueadoSpecified is True.
                Me.processoBloqueadoField = value
                Me.RaisePropertyChanged("processoBloqueado")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property processoBloqueadoSpecified() As Boolean
            Get
                Return Me.processoBloqueadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' XmlSerializer sets this flag to True when processoBloqueado appears in a
                ' response, so False means the element was absent, not that the value was False.
                Me.processoBloqueadoFieldSpecified = value
                Me.RaisePropertyChanged("processoBloqueadoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ultimaViaEmitida() As Boolean
            Get
                Return Me.ultimaViaEmitidaField
            End Get
            Set(ByVal value As Boolean)
                ' ultimaViaEmitida is the last element, at Order 7. The value is sent only when
                ' ultimaViaEmitidaSpecified is True.
                Me.ultimaViaEmitidaField = value
                Me.RaisePropertyChanged("ultimaViaEmitida")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ultimaViaEmitidaSpecified() As Boolean
            Get
                Return Me.ultimaViaEmitidaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Like every flag in this class, it is raised under its own name, so listeners see
                ' separate notifications for the value and its flag.
                Me.ultimaViaEmitidaFieldSpecified = value
                Me.RaisePropertyChanged("ultimaViaEmitidaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The event fires for element properties and for Specified flags alike, so handlers that
        ''' react to data changes may need to filter on PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEventArgs only carries the name, so handlers must read the current
            ' value back from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class obtemChaveInternaEncaminhamentoAutomatico
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The same recParamEncamED type comes back in the response's return, so the Specified
        ''' flags matter in both directions: set them before sending and check them after receiving.
        ''' </summary>
        Private arg0Field As recParamEncamED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recParamEncamED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As recParamEncamED)
                Me.arg0Field = value
                ' This raises arg0 only when the whole parameter object is replaced. Edits to
                ' fields of an already assigned recParamEncamED are reported on that object's own
                ' event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
