' Describes one menu entry used by components that build menus and optional buttons: titles,
' tooltip, icon, flags, parent item and permission. Most setters compare the new value with the
' stored one and, on a change, store it and raise the base PropriedadeModificada event with the
' property name and the old and new values. GerarBotao raises the event on every assignment, while
' AlturaBotao, oBotao and oControle raise none. Once SetaPermissao attaches a permission object,
' TemPermissao reads that object's authorization instead of the stored flag, and InfoPermissao
' describes it.
Imports System.Windows.Forms

' classe utilizada pelos componentes na criação de menus.
Public Class CItemMenu
    Inherits BaseObjED
    Public Event AtualizaLista()

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Name goes through the base setter, which allows it because the name is still empty. Title
    ''' and button flag are written straight to their fields, so no change event is raised.
    ''' </summary>
    Public Sub New(ByVal nome As String, ByVal titulo As String, ByVal geraBotao As Boolean)
        MyBase.New()

        MyBase.Name = nome
        mTitulo = titulo
        mGerarBotao = geraBotao
    End Sub


    ''' <summary>
    ''' Hidden from the property grid and the editor. It shadows the base Name with an Object-typed
    ''' overload whose setter converts with CStr, so the base rule on renaming still applies.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Property Name() As Object
        Get
            Return MyBase.Name
        End Get
        Set(ByVal Value As Object)
            MyBase.Name = CStr(Value)
        End Set
    End Property
    ' foi modificada a propriedade Public Name na classe Base para Overloads 
    ' Property Name, ocultando o método de acesso a propriedade Name original
    Public Property Nome() As String
        Get
            Return MyBase.Name
        End Get

        Set(ByVal Value As String)
            ' Uses the same base setter as Name, so renaming outside design mode throws once a
            ' name has been set.
            MyBase.Name = Value
        End Set
    End Property

    Private mTitulo As String = ""
    Public Property Titulo() As String
        Get
            Return mTitulo
        End Get

        Set(ByVal Value As String)
            If mTitulo <> Value Then
                Dim sValorAntigo As String

                sValorAntigo = mTitulo
                mTitulo = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("Titulo", sValorAntigo, Value))
            End If
        End Set
    End Property

    Private mTituloBotao As String = ""
    Public Property TituloBotao() As String
        Get
            ' Falls back to Titulo while no button title is set; for example, Titulo "Salvar" with
            ' an empty TituloBotao returns "Salvar".
            If mTituloBotao = "" Then
                Return Titulo
            Else
                Return mTituloBotao
            End If
        End Get

        Set(ByVal Value As String)
            ' Compares with the raw field, not with the getter, so the event's old value is ""
            ' when the title was only inherited from Titulo.
            If mTituloBotao <> Value Then
                Dim sValorAntigo As String

                sValorAntigo = mTituloBotao
                mTituloBotao = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("TituloBotao", sValorAntigo, Value))
            End If
        End Set
    End Property

    Private mToolTip As String = ""
    Public Property ToolTip() As String
        Get
            Return mToolTip
        End Get

        Set(ByVal Value As String)
            If mToolTip <> Value Then
                Dim sValorAntigo As String

                sValorAntigo = mToolTip
                mToolTip = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("ToolTip", sValorAntigo, Value))
            End If
        End Set
    End Property

    Private mTransacoesAssociadas As String = ""
    Public Property TransacoesAssociadas() As String
        Get
            Return mTransacoesAssociadas
        End Get

        Set(ByVal Value As String)
            If mTransacoesAssociadas <> Value Then
                Dim sValorAntigo As String

                sValorAntigo = mTransacoesAssociadas
                mTransacoesAssociadas = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("TransacoesAssociadas", sValorAntigo, Value))
            End If
        End Set
    End Property

    Private mIcone As System.Drawing.Image
    ' Implementação de ícones por menus.
    ' Somente pode ser um icone do tipo BMP portanto transparencia nao pode ser suportada !
    Public Property Icone() As System.Drawing.Image
        Get
            Return mIcone
        End Get

        Set(ByVal Value As System.Drawing.Image)
            Dim oValorAntigo As System.Drawing.Image

            ' Four cases: icon removed, icon added, icon replaced (only when Equals reports a
            ' difference), or both Nothing, which changes nothing and raises no event. And, unlike
            ' AndAlso, evaluates both null checks; neither has side effects.
            If Not (mIcone Is Nothing) And (Value Is Nothing) Then
                ' Tinha icone e tirou
                oValorAntigo = mIcone
                mIcone = Nothing

                EventoPropriedadeModificada(New ObjEDEventArgs("Icone", oValorAntigo, Nothing))

            ElseIf (mIcone Is Nothing) And Not (Value Is Nothing) Then
                ' Não tinha icone e passou a ter
                mIcone = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("Icone", Nothing, Value))

            ElseIf Not (mIcone Is Nothing) And Not (Value Is Nothing) Then

                If Not mIcone.Equals(Value) Then
                    ' Substitui icone
                    oValorAntigo = mIcone
                    mIcone = Value

                    EventoPropriedadeModificada(New ObjEDEventArgs("Icone", oValorAntigo, Value))
                End If
            End If
        End Set
    End Property


    Private mEnabled As Boolean = True
    Public Property Enabled() As Boolean
        Get
            Return mEnabled
        End Get

        Set(ByVal Value As Boolean)
            If mEnabled <> Value Then
                Dim bValorAntigo As Boolean

                bValorAntigo = mEnabled
                mEnabled = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("Enabled", bValorAntigo, Value))
            End If
        End Set
    End Property

    Private mBeginGroup As Boolean = False
    Public Property BeginGroup() As Boolean
        Get
            Return mBeginGroup
        End Get

        Set(ByVal Value As Boolean)
            If mBeginGroup <> Value Then
                Dim bValorAntigo As Boolean

                bValorAntigo = mBeginGroup
                mBeginGroup = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("BeginGroup", bValorAntigo, Value))
            End If
        End Set
    End Property


    Private mChecked As Boolean = False
    Public Property [Checked]() As Boolean
        Get
            Return mChecked
        End Get

        Set(ByVal Value As Boolean)
            If mChecked <> Value Then
                Dim bValorAntigo As Boolean

                bValorAntigo = mChecked
                mChecked = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("Checked", bValorAntigo, Value))
            End If
        End Set
    End Property

    Private mDefaultDblClick As Boolean = False
    Public Property DefaultDblClick() As Boolean
        Get
            Return mDefaultDblClick
        End Get

        Set(ByVal Value As Boolean)
            If mDefaultDblClick <> Value Then
                Dim bValorAntigo As Boolean

                bValorAntigo = mDefaultDblClick
                mDefaultDblClick = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("DefaultDblClick", bValorAntigo, Value))
            End If
        End Set
    End Property

    Private mVisible As Boolean = True
    Public Property Visible() As Boolean
        Get
            Return mVisible
        End Get

        Set(ByVal Value As Boolean)
            If mVisible <> Value Then
                Dim bValorAntigo As Boolean

                bValorAntigo = mVisible
                mVisible = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("Visible", bValorAntigo, Value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Used only while no permission object is attached.
    ''' </summary>
    Private mTemPermissao As Boolean = True
    Public Property TemPermissao() As Boolean
        Get
            ' An attached permission object overrides the stored flag on every read.
            If moPermissao Is Nothing Then
                Return mTemPermissao
            Else
                Return moPermissao.Autorizado()
            End If
        End Get

        Set(ByVal Value As Boolean)
            Dim bValorAntigo As Boolean

            ' The stored flag is first synced with the current authorization, so the event fires
            ' only when the assigned value differs from what the permission reports. The getter
            ' keeps returning the permission's answer afterwards.
            If moPermissao Is Nothing = False Then
                mTemPermissao = moPermissao.Autorizado()
            End If
            If mTemPermissao <> Value Then
                bValorAntigo = mTemPermissao
                mTemPermissao = Value
                EventoPropriedadeModificada(New ObjEDEventArgs("TemPermissao", bValorAntigo, Value))
            End If
        End Set
    End Property


    Private mItemMenuPai As String = ""
    Public Property ItemMenuPai() As String
        Get
            Return mItemMenuPai
        End Get

        Set(ByVal Value As String)
            If mItemMenuPai <> Value Then
                Dim sValorAntigo As String

                sValorAntigo = mItemMenuPai
                mItemMenuPai = Value

                EventoPropriedadeModificada(New ObjEDEventArgs("ItemMenuPai", sValorAntigo, Value))
            End If
        End Set
    End Property

    Private mGerarBotao As Boolean = False
    Public Property GerarBotao() As Boolean
        Get
            Return mGerarBotao
        End Get

        Set(ByVal Value As Boolean)
            ' There is no change test here: every assignment raises the event, reporting Not Value
            ' as the old value even when the value did not change.
            mGerarBotao = Value

            EventoPropriedadeModificada(New ObjEDEventArgs("GerarBotao", Not Value, Value))
        End Set
    End Property


    ''' <summary>
    ''' Default height is 23; setting it raises no event.
    ''' </summary>
    Private miAlturaBotao As Integer = 23
    Public Property AlturaBotao() As Integer
        Get
            Return miAlturaBotao
        End Get

        Set(ByVal Value As Integer)
            miAlturaBotao = Value
        End Set
    End Property

    Private moBotao As System.Windows.Forms.Button = Nothing
    <System.ComponentModel.Browsable(False), _
   System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Property oBotao() As System.Windows.Forms.Button
        Get
            Return moBotao
        End Get
        Set(ByVal Value As System.Windows.Forms.Button)
            moBotao = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as Object and cast back on read. DirectCast of Nothing yields Nothing, and the typed
    ''' setter only admits ToolStripMenuItem values.
    ''' </summary>
    Private moControle As Object = Nothing
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
    System.ComponentModel.Browsable(False)> _
    Public Property oControle() As System.Windows.Forms.ToolStripMenuItem
        Get
            Return DirectCast(moControle, System.Windows.Forms.ToolStripMenuItem)
        End Get

        Set(ByVal Value As System.Windows.Forms.ToolStripMenuItem)
            moControle = Value
        End Set
    End Property

    ' Métodos para permissões de menu
    Private moPermissao As CPermissao = Nothing
    Public Sub SetaPermissao(ByVal oPermissao As CPermissao)
        ' Replaces any earlier permission object; passing Nothing returns TemPermissao to the
        ' stored flag.
        moPermissao = oPermissao
    End Sub

    Public Function InfoPermissao() As String
        ' Returns an empty string when no permission object is attached.
        If moPermissao Is Nothing Then
            Return ""
        End If

        ' Example: Titulo "Clientes" gives "Clientes: " followed by the permission object's
        ' ToString text.
        Return Titulo & ": " & moPermissao.ToString
    End Function

End Class
