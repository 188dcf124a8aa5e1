' A container control whose designer attribute lets child controls be dropped onto it at design
' time. It draws a two-pixel raised bevel around its edge and repaints completely whenever it is
' resized.
<System.ComponentModel.Designer("System.Windows.Forms.Design.ParentControlDesigner, System.Design", _
     GetType(System.ComponentModel.Design.IDesigner))> _
Partial Public Class prFrame

    Private Sub prFrame_AutoValidateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AutoValidateChanged

    End Sub

    ''' <summary>
    ''' Checks the host process name instead of the component's site, so it returns True for any
    ''' instance running inside a process named devenv. Any failure reading the process name yields
    ''' False.
    ''' </summary>
    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Try
                If LCase(System.Diagnostics.Process.GetCurrentProcess.ProcessName) = "devenv" Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Private Sub prFrame_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '| Descrição.....: Trata o desenho do frame
        Try

            Dim nWidth As Integer
            Dim nHeight As Integer

            ' The right and bottom edges sit at Width−1 and Height−1. White and gainsboro lines on
            ' the top and left, with dim gray and dark gray on the bottom and right, each pair one
            ' pixel apart, give the raised look.
            nWidth = Me.Width - 1
            nHeight = Me.Height - 1

            e.Graphics.DrawLine(Pens.White, 0, 0, nWidth - 1, 0)
            e.Graphics.DrawLine(Pens.Gainsboro, 1, 1, nWidth - 2, 1)

            e.Graphics.DrawLine(Pens.White, 0, 0, 0, nHeight - 1)
            e.Graphics.DrawLine(Pens.Gainsboro, 1, 1, 1, nHeight - 2)

            e.Graphics.DrawLine(Pens.DarkGray, 1, nHeight - 1, nWidth - 1, nHeight - 1)
            e.Graphics.DrawLine(Pens.DimGray, 0, nHeight, nWidth, nHeight)

            e.Graphics.DrawLine(Pens.DarkGray, nWidth - 1, 1, nWidth - 1, nHeight - 1)
            e.Graphics.DrawLine(Pens.DimGray, nWidth, 0, nWidth, nHeight)
        Catch excedp As Exception
            CFunGen.TrataErro(excedp)
        End Try
    End Sub

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub prFrame_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' A full repaint is forced so a border drawn at the old size does not remain visible
            ' after resizing.
            Me.Refresh()
        Catch excRes As Exception
            Throw excRes
        End Try
    End Sub

End Class
