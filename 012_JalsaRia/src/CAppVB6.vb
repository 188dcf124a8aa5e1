''' <summary>
''' Exposes identity and version details of the running application. The file is found by joining
''' the application directory with the assembly name, and the version-resource getters read their
''' fields from that file. Title and EXEName come from the assembly passed to the constructor.
''' Major, Minor and Revision come from the application version, and Revision combines two of its
''' parts into one number.
''' </summary>
Public Class CAppVB6
    Private moApp As System.Reflection.Assembly
    Private msExeName As String

    Public Function FileFullName() As String
        Dim sFileName As String
        ' The name has no extension yet. An .exe beside it is preferred; otherwise the .dll name
        ' is returned without checking that the file exists.
        sFileName = System.IO.Path.Combine(My.Application.Info.DirectoryPath, My.Application.Info.AssemblyName)
        If System.IO.File.Exists(sFileName & ".exe") Then
            FileFullName = sFileName & ".exe"
        Else
            FileFullName = sFileName & ".dll"
        End If
    End Function

    Public Function EXEName() As String
        EXEName = msExeName
    End Function

    Public Function Title() As String
        Title = moApp.GetName.Name
    End Function

    Public Function FileDescription() As String
        FileDescription = System.Diagnostics.FileVersionInfo.GetVersionInfo(FileFullName).FileDescription
    End Function

    Public Function Major() As Integer
        Major = My.Application.Info.Version.Major
    End Function

    Public Function Minor() As Integer
        Minor = My.Application.Info.Version.Minor
    End Function

    Public Function Revision() As Integer
        ' Packs Build and Revision into one integer: build 2 with revision 15 gives 2015.
        Revision = My.Application.Info.Version.Build * 1000 + My.Application.Info.Version.Revision
    End Function

    Public Function Comments() As String
        Comments = System.Diagnostics.FileVersionInfo.GetVersionInfo(FileFullName).Comments
    End Function

    Public Function ProductName() As String
        ProductName = System.Diagnostics.FileVersionInfo.GetVersionInfo(FileFullName).ProductName
    End Function

    Public Function LegalCopyright() As String
        LegalCopyright = System.Diagnostics.FileVersionInfo.GetVersionInfo(FileFullName).LegalCopyright
    End Function

    Public Function Path() As String
        Dim sFileName As String
        Dim pos As Integer
        sFileName = System.Reflection.Assembly.GetExecutingAssembly.Location
        ' Keeps everything up to and including the last backslash, so a location like C:\App\x.dll
        ' gives C:\App\. With no backslash, pos becomes 0 and the result is an empty string.
        pos = sFileName.LastIndexOfAny("\")
        pos += 1
        Path = sFileName.Substring(0, pos)
    End Function

    ''' <summary>
    ''' EXEName is fixed here from the assembly name, while Title reads the same assembly again on
    ''' each call.
    ''' </summary>
    Sub New(ByRef oApp As System.Reflection.Assembly)
        moApp = oApp
        msExeName = oApp.GetName.Name
    End Sub

End Class
