' Defines the exceptions the mainframe layer raises. The base exception carries an optional
' integer error code. The transformation variant also records a field name, the sent and received
' messages and a cursor position. A code of zero means none was given; the first constructor and
' both transformation constructors leave it at zero, so ToString adds a code prefix only when the
' two-argument-code constructor or the CodErro setter supplied one.
Namespace Mainframe
Public Class MainframeException
   Inherits System.ApplicationException

   ''' <summary>
   ''' Zero doubles as "no code", which is the value ToString tests for.
   ''' </summary>
   Private m_codErro As Integer

   Public Sub New(ByVal sMensagem As String, Optional ByVal innerException As System.Exception = Nothing)
      MyBase.New(sMensagem, innerException)
   End Sub

   Public Sub New(ByVal sMensagem As String, ByVal codErro As Integer, Optional ByVal innerException As System.Exception = Nothing)
      MyBase.New(sMensagem, innerException)
      m_codErro = codErro
   End Sub

   Public Property CodErro() As Integer
      Get
         Return m_codErro
      End Get
      Set(ByVal Value As Integer)
         m_codErro = Value
      End Set
   End Property

   ''' <summary>
   ''' Adds the prefix only for a non-zero code; for example, CodErro 5 gives "CodErro=5-" followed
   ''' by the base exception text, while CodErro 0 gives the base text alone.
   ''' </summary>
   Public Overloads Overrides Function ToString() As String
      If CodErro = 0 Then
         Return MyBase.ToString()
      Else
         Return "CodErro=" & m_codErro & "-" & MyBase.ToString()
      End If
   End Function

End Class


Public Class MainframeTransformationException
   Inherits MainframeException

   Private m_nomeCampo As String
   Private m_mensagemRecebida As String
   Private m_mensagemEnviada As String
   ''' <summary>
   ''' Kept as an integer while PosicaoCursor exposes it as a string, so every get and set goes
   ''' through Visual Basic's implicit conversion, and setting non-numeric text fails during that
   ''' conversion.
   ''' </summary>
   Private m_posCursor As Integer

   Public Property MensagemRecebida() As String
      Get
         Return m_mensagemRecebida
      End Get
      Set(ByVal Value As String)
         m_mensagemRecebida = Value
      End Set
   End Property

   Public Property MensagemEnviada() As String
      Get
         Return m_mensagemEnviada
      End Get
      Set(ByVal Value As String)
         m_mensagemEnviada = Value
      End Set
   End Property


   Public Property NomeCampo() As String
      Get
         Return m_nomeCampo
      End Get
      Set(ByVal Value As String)
         m_nomeCampo = Value
      End Set
   End Property

   Public Property PosicaoCursor() As String
      Get
         Return m_posCursor
      End Get
      Set(ByVal Value As String)
         m_posCursor = Value
      End Set
   End Property

   Public Sub New(ByVal sMensagem As String)
      MyBase.New(sMensagem)
   End Sub

   Public Sub New(ByVal sMensagemErro As String, ByVal sNomeCampo As String, ByVal sMensagemEnviada As String, ByVal sMensagemRecebida As String, ByVal iPosicaoCursor As Integer, Optional ByVal oInnerException As System.Exception = Nothing)
      ' Chains to the base constructor without a code, so CodErro stays 0 unless it is assigned
      ' afterwards.
      MyBase.New(sMensagemErro, oInnerException)
      m_nomeCampo = sNomeCampo
      m_mensagemEnviada = sMensagemEnviada
      m_mensagemRecebida = sMensagemRecebida
      m_posCursor = iPosicaoCursor
   End Sub
End Class
End Namespace
