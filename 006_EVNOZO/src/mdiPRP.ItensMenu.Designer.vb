Partial Class mdiPRP
    Inherits JalsaRia.frmMDIpadrao

    Friend WithEvents mnuConsBaseRS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVCFurtos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuModVeiHist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCadeiaDominial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHistComVenda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRestricoes As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuModDepositos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCRDExtrato As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGFI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultaSEDEX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAifSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPDEstatReqSituacao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPDEstatReqArtigo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPNJugDefesaEmLote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInstrucaoAutomatica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPNRelatorios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCondutoresSuspensos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuREN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENConsultas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENAVAMTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENCfgCon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENAudHistAtuTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBINConsInfBaseINFRAEST As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENBaseRenainf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBaseRENAVAM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBaseOutraUF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENLogCon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENLnkCon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENLogSeqCon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENTraRec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENSITTraRec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENSITTraEnv As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRENTabEstInt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENTabErr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGDDTabMunBIN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENTabNRT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENTabSis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRENTabTra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTabTpOrgaoOficial As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuPesquisas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPesqCadDom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCalmetec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDCondutor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHRenach As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHREtapas As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuOficioTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOficio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDestinatarioVocativo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImpDocLote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAutorizacao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTabSetor As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuModGPDDefRec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPDEstatReqDiligAtend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPDEstatReqRecebExec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTabAITSemInst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConciliacaoEtapasBCA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPDRecExecSequencial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatoriosGPT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReqEncaminhamentoLote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGPDDiligImpDoctosGPN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHProtocolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHPConsultas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHPCImpedidos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGeraRequerimentoProcMig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestarConsultaAR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCancelaRecolhimentoCNH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTabRespVig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProcEncamLoc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecListaCnhsCofre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuObjAguardaRetorno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFaixaSedex As System.Windows.Forms.ToolStripMenuItem
End Class
