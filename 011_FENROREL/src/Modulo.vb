' Shared helpers for the module's forms. They provide a local database opened once on first use,
' an auxiliary auto-module object fetched and cached the same way, enums with their display texts,
' loaders that fill combo boxes from a database table or from the talonário service, and address
' formatting for an autoED. The database, auxiliary-module and FunGen accessors all go through
' Geral.goGeral, so a Geral must exist before any of them is called. Combo items are built as
' pipe-separated strings, with the display text first and codes after it.
Imports PRInfraStr.MDI.GDD
Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.MDI.Automodulos
Imports PRInfraStr.Util

Module Modulo

	Public Enum CpfCnpj
		CPF = 1
		CNPJ = 2
	End Enum

	Public Enum TipoMedicao
		NOTA_FISCAL = 1
		BALANCA = 2
	End Enum

	''' <summary>
	''' The numbering skips 8, and SEM_DOCUMENTO is 9. An unlisted value such as 8 reaches the Case
	''' Else in DescricaoTipoDoctoCondutor and gets an empty string.
	''' </summary>
	Public Enum TipoDoctoCondutor
		CNH_NOVA = 1
		PGU = 2
		IDENT_CIVIL = 3
		IDENT_MILITAR = 4
		CPF = 5
		ESTRANGEIRA = 6
		CNPJ = 7
		SEM_DOCUMENTO = 9
	End Enum

	''' <summary>
	''' The module's cached database, opened by the first goMDB call and then reused for the rest of
	''' the module's lifetime.
	''' </summary>
	Private moMDB As ObveTra.PRDataBase

	''' <summary>
	''' The first call opens the database through goTrataBD.AbrePRBanco(99), and later calls return
	''' that same object. If opening throws, moMDB stays Nothing, so the next call tries again.
	''' </summary>
	Public Function goMDB() As ObveTra.PRDataBase
		Try
			If IsNothing(moMDB) Then
				moMDB = goTrataBD.AbrePRBanco(99)
			End If
			Return moMDB
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' Nothing is cached here; each call reads TrataBD from goGeral again.
	''' </summary>
	Public Function goTrataBD() As ObveTra.GDDtrataBD
		Return Geral.goGeral.TrataBD
	End Function

	Private moSitInf As Object = Nothing
	''' <summary>
	''' Late-bound because the value is typed Object. The "PRASITINF" auto-module is looked up once,
	''' and its CreateCSitInf result is cached only when it is not Nothing. A missing module or a
	''' Nothing result throws a message naming which part was absent, and the next access tries
	''' again.
	''' </summary>
	Public ReadOnly Property goSitInf() As Object
		Get
			Try
				If IsNothing(moSitInf) Then
					Dim oAM As Object = Nothing
					oAM = Geral.goGeral.PegaAutoModulo("PRASITINF")
					If Not oAM Is Nothing Then
						moSitInf = oAM.CEspecifica.CreateCSitInf()
						If moSitInf Is Nothing Then
							Throw New Exception("Classe 'CSitInf' do Automódulo 'PRASITINF' não carregada.")
						End If
					Else
						Throw New Exception("Automódulo 'PRASITINF' não carregado.")
					End If
				End If
				Return moSitInf
			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try
		End Get
	End Property

	''' <summary>
	''' Unknown values return an empty string, as in DescricaoCpfCnpj and
	''' DescricaoTipoDoctoCondutor.
	''' </summary>
	Public Function DescricaoTipoMedicao(ByVal tpMedicao As TipoMedicao) As String

		Select Case tpMedicao
			Case TipoMedicao.NOTA_FISCAL
				Return "Nota Fiscal"
			Case TipoMedicao.BALANCA
				Return "Balança"
			Case Else
				Return ""
		End Select

	End Function

	Public Function DescricaoCpfCnpj(ByVal tpCpfCnpj As CpfCnpj) As String

		Select Case tpCpfCnpj
			Case CpfCnpj.CPF
				Return "CPF"
			Case CpfCnpj.CNPJ
				Return "CNPJ"
			Case Else
				Return ""
		End Select

	End Function

	Public Function DescricaoTipoDoctoCondutor(ByVal tpDocto As TipoDoctoCondutor) As String

		Select Case tpDocto
			Case TipoDoctoCondutor.CNH_NOVA
				Return "CNH Nova"
			Case TipoDoctoCondutor.PGU
				Return "PGU"
			Case TipoDoctoCondutor.IDENT_CIVIL
				Return "Ident. Civil"
			Case TipoDoctoCondutor.IDENT_MILITAR
				Return "Ident. Militar"
			Case TipoDoctoCondutor.CPF
				Return "CPF"
			Case TipoDoctoCondutor.ESTRANGEIRA
				Return "Estrangeira"
			Case TipoDoctoCondutor.CNPJ
				Return "CNPJ"
			Case TipoDoctoCondutor.SEM_DOCUMENTO
				Return "Sem Documento"
			Case Else
				Return ""
		End Select

	End Function

	''' <summary>
	''' Uses plain Short codes rather than an enum. For example, 3 gives "Analisado", while 0 or 5
	''' fall to the Case Else and give "Não Prevista" instead of an empty string.
	''' </summary>
	Public Function DescricaoSituacaoLote(ByVal indSituacao As Short) As String

		Select Case indSituacao
			Case 1
				Return "Não Analisado"
			Case 2
				Return "Em Análise"
			Case 3
				Return "Analisado"
			Case 4
				Return "Finalizado"
			Case Else
				Return "Não Prevista"
		End Select

	End Function

	Public Function gFunCarregaMotivos(ByRef cboMotivo As JalsaRia.prCombo) As Boolean

		' Runs before the Try, so the combo is emptied even when the query then fails.
		cboMotivo.Clear()

		Try
			Dim oRsMotivo As ObveTra.PRRecordSet
			' Loads only motivos whose IndSituacao is 0.
			oRsMotivo = goMDB.OpenRecordSet("SELECT * FROM Motivos where IndSituacao = 0", 2, 128, 3)
			Do While Not oRsMotivo.EOF
				' Each item's text is Descricao|Codigo|Preenche|ExigePlaca in that order. For
				' example, field values A, 7, 1 and 0 give "A|7|1|0", so reordering the fields
				' changes every item.
				cboMotivo.AddItem(String.Format("{0}|{1}|{2}|{3}", oRsMotivo.Fields("Descricao").Value, oRsMotivo.Fields("Codigo").Value, oRsMotivo.Fields("Preenche").Value, oRsMotivo.Fields("ExigePlaca").Value), -1)
				oRsMotivo.MoveNext()
			Loop
			oRsMotivo.CloseRSet()
			' Set only after the loop finishes. Errors are rethrown, so a caller never sees False.
			gFunCarregaMotivos = True

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' A number of 0 or less counts as missing. The complement follows "/" after a number, or a
	''' space otherwise. For example, "Rua A", 120, "ap 3" gives "Rua A, 120/ap 3"; "Rua A", 0,
	''' "fundos" gives "Rua A fundos"; and "Rua A", 0 with an empty complement gives "Rua A".
	''' </summary>
	Function gFunMontaEndereco(ByVal cAuto As SitTalonarioWS.autoED) As String
		Dim bCom As Boolean
		Dim sRetorno As String = ""

		bCom = False
		sRetorno = cAuto.descrEnd
		If cAuto.nroEnd > 0 Then
			bCom = True
			sRetorno = sRetorno & ", " & cAuto.nroEnd
		End If

		If Not String.IsNullOrEmpty(cAuto.complEnd) Then
			If bCom Then
				sRetorno = sRetorno & "/"
			Else
				sRetorno = sRetorno & " "
			End If
			sRetorno = sRetorno & cAuto.complEnd
		End If

		Return sRetorno
	End Function

	''' <summary>
	''' Every service client in this module is created through this call with the same "sit"
	''' argument.
	''' </summary>
	''' <summary>
	''' The module's JalsaRia functions (TrataErro, Aviso, ForData…), with the warning title of
	''' this module.
	''' </summary>
	Public ReadOnly Property FunGen() As JalsaRia.CFunGen
		Get
			' Not cached; each access reads goGeral again.
			Return Geral.goGeral.FunGen
		End Get
	End Property

	''' <summary>
	''' Returns Object, so callers cast it to the requested client type, as ExcluirAuto and
	''' gSubCarregaLocais do.
	''' </summary>
	Public Function gFunCreateObjWebService(ByVal wsObjetType As Type) As Object
		Return PRInfraStr.Servidor.FunServ.CreateObjWebService(wsObjetType, "sit", False)
	End Function

	''' <summary>
	''' The combo stays empty and is hidden when the TEMLOCAL transaction is not authorized or the
	''' service returns no locals. Otherwise it gets "SEM LOCAL|0" followed by one
	''' "descricao|nroIntLocal" item per local, and the first item is selected. For example, two
	''' locals give three items.
	''' </summary>
	Public Sub gSubCarregaLocais(ByRef cboLocal As JalsaRia.prCombo)

		Try
			Dim oLocais() As SitTalonarioWS.temLocalED
			Dim oLocal As SitTalonarioWS.temLocalED
			Dim oTalonario As SitTalonarioWS.TalonarioSoapClient
			Dim oTrans As JalsaRia.CPermTrans
			Dim iCont As Integer

			cboLocal.Clear()

			oTrans = New JalsaRia.CPermTrans("SIT", "TEMLOCAL", "CONSULTAR")

			If oTrans.Autorizado() Then
				oTalonario = CType(gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)
				oLocal = New SitTalonarioWS.temLocalED
				With oLocal
					.ctrOrgInc = PRInfraStr.Servidor.FunServ.getMTM.Cliente
					' CLng throws if the operator value is not numeric. The exception is rewrapped
					' below.
					.matricula = CLng(PRInfraStr.Servidor.FunServ.getMTM.Operador)
					.matriculaSpecified = True
				End With
				oLocais = oTalonario.listaLocal(oLocal)
				' A Nothing or empty array adds nothing, not even the "SEM LOCAL" entry, so the
				' combo ends up hidden.
				If Not oLocais Is Nothing AndAlso oLocais.Length > 0 Then
					cboLocal.AddItem("SEM LOCAL|0", -1)
					For iCont = 0 To oLocais.Length - 1
						oLocal = oLocais(iCont)
						cboLocal.AddItem(String.Format("{0}|{1}", oLocal.descricao, oLocal.nroIntLocal), -1)
					Next
					cboLocal.SelectedIndex = 0
				End If
			End If

			cboLocal.Visible = cboLocal.ListCount > 0

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

	End Sub

End Module
Namespace My.Resources
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' Created on the first access to ResourceManager and reused afterwards.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Stays Nothing unless Culture is set; ResourceManager then uses the thread's current UI
        ''' culture.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Retorna a instância de ResourceManager armazenada em cache usada por essa classe.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FENROREL.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Substitui a propriedade CurrentUICulture do thread atual para todas as
        '  pesquisas de recursos que usam essa classe de recurso fortemente tipado.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property ic_ait_anulado() As System.Drawing.Bitmap
            Get
                ' GetObject returns Nothing for a missing resource, so this property then returns
                ' Nothing rather than throwing.
                Dim obj As Object = ResourceManager.GetObject("ic_ait_anulado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ic_ait_consistente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ic_ait_consistente", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ic_autos_infracao() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ic_autos_infracao", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property ic_detalhes_auto() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ic_detalhes_auto", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property ic_tipos_talao() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ic_tipos_talao", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property imagem_enviada() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imagem_enviada", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' The single settings instance, wrapped by Synchronized so that all access to it is
        ''' thread-synchronized.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.FENROREL.My.MySettings
            Get
                Return Global.FENROREL.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
