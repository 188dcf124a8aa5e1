''' <summary>
''' The PRP of a Visual Basic 6 application, as the .NET modules see it. Its main window is the
''' VB6 one, which a frmMDIpadrao built on it stands for.
''' </summary>
Public Class CGeralVB6
    Private moGeralPRPvb6 As Object
    Private moMDI As frmMDIpadrao

    Public Sub New(ByVal oGeralPRPvb6 As Object)
        moGeralPRPvb6 = oGeralPRPvb6
    End Sub

    ''' <summary>
    ''' Built once, on first use, from the VB6 PRP's MDI window.
    ''' </summary>
    Public ReadOnly Property MDI() As frmMDIpadrao
        Get
            If moMDI Is Nothing Then
                moMDI = New frmMDIpadrao(moGeralPRPvb6.MDI)
            End If
            Return moMDI
        End Get
    End Property

End Class
