' Defines data classes that XmlSerializer reads and writes as the XML body of web-service
' messages. profissionalED is a flat record for one professional. It nests an enderecoED address,
' a foneED phone and a sessionED. enderecoED inherits teltalixED, so the control, paging and
' session members come first when it is written. Every setter stores its value and then raises
' PropertyChanged with the property's name, so bound listeners see each assignment. Each
' value-type member except the Boolean indMaxLinhas and the UShort operacao has an XmlIgnore'd
' Specified flag that decides whether its element is written, and Order values fix the element
' sequence within each class.
Namespace TelvaDor
    
    ''' <summary>
    ''' Stand-alone record: it does not inherit teltalixED, so it declares its own PropertyChanged
    ''' event and raise helper. The XmlInclude registers profisPesqED with the serializer, so an
    ''' instance of that type can stand where a profissionalED is declared and is written with an
    ''' xsi:type tag naming it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://profissional.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(profisPesqED))>  _
    Public Class profissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed fields like this need no Specified partner: the serializer skips the
        ''' element when the field is Nothing and writes it whenever it holds a string.
        ''' </summary>
        Private codEmpresaField As String
        
        ''' <summary>
        ''' Starts at 0, and 0 is a legal value on the wire, so whether the element is present is
        ''' tracked in codIndivFieldSpecified rather than inferred from the number.
        ''' </summary>
        Private codIndivField As Integer
        
        ''' <summary>
        ''' Assigning codIndiv never touches this flag. A caller who sets codIndiv = 42 but leaves
        ''' this False gets a message with no codIndiv element at all, so both must be set.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer here, while enderecoED.codMunic is a Long. The two are separate elements in
        ''' separate classes, and nothing keeps them equal.
        ''' </summary>
        Private codMunicField As Integer
        
        Private codMunicFieldSpecified As Boolean
        
        Private codOperScaField As Long
        
        Private codOperScaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a Long, so the text written is the plain decimal number. Leading zeros in the
        ''' source digits are not kept, and when cpfSpecified is True an unset value goes out as 0.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        Private creaField As String
        
        ''' <summary>
        ''' Holds the same sessionED type as teltalixED.sessionED. Because profissionalED does not
        ''' inherit that base, this is a separate slot, written under the element name dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private docIdentField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' Held by reference. The getter hands back this same instance, so member edits made
        ''' through it change this record's address without passing through the endereco setter.
        ''' </summary>
        Private enderecoField As enderecoED
        
        Private examinadorCategoriaLibField As String
        
        ''' <summary>
        ''' SByte limits the value to -128 through 127 and maps to xs:byte. An incoming element
        ''' holding 200 cannot be stored here, so reading it fails instead of wrapping around.
        ''' </summary>
        Private examinadorTpServidorField As SByte
        
        Private examinadorTpServidorFieldSpecified As Boolean
        
        Private foneField As foneED
        
        ''' <summary>
        ''' funcao, instrucao, situacao and tpProfis are Shorts, mapped to xs:short with a range of
        ''' -32768 to 32767. Each has its own Specified flag, which must be set for the element to
        ''' be written.
        ''' </summary>
        Private funcaoField As Short
        
        Private funcaoFieldSpecified As Boolean
        
        Private instrucaoField As Short
        
        Private instrucaoFieldSpecified As Boolean
        
        Private nomeField As String
        
        Private nomeMunicField As String
        
        Private orgaoDocIdentField As String
        
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' The five samd members are plain Integers with Specified flags. The class applies no
        ''' format or range check, so whatever encoding callers use for them passes through
        ''' unchanged in both directions.
        ''' </summary>
        Private samdEncerramentoField As Integer
        
        Private samdEncerramentoFieldSpecified As Boolean
        
        Private samdFimSuspField As Integer
        
        Private samdFimSuspFieldSpecified As Boolean
        
        Private samdIniSuspField As Integer
        
        Private samdIniSuspFieldSpecified As Boolean
        
        Private samdVencGADField As Integer
        
        Private samdVencGADFieldSpecified As Boolean
        
        Private samdVencimentoField As Integer
        
        Private samdVencimentoFieldSpecified As Boolean
        
        Private situacaoField As Short
        
        Private situacaoFieldSpecified As Boolean
        
        Private tpProfisField As Short
        
        Private tpProfisFieldSpecified As Boolean
        
        Private tpProfisDescField As String
        
        Private ufDocIdentField As String
        
        ''' <summary>
        ''' Order 0 puts this element first in profissionalED. Once any member carries Order,
        ''' XmlSerializer requires every serialized member of the class to carry one too, so a new
        ''' property needs an Order as well. Renumbering changes the sequence the receiving side
        ''' reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEmpresa() As String
            Get
                Return Me.codEmpresaField
            End Get
            Set
                Me.codEmpresaField = value
                ' Raised after the store, so a handler that reads codEmpresa sees the new value.
                ' There is no comparison with the old value, so assigning the same string again
                ' still notifies.
                Me.RaisePropertyChanged("codEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. The serializer finds it by name, the
        ''' property name plus Specified, to decide whether to write codIndiv, and sets it to True
        ''' when it reads a codIndiv element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' Changing only the flag raises a separate notification under the name
                ' codIndivSpecified, so a listener watching codIndiv alone does not learn that the
                ' element was switched on or off.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long with its own Specified flag; like the other numeric members, an unset value is 0
        ''' and is written only when codOperScaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codOperSca() As Long
            Get
                Return Me.codOperScaField
            End Get
            Set
                Me.codOperScaField = value
                Me.RaisePropertyChanged("codOperSca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperScaSpecified() As Boolean
            Get
                Return Me.codOperScaFieldSpecified
            End Get
            Set
                Me.codOperScaFieldSpecified = value
                Me.RaisePropertyChanged("codOperScaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property crea() As String
            Get
                Return Me.creaField
            End Get
            Set
                Me.creaField = value
                Me.RaisePropertyChanged("crea")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a child element that holds sessionED's own members. When the field is Nothing
        ''' the element is omitted rather than written empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property docIdent() As String
            Get
                Return Me.docIdentField
            End Get
            Set
                Me.docIdentField = value
                Me.RaisePropertyChanged("docIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        ''' <summary>
        ''' The address is written with all its members, including the ones it inherits from
        ''' teltalixED. Edits inside it notify only the address's own listeners.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property endereco() As enderecoED
            Get
                ' Returns the stored instance itself, so two readers of endereco share one
                ' enderecoED object.
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property examinadorCategoriaLib() As String
            Get
                Return Me.examinadorCategoriaLibField
            End Get
            Set
                Me.examinadorCategoriaLibField = value
                Me.RaisePropertyChanged("examinadorCategoriaLib")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at position 11, between examinadorCategoriaLib and fone, and only while
        ''' examinadorTpServidorSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property examinadorTpServidor() As SByte
            Get
                Return Me.examinadorTpServidorField
            End Get
            Set
                Me.examinadorTpServidorField = value
                Me.RaisePropertyChanged("examinadorTpServidor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property examinadorTpServidorSpecified() As Boolean
            Get
                Return Me.examinadorTpServidorFieldSpecified
            End Get
            Set
                Me.examinadorTpServidorFieldSpecified = value
                Me.RaisePropertyChanged("examinadorTpServidorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like endereco and dadosSessao, a nested object element that is written only when the
        ''' field holds an instance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property fone() As foneED
            Get
                Return Me.foneField
            End Get
            Set
                Me.foneField = value
                Me.RaisePropertyChanged("fone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property funcao() As Short
            Get
                Return Me.funcaoField
            End Get
            Set
                Me.funcaoField = value
                Me.RaisePropertyChanged("funcao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property funcaoSpecified() As Boolean
            Get
                Return Me.funcaoFieldSpecified
            End Get
            Set
                Me.funcaoFieldSpecified = value
                Me.RaisePropertyChanged("funcaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property instrucao() As Short
            Get
                Return Me.instrucaoField
            End Get
            Set
                Me.instrucaoField = value
                Me.RaisePropertyChanged("instrucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property instrucaoSpecified() As Boolean
            Get
                Return Me.instrucaoFieldSpecified
            End Get
            Set
                Me.instrucaoFieldSpecified = value
                Me.RaisePropertyChanged("instrucaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeMunic() As String
            Get
                Return Me.nomeMunicField
            End Get
            Set
                Me.nomeMunicField = value
                Me.RaisePropertyChanged("nomeMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property orgaoDocIdent() As String
            Get
                Return Me.orgaoDocIdentField
            End Get
            Set
                Me.orgaoDocIdentField = value
                Me.RaisePropertyChanged("orgaoDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer at Order 18 with its own flag; nothing here ties its value to any other
        ''' member or counts rows.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property samdEncerramento() As Integer
            Get
                Return Me.samdEncerramentoField
            End Get
            Set
                Me.samdEncerramentoField = value
                Me.RaisePropertyChanged("samdEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEncerramentoSpecified() As Boolean
            Get
                Return Me.samdEncerramentoFieldSpecified
            End Get
            Set
                Me.samdEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("samdEncerramentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property samdFimSusp() As Integer
            Get
                Return Me.samdFimSuspField
            End Get
            Set
                Me.samdFimSuspField = value
                Me.RaisePropertyChanged("samdFimSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimSuspSpecified() As Boolean
            Get
                Return Me.samdFimSuspFieldSpecified
            End Get
            Set
                Me.samdFimSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdFimSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property samdIniSusp() As Integer
            Get
                Return Me.samdIniSuspField
            End Get
            Set
                Me.samdIniSuspField = value
                Me.RaisePropertyChanged("samdIniSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniSuspSpecified() As Boolean
            Get
                Return Me.samdIniSuspFieldSpecified
            End Get
            Set
                Me.samdIniSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdIniSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property samdVencGAD() As Integer
            Get
                Return Me.samdVencGADField
            End Get
            Set
                Me.samdVencGADField = value
                Me.RaisePropertyChanged("samdVencGAD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVencGADSpecified() As Boolean
            Get
                Return Me.samdVencGADFieldSpecified
            End Get
            Set
                Me.samdVencGADFieldSpecified = value
                Me.RaisePropertyChanged("samdVencGADSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property samdVencimento() As Integer
            Get
                Return Me.samdVencimentoField
            End Get
            Set
                Me.samdVencimentoField = value
                Me.RaisePropertyChanged("samdVencimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdVencimentoSpecified() As Boolean
            Get
                Return Me.samdVencimentoFieldSpecified
            End Get
            Set
                Me.samdVencimentoFieldSpecified = value
                Me.RaisePropertyChanged("samdVencimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:short only when situacaoSpecified is True. Reading a message without
        ''' this element leaves both the value and the flag at their defaults, 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property situacao() As Short
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tpProfis() As Short
            Get
                Return Me.tpProfisField
            End Get
            Set
                Me.tpProfisField = value
                Me.RaisePropertyChanged("tpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisSpecified() As Boolean
            Get
                Return Me.tpProfisFieldSpecified
            End Get
            Set
                Me.tpProfisFieldSpecified = value
                Me.RaisePropertyChanged("tpProfisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property tpProfisDesc() As String
            Get
                Return Me.tpProfisDescField
            End Get
            Set
                Me.tpProfisDescField = value
                Me.RaisePropertyChanged("tpProfisDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of profissionalED. The 28 ordered members run from 0 to 27 with no gaps, so
        ''' a new element placed at the end would take 28.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property ufDocIdent() As String
            Get
                Return Me.ufDocIdentField
            End Get
            Set
                Me.ufDocIdentField = value
                Me.RaisePropertyChanged("ufDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this record as sender and the changed property's name as a string,
        ''' including the names that end in Specified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived types can report their own members through this same event.
        ''' RaiseEvent does nothing when no handler is attached, so assignments made before binding
        ''' simply go unreported.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Address part of a message. It inherits teltalixED, so its notifications go through the base
    ''' class's PropertyChanged and RaisePropertyChanged. When written, the inherited members
    ''' ctrDthAlt to sessionED come before bairro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://profissional.det.teltalix.com/")>  _
    Public Class enderecoED
        Inherits teltalixED
        
        ''' <summary>
        ''' Order values count within this class only: bairro's 0 does not clash with
        ''' teltalixED.ctrDthAlt's 0, because the serializer writes every base member before any
        ''' derived one.
        ''' </summary>
        Private bairroField As String
        
        ''' <summary>
        ''' Kept as text, so separators or leading zeros are written exactly as the caller supplies
        ''' them.
        ''' </summary>
        Private cepField As String
        
        ''' <summary>
        ''' codLograd and codMunic are the only value-type members here. Each has a Specified flag
        ''' that must be set for its element to be written.
        ''' </summary>
        Private codLogradField As Long
        
        Private codLogradFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long, unlike the Integer profissionalED.codMunic. A value above 2,147,483,647 read
        ''' into the address cannot be converted into the record's codMunic without overflowing.
        ''' </summary>
        Private codMunicField As Long
        
        Private codMunicFieldSpecified As Boolean
        
        Private complementoField As String
        
        ''' <summary>
        ''' A String named like profissionalED's enderecoED member. When an address sits inside a
        ''' profissionalED, this yields an endereco element nested inside the endereco element.
        ''' </summary>
        Private enderecoField As String
        
        Private logradouroField As String
        
        Private municipioField As String
        
        Private nroField As String
        
        Private tpLogradField As String
        
        Private ufField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                ' Calls the helper inherited from teltalixED, which raises the base's event with
                ' this enderecoED as sender.
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codLograd() As Long
            Get
                Return Me.codLogradField
            End Get
            Set
                Me.codLogradField = value
                Me.RaisePropertyChanged("codLograd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradSpecified() As Boolean
            Get
                Return Me.codLogradFieldSpecified
            End Get
            Set
                Me.codLogradFieldSpecified = value
                Me.RaisePropertyChanged("codLogradSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunic() As Long
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nro() As String
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
                Me.RaisePropertyChanged("nro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpLograd() As String
            Get
                Return Me.tpLogradField
            End Get
            Set
                Me.tpLogradField = value
                Me.RaisePropertyChanged("tpLograd")
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the address's eleven ordered elements, 0 to 10. A fully populated enderecoED
        ''' therefore writes 26 child elements: the base's 15, then these 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base type for messages that carry control and paging data. XmlInclude lets a teltalixED
    ''' reference hold an enderecoED, which is then written with xsi:type. A derived type used this
    ''' way without its own include causes serialization to throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://profissional.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(enderecoED))>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type whose unset value is Date.MinValue. With ctrDthAltFieldSpecified
        ''' False the element is skipped, so that default is not sent unless the flag is set.
        ''' </summary>
        Private ctrDthAltField As Date
        
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three ctrNroIp members are strings with no Specified flags; each is omitted when
        ''' Nothing.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with no Specified partner, so the element is always written, as false when
        ''' never set. A receiver cannot tell an unset value from an explicit False.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Untyped array: each item is written with an xsi:type naming its runtime type. Only types
        ''' the serializer already knows, such as primitives, strings or types registered through
        ''' XmlInclude, can be placed here.
        ''' </summary>
        Private listaField() As Object
        
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort spans 0 to 65535 and maps to xs:unsignedShort. It has no Specified flag, so it is
        ''' always written, as 0 when never set.
        ''' </summary>
        Private operacaoField As UShort
        
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Written as an xs:dateTime. The Date's Kind decides whether the text carries an offset, a
        ''' trailing Z or neither, so callers should set Kind consistently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 places this between ctrUsuInc and lista. Because it has no Specified flag, it
        ''' appears in every message built from a teltalixED or enderecoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated sibling lista element with no
        ''' wrapper. IsNullable True writes a Nothing item as a lista element marked xsi:nil instead
        ''' of dropping it, so item positions are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)>  _
        Public Property lista() As Object()
            Get
                ' Returns the stored array itself. Replacing an item in place does not raise
                ' PropertyChanged; only assigning a new array does.
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Long with its own flag. It is written only while nroRequisicaoSpecified is True, so
        ''' setting the number alone leaves it off the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Last base element at Order 14, so in a written enderecoED it is followed directly by
        ''' bairro.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves the whole hierarchy. enderecoED raises its members through it, so a
        ''' handler attached to an address instance hears both control-field and address-field
        ''' changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected and not overridable: derived classes call it to report their own properties
        ''' but cannot change how notifications are raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
