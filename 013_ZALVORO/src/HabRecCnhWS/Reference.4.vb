Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace HabRecCnhWS
    
    ''' <summary>
    ''' Wrapped under consultaDadosCNH in the recolhimentocnh namespace. The separate VB namespace
    ''' keeps these classes apart from types declared in HabRecRecolhimentoCnhWS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDadosCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaDadosCNHRequest
        
        ''' <summary>
        ''' arg0 is written as an unqualified element named after the field. Under XmlSerializer a
        ''' Nothing value is left out of the message rather than sent as an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Only Object's constructor runs here, so arg0 stays Nothing until the caller sets it. The
        ''' consultaDadosCNH wrapper element is still written in that case, just with no arg0 child
        ''' inside it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter has the same name as the field, so the field can only be reached through
        ''' Me. The wrapper name comes from the class attribute, not from anything chosen in this
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Without the Me qualifier this line would assign the parameter to itself, and the
            ' field would stay Nothing.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares the recCnhPesqED argument type with consultaDadosCNH, pesquisaCondutor, consultaCNH,
    ''' listaCnh and listaFormularios. Only WrapperName tells these requests apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaMotivo", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaMotivoRequest
        
        ''' <summary>
        ''' The body layout matches consultaDadosCNHRequest: one member at Order 0 inside an element
        ''' named verificaMotivo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument is stored without any check for Nothing. A Nothing argument produces a
        ''' verificaMotivo wrapper with no arg0 inside.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped set, arg0 is written as a child of an element named pesquisaCondutor, and
    ''' that element name is what tells the service which operation to run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCondutor", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaCondutorRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This builds the request the same way as the other constructors in this file; only the
        ''' wrapper name set on the class differs.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper namespace here is the same URI used by the requests in HabRecRecolhimentoCnhWS.
    ''' Classes in two different VB namespaces therefore address one XML namespace, and they are
    ''' kept apart only by their wrapper names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isUltimoFormulario", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class isUltimoFormularioRequest
        
        ''' <summary>
        ''' Unlike its siblings in this file, this request takes a recRecolhimentoCnhCobolED. A
        ''' recCnhPesqED cannot be assigned to this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhCobolED
        
        ''' <summary>
        ''' Lets the request be created before arg0 is set; until then arg0 is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Apart from the argument type, this constructor works like the others in this file: it
        ''' stores the value as given and sets nothing else.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhCobolED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' consultaCNH and consultaDadosCNH have the same arg0 type and the same body layout. Using one
    ''' class in place of the other calls the other operation without any compile-time error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCNHRequest
        
        ''' <summary>
        ''' Neither attribute names the element explicitly, so the field name arg0 becomes the
        ''' element name. Renaming the field changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument is stored as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The listaCnh wrapper carries a single recCnhPesqED member, the same as consultaCNH.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCnh", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCnhRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This works the same way as the other recCnhPesqED constructors in this file.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over members such as these constructors instead
    ''' of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFormularios", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFormulariosRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing here gives the same message as calling the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
