''' <summary>
''' Preferences of the GPN main window: those of every program (ConfigED) plus the folder where
''' the letters (ofícios) are saved. The main window keeps them in its preferences file.
''' </summary>
Public Class ConfigGPNED
    Inherits JalsaRia.Preferencias.ConfigED

    Private msPastaOficio As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & IO.Path.DirectorySeparatorChar

    ''' <summary>
    ''' Ends with a separator: the callers append the file name to it.
    ''' </summary>
    Public Property PastaOficio() As String
        Get
            Return msPastaOficio
        End Get
        Set(ByVal Value As String)
            msPastaOficio = Value
        End Set
    End Property

End Class
