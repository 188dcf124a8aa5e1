''' <summary>
''' Grid column definition. Each setter raises PropriedadeModificada with the old and new value, and
''' only when the value actually changes.
''' </summary>
Public MustInherit Class BaseColunaED
    Inherits BaseObjED


    ''' <summary>
    ''' Type starts at NoSet, and the Type setter uses that value as the sign that the column's type
    ''' has not been chosen yet, so it allows one change at run time.
    ''' </summary>
    Public Enum enTypeColunm
        NoSet
        TextBox
        ComboBox
        CheckBox
        ColunaPaiAuxiliar
    End Enum

    ''' <summary>
    ''' Tag holds one of these values and defaults to Texto. Nothing in this class reads the value;
    ''' it is only stored and reported through the change event.
    ''' </summary>
    Public Enum enTypeTag
        Texto
        data
        data_hms
        data_hm
        oficio
        multiline
        [For]   'formatar
        ForData_SAMD
        ForHora_HHMM
        ForHora_HHMMSS
        ForDataHora_SAMD_HHMM
        ForDataHora_SAMD_HHMMSS
        hms
        hm
        Moeda
        Moeda_V99
        Currency
        Currency_V99
        Numero
    End Enum

    ''' <summary>
    ''' Off by default, so the first event for Somatorio is raised when it is set to True.
    ''' </summary>
    Private mbSomatorio As Boolean = False
    Public Property Somatorio As Boolean
        Get
            Return mbSomatorio
        End Get
        Set(value As Boolean)
            If Not mbSomatorio = value Then
                ' The old value has to be copied before the field is overwritten. Without the
                ' copy, the event would report the new value as both old and new.
                Dim bValorAtual As Boolean = mbSomatorio
                mbSomatorio = value
                ' The field is updated before the event is raised, so a handler that reads
                ' Somatorio already sees the new value. Every other setter in this class uses the
                ' same order.
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Somatorio", bValorAtual, value))
            End If
        End Set
    End Property

    Private miType As enTypeColunm = enTypeColunm.NoSet
    ''' <summary>
    ''' Type can change only in design mode or while it is still NoSet. At run time it can therefore
    ''' be set once, and any later change throws.
    ''' </summary>
    Public Property Type As enTypeColunm
        Get
            Return miType
        End Get
        Set(value As enTypeColunm)
            ' A value equal to the current one returns here silently. This happens even at run
            ' time after Type has been set, so reassigning the same type never throws.
            If Not miType = value Then
                ' Or evaluates both operands, so CFunGen.DesignMode is read on every real change.
                ' For example, at run time NoSet to TextBox passes, because miType is NoSet, but a
                ' later TextBox to ComboBox reaches the Else branch.
                If (CFunGen.DesignMode) Or (miType = enTypeColunm.NoSet) Then
                    Dim oTipoAtual As enTypeColunm = miType
                    miType = value
                    Call EventoPropriedadeModificada(New ObjEDEventArgs("Type", oTipoAtual, value))
                Else
                    ' The throw leaves miType unchanged and raises no change event.
                    Throw New Exception("Propriedade Name não pode ser alterada em tempo de execução")
                End If
            End If
        End Set
    End Property

    Private msHeaderText As String = ""
    Public Property HeaderText As String
        Get
            Return msHeaderText
        End Get
        Set(value As String)
            ' VB string <> treats Nothing and "" as equal, so switching between them raises no
            ' event. The same holds for the other string properties.
            If msHeaderText <> value Then
                Dim sValorAtual As String = msHeaderText
                msHeaderText = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("HeaderText", sValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Columns are sortable by default, so an event fires only when this is first set to False.
    ''' </summary>
    Private mbOrdenavel As Boolean = True
    Public Property Ordenavel As Boolean
        Get
            Return mbOrdenavel
        End Get
        Set(value As Boolean)
            If Not mbOrdenavel = value Then
                Dim bValorAtual As Boolean = mbOrdenavel
                mbOrdenavel = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Ordenavel", bValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Columns start visible, so the first event comes from hiding the column.
    ''' </summary>
    Private mbVisible As Boolean = True
    Public Property Visible As Boolean
        Get
            Return mbVisible
        End Get
        Set(value As Boolean)
            If Not mbVisible = value Then
                Dim bValorAtual As Boolean = mbVisible
                mbVisible = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Visible", bValorAtual, value))
            End If
        End Set
    End Property

    Private msDataPropertyName As String = ""
    Public Property DataPropertyName As String
        Get
            Return msDataPropertyName
        End Get
        Set(value As String)
            If msDataPropertyName <> value Then
                Dim sValorAtual As String = msDataPropertyName
                msDataPropertyName = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("DataPropertyName", sValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 100.
    ''' </summary>
    Private miWidth As Integer = 100
    Public Property Width As Integer
        Get
            Return miWidth
        End Get
        Set(value As Integer)
            ' There is no range check, so zero or negative widths are stored and reported just
            ' like any other Integer.
            If Not miWidth = value Then
                ' The name starts with s, but the variable holds the previous Integer width that
                ' is passed to handlers as the old value.
                Dim sLargura As Integer = miWidth
                miWidth = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Width", sLargura, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Defaults to MiddleLeft.
    ''' </summary>
    Private moAlinhamento As System.Windows.Forms.DataGridViewContentAlignment = Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    Public Property Alinhamento As System.Windows.Forms.DataGridViewContentAlignment
        Get
            Return moAlinhamento
        End Get
        Set(value As System.Windows.Forms.DataGridViewContentAlignment)
            ' The alignment enum is compared by its underlying value. Reassigning MiddleLeft on a
            ' new column therefore raises nothing.
            If Not moAlinhamento = value Then
                Dim ovalorAntigo As System.Windows.Forms.DataGridViewContentAlignment = moAlinhamento
                moAlinhamento = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Alinhamento", ovalorAntigo, value))
            End If
        End Set
    End Property

    'Classificacao da entrada do usuário
    Private moTag As enTypeTag = enTypeTag.Texto
    Public Property Tag As enTypeTag
        Get
            Return moTag
        End Get
        Set(value As enTypeTag)
            ' The check and the event follow the same pattern as the other enum property. A new
            ' column's Tag is Texto, so setting Texto again is a no-op.
            If Not moTag = value Then
                Dim ovalorAntigo As enTypeTag = moTag
                moTag = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Tag", ovalorAntigo, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts empty. The setter only stores the string and announces the change, and it does not
    ''' check the string's contents.
    ''' </summary>
    Private msHistPRCombo As String = ""
    Public Property Historico_PRCombos As String
        Get
            Return msHistPRCombo
        End Get
        Set(value As String)
            If msHistPRCombo <> value Then
                Dim sValorAtual As String = msHistPRCombo
                msHistPRCombo = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Historico_PRCombos", sValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts empty and is stored as given. Handlers receive both the previous and the new table
    ''' name.
    ''' </summary>
    Private msTabDominio As String = ""
    Public Property Tabela_Dominio As String
        Get
            Return msTabDominio
        End Get
        Set(value As String)
            If msTabDominio <> value Then
                Dim sValorAtual As String = msTabDominio
                msTabDominio = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Tabela_Dominio", sValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Delegates to ReadOnly_, so handlers see the change under the name "ReadOnly_", not
    ''' "ReadOnly".
    ''' </summary>
    Property [ReadOnly] As Boolean
        Get
            ' There is no field of its own, so the value read here is always the one held by
            ' mbReadOnly.
            Return ReadOnly_
        End Get
        Set(value As Boolean)
            ' Going through ReadOnly_ reuses its equality check. Assigning True to a new column
            ' therefore raises nothing, and assigning False raises one event named "ReadOnly_".
            ReadOnly_ = value
        End Set
    End Property

    ''' <summary>
    ''' Off by default, so the first event carries the old value as the String "False".
    ''' </summary>
    Private mbMostrarCodigoDominio As Boolean = False
    Public Property Mostrar_Codigo_Dominio As Boolean
        Get
            Return mbMostrarCodigoDominio
        End Get
        Set(value As Boolean)
            If Not mbMostrarCodigoDominio = value Then
                ' The old value reaches handlers as the String "True" or "False", while the new
                ' value arrives as a Boolean.
                Dim sValorAtual As String = CStr(mbMostrarCodigoDominio)
                ' The field changes only after the string copy is taken. This keeps the reported
                ' old value correct.
                mbMostrarCodigoDominio = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Mostrar_Codigo_Dominio", sValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer and editor. Code and other properties use [ReadOnly] instead.
    ''' </summary>
    <System.ComponentModel.Browsable(False),
  System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Property ReadOnly_ As Boolean
        Get
            ' This reads the backing field declared below the property. In VB, declaration order
            ' inside a class does not affect access.
            Return mbReadOnly
        End Get
        Set(value As Boolean)
            ' Because mbReadOnly starts as True, the first assignment of True is ignored here. The
            ' same happens when it is reached through [ReadOnly].
            If Not mbReadOnly = value Then
                Dim bValorAtual As Boolean = mbReadOnly
                mbReadOnly = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("ReadOnly_", bValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Columns start read-only, so a change event fires only when this is first set to False.
    ''' </summary>
    Private mbReadOnly As Boolean = True

    ''' <summary>
    ''' The mask starts empty. Like the other string properties, it raises an event only when the
    ''' new text differs from the stored text.
    ''' </summary>
    Private msMascara As String = ""
    Public Property Mascara As String
        Get
            Return msMascara
        End Get
        Set(value As String)
            If msMascara <> value Then

                ' The old mask is captured before the assignment so that handlers receive the
                ' previous text, not the new text twice.
                Dim sValorAtual As String = msMascara
                msMascara = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("Mascara", sValorAtual, value))
            End If
        End Set
    End Property


End Class
