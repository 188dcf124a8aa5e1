' Builds a read-only view of up to three penalty records, each in its own tab of tabPenaTodas. For
' each record present, a new ucPenaCNH is filled, docked to fill its tab and made read-only. For
' each absent record, its tab page is removed by name. The header label is then set from indCan
' and from which tabs remain.
Imports JalsaRia
Imports ZALVORO

Public Class ucPenaDetalhes
    Sub New(ByVal detalhesResultadoED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED, indCan As String)

        ' This call is required by the designer.
        InitializeComponent()

        Try

            ' When the whole result is Nothing, all three tabs are removed.
            If Not detalhesResultadoED Is Nothing Then

                If Not detalhesResultadoED.penaCnhED Is Nothing Then
                    Dim uc = New ucPenaCNH()
                    uc.Refresh(detalhesResultadoED.penaCnhED, "")
                    Me.tabPena.Controls.Add(uc)
                    uc.Dock = DockStyle.Fill

                    ' Only the main tab is relabelled; the other two keep their designer titles.
                    If detalhesResultadoED.penaCnhED.codTpProcPenl = 13 Then 'Medida
                        Me.tabPena.Text = "Medida"
                        uc.prTipoPena.LabelText = "Medida:"
                    End If

                    uc.ReadOnly = True
                Else
                    ' RemoveByKey matches the tab page Name, so these keys must match the designer
                    ' names.
                    Me.tabPenaTodas.TabPages.RemoveByKey("tabPena")
                End If

                If Not detalhesResultadoED.penaCnhCalmetecED Is Nothing Then
                    Dim uc = New ucPenaCNH()
                    uc.Refresh(detalhesResultadoED.penaCnhCalmetecED, "")
                    Me.tabPenaCalmetec.Controls.Add(uc)
                    uc.Dock = DockStyle.Fill
                    uc.ReadOnly = True
                Else
                    Me.tabPenaTodas.TabPages.RemoveByKey("tabPenaCalmetec")
                End If

                If Not detalhesResultadoED.penaCnhJudicialED Is Nothing Then
                    Dim uc = New ucPenaCNH()
                    uc.Refresh(detalhesResultadoED.penaCnhJudicialED, "")
                    Me.tabPenaJudicial.Controls.Add(uc)
                    uc.Dock = DockStyle.Fill
                    uc.ReadOnly = True
                Else
                    Me.tabPenaTodas.TabPages.RemoveByKey("tabPenaJudicial")
                End If
            Else
                Me.tabPenaTodas.TabPages.RemoveByKey("tabPena")
                Me.tabPenaTodas.TabPages.RemoveByKey("tabPenaJudicial")
                Me.tabPenaTodas.TabPages.RemoveByKey("tabPenaCalmetec")
            End If

            ' Any value other than "S" or "N" leaves the header text unchanged.
            If indCan = "S" Then
                lblCabecalho.Text =  "Pena - Cancelada"
        
            ElseIf indCan = "N" Then
                ' Example: with only the main record present, one tab named tabPena remains and
                ' the header is blanked. With no tabs left, the header reads "Pena".
                If Me.tabPenaTodas.TabCount = 1 AndAlso Me.tabPenaTodas.TabPages.Item(0).Name = "tabPena" Then
                    lblCabecalho.Text = String.Empty
                Else
                    lblCabecalho.Text = "Pena"
                End If
            End If

        Catch ex As Exception
            ' A failure here leaves the control partly built, with some tabs possibly not yet
            ' filled or removed.
            CFunGen.TrataErro(ex)
        End Try

    End Sub

End Class
