' Declares two XML-serializable data classes that carry record data to and from a web service.
' responsavelPesqED extends responsavelED with a date, an array of responsavelED records and a
' propListaED object. Every property setter stores the value in its backing field and then calls
' the base class's RaisePropertyChanged, so listeners see each assignment, including those
' XmlSerializer makes while reading a response. Each value-type member is paired with an
' XmlIgnore'd ...Specified flag that decides whether its element is written. The Order values fix
' the element sequence, with base-class elements emitted before the derived ones.
Option Strict On
Option Explicit On


Namespace CgdResponsavelWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8825"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://responsavel.cgd.det.teltalix.com/")>  _
    Partial Public Class responsavelPesqED
        Inherits ZALVORO.CgdResponsavelWS.responsavelED
        
        ''' <summary>
        ''' Backing field for dthVigencia. Date defaults to DateTime.MinValue, so an unset value
        ''' cannot be told apart from a real date unless dthVigenciaSpecified is checked.
        ''' </summary>
        Private dthVigenciaField As Date
        
        ''' <summary>
        ''' XmlSerializer writes dthVigencia only when this flag is True, and sets it to True when
        ''' it reads the element. Assigning dthVigencia does not set the flag, so callers must set
        ''' both or the date is silently left out of the XML.
        ''' </summary>
        Private dthVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the nested records. When it is Nothing, no lista elements are written at all.
        ''' </summary>
        Private listaField() As ZALVORO.CgdResponsavelWS.responsavelED
        
        ''' <summary>
        ''' Reference-type member with no nullability flag, so Nothing simply omits the propListaED
        ''' element.
        ''' </summary>
        Private propListaEDField As ZALVORO.CgdResponsavelWS.propListaED
        
        ''' <summary>
        ''' Order 0 here is relative to this class. The derived elements are written after all
        ''' fourteen base-class elements (Order 0 to 13), so the full sequence is base members, then
        ''' dthVigencia, lista and propListaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dthVigencia() As Date
            Get
                Return Me.dthVigenciaField
            End Get
            Set
                Me.dthVigenciaField = value
                Me.RaisePropertyChanged("dthVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Never written to the XML itself. It exists only as the presence switch for dthVigencia,
        ''' matching the XmlSerializer naming convention of member name plus Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVigenciaSpecified() As Boolean
            Get
                Return Me.dthVigenciaFieldSpecified
            End Get
            Set
                Me.dthVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes its own repeated lista element, with no wrapping element around
        ''' them. IsNullable makes a Nothing entry appear as an element marked xsi:nil instead of
        ''' being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property lista() As ZALVORO.CgdResponsavelWS.responsavelED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' no comparison is made.
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property propListaED() As ZALVORO.CgdResponsavelWS.propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8825"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://responsavel.cgd.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ZALVORO.CgdResponsavelWS.responsavelPesqED))>  _
    Partial Public Class responsavelED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as base64 text because of the base64Binary data type on its property. It is kept
        ''' apart from assinaturaBase64 and is never derived from or synchronised with that string.
        ''' </summary>
        Private assinaturaField() As Byte
        
        Private assinaturaBase64Field As String
        
        ''' <summary>
        ''' SByte limits ativo to -128..127. A larger number in incoming XML makes deserialization
        ''' fail instead of truncating.
        ''' </summary>
        Private ativoField As SByte
        
        Private ativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Short (Int16) range of -32768..32767 applies to cargo in the same way.
        ''' </summary>
        Private cargoField As Short
        
        Private cargoFieldSpecified As Boolean
        
        Private clienteField As String
        
        Private controlePropriedadesField As ZALVORO.CgdResponsavelWS.controlePropriedadesOrg
        
        Private dadosSessaoField As ZALVORO.CgdResponsavelWS.sessionED
        
        Private dthFimVigField As Date
        
        Private dthFimVigFieldSpecified As Boolean
        
        Private dthIniVigField As Date
        
        Private dthIniVigFieldSpecified As Boolean
        
        Private nomeField As String
        
        Private nroIntResponsavelField As Integer
        
        Private nroIntResponsavelFieldSpecified As Boolean
        
        Private setorField As String
        
        Private tituloField As String
        
        ''' <summary>
        ''' Long holds a 64-bit value, so usuarioLogon accepts numbers beyond the Integer range.
        ''' </summary>
        Private usuarioLogonField As Long
        
        Private usuarioLogonFieldSpecified As Boolean
        
        ''' <summary>
        ''' The DataType setting makes XmlSerializer emit the byte array as a single base64 string
        ''' element rather than a sequence of per-byte elements. A Nothing array omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=0)>  _
        Public Property assinatura() As Byte()
            Get
                Return Me.assinaturaField
            End Get
            Set
                Me.assinaturaField = value
                Me.RaisePropertyChanged("assinatura")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string carried alongside assinatura. Each is written only from its own field, so a
        ''' caller that fills only one sends only that one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property assinaturaBase64() As String
            Get
                Return Me.assinaturaBase64Field
            End Get
            Set
                Me.assinaturaBase64Field = value
                Me.RaisePropertyChanged("assinaturaBase64")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                Me.ativoField = value
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' ativo, cargo, dthFimVig, dthIniVig, nroIntResponsavel and usuarioLogon each have such a
        ''' flag, because value types cannot be Nothing. While the flag is False, which is its
        ''' default, the element is left out. For example, setting ativo = 1 alone sends no ativo
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cargo() As Short
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cargoSpecified() As Boolean
            Get
                Return Me.cargoFieldSpecified
            End Get
            Set
                Me.cargoFieldSpecified = value
                Me.RaisePropertyChanged("cargoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("cliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controlePropriedades() As ZALVORO.CgdResponsavelWS.controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As ZALVORO.CgdResponsavelWS.sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Like dthIniVig, this is omitted unless the matching Specified flag is True. It stays at
        ''' DateTime.MinValue when a response lacks the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthFimVig() As Date
            Get
                Return Me.dthFimVigField
            End Get
            Set
                Me.dthFimVigField = value
                Me.RaisePropertyChanged("dthFimVig")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimVigSpecified() As Boolean
            Get
                Return Me.dthFimVigFieldSpecified
            End Get
            Set
                Me.dthFimVigFieldSpecified = value
                Me.RaisePropertyChanged("dthFimVigSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthIniVig() As Date
            Get
                Return Me.dthIniVigField
            End Get
            Set
                Me.dthIniVigField = value
                Me.RaisePropertyChanged("dthIniVig")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthIniVigSpecified() As Boolean
            Get
                Return Me.dthIniVigFieldSpecified
            End Get
            Set
                Me.dthIniVigFieldSpecified = value
                Me.RaisePropertyChanged("dthIniVigSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' When a response has no nroIntResponsavel element, this stays 0 and
        ''' nroIntResponsavelSpecified stays False. Check the flag before treating 0 as a real
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntResponsavel() As Integer
            Get
                Return Me.nroIntResponsavelField
            End Get
            Set
                Me.nroIntResponsavelField = value
                Me.RaisePropertyChanged("nroIntResponsavel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntResponsavelSpecified() As Boolean
            Get
                Return Me.nroIntResponsavelFieldSpecified
            End Get
            Set
                Me.nroIntResponsavelFieldSpecified = value
                Me.RaisePropertyChanged("nroIntResponsavelSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property setor() As String
            Get
                Return Me.setorField
            End Get
            Set
                Me.setorField = value
                Me.RaisePropertyChanged("setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property titulo() As String
            Get
                Return Me.tituloField
            End Get
            Set
                Me.tituloField = value
                Me.RaisePropertyChanged("titulo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property usuarioLogon() As Long
            Get
                Return Me.usuarioLogonField
            End Get
            Set
                Me.usuarioLogonField = value
                Me.RaisePropertyChanged("usuarioLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property usuarioLogonSpecified() As Boolean
            Get
                Return Me.usuarioLogonFieldSpecified
            End Get
            Set
                Me.usuarioLogonFieldSpecified = value
                Me.RaisePropertyChanged("usuarioLogonSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared only in the base class. responsavelPesqED inherits it rather than declaring its
        ''' own, so one subscription receives changes to both base and derived properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the derived class's setters can raise the shared event. RaiseEvent does
        ''' nothing when no handler is attached, so property sets work without listeners. The sender
        ''' is Me, so for a responsavelPesqED instance handlers receive the derived object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
