Imports System
Imports Teltalix.Infra.Persist
Imports System.Runtime.Serialization

Namespace Mainframe.Veltadex
	''' <summary>
	''' With DataContract and no DataMember, a DataContractSerializer writes none of these
	''' properties; Serializable lets binary serialization carry every field.
	''' </summary>
	<Serializable(), DataContract()> _
	Public Class VeltadexED

		Private m_sistema As String
		Private m_servico As String
		Private m_programa As String
		Private m_transacao As String

		Private m_cliente As String
		Private m_matricula As String
		Private m_senha As String
		Private m_endIPCli As String
		''' <summary>
		''' Byte limits Cont to 0–255. VeltadexChamadaED holds Cont and TimeOut as String, so copying
		''' between the two needs a conversion, which fails on non-numeric text or out-of-range
		''' values.
		''' </summary>
		Private m_cont As Byte
		Private m_timeOut As Integer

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
				Return Me.m_cliente
			End Get
			Set(ByVal Value As String)
				Me.m_cliente = Value
			End Set
		End Property
		Public Property Matricula() As String
			Get
				Return Me.m_matricula
			End Get
			Set(ByVal Value As String)
				Me.m_matricula = Value
			End Set
		End Property
		Public Property Senha() As String
			Get
				Return Me.m_senha
			End Get
			Set(ByVal Value As String)
				Me.m_senha = Value
			End Set
		End Property
		''' <summary>
		''' Named EndIPCliente here but EndIPCli in VeltadexChamadaED, so copying between them by
		''' property name misses this field.
		''' </summary>
		Public Property EndIPCliente() As String
			Get
				Return Me.m_endIPCli
			End Get
			Set(ByVal Value As String)
				Me.m_endIPCli = Value
			End Set
		End Property
		'control VELTADEX460Lib.Transacio
		Public Property Cont() As Byte
			Get
				Return Me.m_cont
			End Get
			Set(ByVal Value As Byte)
				Me.m_cont = Value
			End Set
		End Property
		Public Property TimeOut() As Integer
			Get
				Return Me.m_timeOut
			End Get
			Set(ByVal Value As Integer)
				Me.m_timeOut = Value
			End Set
		End Property
	End Class
End Namespace
