Partial Public Class ucProcessoMigrado

    ''' <summary>
    ''' The details of a migrated case, from the event that holds them; only the fields and groups
    ''' that have data are shown.
    ''' </summary>
    Public Sub New(ByVal AndamentoProcessoED As ZALVORO.GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED)
        InitializeComponent()
        ConsultaDetalhes(AndamentoProcessoED)
        AjustaTela()
    End Sub

    Private Sub AjustaGrupoFato()
        AjustaGrupo(gbFato)
    End Sub

    Private Sub AjustaGrupoSIP()
        AjustaGrupo(gbSIP)
    End Sub

    Private Sub AjustaGrupoDocumento()
        AjustaGrupo(gbDocumento)
    End Sub

    Private Sub AjustaGrupoInfracao()
        AjustaGrupo(gbInfracao)
    End Sub

    ''' <summary>
    ''' Lays out the group's fields row by row as the designer placed them (a field on the row of
    ''' the one before stays beside it), then the group.
    ''' </summary>
    Private Sub AjustaGrupo(ByVal gBox As GroupBox)
        Dim aControles As List(Of Control) = gBox.Controls.Cast(Of Control).OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left).ToList()
        Dim iTopoAnterior As Integer = -1
        For Each oControle As Control In aControles
            AtivaControle(oControle, oControle.Top = iTopoAnterior)
            iTopoAnterior = oControle.Top
        Next
        AtivaGrupo(gBox)
    End Sub

    ''' <summary>
    ''' Shows the field only when it has text, at the next free row of its group (or beside the
    ''' field before it with bMesmaLinha). PosicaoControle holds the top of the current row (X) and
    ''' of the next one (Y).
    ''' </summary>
    Private Sub AtivaControle(ByVal oControle As Control, ByVal bMesmaLinha As Boolean)
        If PosicaoControle.Y = 0 Then PosicaoControle = New Point(0, 16)
        oControle.Visible = oControle.Text.Trim <> String.Empty
        If Not oControle.Visible Then Return
        If bMesmaLinha AndAlso PosicaoControle.X > 0 Then
            oControle.Top = PosicaoControle.X
        Else
            oControle.Top = PosicaoControle.Y
            PosicaoControle = New Point(PosicaoControle.Y, PosicaoControle.Y + oControle.Height + 3)
        End If
    End Sub

    ''' <summary>
    ''' Shows the group only when a field of it has data, below the groups shown before it, as tall
    ''' as its fields; the next group's fields start again at its top.
    ''' </summary>
    Private Sub AtivaGrupo(ByVal gBox As GroupBox)
        gBox.Visible = PossuiDados(gBox)
        If gBox.Visible Then
            gBox.Top = PosicaoGrupo.Y
            gBox.Height = PosicaoControle.Y + 6
            PosicaoGrupo = New Point(0, gBox.Bottom + 3)
        End If
        PosicaoControle = New Point(0, 16)
    End Sub

End Class
