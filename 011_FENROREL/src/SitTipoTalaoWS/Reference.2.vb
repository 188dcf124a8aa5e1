' Defines the XML shapes exchanged with a remote SOAP service through two kinds of classes. The
' serializable data classes are read and written by XmlSerializer, and the message classes use
' MessageContractAttribute with IsWrapped set to True, which puts their body member inside a named
' wrapper element in the service namespace. Each data class keeps every property in a private
' field, and each setter assigns the field and then calls the class's own RaisePropertyChanged, so
' a listener sees every assignment, including those the serializer makes through the setters while
' reading. Optional value-type elements are paired with a Specified Boolean, which the serializer
' checks when writing and sets when reading. Of the seven message classes, five carry one public
' body field and alteraResponse1 and excluiResponse1 carry none.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTipoTalaoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' alteraResponse declares no elements, so it serializes to an empty element in the service
        ''' namespace; the event is here only to satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so this is harmless on an instance
        ''' nobody listens to. The name is passed through unchecked: a misspelled string would
        ''' notify listeners about a property that does not exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until a caller or the serializer assigns it. With the default IsNullable
        ''' of False, a Nothing value makes the serializer leave the tipoTalaoED element out of the
        ''' output entirely rather than writing an empty or nil element.
        ''' </summary>
        Private tipoTalaoEDField As tipoTalaoED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoTalaoED() As tipoTalaoED
            Get
                Return Me.tipoTalaoEDField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' tipoTalaoED back inside PropertyChanged gets the new value. No comparison with
                ' the old value is made, so assigning the same object again still raises the
                ' event.
                Me.tipoTalaoEDField = value
                Me.RaisePropertyChanged("tipoTalaoED")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single result element of the response. The property exposing it is named
        ''' [return] because return is a Visual Basic keyword; the brackets are only escaping, and
        ''' the XML element is named return.
        ''' </summary>
        Private returnField As tipoTalaoPesqED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoTalaoPesqED
            Get
                ' Returns the stored reference itself, so changes a caller makes to the returned
                ' object's members are not seen by this class and raise no PropertyChanged here.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the plain name return without brackets, which is what a
                ' data-binding listener matches against, since the brackets are not part of the
                ' property name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class propListaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because XmlElementAttribute sits on an array, the items are written as a flat run of
        ''' repeated listaOrdem elements with no enclosing element. IsNullable True writes a Nothing
        ''' item as a listaOrdem element marked xsi:nil, and each non-Nothing item is written with
        ''' an xsi:type naming its runtime type, so only types the serializer knows can appear.
        ''' </summary>
        Private listaOrdemField() As Object
        
        ''' <summary>
        ''' Integer cannot be Nothing, so whether the qtdeReg element exists is tracked separately
        ''' in qtdeRegFieldSpecified.
        ''' </summary>
        Private qtdeRegField As Integer
        
        ''' <summary>
        ''' Read by the serializer through qtdeRegSpecified. Example: setting qtdeReg to 25 and
        ''' leaving this False writes no qtdeReg element at all; setting it True writes qtdeReg with
        ''' 25. The qtdeReg setter does not touch this flag, so callers must set both.
        ''' </summary>
        Private qtdeRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as qtdeReg: regInicialFieldSpecified decides whether the value is sent, and
        ''' after reading it is True only when the incoming XML contained a regInicial element.
        ''' </summary>
        Private regInicialField As Integer
        
        Private regInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing again; an incoming message without totalReg leaves this at 0 and
        ''' totalRegFieldSpecified at False, which is how a reader tells a missing total from a real
        ''' zero.
        ''' </summary>
        Private totalRegField As Integer
        
        Private totalRegFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaOrdem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listaOrdem() As Object()
            Get
                ' The array is returned by reference, so replacing an item in it changes this
                ' object's contents without raising PropertyChanged; only assigning a whole new
                ' array notifies.
                Return Me.listaOrdemField
            End Get
            Set
                Me.listaOrdemField = value
                ' Raised after the new array is stored, including when the new value is Nothing,
                ' which later serializes as no listaOrdem elements at all.
                Me.RaisePropertyChanged("listaOrdem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdeReg() As Integer
            Get
                ' Returns the stored number whether or not qtdeRegSpecified is True, so a caller
                ' should check that flag before treating 0 as a real count.
                Return Me.qtdeRegField
            End Get
            Set
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                ' XmlIgnoreAttribute keeps this flag out of the XML; the serializer finds it by
                ' the name pattern of the element property followed by Specified and uses it only
                ' to decide whether qtdeReg is written.
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                ' A caller setting both qtdeReg and qtdeRegSpecified gets two separate
                ' PropertyChanged events, one per property.
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property regInicial() As Integer
            Get
                ' The Order values 0 to 3 fix the element sequence as listaOrdem, qtdeReg,
                ' regInicial, totalReg. Once Order is used on one element of a class,
                ' XmlSerializer requires it on every serialized member of that class.
                Return Me.regInicialField
            End Get
            Set
                Me.regInicialField = value
                ' Notifies after the store, like the other setters, and never changes
                ' regInicialSpecified, so a listener watching one property does not learn about
                ' the other.
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                ' After deserialization this is True only when regInicial was present in the
                ' received XML.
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
                ' Last element in the sequence because of Order 3; when writing, it appears only
                ' when totalRegSpecified is True.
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
                ' Setting the flag to False after a value was assigned keeps the value in the
                ' field but drops the element from the next serialized output.
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same helper as in the other data classes; each class declares its own, so renaming a
            ' property means updating the literal string in that class's setter by hand.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In this class the element name comes from the property name tipoTalaoPesqED with no
        ''' namespace qualification, and a Nothing value leaves the element out of the written XML.
        ''' </summary>
        Private tipoTalaoPesqEDField As tipoTalaoPesqED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoTalaoPesqED() As tipoTalaoPesqED
            Get
                Return Me.tipoTalaoPesqEDField
            End Get
            Set
                Me.tipoTalaoPesqEDField = value
                ' Raised after the field is stored, even when the same reference is assigned
                ' again.
                Me.RaisePropertyChanged("tipoTalaoPesqED")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises PropertyChanged for lista with the given name; with no handler attached
            ' nothing happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String elements in this class have no Specified partner: a Nothing string is simply not
        ''' written, while an empty string is written as an empty element, so the two are
        ''' distinguishable on the wire.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Serialized like listaOrdem: repeated SOE_Acoes elements with no enclosing element,
        ''' xsi:nil for Nothing items and xsi:type on the rest.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' Value-type elements without a Specified flag are SOE_CodOrganizacao, SOE_Matricula,
        ''' SOE_TipoAutenticacao and SOE_VerificaAutorizacao; they are written on every
        ''' serialization, so an unset one goes out as 0 or false.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        ''' <summary>
        ''' First of the seven value-type elements that carry a Specified flag: SOE_CodRetorno,
        ''' SOE_FuncRHE, SOE_IndRHE, SOE_NrDiasPrazoOpe, SOE_PrazoSis, SOE_Usuario and SOE_VincRHE.
        ''' </summary>
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Stays False on a fresh instance, so SOE_CodRetorno is omitted from output until this is
        ''' set to True.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same flat, nullable array layout as SOE_Acoes, written at position 9 in the element
        ''' sequence.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Declared as Long rather than Integer, so values beyond the Integer range round-trip
        ''' without overflow.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' A Date starts at its minimum value; with sOE_PrazoSisFieldSpecified left False, that
        ''' placeholder is never written, and when reading, the flag shows whether a real date
        ''' arrived.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with no Specified partner: the element is always written, and an absent
        ''' element on input leaves it False, the same as an explicit false.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                ' The order of elements in the XML follows the Order values 0 to 26, not the order
                ' of the fields above, so inserting a new element means renumbering the Order of
                ' every later property.
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                ' Raised only when a new array is assigned; editing items of the returned array in
                ' place raises nothing.
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                ' Assigning a value does not set SOE_CodRetornoSpecified, so a code set here alone
                ' is still left out of the written message.
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                ' The serializer calls this setter too, with True, when it reads a SOE_CodRetorno
                ' element, so listeners also see that event during deserialization.
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                ' Paired with SOE_FuncRHESpecified below; both must be set for the value to be
                ' sent.
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = value
                ' Paired with SOE_IndRHESpecified; a received 0 with the flag False means the
                ' element was absent.
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                ' A Nothing array writes no SOE_Lista elements, and on reading, an absent list
                ' leaves this Nothing rather than an empty array.
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                ' Always serialized because it has no Specified partner, so an unset value goes
                ' out as 0.
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                ' Paired with SOE_NrDiasPrazoOpeSpecified; the value alone does not control
                ' whether it is sent.
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set
                Me.sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                ' Stores whatever Date is given; the element appears in output only if
                ' SOE_PrazoSisSpecified is also True.
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                ' When reading, the serializer sets this to True only if a SOE_PrazoSis element
                ' was present.
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set
                Me.sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                ' Always written because it lacks a Specified flag; an unset value is sent as 0.
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set
                Me.sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                ' Paired with SOE_UsuarioSpecified; until that flag is True this number stays out
                ' of the message.
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                ' Always written; an unset value goes out as false.
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = value
                ' The last Specified flag in the class; like the others, it is ignored as an
                ' element and read by the serializer only by its name.
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared by all properties of sessionED; each setter passes its own property name as a
            ' literal.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public tipoTalaoPesqED As tipoTalaoPesqED
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the message layer create an empty instance when
            ' reading a reply; the body field then stays Nothing until filled from the lista
            ' wrapper element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal tipoTalaoPesqED As tipoTalaoPesqED)
            ' Lets a caller build the request in one step; the given object becomes the only child
            ' of the lista wrapper element.
            MyBase.New
            ' Me. is required because the parameter has the same name as the field; without it the
            ' parameter would be assigned to itself and the field would stay Nothing.
            Me.tipoTalaoPesqED = tipoTalaoPesqED
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As tipoTalaoPesqED
        
        '''<remarks/>
        Public Sub New()
            ' Used when an incoming listaResponse message is read; the [return] field is filled
            ' from the single child of the listaResponse wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As tipoTalaoPesqED)
            MyBase.New
            ' Both sides need brackets because return is a keyword, and Me. is what separates the
            ' field from the parameter of the same name.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public tipoTalaoED As tipoTalaoED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves tipoTalaoED as Nothing; sending it that way writes an altera wrapper with no
            ' child element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal tipoTalaoED As tipoTalaoED)
            MyBase.New
            ' Same shadowing as in the other constructors: Me.tipoTalaoED is the field and the
            ' bare name is the parameter.
            Me.tipoTalaoED = tipoTalaoED
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        '''<remarks/>
        Public Sub New()
            ' With no body members, this reply is only an empty alteraResponse wrapper element,
            ' and reading it yields no data.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class exclui1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public tipoTalaoED As tipoTalaoED
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form needed to create the message when it is read; tipoTalaoED stays
            ' Nothing until assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal tipoTalaoED As tipoTalaoED)
            MyBase.New
            ' Stores the given object as the only body member inside the exclui wrapper element.
            Me.tipoTalaoED = tipoTalaoED
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        '''<remarks/>
        Public Sub New()
            ' Like alteraResponse1, the excluiResponse wrapper carries no members, so nothing is
            ' read from the body of this reply.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public tipoTalaoED As tipoTalaoED
        
        '''<remarks/>
        Public Sub New()
            ' Creates an empty consultaSimples request; the field must be assigned before sending
            ' for the wrapper to contain a child.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal tipoTalaoED As tipoTalaoED)
            MyBase.New
            ' Me. picks the field over the parameter of the same name, so the object passed in
            ' becomes the body of the consultaSimples wrapper.
            Me.tipoTalaoED = tipoTalaoED
        End Sub
    End Class
End Namespace
