' Keeps one system's user preferences (window placement, printers, list options and connection
' settings) in an XML file named after that system. ManutPref picks the file path from the system
' name and loads the file as soon as it is built. It exposes the ConfigED object through
' Configuracoes, and SalvaPreferencias writes that object back. ConfigED is a plain holder of
' read/write properties whose field initializers are the defaults, and these stay in force
' whenever no usable file exists. Each I/O failure is rethrown as a new Exception with a
' Portuguese message, with the original as InnerException.
Namespace Preferencias
    Public Class ManutPref

        Private msSistema As String = ""

        ''' <summary>
        ''' Loading replaces this object with a new deserialized instance, so a reference taken from
        ''' Configuracoes before a load goes stale.
        ''' </summary>
        Private moConfigED As ConfigED

        Public Sub New(ByVal sNomeSistema As String)
            Me.New(sNomeSistema, New ConfigED)
        End Sub

        ''' <summary>
        ''' Although the parameter is ByRef, it is never assigned, so the caller's variable still
        ''' points at the object passed in even when loading replaces it; read the loaded values
        ''' through Configuracoes.
        ''' </summary>
        Public Sub New(ByVal sNomeSistema As String, ByRef oConfigEDPersonalizada As ConfigED)

            msSistema = sNomeSistema
            moConfigED = oConfigEDPersonalizada

            ' Loading runs inside the constructor, so a corrupt or locked file makes construction
            ' itself throw.
            CarregaPreferencias()

        End Sub

        Public ReadOnly Property Configuracoes() As ConfigED
            Get
                Return moConfigED
            End Get
        End Property

        ''' <summary>
        ''' The path is rebuilt on each access, which keeps it tied to msSistema as set in the
        ''' constructor.
        ''' </summary>
        Private ReadOnly Property NomeArquivo() As String
            Get
                ' With system "Vendas" this gives
                ' ProgramFiles\teltalix\d1\comum\PRSysGerNET.Vendas.Prefs.xml. An empty system name
                ' gives PRSysGerNET..Prefs.xml, shared by every caller that passes none.
                Dim sNome As String = System.IO.Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                    "teltalix", "d1", "comum")
                Dim sArq As String = "PRSysGerNET." & msSistema & ".Prefs.xml"
                Return System.IO.Path.Combine(sNome, sArq)
            End Get
        End Property

        ''' <summary>
        ''' Any exception raised while building the path or testing the file is wrapped, so callers
        ''' see one error type for this step.
        ''' </summary>
        Private Function VerificaExistenciaArquivo() As Boolean
            Try
                Return System.IO.File.Exists(NomeArquivo)
            Catch ex As Exception
                Throw New Exception("Erro na verificação da existência do arquivo de preferências", ex)
            End Try
        End Function

        ''' <summary>
        ''' A missing file also counts as empty (True), so a caller can treat "absent" and "zero
        ''' bytes" alike.
        ''' </summary>
        Private Function ArquivoVazio() As Boolean
            If VerificaExistenciaArquivo() Then
                Dim fi As New System.IO.FileInfo(NomeArquivo)
                Return (fi.Length <= 0)
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Serializes by the runtime type, so a derived ConfigED also saves its extra public
        ''' properties. The file is overwritten whole, and its folder is created when missing.
        ''' Failure throws rather than returning False.
        ''' </summary>
        Public Function SalvaPreferencias() As Boolean
            Try
                Dim submState As System.Xml.Serialization.XmlSerializer
                ' Formatador Xml
                submState = New System.Xml.Serialization.XmlSerializer(moConfigED.GetType())
                ' objeto de Stream
                Dim submStr As IO.StreamWriter
                ' Cria caminho do Xml, para gravação
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(NomeArquivo))
                ' The writer is closed in the inner Finally, so the file handle is released even
                ' when Serialize fails, and the next load can open the file exclusively.
                submStr = New IO.StreamWriter(NomeArquivo)
                Try
                    ' Grava
                    submState.Serialize(submStr, moConfigED)
                Finally
                    ' Fecha o arquivo aberto
                    submStr.Close()
                End Try
                Return True
            Catch ex As Exception
                Throw New Exception("Erro no salvamento das preferências", ex)
            End Try
        End Function

        ''' <summary>
        ''' Returns True when the file was read and replaced the current object, and False when the
        ''' file is missing or zero bytes long, in which case the object passed to the constructor
        ''' stays in use. Malformed XML throws instead of returning False.
        ''' </summary>
        Public Function CarregaPreferencias() As Boolean
            Try
                If VerificaExistenciaArquivo() Then
                    If ArquivoVazio() Then
                        Return False
                    End If
                    Dim menuSerializer As System.Xml.Serialization.XmlSerializer
                    ' Declara um formatador Xml para fazer a serialização e deserialização para Xml
                    menuSerializer = New System.Xml.Serialization.XmlSerializer(moConfigED.GetType())
                    ' Especifica o arquivo que será deserializado
                    Dim menuStream As IO.FileStream
                    ' Inicia o caminho já com o xml para que possa ser analisado pelo formatador
                    menuStream = New IO.FileStream(NomeArquivo, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                    Try
                        ' Retorna o objeto populado com o Xml (class names (cn), with cn's props and values)
                        moConfigED = CType(menuSerializer.Deserialize(menuStream), ConfigED)
                    Finally
                        ' Fecha o canal
                        menuStream.Close()
                    End Try
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Throw New Exception("Erro na carga das preferências", ex)
            End Try
        End Function

    End Class

    ''' <summary>
    ''' XmlSerializer writes and reads only the public read/write properties, each as an element
    ''' named after the property, so renaming a property makes existing files lose that value
    ''' silently on the next load.
    ''' </summary>
    Public Class ConfigED
        Private miAmbienteOffline As Byte = 2
        Private msLocalizacaoWebServices As String = "http://servidor.example:[porta]"
        Private msCaminhoAutomodulos As String = "[program files]\teltalix\caf"
        Private mfMdiState As System.Windows.Forms.FormWindowState = System.Windows.Forms.FormWindowState.Normal
        ''' <summary>
        ''' The initial MDI geometry comes from the primary screen's working area. For a 1920×1040
        ''' area, width = 1152, height = 624, left = 192 and top = 104. CType rounds to the nearest
        ''' integer. These values are computed again each time an instance is created, including
        ''' during deserialization, and saved values then overwrite them.
        ''' </summary>
        Private mfMdiWidth As Integer = CType(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width * 0.6, Integer)
        Private mfMdiHeight As Integer = CType(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height * 0.6, Integer)
        Private mfMdiLeft As Integer = CType(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width * 0.1, Integer)
        Private mfMdiTop As Integer = CType(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height * 0.1, Integer)
        Private mbImpPreview As Boolean = False
        Private mbMenorArea As Boolean = False
        Private msImpDeviceID As String = ""
        Private msImpDriver As String = ""
        Private msImpPorta As String = ""
        Private mbImpRede As Boolean = False

        Private msImpDeviceIDPDF As String = ""
        Private msImpDriverPDF As String = ""
        Private msImpPortaPDF As String = ""
        Private mbImpRedePDF As Boolean = False

        Private mbForcarBotoesPrList As Boolean = True
        Private mbEsconderCriteriosPrList As Boolean = False

        Public Property AmbienteOffline() As Byte
            Get
                Return miAmbienteOffline
            End Get
            Set(ByVal Value As Byte)
                miAmbienteOffline = Value
            End Set
        End Property

        Public Property LocalizacaoWebServices() As String
            Get
                Return msLocalizacaoWebServices
            End Get
            Set(ByVal Value As String)
                msLocalizacaoWebServices = Value
            End Set
        End Property

        Public Property CaminhoAutomodulos() As String
            Get
                Return msCaminhoAutomodulos
            End Get
            Set(ByVal Value As String)
                msCaminhoAutomodulos = Value
            End Set
        End Property

        ''' <summary>
        ''' The enum is stored as its member name, such as Normal or Maximized, so the XML stays
        ''' readable and survives reordering of numeric values.
        ''' </summary>
        Public Property MdiState() As System.Windows.Forms.FormWindowState
            Get
                Return mfMdiState
            End Get
            Set(ByVal Value As System.Windows.Forms.FormWindowState)
                mfMdiState = Value
            End Set
        End Property

        Public Property MdiWidth() As Integer
            Get
                Return mfMdiWidth
            End Get
            Set(ByVal Value As Integer)
                mfMdiWidth = Value
            End Set
        End Property

        Public Property MdiHeight() As Integer
            Get
                Return mfMdiHeight
            End Get
            Set(ByVal Value As Integer)
                mfMdiHeight = Value
            End Set
        End Property

        Public Property MdiLeft() As Integer
            Get
                Return mfMdiLeft
            End Get
            Set(ByVal Value As Integer)
                mfMdiLeft = Value
            End Set
        End Property

        Public Property MdiTop() As Integer
            Get
                Return mfMdiTop
            End Get
            Set(ByVal Value As Integer)
                mfMdiTop = Value
            End Set
        End Property

        Public Property ForcarBotoesPrList() As Boolean
            Get
                Return mbForcarBotoesPrList
            End Get
            Set(ByVal Value As Boolean)
                mbForcarBotoesPrList = Value
            End Set
        End Property

        ''' <summary>
        ''' The XML element follows the property name, EsconderPainelCriteriosAoLocalizar, not the
        ''' field name, and old files must use that element for the value to load.
        ''' </summary>
        Public Property EsconderPainelCriteriosAoLocalizar() As Boolean
            Get
                Return mbEsconderCriteriosPrList
            End Get
            Set(ByVal Value As Boolean)
                mbEsconderCriteriosPrList = Value
            End Set
        End Property

        Public Property ImpPreview() As Boolean
            Get
                Return mbImpPreview
            End Get
            Set(ByVal Value As Boolean)
                mbImpPreview = Value
            End Set
        End Property

        Public Property MenorArea() As Boolean
            Get
                Return mbMenorArea
            End Get
            Set(ByVal Value As Boolean)
                mbMenorArea = Value
            End Set
        End Property

        ''' <summary>
        ''' The public name ImpNome maps to the field msImpDeviceID, and the file stores it under
        ''' ImpNome.
        ''' </summary>
        Public Property ImpNome() As String
            Get
                Return msImpDeviceID
            End Get
            Set(ByVal Value As String)
                msImpDeviceID = Value
            End Set
        End Property

        Public Property ImpDriver() As String
            Get
                Return msImpDriver
            End Get
            Set(ByVal Value As String)
                msImpDriver = Value
            End Set
        End Property

        Public Property ImpPorta() As String
            Get
                Return msImpPorta
            End Get
            Set(ByVal Value As String)
                msImpPorta = Value
            End Set
        End Property

        Public Property ImpRede() As Boolean
            Get
                Return mbImpRede
            End Get
            Set(ByVal Value As Boolean)
                mbImpRede = Value
            End Set
        End Property

        ''' <summary>
        ''' The PDF printer settings mirror the regular printer's four properties in separate
        ''' fields, so the two printers can be configured independently.
        ''' </summary>
        Public Property ImpNomePDF() As String
            Get
                Return msImpDeviceIDPDF
            End Get
            Set(ByVal Value As String)
                msImpDeviceIDPDF = Value
            End Set
        End Property

        Public Property ImpDriverPDF() As String
            Get
                Return msImpDriverPDF
            End Get
            Set(ByVal Value As String)
                msImpDriverPDF = Value
            End Set
        End Property

        Public Property ImpPortaPDF() As String
            Get
                Return msImpPortaPDF
            End Get
            Set(ByVal Value As String)
                msImpPortaPDF = Value
            End Set
        End Property

        Public Property ImpRedePDF() As Boolean
            Get
                Return mbImpRedePDF
            End Get
            Set(ByVal Value As Boolean)
                mbImpRedePDF = Value
            End Set
        End Property

    End Class

End Namespace
