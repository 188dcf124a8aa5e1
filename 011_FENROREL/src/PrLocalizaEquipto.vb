' Lets the user choose an equipment item by its internal number, using a code field, a search
' button and a description box. Setting Codigo writes the number and looks up its description on
' the equipment web service. The search button opens a selection form and fills both fields from
' the chosen item. Any edit of the code field clears the description, and Codigo reads back zero
' while the description is empty, so a number counts only after a lookup or selection has
' succeeded. OnChanged is raised on a selection and on every code change.
Imports PRInfraStr.Servidor
Imports PRInfraStr.Servidor.Webservices
Imports PRInfraStr.Util
Imports PRInfraStr.Util.Forms
Imports PRInfraStr.Util.Forms.SCA

Public Class PrLocalizaEquipto

    Private mFormEquipto As FrmLocalizarEquiptoTEM

    Public Event OnChanged(ByVal sender As Object, ByVal e As EventArgs)


    Private msDescricao As String

    ' Variável auxiliar de manipulação do atributo Codigo.
    Private miCodigo As Integer


    Private msCliente As String

    Private mbReadOnly As Boolean


    Public Property Descricao() As String
        Get
            Return msDescricao
        End Get
        Set(ByVal Value As String)
            msDescricao = Value
        End Set
    End Property

    Public Property Codigo() As Integer
        Get
            ' A code with no resolved description gives 0; otherwise the field text is converted
            ' to Integer.
            If Not String.IsNullOrEmpty(txtDescEquipto.Text) Then
                miCodigo = prCodigo.Text
            Else
                miCodigo = 0
            End If

            Return miCodigo
        End Get
        Set(ByVal Value As Integer)
            miCodigo = Value
            If Value <> 0 Then
                prCodigo.Text = CStr(Value)
            Else
                prCodigo.Text = String.Empty
            End If
            ' Runs the lookup synchronously; its errors are rethrown to whoever set the property.
            Call LocalizarEquito()

        End Set
    End Property

    Public Property Cliente() As String
        Get
            Return msCliente
        End Get
        Set(ByVal Value As String)
            msCliente = Value
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return prCodigo.LabelText
        End Get
        Set(ByVal Value As String)
            prCodigo.LabelText = Value
        End Set
    End Property

    Public Property LeftControl() As Integer
        Get
            Return prCodigo.LeftControl
        End Get
        Set(ByVal Value As Integer)
            If Value <> prCodigo.LeftControl Then
                ' Keeps the label part (width minus LeftControl) fixed and moves the other
                ' controls after it. For example, Width 150 with LeftControl 100 gives a 50 label;
                ' setting 120 makes the width 170, the button left 171 and the description left
                ' 171 plus the button width plus 6.
                Dim leftLabel As Integer = Me.prCodigo.Width - Me.prCodigo.LeftControl
                Me.prCodigo.LeftControl = Value
                Me.prCodigo.Width = leftLabel + Value
                Me.cmdLocalizar.Left = Me.prCodigo.Width + 1
                Me.txtDescEquipto.Left = Me.cmdLocalizar.Left + Me.cmdLocalizar.Width + 6
                ' A height of 0 leaves the height unlimited, while the width is capped at the
                ' space left in the control.
                Me.txtDescEquipto.MaximumSize = New Size(Me.Width - Me.txtDescEquipto.Left, 0)
            End If
        End Set
    End Property


    Public Property [ReadOnly]() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal Value As Boolean)
            mbReadOnly = Value
            Me.prCodigo.ReadOnly = Value
            ' Hiding the button removes the path to the selection form.
            Me.cmdLocalizar.Visible = Not Value
        End Set
    End Property

    Private Sub cmdLocalizar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdLocalizar.Click

        Try

            Dim index As Integer = 0

            ' A blank field passes 0 to the selection form as the starting number.
            If (Not String.IsNullOrEmpty(Me.prCodigo.Text.Trim())) Then
                index = CInt(Me.prCodigo.Text.Trim())
            End If

            mFormEquipto = New FrmLocalizarEquiptoTEM()

            If mFormEquipto.Seleciona(TipoSelecao.Unica, index) = Windows.Forms.DialogResult.OK Then
                ' The code is written before the description, so if the code field's Changed
                ' handler runs here, it clears the description before the new text is set.
                Me.prCodigo.Text = mFormEquipto.Equipto.nroIntEquip
                Me.txtDescEquipto.Text = mFormEquipto.Equipto.descricao
                RaiseEvent OnChanged(Me, New System.EventArgs)
            End If

        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try

    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub


    Private Sub LocalizarEquito()

        Try

            txtDescEquipto.Text = String.Empty

            ' Zero means no equipment, so no call is made and the description stays cleared.
            If miCodigo <> 0 Then

                Dim PREquipto As ScaEquiptoWS.EquiptoSoapClient = FunServ.CreateObjWebService(GetType(ScaEquiptoWS.EquiptoSoapClient), "sca-jboss", False)

                Dim equiptoED As New ScaEquiptoWS.equiptoED()
                equiptoED.nroIntEquip = miCodigo
                ' The Specified flag has to be set, or the SOAP serializer leaves nroIntEquip out
                ' of the request.
                equiptoED.nroIntEquipSpecified = True

                equiptoED = PREquipto.consultaSimples(equiptoED)

                ' An unknown number returns Nothing and leaves the description empty, which makes
                ' Codigo read 0.
                If equiptoED Is Nothing Then
                    Exit Sub
                End If

                txtDescEquipto.Text = equiptoED.descricao

            End If

        Catch ex As Exception
            ' The error is wrapped and rethrown rather than reported here, so the caller of the
            ' Codigo setter handles it.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub prCodigo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prCodigo.Changed
        Try

            ' Clearing the description marks the typed code as unresolved until LocalizarEquito or
            ' a selection fills it again.
            txtDescEquipto.Text = String.Empty
            RaiseEvent OnChanged(Me, New System.EventArgs)

        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try

    End Sub


End Class
