' Builds the fixed field layout for the "PAG-RES" mainframe transaction as CTransMainframe's
' field-initialization step. It sets the transaction and window codes, lets DefineHeader90 lay
' down the header on both Cin and Cout, and then appends data fields by calling DefineCampos2 once
' per field, in declaration order. Cin receives most of the layout: plate, insurance, licensing,
' seven IPVA years, infraction totals, ten tariff rows and a debit summary. Cout receives only the
' plate after its own header.
Namespace VeiPagtos


Friend Class CTPAGRES
	Inherits CTransMainframe

	Protected Overrides Sub InicializaCampos()

		Dim i As Short
		Dim iObjSize As Integer
        Try
            ' sTransacao is passed to DefineHeader90 just below, so it has to be assigned before
            ' that call.
            sTransacao = "PAG-RES"
            sWindow = "VIN"

            DefineHeader90(sTransacao, Cin, Cout)
            ' This has to follow DefineHeader90, the call here that defines the header items,
            ' including "HDR-VERSAO-LAYOUT". The version is written only to the Cout header.
            Cout.Item("HDR-VERSAO-LAYOUT").Valor = 3

            ' Cin fields start from the new input header size. The same iObjSize variable is
            ' passed to every Cin call.
            iObjSize = SIZE_NOVO_HDR_IN

            ' Each call gives a field name, a width and a type, X for text and N for numeric. The
            ' remaining arguments are the same for every field in this layout, and the declared
            ' Cin widths add up to 1778.
            DefineCampos2(Cin, "PLACA", 7, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "POINTER", 8, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "CAT-SEGURO", 2, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            ' Builds three insurance groups named by suffix, SEG-EXE1/SEG-MSG1/SEG-VAL1 through
            ' SEG-VAL3. Each group is 4 + 44 + 10 = 58 wide, 174 in total.
            For i = 1 To 3
                DefineCampos2(Cin, "SEG-EXE" & i, 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "SEG-MSG" & i, 44, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "SEG-VAL" & i, 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            Next

            DefineCampos2(Cin, "LIC-AREA", 73, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "LIC-EXE", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "LIC-MSG", 38, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "LIC-VALOR", 14, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)

            ' Builds seven IPVA rows, IPVA-ANO1 through IPVA-VLR7, each 4 + 30 + 10 = 44 wide and
            ' 308 in total. Code that reads these fields must use suffixes 1 to 7.
            For i = 1 To 7
                DefineCampos2(Cin, "IPVA-ANO" & i, 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "IPVA-MSG" & i, 30, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "IPVA-VLR" & i, 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            Next

            DefineCampos2(Cin, "INFR-TOTAL", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False) 'Valor total do(s) pagamento(s) 

            ' Quantity and value pairs: each QT field is 4 digits and each VL field is 10. The
            ' exception is QT-PARCELAS, which is 2 wide and has no matching value field.
            DefineCampos2(Cin, "QT-AGPRAZODEF", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-AGPRAZODEF", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-AGPRAZOJULG", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-AGPRAZOJULG", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-AVENCER", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-AVENCER", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-SUSPENSAS", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-SUSPENSAS", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-VENCPARC", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-VENCPARC", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-PARCELADAS", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-PARCELADAS", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-PARCELAS", 2, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-VENCIDAS", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-VENCIDAS", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "QT-PAGAS", 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-PAGAS", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)

            ' Builds ten tariff rows, TAR-EXE1 through TAR-VAL10, each 4 + 40 + 40 + 14 = 98 wide,
            ' 980 in total.
            For i = 1 To 10
                DefineCampos2(Cin, "TAR-EXE" & i, 4, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "TAR-DESC" & i, 40, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "TAR-MSG" & i, 40, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
                DefineCampos2(Cin, "TAR-VAL" & i, 14, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            Next
            DefineCampos2(Cin, "FLAG-ERRO", 1, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "TP-DEBITO", 35, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)
            DefineCampos2(Cin, "VL-DEBITO", 10, enumTipoCampoMainframe.N, iObjSize, False, 0, "", True, True, False)

            ' Cout fields are defined from the output header size rather than continuing from the
            ' Cin count.
            iObjSize = SIZE_NOVO_HDR_OUT

            DefineCampos2(Cout, "PLACA", 7, enumTipoCampoMainframe.X, iObjSize, False, 0, "", True, True, False)

        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception with the same message, and the original
            ' is kept as InnerException. Callers lose the specific exception type but keep its
            ' details.
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

End Class
End Namespace
