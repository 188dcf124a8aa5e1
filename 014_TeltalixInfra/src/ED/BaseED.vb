' Base data entity holding audit columns for insert, update and delete, each as a timestamp, user
' code, IP, client text and operator number, plus a routine name and request state kept out of
' persistence: the operation, a continue flag, a page count and the caller's Credencial.
' CarregaCtrInc and CarregaCtrAtu stamp the insert or update group from the clock and fill
' identity fields from the credential only where they are still unset, while LimpaCtrInc clears
' the insert group. BaseSvcED re-exposes a subset as data members for services, VeltadexChamadaED
' carries the inputs and results of a transaction call, and VeltadexRetornoED carries its returned
' work area.
Imports Teltalix.Infra.Seguranca
Imports System.Runtime.Serialization
Imports Teltalix.Infra.Persist

Namespace ED

	<Serializable()> _
	<DataContract()> _
	Public Class BaseED

		'Campos de controle de Inclusão e Alteração
#Region " Campos controle "
		''' <summary>
		''' Insert group; the update and delete groups below repeat the same five fields in the same
		''' order.
		''' </summary>
		Private m_ctrDthInc As Date             'VELTADEX615_CTR_DTH_INC
		''' <summary>
		''' User code fields count 0 as unset when stamped from a SoeWeb credential.
		''' </summary>
		Private m_ctrUsuInc As Integer          'VELTADEX615_COD_USU_INC
		''' <summary>
		''' No method here fills the IP fields, so they keep whatever the caller sets.
		''' </summary>
		Private m_ctrNroIpInc As String         'VELTADEX616_NRO_IP_INC
		''' <summary>
		''' Client text fields count Nothing or empty as unset when stamped.
		''' </summary>
		Private m_ctrCliInc As String           'VELTADEX616_TXT_RSM_CLI_INC
		''' <summary>
		''' Operator fields are Long; the stamping methods fill them from Credencial.Matricula and
		''' count 0 as unset.
		''' </summary>
		Private m_ctrOperInc As Long            'VELTADEX173_NRO_CPF_US_OPR_INC
		Private m_ctrDthAtu As Date             'VELTADEX615_CTR_DTH_ATU
		Private m_ctrUsuAtu As Integer          'VELTADEX615_COD_USU_ATU
		Private m_ctrNroIpAtu As String         'VELTADEX616_NRO_IP_ATU
		Private m_ctrCliAtu As String           'VELTADEX616_TXT_RSM_CLI_ATU 
		Private m_ctrOperAtu As Long            'VELTADEX173_NRO_CPF_US_OPR_ATU
		''' <summary>
		''' The delete group is never stamped or cleared by this class.
		''' </summary>
		Private m_ctrDthExc As Date             'VELTADEX615_CTR_DTH_EXC
		Private m_ctrUsuExc As Integer          'VELTADEX615_COD_USU_EXC
		Private m_ctrNroIpExc As String         'VELTADEX616_NRO_IP_EXC 	 
		Private m_ctrCliExc As String           'VELTADEX616_TXT_RSM_CLI_EXC
		Private m_ctrOperExc As Long            'VELTADEX173_NRO_CPF_US_OPR_EXC
		''' <summary>
		''' The routine name sits outside the three groups and is untouched by the stamping and
		''' clearing methods.
		''' </summary>
		Private m_ctrRotina As String           ' NomeParaLog

#End Region

		''' <summary>
		''' Backing fields for request state; their properties carry PersistPropr(Persiste:=False).
		''' </summary>
		Private m_operacao As OperacaoED
		Private m_indContinua As Boolean
		Private m_NroPaginas As Integer
		Private m_credencial As Credencial

		' Indica que a ED está em uma inclusão ou atualização ou exclusão, podendo ser utilizado
		' para forçar inserção na camada de negócio ou/e aumentar o desempenho dos persistes através
		' da eliminação das validações necessárias para uma consulta
		<PersistPropr(Persiste:=False)> _
		Public Property Operacao As OperacaoED
			Get
				Return m_operacao
			End Get
			Set(ByVal value As OperacaoED)
				m_operacao = value
			End Set
		End Property

		''' <summary>
		''' Excluded from persistence like Operacao; nothing in this class reads or sets it.
		''' </summary>
		<PersistPropr(Persiste:=False)> _
		Public Property IndContinua As Boolean
			Get
				Return m_indContinua
			End Get
			Set(ByVal value As Boolean)
				m_indContinua = value
			End Set
		End Property

		<PersistPropr(Persiste:=False)> _
		Public Property NroPaginas As Integer
			Get
				Return m_NroPaginas
			End Get
			Set(ByVal value As Integer)
				m_NroPaginas = value
			End Set
		End Property

		''' <summary>
		''' The only source of user, client and operator values for the stamping methods, so set it
		''' before calling them.
		''' </summary>
		<PersistPropr(Persiste:=False)> _
		Public Property Credencial As Credencial
			Get
				Return m_credencial
			End Get
			Set(ByVal value As Credencial)
				m_credencial = value
			End Set
		End Property

		''' <summary>
		''' Audit properties have no PersistPropr(Persiste:=False) marker, unlike the request-state
		''' properties above.
		''' </summary>
		Public Property CtrDthInc() As Date
			Get
				Return m_ctrDthInc
			End Get
			Set(ByVal value As Date)
				m_ctrDthInc = value
			End Set
		End Property
		Public Property CtrUsuInc() As Integer
			Get
				Return m_ctrUsuInc
			End Get
			Set(ByVal value As Integer)
				m_ctrUsuInc = value
			End Set
		End Property
		Public Property CtrNroIpInc() As String
			Get
				Return m_ctrNroIpInc
			End Get
			Set(ByVal value As String)
				m_ctrNroIpInc = value
			End Set
		End Property
		Public Property CtrCliInc() As String
			Get
				Return m_ctrCliInc
			End Get
			Set(ByVal value As String)
				m_ctrCliInc = value
			End Set
		End Property
		Public Property CtrOperInc() As Long
			Get
				Return m_ctrOperInc
			End Get
			Set(ByVal value As Long)
				m_ctrOperInc = value
			End Set
		End Property
		Public Property CtrDthAtu() As Date
			Get
				Return m_ctrDthAtu
			End Get
			Set(ByVal value As Date)
				m_ctrDthAtu = value
			End Set
		End Property
		Public Property CtrUsuAtu() As Integer
			Get
				Return m_ctrUsuAtu
			End Get
			Set(ByVal value As Integer)
				m_ctrUsuAtu = value
			End Set
		End Property
		Public Property CtrNroIpAtu() As String
			Get
				Return m_ctrNroIpAtu
			End Get
			Set(ByVal value As String)
				m_ctrNroIpAtu = value
			End Set
		End Property
		Public Property CtrCliAtu() As String
			Get
				Return m_ctrCliAtu
			End Get
			Set(ByVal value As String)
				m_ctrCliAtu = value
			End Set
		End Property
		Public Property CtrOperAtu() As Long
			Get
				Return m_ctrOperAtu
			End Get
			Set(ByVal value As Long)
				m_ctrOperAtu = value
			End Set
		End Property
		Public Property CtrDthExc() As Date
			Get
				Return m_ctrDthExc
			End Get
			Set(ByVal value As Date)
				m_ctrDthExc = value
			End Set
		End Property
		Public Property CtrUsuExc() As Integer
			Get
				Return m_ctrUsuExc
			End Get
			Set(ByVal value As Integer)
				m_ctrUsuExc = value
			End Set
		End Property
		Public Property CtrNroIpExc() As String
			Get
				Return m_ctrNroIpExc
			End Get
			Set(ByVal value As String)
				m_ctrNroIpExc = value
			End Set
		End Property
		Public Property CtrCliExc() As String
			Get
				Return m_ctrCliExc
			End Get
			Set(ByVal value As String)
				m_ctrCliExc = value
			End Set
		End Property
		Public Property CtrOperExc() As Long
			Get
				Return m_ctrOperExc
			End Get
			Set(ByVal value As Long)
				m_ctrOperExc = value
			End Set
		End Property
		Public Property CtrRotina() As String
			Get
				Return m_ctrRotina
			End Get
			Set(ByVal value As String)
				m_ctrRotina = value
			End Set
		End Property

		''' <summary>
		''' Stamps with DateTime.Now in local time; use the other overload to give several entities
		''' one shared instant.
		''' </summary>
		Friend Sub CarregaCtrAtu()
			CarregaCtrAtu(DateTime.Now)
		End Sub
		''' <summary>
		''' CtrDthAtu is always overwritten, but identity fields are filled only while unset, so
		''' values the caller has already set survive a second call.
		''' </summary>
		Friend Sub CarregaCtrAtu(ByVal agora As DateTime)

            CtrDthAtu = agora

            ' Without a credential only the timestamp changes.
            If Not IsNothing(Credencial) Then
                ' SoeWeb supplies the user code: CtrUsuAtu 0 with CodUsuario 42 becomes 42, while
                ' a preset 7 stays 7.
                If Credencial.TipoSeguranca = Seguranca.TipoSeguranca.SoeWeb Then
                    If CtrUsuAtu = 0 Then CtrUsuAtu = Credencial.CodUsuario
                ElseIf Credencial.TipoSeguranca = Seguranca.TipoSeguranca.SoeIbm Then
                    ' The other handled type fills client text from SiglaOrganizacao, counting
                    ' Nothing or empty as unset; any other TipoSeguranca leaves every identity
                    ' field alone.
                    If IsNothing(CtrCliAtu) OrElse CtrCliAtu.Equals("") Then CtrCliAtu = Credencial.SiglaOrganizacao
                    ' The operator number is taken from Matricula only while it is 0, so a preset
                    ' 12345 is kept.
                    If CtrOperAtu = 0 Then CtrOperAtu = Credencial.Matricula
                End If
            End If
		End Sub

		''' <summary>
		''' Insert counterpart of CarregaCtrAtu, using Date.Now; the update group is not touched.
		''' </summary>
		Friend Sub CarregaCtrInc()
			CarregaCtrInc(Date.Now)
		End Sub
		''' <summary>
		''' Same rules as CarregaCtrAtu, applied to the insert group: the timestamp is always set,
		''' and identity fields only while they are 0, Nothing or empty.
		''' </summary>
		Friend Sub CarregaCtrInc(ByVal agora As Date)

            CtrDthInc = agora

            If Not IsNothing(Credencial) Then
                If Credencial.TipoSeguranca = Seguranca.TipoSeguranca.SoeWeb Then
                    If CtrUsuInc = 0 Then CtrUsuInc = Credencial.CodUsuario
                ElseIf Credencial.TipoSeguranca = Seguranca.TipoSeguranca.SoeIbm Then
                    If IsNothing(CtrCliInc) OrElse CtrCliInc.Equals("") Then CtrCliInc = Credencial.SiglaOrganizacao
                    If CtrOperInc = 0 Then CtrOperInc = Credencial.Matricula
                End If
            End If
		End Sub

		''' <summary>
		''' Resets the insert group, with CtrDthInc back to Date.MinValue, so a following
		''' CarregaCtrInc refills the identity fields from the credential instead of keeping the old
		''' ones.
		''' </summary>
		Friend Sub LimpaCtrInc()
			CtrDthInc = Nothing
			CtrUsuInc = 0
			CtrNroIpInc = Nothing
			CtrCliInc = Nothing
			CtrOperInc = 0
		End Sub

	End Class

	''' <summary>
	''' Classe a ser utilizada para tratamento de ED enviada/recebida em um serviço
	''' </summary>
	<Serializable()> _
	<DataContract()> _
	Public Class BaseSvcED
		Inherits BaseED

		''' <summary>
		''' Each Shadows property only adds DataMember and forwards to the base property, so
		''' base-typed callers see the same value; the client, operator, routine and delete fields,
		''' IndContinua and NroPaginas are left out of the data contract.
		''' </summary>
		<DataMember()> _
		Public Shadows Property CtrDthAtu() As Date
			Get
				Return MyBase.CtrDthAtu
			End Get
			Set(ByVal value As Date)
				MyBase.CtrDthAtu = value
			End Set
		End Property
		<DataMember()> _
		Public Shadows Property CtrDthInc() As Date
			Get
				Return MyBase.CtrDthInc
			End Get
			Set(ByVal value As Date)
				MyBase.CtrDthInc = value
			End Set
		End Property
		<DataMember()> _
		Public Shadows Property CtrUsuAtu() As Integer
			Get
				Return MyBase.CtrUsuAtu
			End Get
			Set(ByVal value As Integer)
				MyBase.CtrUsuAtu = value
			End Set
		End Property
		<DataMember()> _
		Public Shadows Property CtrUsuInc() As Integer
			Get
				Return MyBase.CtrUsuInc
			End Get
			Set(ByVal value As Integer)
				MyBase.CtrUsuInc = value
			End Set
		End Property
		<DataMember()> _
		Public Shadows Property CtrNroIpAtu() As String
			Get
				Return MyBase.CtrNroIpAtu
			End Get
			Set(ByVal value As String)
				MyBase.CtrNroIpAtu = value
			End Set
		End Property
		<DataMember()> _
		Public Shadows Property CtrNroIpInc() As String
			Get
				Return MyBase.CtrNroIpInc
			End Get
			Set(ByVal value As String)
				MyBase.CtrNroIpInc = value
			End Set
		End Property

		''' <summary>
		''' PersistPropr is repeated because attributes on the shadowed base property do not apply
		''' to this new declaration.
		''' </summary>
		<DataMember()> _
		<PersistPropr(Persiste:=False)> _
		Public Shadows Property Operacao() As OperacaoED
			Get
				Return MyBase.Operacao
			End Get
			Set(ByVal value As OperacaoED)
				MyBase.Operacao = value
			End Set
		End Property
		<DataMember()> _
		<PersistPropr(Persiste:=False)> _
		Public Shadows Property Credencial() As Credencial
			Get
				Return MyBase.Credencial
			End Get
			Set(ByVal value As Credencial)
				MyBase.Credencial = value
			End Set
		End Property


	End Class

	''' <summary>
	''' Classe que contém os Dados da transação utilizada para obter informações do VELTADEX.INI
	''' </summary>
	''' <typeparam name="TParamTrans">ED que possui os atributos para compor uma transação</typeparam>
	<System.Serializable()> _
	Public Class VeltadexChamadaED(Of TParamTrans)
		''' <summary>
		''' TempoResp starts as a boxed Double 0.0, so it reads as "0" before any assignment, not as
		''' Nothing.
		''' </summary>
		Public Sub New()
			m_tempoResp = 0.0
		End Sub

		' Ler CONFIG
		Private m_sistema As String
		Private m_servico As String
		Private m_programa As String
		Private m_transacao As String

		'Dados do control Login
		Private m_cliente As Object
		''' <summary>
		''' Login and transaction fields are typed Object but exposed as String; getters convert
		''' back with CType, so Nothing reads as Nothing.
		''' </summary>
		Private m_matricula As Object
		Private m_senha As Object
		Private m_endIPCli As Object

		'Dados do control transacio
		Private m_cont As Object
		Private m_timeOut As Object
		Private m_msgErro As Object
		''' <summary>
		''' Unlike its neighbours, the error code is stored as an Integer, so the String property
		''' converts in both directions.
		''' </summary>
		Private m_codErro As Integer
		Private m_tempoResp As Object
		Private m_timerInicio As String
		''' <summary>
		''' Transaction parameters typed by TParamTrans, with no constraint on that type.
		''' </summary>
		Private m_ParametrosTransacao As TParamTrans

		Public Property Sistema() As String
			Get
				Return Me.m_sistema
			End Get
			Set(ByVal Value As String)
				Me.m_sistema = Value
			End Set
		End Property
		Public Property Servico() As String
			Get
				Return Me.m_servico
			End Get
			Set(ByVal Value As String)
				Me.m_servico = Value
			End Set
		End Property
		Public Property Programa() As String
			Get
				Return Me.m_programa
			End Get
			Set(ByVal Value As String)
				Me.m_programa = Value
			End Set
		End Property
		Public Property Transacao() As String
			Get
				Return Me.m_transacao
			End Get
			Set(ByVal Value As String)
				Me.m_transacao = Value
			End Set
		End Property
		'control VELTADEX460Lib.Login


		Public Property Cliente() As String
			Get
                Return CType(Me.m_cliente, String)
			End Get
			Set(ByVal Value As String)
				Me.m_cliente = Value
			End Set
		End Property
		Public Property Matricula() As String
			Get
                Return CType(Me.m_matricula, String)
			End Get
			Set(ByVal Value As String)
				Me.m_matricula = Value
			End Set
		End Property
		Public Property Senha() As String
			Get
                Return CType(Me.m_senha, String)
			End Get
			Set(ByVal Value As String)
				Me.m_senha = Value
			End Set
		End Property
		Public Property EndIPCli() As String
			Get
                Return CType(Me.m_endIPCli, String)
			End Get
			Set(ByVal Value As String)
				Me.m_endIPCli = Value
			End Set
		End Property
		'control VELTADEX460Lib.Transacio

		Public Property Cont() As String
			Get
                Return CType(Me.m_cont, String)
			End Get
			Set(ByVal Value As String)
				Me.m_cont = Value
			End Set
		End Property
		Public Property TimeOut() As String
			Get
                Return CType(Me.m_timeOut, String)
			End Get
			Set(ByVal Value As String)
				Me.m_timeOut = Value
			End Set
		End Property
		Public Property MsgErro() As String
			Get
                Return CType(Me.m_msgErro, String)
			End Get
			Set(ByVal Value As String)
				Me.m_msgErro = Value
			End Set
		End Property
		Public Property CodErro() As String
			Get
                Return CType(Me.m_codErro, String)
			End Get
			Set(ByVal value As String)
				' CInt rejects non-numeric text with InvalidCastException and rounds decimals half
				' to even: "12.5" stores 12 and "13.5" stores 14, and the getter then returns "12"
				' or "14".
				Me.m_codErro = CInt(value)
			End Set
		End Property
        Public Property TempoResp() As String
            Get
                Return CType(Me.m_tempoResp, String)
            End Get
            Set(ByVal Value As String)
                Me.m_tempoResp = Value
            End Set
        End Property
        Public Property TimerInicio() As String
            Get
                Return Me.m_timerInicio
            End Get
            Set(ByVal Value As String)
                Me.m_timerInicio = Value
            End Set
        End Property

        Public Property ParametrosTransacao As TParamTrans
            Get
                Return Me.m_ParametrosTransacao
            End Get
            Set(ByVal Value As TParamTrans)
                Me.m_ParametrosTransacao = Value
            End Set
        End Property
    End Class

	''' <summary>
	''' Carries the returned work area as one String; unlike the classes above it has no
	''' Serializable or DataContract marking.
	''' </summary>
	Public Class VeltadexRetornoED
		Private m_areaDeTrabalho As String

		Public Property AreaDeTrabalho As String
			Get
				Return m_areaDeTrabalho
			End Get
			Set(ByVal value As String)
				m_areaDeTrabalho = value
			End Set
		End Property
	End Class

End Namespace
