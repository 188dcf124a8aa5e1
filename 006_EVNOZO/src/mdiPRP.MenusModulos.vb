' Decides which module menu entries of the MDI main form can be used, working up each module's
' menu tree from the leaves. Each leaf goes to HabilitaItemMenu either with a module object and
' its own menu name as key, or with a fixed Boolean. Each group entry gets the result of
' HabilitaBand on that group, called only after all of its children have been set in the same
' routine. HabilitaMenu_Modulos is the entry point: it runs the per-module routines, then sets the
' visibility of the top-level mnuModulos. An exception in any step is rewrapped and rethrown, so
' the items after it are not processed in that pass.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports JalsaRia
Imports ZALVORO
Imports System.io
Imports System.Data.SqlClient
Imports System.Security.Permissions


Partial Public Class mdiPRP
	Inherits JalsaRia.frmMDIpadrao
	
	
	''' <summary>
	''' Runs the module routines one after another. If one of them throws, the later modules' menus
	''' keep whatever state they had before this pass.
	''' </summary>
	Private Sub HabilitaMenu_Modulos()
		Try
			'disabilita os menus relativos aos módulos não acessíveis (parent pelos filhos)
			HabilitaMenu_Modulos_Protocolo()
			' This call repeats, with the same arguments, the one made for mnuGPDDiligSolicLote
			' inside the protocol routine just called.
			HabilitaItemMenu(mnuGPDDiligSolicLote, moAMGpdDilig, "mnuGPDDiligSolicLote")
			
			
			HabilitaMenu_Modulos_Habilitacao()
			
			HabilitaMenu_Modulos_SCA()
			
			HabilitaMenu_Modulos_Veiculos()
			
			HabilitaMenu_Modulos_Depositos()
			
			HabilitaMenu_Modulos_Financeiro()
			
			' These two leaves are set after the module routines above have already called
			' HabilitaBand on their groups, so none of those earlier group results takes these two
			' items into account.
			HabilitaItemMenu(mnuAifSel, moAMSitInf, "mnuAifSel")
			HabilitaItemMenu(mnuGPDDiligImpDoctosGPN, moAMGpdDilig, "mnuGPDDiligImpDoctosGPN")
			
			HabilitaMenu_Modulos_RENAVAM()
			
			HabilitaMenu_Modulos_RelDefesaRecurso()
			
			' Assigned through the Visible property instead of through HabilitaItemMenu, and only
			' after every module routine has finished, so HabilitaBand sees the final state of
			' every module group.
			mnuModulos.Visible = HabilitaBand(mnuModulos)
			
		Catch excp As System.Exception
			' The rewrap keeps the message and chains the original as InnerException, but a caller
			' that catches a specific exception type only ever sees System.Exception from here.
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_Protocolo()
		Try
			
			HabilitaItemMenu(mnuGPDReq, moAMGpdReq, "mnuGPDReq")
			HabilitaItemMenu(mnuGPDEstatTpEncam, moAMGpdRelat, "mnuGPDEstatTpEncam")
			HabilitaItemMenu(mnuGPDEstatReqArtigo, moAMGpdRelat, "mnuGPDEstatReqArtigo")
			HabilitaItemMenu(mnuGPDEstatReqSituacao, moAMGpdRelat, "mnuGPDEstatReqSituacao")
			
			
			' The consultation group is decided only after its three statistics leaves above. The
			' same leaves-then-group pattern repeats for the lots, tables and reports groups
			' below.
			HabilitaItemMenu(mnuGPDConsultas, HabilitaBand(mnuGPDConsultas))
			HabilitaItemMenu(mnuGPDReqArqLote, moAMGpdReq, "mnuGPDReqArqLote")
			HabilitaItemMenu(mnuGPDReqDesarqLote, moAMGpdReq, "mnuGPDReqDesarqLote")
			HabilitaItemMenu(mnuGPDCancEncamLote, moAMGpdReq, "mnuGPDCancEncamLote")
			HabilitaItemMenu(mnuGPDReqEncLote, moAMGpdReq, "mnuGPDReqEncLote")
			HabilitaItemMenu(mnuGPDDiligSolicLote, moAMGpdDilig, "mnuGPDDiligSolicLote")
			HabilitaItemMenu(mnuGPDDiligRetornoLote, moAMGpdDilig, "mnuGPDDiligRetornoLote")
			
			HabilitaItemMenu(mnuGPDDiligLote, HabilitaBand(mnuGPDDiligLote))
			HabilitaItemMenu(mnuGPDImpressoes, moAMGpdRelat, "mnuGPDImpressoes")
			HabilitaItemMenu(mnuGPDReqRecebLote, moAMGpdReq, "mnuGPDReqRecebLote")
			HabilitaItemMenu(mnuGPDRecExecSequencial, moAMGpdReq, "mnuGPDRecExecSequencial")
			
			
			HabilitaItemMenu(mnuGPDLotes, HabilitaBand(mnuGPDLotes))
			HabilitaItemMenu(mnuGPDRelatores, moAMGpdReq, "mnuGPDRelatores")
			HabilitaItemMenu(mnuGPDSecoes, moAMGpdReq, "mnuGPDSecoes")
			HabilitaItemMenu(mnuGPDTextoPadrao, moAMGpdReq, "mnuGPDTextoPadrao")
			HabilitaItemMenu(mnuGPDLocalEncam, moAMGpdReq, "mnuGPDLocalEncam")
			
			HabilitaItemMenu(mnuGPDTabelas, HabilitaBand(mnuGPDTabelas))
			
			HabilitaItemMenu(mnuGPDRelDiligSolic, moAMGpdDilig, "mnuGPDRelDiligSolic")
			HabilitaItemMenu(mnuGPDRelReqPorCompet, moAMGpdRelat, "mnuGPDRelReqPorCompet")
			
			HabilitaItemMenu(mnuRelatoriosGPD, HabilitaBand(mnuRelatoriosGPD))
			
			' mnuGPD comes last, after the consultation, lots, tables and reports groups, so it is
			' decided after every group and leaf set before it in this routine.
			HabilitaItemMenu(mnuGPD, HabilitaBand(mnuGPD))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_Habilitacao()
		Try
			
			HabilitaItemMenu(mnuHBINCO, moAMHabBinco, "mnuHBINCO")
			HabilitaItemMenu(mnuDIndividuo, moAMHabCid, "mnuDIndividuo")
			HabilitaItemMenu(mnuDCondutor, moAMHab, "mnuDCondutor")
			
			' mnuCalmetec is decided from the three items just above it.
			HabilitaItemMenu(mnuCalmetec, HabilitaBand(mnuCalmetec))
			
			HabilitaItemMenu(mnuHREtapas, moAMHab, "mnuHREtapas")
			' mnuHRenach follows its leaf mnuHREtapas. Below, mnuHPConsultas, mnuHProtocolo and
			' then mnuHAB are each set after the level beneath them.
			HabilitaItemMenu(mnuHRenach, HabilitaBand(mnuHRenach))
			
			HabilitaItemMenu(mnuHPCImpedidos, moAMProtocolo, "mnuHPCImpedidos")
			HabilitaItemMenu(mnuHPConsultas, HabilitaBand(mnuHPConsultas))
			HabilitaItemMenu(mnuHProtocolo, HabilitaBand(mnuHProtocolo))
			HabilitaItemMenu(mnuHAB, HabilitaBand(mnuHAB))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_SCA()
		Try
			
			HabilitaItemMenu(mnuModSCACliente, moAMSca, "mnuModSCACliente")
			HabilitaItemMenu(mnuModSCASetor, moAMSca, "mnuModSCASetor")
			HabilitaItemMenu(mnuModSCACargo, moAMSca, "mnuModSCACargo")
			HabilitaItemMenu(mnuModSCAUsuario, moAMSca, "mnuModSCAUsuario")
			HabilitaItemMenu(mnuModSCAUsuarioBloqueado, moAMSca, "mnuModSCAUsuarioBloqueado")
			HabilitaItemMenu(mnuModSCAClasse, moAMSca, "mnuModSCAClasse")
			HabilitaItemMenu(mnuModSCATexto, moAMSca, "mnuModSCATexto")
			HabilitaItemMenu(mnuModSCATransacao, moAMSca, "mnuModSCATransacao")
			HabilitaItemMenu(mnuModSCAAuditoria, moAMSca, "mnuModSCAAuditoria")
			' All nine leaves share moAMSca and differ only in their menu name, and mnuSCA is
			' decided after all of them.
			HabilitaItemMenu(mnuSCA, HabilitaBand(mnuSCA))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_Veiculos()
		Try
			HabilitaItemMenu(mnuConsBaseRS, moAMVeiRS, "mnuConsBaseRS")
			HabilitaItemMenu(mnuVCFurtos, moAMVeiOcorr, "mnuVCFurtos")
			HabilitaItemMenu(mnuCadeiaDominial, moAMVeiAudit, "mnuCadeiaDominial")
			HabilitaItemMenu(mnuHistComVenda, moAMVeiAudit, "mnuHistComVenda")
			HabilitaItemMenu(mnuRestricoes, moAMVeiAudit, "mnuRestricoes")
			' The history group follows its three audit leaves. The search group and then
			' mnuModVeiculos follow the same order.
			HabilitaItemMenu(mnuModVeiHist, HabilitaBand(mnuModVeiHist))
			HabilitaItemMenu(mnuPesqCadDom, moAMVeiPesq, "mnuPesqCadDom")
			HabilitaItemMenu(mnuPesquisas, HabilitaBand(mnuPesquisas))
			
			HabilitaItemMenu(mnuModVeiculos, HabilitaBand(mnuModVeiculos))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_Depositos()
		Try
			
			' This module has a single leaf, so its group entry is decided after only this one
			' item has been set.
			HabilitaItemMenu(mnuCRDExtrato, moAMCrdVei, "mnuCRDExtrato")
			
			HabilitaItemMenu(mnuModDepositos, HabilitaBand(mnuModDepositos))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_Financeiro()
		Try
			
			' As in the deposits routine, a single leaf is set and then its group.
			HabilitaItemMenu(mnuConsultaSEDEX, moAMGidSedex, "mnuConsultaSEDEX")
			
			HabilitaItemMenu(mnuGFI, HabilitaBand(mnuGFI))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_RENAVAM()
		Try
			HabilitaItemMenu(mnuBINConsInfBaseINFRAEST, moAMBinBinit, "mnuBINConsInfBaseINFRAEST")
			HabilitaItemMenu(mnuRENBaseRenainf, moAMBinBinit, "mnuRENBaseRenainf")
			HabilitaItemMenu(mnuBaseRENAVAM, moAMBinBinit, "mnuBaseRENAVAM")
			HabilitaItemMenu(mnuBaseOutraUF, moAMBinBinit, "mnuBaseOutraUF")
			HabilitaItemMenu(mnuRENLogCon, moAMBinBinit, "mnuRENLogCon")
			HabilitaItemMenu(mnuRENLnkCon, moAMBinBinit, "mnuRENLnkCon")
			HabilitaItemMenu(mnuRENLogSeqCon, moAMBinBinit, "mnuRENLogSeqCon")
			HabilitaItemMenu(mnuRENTraRec, moAMBinBinit, "mnuRENTraRec")
			HabilitaItemMenu(mnuRENSITTraRec, moAMBinBinit, "mnuRENSITTraRec")
			HabilitaItemMenu(mnuRENSITTraEnv, moAMBinBinit, "mnuRENSITTraEnv")
			HabilitaItemMenu(mnuRENConsultas, HabilitaBand(mnuRENConsultas))
			
			' These six table items are passed False directly, with no module check, so
			' mnuRENAVAMTab is decided with all of its leaves shown here disabled.
			HabilitaItemMenu(mnuRENTabEstInt, False)
			HabilitaItemMenu(mnuRENTabErr, False)
			HabilitaItemMenu(mnuGDDTabMunBIN, False)
			HabilitaItemMenu(mnuRENTabNRT, False)
			HabilitaItemMenu(mnuRENTabSis, False)
			HabilitaItemMenu(mnuRENTabTra, False)
			HabilitaItemMenu(mnuRENAVAMTab, HabilitaBand(mnuRENAVAMTab))
			
			' These two are set after mnuRENAVAMTab and before mnuREN, so among the groups here
			' only the top RENAVAM entry is decided after them.
			HabilitaItemMenu(mnuRENCfgCon, False)
			HabilitaItemMenu(mnuRENAudHistAtuTab, False)
			
			HabilitaItemMenu(mnuREN, HabilitaBand(mnuREN))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
	
	Private Sub HabilitaMenu_Modulos_RelDefesaRecurso()
		Try
			' Both leaves use moAMGpdRelat, the same module object as the statistics items in the
			' protocol routine.
			HabilitaItemMenu(mnuGPDEstatReqDiligAtend, moAMGpdRelat, "mnuGPDEstatReqDiligAtend")
			HabilitaItemMenu(mnuGPDEstatReqRecebExec, moAMGpdRelat, "mnuGPDEstatReqRecebExec")
			HabilitaItemMenu(mnuModGPDDefRec, HabilitaBand(mnuModGPDDefRec))
			
		Catch excp As System.Exception
			Throw New System.Exception(excp.Message, excp)
		End Try
	End Sub
End Class
