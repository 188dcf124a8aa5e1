''' <summary>
''' Wraps a WinForms ComboBox (ComboBox1) and a caption label (Label1) in one user control that adds
''' typed item handling, permissions per item and for the whole control, a simulated read-only mode,
''' character filtering and an optional history of typed text. Items are either strings, which
''' AddItem wraps as CItemCombo objects built with ColDelim, or arbitrary objects read through
''' DisplayMember/ValueMember with CallByName. VerificaTipoDados keeps the list to a single type
''' name, judged by the first item. Value, Text and IndexOf search that list by column or member and
''' select the match. Keystrokes, pastes and untyped text changes are filtered through
''' CFunGen.ValidaCaractere using the Tipo, AceitaAcentos and SomenteMaiusculas settings. The shared
''' mbExecChange flag stops nested events of the inner ComboBox from being forwarded, and
''' mbDigitando tells TextChanged whether the text was already filtered key by key.
''' </summary>
<System.ComponentModel.DefaultEvent("SelectedIndexChanged")> _
Public Class prCombo
    ''' <summary>
    ''' History store used by AtualizaHistorico and LeHistorico, always keyed by ChaveHistorico; it
    ''' is created in the constructor, so it is never Nothing once the control exists.
    ''' </summary>
    Private moHist As cComboHistorico

    ' Altura útil do controle
    Private Const mDropDownHeightDefault As Integer = 106

    ''' <summary>
    ''' Every public event below is re-raised from a handler of the inner ComboBox with Me as
    ''' sender, so listeners see this control rather than ComboBox1.
    ''' </summary>
    Public Event SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Public Event SelectedValueChanged(ByVal sender As Object, _
               ByVal e As System.EventArgs)
    Public Event Changed(ByVal sender As Object, _
               ByVal e As System.EventArgs)
    Public Event Click(ByVal sender As Object, _
               ByVal e As System.EventArgs)
    Public Event LostFocus(ByVal sender As Object, _
               ByVal e As System.EventArgs)
    Public Event DropDown(ByVal sender As Object, _
               ByVal e As System.EventArgs)
    Public Event KeyPress(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyPressEventArgs)

    ' Controle de tratamento redundante de eventos
    Private mbExecChange As Boolean = False


    ' Controles para simular comportamento de um combo apenas de leitura
    Private mbDigitando As Boolean = False
    ''' <summary>
    ''' Permission of each item, keyed by the item's ToString text. It is created lazily by the
    ''' first AddItemComPerm call, so it stays Nothing for combos without item permissions. Being a
    ''' SortedList, the unauthorized entries are listed by InfoPermissao in key order.
    ''' </summary>
    Private moItensComPermissao As System.Collections.SortedList
    ''' <summary>
    ''' Permission for the whole control; Nothing means no restriction, which ReadOnly_ and
    ''' InfoPermissao both treat as authorized.
    ''' </summary>
    Private moPermissoes As CPermissao = Nothing
    ''' <summary>
    ''' Passed to CFunGen.ValidaCaractere on every keystroke, text sanitisation and paste.
    ''' </summary>
    Private mbAcentaAcentos As Boolean = True
    ''' <summary>
    ''' Kept in step with DropDownStyle: turning it on forces DropDown, and choosing any other style
    ''' turns it off.
    ''' </summary>
    Private mbUsarHistorico As Boolean = False
    ''' <summary>
    ''' A non-blank key switches the history on through the ChaveHistorico setter.
    ''' </summary>
    Private msChaveHistorico As String = ""

    ''' <summary>
    ''' The label text starts empty, so a later LeftControl measures an empty caption until
    ''' LabelText is set.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
        moHist = New cComboHistorico
        Label1.Text = ""
    End Sub


    ''' <summary>
    ''' Any failure while reading the process name yields False, so runtime code continues as
    ''' outside the designer.
    ''' </summary>
    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Try
                ' The name is lowercased before comparing, so any casing of devenv counts as
                ' design mode.
                If LCase(System.Diagnostics.Process.GetCurrentProcess.ProcessName) = "devenv" Then
                    Return True
                Else
                    Return False
                End If
            Catch Exp As Exception
                Return False
            End Try

        End Get
    End Property

    ''' <summary>
    ''' The item is shown only when objPerm.Autorizado is true, but its permission is registered
    ''' either way, so InfoPermissao can still report items the user was not allowed to see.
    ''' </summary>
    Public Sub AddItemComPerm(ByVal objItem As Object, _
                               ByVal objPerm As CPermissao, _
                               Optional ByVal iIndex As Integer = -1)

        ' objPerm: deve ser informado um objeto permissão já instanciado: 
        ' CPermTrans ou CPermPatrimonial

        If objPerm.Autorizado Then
            ' Goes through the Object overload, so a string item becomes a CItemCombo and other
            ' objects must match the first item's type.
            AddItem(objItem, iIndex)
        End If

        ' Se conseguiu autenticar, ..registra a permissão relacionada ao 
        ' texto exibible deste campo
        If moItensComPermissao Is Nothing Then moItensComPermissao = New SortedList

        ' ... registra os privilegio deste item
        objPerm.LabelText = objItem.ToString
        ' Keyed by the item's text, so adding two items with the same ToString throws from
        ' SortedList.Add; the wrapping exception still leaves an authorized item already added to
        ' the list.
        moItensComPermissao.Add(objItem.ToString, objPerm)
    End Sub

    ''' <summary>
    ''' Convenience form that builds a CPermTrans from the window, transaction and function names
    ''' and delegates to the overload above.
    ''' </summary>
    Public Sub AddItemComPerm(ByVal objItem As Object, _
                               ByVal sWindow As String, _
                               ByVal sTransacao As String, _
                               ByVal sFuncao As String, _
                               Optional ByVal iIndex As Integer = -1)

        Dim objPerm As New CPermTrans(sWindow, sTransacao, sFuncao)

        AddItemComPerm(objItem, objPerm, iIndex)

    End Sub
    ''' <summary>
    ''' Strings are always stored as CItemCombo objects split with ColDelim, and DisplayMember is
    ''' set to "Text" so the list shows each item's Text property. NewIndex receives the position of
    ''' the new item.
    ''' </summary>
    Public Sub AddItem(ByVal sItem As String, _
                       Optional ByVal iIndex As Integer = -1)
        Try
            ' VerificaTipoDados either returns True or throws, so a list holding another type
            ' makes this call fail rather than skip the item.
            If VerificaTipoDados("CItemCombo") Then
                Me.ComboBox1.DisplayMember = "Text"

                'Caso esteja cadastrando sem a coluna conteúdo, completar os itens com o delimitador fornecido
                If sItem.Trim = "" Then sItem += msColDelim

                If iIndex = -1 Then
                    ' Items.Add returns the index the item landed at, which differs from Count - 1
                    ' when Sorted is on.
                    miNewIndex = ComboBox1.Items.Add(New CItemCombo(sItem, msColDelim))
                Else
                    ComboBox1.Items.Insert(iIndex, New CItemCombo(sItem, msColDelim))
                    miNewIndex = iIndex
                End If
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    ''' <summary>
    ''' Strings are routed to the string overload; other objects are stored as they are after their
    ''' type name is checked against the first item. A Nothing item is ignored without error.
    ''' </summary>
    Public Sub AddItem(ByVal objItem As Object, _
                       Optional ByVal iIndex As Integer = -1)
        Try
            Dim sItem As String
            If objItem IsNot Nothing Then
                If TypeOf objItem Is String Then
                    sItem = CType(objItem, String)
                    AddItem(sItem, iIndex)
                Else
                    If VerificaTipoDados(objItem.GetType.Name) Then
                        If iIndex = -1 Then
                            ' NewIndex records where the object landed; an explicit index is
                            ' inserted at that position and recorded as given.
                            miNewIndex = ComboBox1.Items.Add(objItem)
                        Else
                            ComboBox1.Items.Insert(iIndex, objItem)
                            miNewIndex = iIndex
                        End If
                    End If
                End If
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub
    ''' <summary>
    ''' Only the first element's type is checked, and NewIndex is set to -1 because several items
    ''' are added at once. A Nothing or empty array does nothing.
    ''' </summary>
    Public Sub AddItem(ByVal objItens() As Object)

        Try
            If objItens IsNot Nothing Then
                If objItens.Length > 0 Then
                    If VerificaTipoDados(objItens(0).GetType.Name) Then
                        ComboBox1.Items.AddRange(objItens)
                        miNewIndex = -1
                    End If
                End If
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Sub

    ''' <summary>
    ''' Empties the list, the text and the item permission registry together, so InfoPermissao stops
    ''' reporting removed items.
    ''' </summary>
    Public Sub Clear()
        Try
            ComboBox1.Items.Clear()
            ComboBox1.Text = ""
            If moItensComPermissao IsNot Nothing Then moItensComPermissao.Clear()
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub


    ''' <summary>
    ''' The permission entry is removed before the item, because its key is read late-bound from the
    ''' item's text property, which requires items to expose Text when permissions are registered.
    ''' </summary>
    Public Sub Remove(ByVal iIndex As Integer)
        Try
            ' Remove da coleção de itens com permissoes
            If moItensComPermissao IsNot Nothing Then
                Dim sChave As String = ComboBox1.Items.Item(iIndex).text
                If moItensComPermissao.ContainsKey(sChave) Then moItensComPermissao.Remove(sChave)
            End If
            ' An index outside the list throws, and the error is rethrown wrapped in a new
            ' exception.
            ComboBox1.Items.RemoveAt(iIndex)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the first position whose value matches oValue after trimming both sides, or -1.
    ''' CItemCombo items compare the column chosen by ValueCol; other objects compare the property
    ''' named by ValueMember.
    ''' </summary>
    Public Function IndexOf(ByVal oValue As Object) As Integer
        Try
            If ComboBox1.Items.Count > 0 Then
                Dim iIndex As Integer = 0
                For Each obj As Object In ComboBox1.Items
                    If TypeName(obj).ToUpper = "CITEMCOMBO" Then
                        ' The late-bound Object cast lets value(...) be called without a
                        ' compile-time reference to CItemCombo members.
                        If CType(obj, Object).value(miValueCol).ToString.Trim = oValue.ToString.Trim Then
                            Return iIndex
                        End If
                    Else
                        If oValue.ToString.Trim = CallByName(obj, Me.ComboBox1.ValueMember, CallType.Get).ToString.Trim Then
                            Return iIndex
                        End If
                    End If
                    iIndex += 1
                Next
            End If
            Return -1
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    ''' <summary>
    ''' Same search as IndexOf but on the shown text: the Text of CItemCombo items, or the
    ''' DisplayMember property of other objects, trimmed on both sides.
    ''' </summary>
    Public Function IndexOfText(ByVal sTexto As String) As Integer
        Try
            If ComboBox1.Items.Count > 0 Then
                Dim iIndex As Integer = 0
                For Each obj As Object In ComboBox1.Items
                    If TypeName(obj).ToUpper = "CITEMCOMBO" Then
                        If CType(obj, Object).text.ToString.Trim = sTexto.Trim Then
                            Return iIndex
                        End If
                    Else
                        ' CallByName throws if the DisplayMember property does not exist or
                        ' returns Nothing, and the failure surfaces wrapped by the Catch below.
                        If sTexto.Trim = CallByName(obj, Me.ComboBox1.displaymember, CallType.Get).ToString.Trim Then
                            Return iIndex
                        End If
                    End If
                    iIndex += 1
                Next
            End If
            Return -1
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    ''' <summary>
    ''' Stores the control-wide permission; an unauthorized permission switches the control to
    ''' read-only, while an authorized one leaves the current ReadOnly value untouched.
    ''' </summary>
    Public Sub SetaPermissao(ByVal oPermissoes As CPermissao)
        moPermissoes = oPermissoes

        ' ReadOnly_ also forces True whenever the stored permission is unauthorized, so this
        ' cannot be undone later by setting ReadOnly to False.
        If Not moPermissoes.Autorizado Then Me.ReadOnly = True
    End Sub
    Public Sub SetaPermissao(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
        Me.SetaPermissao(New CPermTrans(sWindow, sTransacao, sFuncao))
    End Sub

    ''' <summary>
    ''' Builds a multi-line report: a header line for the control, then one line for every item
    ''' currently listed, then one line for each registered item that is not authorized. Those
    ''' unauthorized items were never added to the list, so they appear only in the last part. With
    ''' no permissions of either kind the result is empty.
    ''' </summary>
    Public Function InfoPermissao() As String
        Dim sInfo As String = ""
        If moPermissoes Is Nothing And moItensComPermissao Is Nothing Then
            sInfo = ""
        Else
            If moPermissoes Is Nothing Then
                ' Colons and ampersands are stripped from the caption; example: caption "&Tipo:"
                ' gives "Combo Tipo: Sempre Autorizado".
                sInfo = "Combo " & Me.LabelText.Replace(":", "").Replace("&", "") & ": Sempre Autorizado"
            Else
                sInfo = "Combo " & Me.LabelText.Replace(":", "").Replace("&", "") & ": " & moPermissoes.ToString
            End If
        End If

        If moItensComPermissao IsNot Nothing Then
            Dim oPerm As CPermissao

            ' Primeiramente escreve os que são autorizados
            Dim i As Int16
            For i = 0 To Me.ComboBox1.Items.Count - 1
                ' Items without a registered permission are reported as always authorized; items
                ' read late-bound through .text must expose that member.
                If moItensComPermissao.ContainsKey(Me.ComboBox1.Items.Item(i).text) Then
                    oPerm = CType(moItensComPermissao.Item(Me.ComboBox1.Items.Item(i).text), CPermissao)
                    sInfo += vbCrLf & "  " & oPerm.LabelText & ": " & oPerm.ToString
                Else
                    sInfo = sInfo & vbCrLf & _
                            "  " & Me.ComboBox1.Items.Item(i).text.Replace(":", "").Replace("&", "") & ": sempre autorizado"
                End If
            Next

            ' Depois escreve os com permissões
            Dim p As Int16

            ' Only entries failing Autorizado are added here, because authorized ones were already
            ' reported in the loop above.
            For p = 0 To moItensComPermissao.Count - 1
                oPerm = CType(moItensComPermissao.GetByIndex(p), CPermissao)
                If Not oPerm.Autorizado Then
                    sInfo += vbCrLf & "  " & oPerm.LabelText & ": " & oPerm.ToString
                End If
            Next
        End If
        Return sInfo
    End Function
    ''' <summary>
    ''' Returns the same count as Count, ItensCount and ContaItens.
    ''' </summary>
    Public Function ListCount() As Integer
        Try
            ListCount = ComboBox1.Items.Count
        Catch exp As Exception
            Throw exp
        End Try

    End Function

    ''' <summary>
    ''' Checks that new items share the type name of the first listed item, ignoring case; an empty
    ''' list accepts any type. It never returns False: a mismatch throws, so callers' If tests only
    ''' pass or raise.
    ''' </summary>
    Private Function VerificaTipoDados(ByVal sTipoInformado As String) As Boolean
        Try
            If ComboBox1.Items.Count = 0 Then Return True

            If ComboBox1.Items.Item(0).GetType.Name.ToUpper <> sTipoInformado.ToUpper Then
                Throw New Exception("Tipo informado incompatível com o primeiro objeto da coleção de itens do controle.")
            Else
                Return True
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Function

    ''' <summary>
    ''' Merges the trimmed text into the stored history for ChaveHistorico, saves it, then rebuilds
    ''' the list from the saved history. Blank text leaves the history untouched.
    ''' </summary>
    Private Sub AtualizaHistorico()

        Try
            If ComboBox1.Text.Trim <> "" Then
                ' moHist.AtualizaHistorico returns the updated history, which GravaHistorico then
                ' persists under the same key.
                moHist.GravaHistorico(Me.ChaveHistorico, moHist.AtualizaHistorico(ComboBox1.Text.Trim, Me.ChaveHistorico))
                ' Reloading clears ComboBox1.Items, so any items added by other means are replaced
                ' by the history entries.
                LeHistorico()
            End If
        Catch Exp As Exception
            Throw New Exception(Exp.Message, Exp)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the whole list with the stored history entries, each wrapped as a CItemCombo by
    ''' AddItem. The permission registry and the current text are not cleared here.
    ''' </summary>
    Private Sub LeHistorico()
        Try
            ComboBox1.Items.Clear()

            Dim lst As List(Of String)
            lst = moHist.CarregaHistorico(ChaveHistorico)

            Dim item As String
            For Each item In lst
                AddItem(item)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the Itens collection, but only at runtime, so designer-serialized
    ''' items are not duplicated while editing.
    ''' </summary>
    Private Sub Refresh_()

        Try
            If DesignMode Then Exit Sub

            If VerificaTipoDados("CItemCombo") Then
                ' Clear also empties the text and the permission registry before the strings are
                ' re-added as CItemCombo items.
                Me.Clear()
                If moItens.Count > 0 Then
                    For Each strElemento As String In moItens
                        Me.AddItem(strElemento)
                    Next
                End If
            Else
                Throw New Exception("Método Refresh_ só pode ser usado com coleção de itens do tipo ""CItemComboString""")
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Sub

    ''' <summary>
    ''' When the user typed text in an editable combo without picking an item, selects the first
    ''' item whose shown value equals the trimmed text exactly, with case preserved. Setting
    ''' SelectedIndex here raises the inner SelectedIndexChanged, so reading SelectedIndex or
    ''' SelectedItem can fire change events.
    ''' </summary>
    Private Sub SelecionarItemPeloText()
        Dim i, j As Int32

        Try
            If Me.DropDownStyle = ComboBoxStyle.DropDown AndAlso Me.ComboBox1.SelectedItem Is Nothing AndAlso Not Me.ComboBox1.Text.Trim.Equals(String.Empty) Then
                If Me.ComboBox1.Items.Count > 0 Then
                    ' The kind of comparison is chosen from the first item's type, which
                    ' VerificaTipoDados keeps the same for every item.
                    If ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        For i = 0 To ComboBox1.Items.Count - 1
                            ' CItemCombo items compare their first column; the item side is not
                            ' trimmed, so a stored value with surrounding spaces never matches.
                            If CType(ComboBox1.Items.Item(i), Object).Value(0).ToString = ComboBox1.Text.Trim Then
                                ComboBox1.SelectedIndex = i
                                Exit For
                            End If
                        Next
                    Else
                        For j = 0 To ComboBox1.Items.Count - 1
                            If CallByName(ComboBox1.Items.Item(j), ComboBox1.DisplayMember, CallType.Get).ToString = ComboBox1.Text.Trim Then
                                ComboBox1.SelectedIndex = j
                                Exit For
                            End If
                        Next
                    End If

                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#Region "Propriedades e métodos intrínsecos"
    ''' <summary>
    ''' Read by ValidaCaractere wherever characters are filtered: keystrokes, untyped text changes
    ''' and pastes.
    ''' </summary>
    Public Property AceitaAcentos() As Boolean
        Get
            Return mbAcentaAcentos
        End Get
        Set(ByVal Value As Boolean)
            mbAcentaAcentos = Value
        End Set
    End Property



    ''' <summary>
    ''' Returns -1 when there is no text or the combo is not editable; the setter silently ignores
    ''' values in those cases.
    ''' </summary>
    Public Property SelectionLength() As Integer
        Get
            Try
                If ComboBox1.Text <> "" And ComboBox1.DropDownStyle = ComboBoxStyle.DropDown Then
                    Return ComboBox1.SelectionLength
                Else
                    Return -1
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get

        Set(ByVal Value As Integer)
            Try
                If ComboBox1.Text <> "" And ComboBox1.DropDownStyle = ComboBoxStyle.DropDown Then
                    ComboBox1.SelectionLength = Value
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message & "(valor " & Value.ToString & ")", exp)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The setter moves the caret with Select(Value, 0), so it also collapses any current
    ''' selection; it has no effect when the text is empty or the style is not DropDown.
    ''' </summary>
    Public Property SelectionStart() As Integer
        Get
            Try
                If ComboBox1.Text <> "" And ComboBox1.DropDownStyle = ComboBoxStyle.DropDown Then
                    Return ComboBox1.SelectionStart
                Else
                    Return -1
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get

        Set(ByVal Value As Integer)
            Try
                If ComboBox1.Text <> "" And ComboBox1.DropDownStyle = ComboBoxStyle.DropDown Then
                    ComboBox1.Select(Value, 0)
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message & "(valor " & Value.ToString & ")", exp)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Append and SuggestAppend also keep mbDigitando set in TextChanged, so appended completions
    ''' are not re-filtered.
    ''' </summary>
    Public Property AutoCompleteMode() As System.Windows.Forms.AutoCompleteMode
        Get
            Return ComboBox1.AutoCompleteMode
        End Get
        Set(ByVal Value As System.Windows.Forms.AutoCompleteMode)
            ComboBox1.AutoCompleteMode = Value
        End Set
    End Property
    Public Property AutoCompleteSource() As System.Windows.Forms.AutoCompleteSource
        Get
            Return ComboBox1.AutoCompleteSource
        End Get
        Set(ByVal Value As System.Windows.Forms.AutoCompleteSource)
            ComboBox1.AutoCompleteSource = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting True forces the editable DropDown style, because history entries are typed, not only
    ''' picked.
    ''' </summary>
    Public Property UsarHistorico() As Boolean
        Get
            Return mbUsarHistorico
        End Get
        Set(ByVal Value As Boolean)
            mbUsarHistorico = Value
            If mbUsarHistorico Then
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDown
            End If
        End Set
    End Property

    ''' <summary>
    ''' A non-blank key turns the history on and a blank or Nothing key turns it off. The keys PLACA
    ''' and CHASSI, in any case, also cap the length at 7 and 21 characters and make KeyPress
    ''' uppercase them.
    ''' </summary>
    Public Property ChaveHistorico() As String
        Get
            Return msChaveHistorico
        End Get
        Set(ByVal Value As String)
            msChaveHistorico = Value
            If Value IsNot Nothing Then
                If msChaveHistorico.Trim <> "" Then
                    UsarHistorico = True
                    If msChaveHistorico.ToUpper = "PLACA" Then
                        MaxLength = 7
                    ElseIf msChaveHistorico.ToUpper = "CHASSI" Then
                        MaxLength = 21
                    End If
                Else
                    UsarHistorico = False
                End If
            Else
                UsarHistorico = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' WithEvents lets moItens_CollectionChanged rebuild the list whenever strings are added to or
    ''' removed from this collection.
    ''' </summary>
    Private WithEvents moItens As System.Collections.ObjectModel.ObservableCollection(Of String) = New System.Collections.ObjectModel.ObservableCollection(Of String)

    ''' <summary>
    ''' Content serialization makes the designer save the strings held in the collection instead of
    ''' a new collection object.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Property Itens() As System.Collections.ObjectModel.ObservableCollection(Of String)

        Get
            Return moItens
        End Get
        Set(ByVal Value As System.Collections.ObjectModel.ObservableCollection(Of String))
            ' Assigning a new collection rebinds the WithEvents handler to it and rebuilds the
            ' list at once; assigning Nothing leaves the current items as they are.
            moItens = Value

            If Not Me.moItens Is Nothing Then
                Refresh_()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Returns the number of listed items, not the size of Itens.
    ''' </summary>
    Public Function ItensCount() As Integer
        Try
            ItensCount = ComboBox1.Items.Count()
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Function

    ''' <summary>
    ''' Also set by ChaveHistorico for the PLACA and CHASSI keys, which overrides any earlier value.
    ''' </summary>
    Public Property MaxLength() As Integer
        Get
            Return Me.ComboBox1.MaxLength
        End Get
        Set(ByVal Value As Integer)
            Me.ComboBox1.MaxLength = Value
        End Set
    End Property

    ''' <summary>
    ''' Used by IndexOfText, the Text setter and SelecionarItemPeloText for objects that are not
    ''' CItemCombo; setting it repaints the inner combo.
    ''' </summary>
    Public Property DisplayMember() As String
        Get
            Return Me.ComboBox1.DisplayMember
        End Get
        Set(ByVal Value As String)
            Me.ComboBox1.DisplayMember = Value
            Me.ComboBox1.Refresh()
        End Set
    End Property


    ''' <summary>
    ''' Names the property read by CallByName in IndexOf and Value for objects that are not
    ''' CItemCombo.
    ''' </summary>
    Public Property ValueMember() As String
        Get
            Return Me.ComboBox1.ValueMember
        End Get
        Set(ByVal Value As String)
            Me.ComboBox1.ValueMember = Value
            Me.ComboBox1.Refresh()
        End Set
    End Property


    ''' <summary>
    ''' Reading first tries to match typed text to an item, so the getter can change the selection
    ''' and raise events.
    ''' </summary>
    Public Property SelectedIndex() As Integer
        Get
            SelecionarItemPeloText()
            Return Me.ComboBox1.SelectedIndex
        End Get

        Set(ByVal Value As Integer)
            Me.ComboBox1.SelectedIndex = Value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Like SelectedIndex, the getter first runs the text-to-item match.
    ''' </summary>
    Public Property SelectedItem() As Object
        Get
            SelecionarItemPeloText()
            Return Me.ComboBox1.SelectedItem
        End Get

        Set(ByVal Value As Object)
            Me.ComboBox1.SelectedItem = Value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    Public Property Sorted() As Boolean
        Get
            Sorted = Me.ComboBox1.Sorted
        End Get

        Set(ByVal Value As Boolean)
            Me.ComboBox1.Sorted = Value
            Me.ComboBox1.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Enables only the inner combo; the caption and the control itself stay enabled.
    ''' </summary>
    Public Property Enabled() As Boolean

        Get
            Enabled = Me.ComboBox1.Enabled
        End Get

        Set(ByVal Value As Boolean)
            Me.ComboBox1.Enabled = Value
        End Set
    End Property

#Region "Controles para simular propriedade ReadOnly"
    ''' <summary>
    ''' Public face of ReadOnly_, which holds the actual logic and is hidden from the designer.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return ReadOnly_
        End Get
        Set(ByVal Value As Boolean)
            ReadOnly_ = Value
        End Set
    End Property

    ''' <summary>
    ''' Checked by KeyDown, DropDown, DropDownClosed and the context menu to block editing while the
    ''' list still shows its text.
    ''' </summary>
    Private mbReadOnly As Boolean = False

    ''' <summary>
    ''' An unauthorized control-wide permission forces True whatever value is given. True shrinks
    ''' the drop-down list to 1 pixel and greys the colours; False restores the default height and
    ''' the normal window colours.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property ReadOnly_() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal Value As Boolean)

            If moPermissoes Is Nothing Then
                ' Como não há restrição de permissões, aceita o valor informado
                mbReadOnly = Value
            ElseIf moPermissoes.Autorizado Then
                ' Se estiver autorizado a mudar, aceitar o valor informado
                mbReadOnly = Value
            Else
                ' Caso não esteja autorizado, forçar o controle para apenas leitura
                mbReadOnly = True
            End If

            If mbReadOnly Then
                ' The inner ComboBox has no read-only mode, so a 1-pixel list keeps the items from
                ' being shown; DropDownClosed also restores the remembered index.
                Me.ComboBox1.DropDownHeight = 1
                Me.ComboBox1.BackColor = SystemColors.Control
                Me.ComboBox1.ForeColor = SystemColors.ActiveCaption
            Else
                ' Restores the standard list height held in mDropDownHeightDefault.
                Me.ComboBox1.DropDownHeight = mDropDownHeightDefault
                Me.ComboBox1.BackColor = SystemColors.Window
                Me.ComboBox1.ForeColor = SystemColors.WindowText
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Horizontal offset of the inner combo; the caption fills the space to its left.
    ''' </summary>
    Private miLeftControl As Int32 = 0
    ' Seta/coleta o início do controle
    Public Property LeftControl() As Int32
        Get
            Return miLeftControl
        End Get
        Set(ByVal Value As Int32)
            ' Keeps the combo from covering the caption. Example: a caption measuring 60 pixels
            ' with Value 40 gives 65; with Value 80 it stays 80.
            If TextRenderer.MeasureText(Label1.Text, Label1.Font).Width > Value Then
                Value = TextRenderer.MeasureText(Label1.Text, Label1.Font).Width + 5
            End If

            ComboBox1.Location = New System.Drawing.Point(Value, ComboBox1.Location.Y)
            miLeftControl = Value
            ' The control grows by the offset so the combo keeps its width; prCombo_Resize later
            ' recomputes the combo width from this offset.
            Me.Width = ComboBox1.Width + miLeftControl
            ' An offset of 0 hides the caption, which only happens when the caption text measures
            ' 0 wide.
            Label1.Visible = miLeftControl > 0
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal Value As String)
            Label1.Text = Value
        End Set
    End Property


    Private miValueCol As Int32 = 0
    ''' <summary>
    ''' Column of CItemCombo items used by IndexOf and the parameterless Value; other object types
    ''' use ValueMember instead.
    ''' </summary>
    Public Property ValueCol() As Int32
        Get
            Return miValueCol
        End Get
        Set(ByVal Value As Int32)
            miValueCol = Value
        End Set
    End Property


    Private msColDelim As String = "|"
    ''' <summary>
    ''' Passed to each CItemCombo created by AddItem, so changing it only affects items added
    ''' afterwards.
    ''' </summary>
    Public Property ColDelim() As String

        Get
            Return msColDelim
        End Get

        Set(ByVal Value As String)
            msColDelim = Value
        End Set
    End Property


    ''' <summary>
    ''' Any style other than DropDown turns history off, because the history needs typed text.
    ''' </summary>
    Public Property DropDownStyle() As System.Windows.Forms.ComboBoxStyle
        Get
            Return ComboBox1.DropDownStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.ComboBoxStyle)
            ComboBox1.DropDownStyle = Value
            If ComboBox1.DropDownStyle <> ComboBoxStyle.DropDown Then
                Me.UsarHistorico = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter reloads the history first, when it is used. In DropDownList style it selects the
    ''' first item whose shown text equals the value exactly, or clears the selection when none
    ''' does. In the other styles it assigns the text directly and records it in the history.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return ComboBox1.Text
        End Get
        Set(ByVal Value As String)
            Try
                Dim i As Integer = 0

                If UsarHistorico Then LeHistorico()

                If ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList Then
                    If Me.ComboBox1.Items.Count > 0 Then
                        For Each obj As Object In ComboBox1.Items
                            If TypeName(obj).ToUpper = "CITEMCOMBO" Then
                                ' The comparison is exact and not trimmed, unlike IndexOfText.
                                If CType(obj, Object).text = Value Then
                                    ComboBox1.SelectedIndex = i
                                    Exit Property
                                End If
                            Else
                                If Value = CallByName(obj, ComboBox1.DisplayMember, CallType.Get) Then
                                    ComboBox1.SelectedIndex = i
                                    Exit Property
                                End If
                            End If
                            i += 1
                        Next
                    End If
                    ' Reached only when no item matched, since a match exits the property.
                    ComboBox1.SelectedIndex = -1
                Else
                    ComboBox1.Text = Value
                    ' Saving to the history reloads the list, so the entered text becomes one of
                    ' the items.
                    If UsarHistorico Then AtualizaHistorico()
                End If
            Catch Exp As Exception
                Throw New Exception(Exp.Message, Exp)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' The getter returns the ValueCol column of a selected CItemCombo, or the ValueMember property
    ''' of other objects, and Nothing when no item is selected. The setter selects the first item
    ''' whose value matches, ignoring case; example: items with values "SP" and "RJ" and Value =
    ''' "rj" select index 1.
    ''' </summary>
    Public Property Value() As Object
        Get
            Try
                If Me.ComboBox1.Items.Count > 0 And Not Me.ComboBox1.SelectedItem Is Nothing Then
                    ' The type is judged by the first item, which VerificaTipoDados keeps equal to
                    ' the selected item's type.
                    If ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        Return CType(ComboBox1.SelectedItem, Object).value(miValueCol)
                    Else
                        Return CallByName(ComboBox1.SelectedItem, Me.ComboBox1.ValueMember, CallType.Get)
                    End If

                Else
                    Return Nothing
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try

        End Get
        Set(ByVal Value As Object)
            Try
                Dim i As Integer

                ' Nothing clears the selection instead of searching.
                If Value Is Nothing Then
                    ComboBox1.SelectedIndex = -1
                    Exit Property
                End If

                Dim bAchei As Boolean = False

                ' On an empty list the setter does nothing, not even in DropDownList style.
                If Me.ComboBox1.Items.Count > 0 Then
                    If Me.ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        For i = 0 To Me.ComboBox1.Items.Count - 1
                            If CType(ComboBox1.Items.Item(i), Object).value(miValueCol).ToString.ToUpper = Value.ToString.ToUpper Then
                                ComboBox1.SelectedIndex = i
                                bAchei = True
                                Exit For
                            End If
                        Next
                        If Not bAchei Then
                            ' An unmatched value is kept as free text only in an editable combo
                            ' and only for column 0; other columns, or a DropDownList combo,
                            ' throw.
                            If miValueCol = 0 And ComboBox1.DropDownStyle <> ComboBoxStyle.DropDownList Then
                                bAchei = True
                                ComboBox1.SelectedIndex = -1
                                ComboBox1.Text = CStr(Value)
                            Else
                                Throw New Exception("Valor informado não foi encontrado.")
                            End If
                        End If
                    Else
                        For i = 0 To Me.ComboBox1.Items.Count - 1
                            If CallByName(ComboBox1.Items.Item(i), Me.ComboBox1.ValueMember, CallType.Get).ToString.ToUpper = Value.ToString.ToUpper Then
                                ComboBox1.SelectedIndex = i
                                bAchei = True
                                Exit For
                            End If
                        Next
                        If Not bAchei Then
                            ' For other objects any editable style keeps the unmatched value as
                            ' text, whatever ValueMember is.
                            If ComboBox1.DropDownStyle <> ComboBoxStyle.DropDownList Then
                                bAchei = True
                                ComboBox1.SelectedIndex = -1
                                ComboBox1.Text = CStr(Value)
                            Else
                                Throw New Exception("Valor informado não foi encontrado.")
                            End If
                        End If
                    End If

                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Set
    End Property

#Region "Propriedade IndexOf"
    ''' <summary>
    ''' Reads or selects by an explicit column of CItemCombo items, following the same rules as
    ''' Value but on iCol instead of ValueCol. Objects of other types read as Nothing and throw when
    ''' set.
    ''' </summary>
    Public Property Value(ByVal iCol As Integer) As Object
        Get

            Try
                If Me.ComboBox1.Items.Count > 0 And Not Me.ComboBox1.SelectedItem Is Nothing Then
                    If ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        Return CType(ComboBox1.SelectedItem, Object).value(iCol)
                    Else
                        Return Nothing
                    End If
                Else
                    Return Nothing
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try

        End Get
        Set(ByVal Value As Object)
            Try
                Dim i As Integer

                If Value Is Nothing Then
                    ComboBox1.SelectedIndex = -1
                    Exit Property
                End If

                Dim bAchei As Boolean = False
                If Me.ComboBox1.Items.Count > 0 Then
                    If Me.ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then

                        For i = 0 To Me.ComboBox1.Items.Count - 1
                            If CType(ComboBox1.Items.Item(i), Object).value(iCol).ToString.ToUpper = Value.ToString.ToUpper Then
                                ComboBox1.SelectedIndex = i
                                bAchei = True
                                Exit For
                            End If
                        Next
                        If Not bAchei Then
                            ' Free text is accepted only for column 0 in an editable combo; any
                            ' other unmatched case throws.
                            If iCol = 0 And ComboBox1.DropDownStyle <> ComboBoxStyle.DropDownList Then
                                bAchei = True
                                ComboBox1.SelectedIndex = -1
                                ComboBox1.Text = CStr(Value)
                            Else
                                Throw New Exception("Valor informado não foi encontrado.")
                            End If
                        End If
                    Else
                        Throw New Exception("Propriedade Value(iCol) não pode ser informada quando a coleção de itens do controle não for do tipo CITEMCOMBO.")
                    End If

                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Set
    End Property
#End Region

#Region "Propriedade IndexOf"
    ''' <summary>
    ''' Reads or selects by a named property of objects that are not CItemCombo, mirroring
    ''' Value(iCol). For CItemCombo items it reads Nothing and throws when set.
    ''' </summary>
    Public Property Value(ByVal sPropriedade As String) As Object
        Get
            Try
                If Me.ComboBox1.Items.Count > 0 And Not Me.ComboBox1.SelectedItem Is Nothing Then
                    If ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        Return Nothing
                    Else
                        Return CallByName(ComboBox1.SelectedItem, sPropriedade, CallType.Get)
                    End If
                Else
                    Return Nothing
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
        Set(ByVal Value As Object)
            Try
                Dim i As Integer

                If Value Is Nothing Then
                    ComboBox1.SelectedIndex = -1
                    Exit Property
                End If

                Dim bAchei As Boolean = False
                If Me.ComboBox1.Items.Count > 0 Then
                    If Me.ComboBox1.Items.Item(0).GetType.Name.ToUpper = "CITEMCOMBO" Then
                        ' This throw is caught by the Catch below and rethrown wrapped, with the
                        ' same message.
                        Throw New Exception("Propriedade Value(sPropriedade) não pode ser informada quando a coleção de itens do controle for do tipo CITEMCOMBO.")
                    End If
                    For i = 0 To Me.ComboBox1.Items.Count - 1
                        ' Matching ignores case; CallByName throws when the property does not
                        ' exist on an item.
                        If CallByName(ComboBox1.Items.Item(i), sPropriedade, CallType.Get).ToString.ToUpper = Value.ToString.ToUpper Then
                            ComboBox1.SelectedIndex = i
                            bAchei = True
                            Exit For
                        End If
                    Next
                    If Not bAchei Then
                        If ComboBox1.DropDownStyle <> ComboBoxStyle.DropDownList Then
                            bAchei = True
                            ComboBox1.SelectedIndex = -1
                            ComboBox1.Text = CStr(Value)
                        Else
                            Throw New Exception("Valor informado não foi encontrado.")
                        End If
                    End If
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Set
    End Property
#End Region


    ' propriedades ALIAS para ComboBox nativo
    Public ReadOnly Property Count() As Int32
        Get
            Return Me.ComboBox1.Items.Count
        End Get
    End Property

    ''' <summary>
    ''' Passed to CFunGen.ValidaCaractere as the kind of character each keystroke, text change and
    ''' paste is checked against.
    ''' </summary>
    Private meTipo As CFunGen.enTipo = CFunGen.enTipo.Alfanumerico
    <System.ComponentModel.Browsable(True), System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    Public Property Tipo() As CFunGen.enTipo
        Get
            Return meTipo
        End Get
        Set(ByVal Value As CFunGen.enTipo)
            meTipo = Value
        End Set
    End Property

    ''' <summary>
    ''' Position of the last single item added, or -1 after AddItem with an array; Remove and Clear
    ''' do not reset it.
    ''' </summary>
    Private miNewIndex As Int32 = -1
    Public ReadOnly Property NewIndex() As Int32
        Get
            Return miNewIndex
        End Get
    End Property

    ''' <summary>
    ''' Extra data kept per position, separate from the items, so positions do not shift when items
    ''' are inserted or removed.
    ''' </summary>
    Private moItemData As New SortedList
    Public Property ItemData(ByVal iIndex As Int32) As Object
        Get
            ' A position with nothing stored reads as 0.
            If moItemData.ContainsKey(iIndex) Then
                Return moItemData.Item(iIndex)
            Else
                Return 0
            End If
        End Get
        Set(ByVal Value As Object)
            ' SortedList.Add throws when the position already holds data, so each position can be
            ' set only once until the control is recreated.
            moItemData.Add(iIndex, Value)
        End Set
    End Property


    Public Function ContaItens() As Int32
        Return Count
    End Function
    ''' <summary>
    ''' Returns the Text of the item at that position; items that are not CItemCombo throw
    ''' InvalidCastException.
    ''' </summary>
    Public Function List(ByVal iIndex As Int32) As String
        Return CType(ComboBox1.Items.Item(iIndex), CItemCombo).Text
    End Function

    ''' <summary>
    ''' Alias for SelectedIndex, including the text-to-item match its getter runs.
    ''' </summary>
    Public Property ListIndex() As Int32
        Get
            Return SelectedIndex
        End Get
        Set(ByVal Value As Int32)
            SelectedIndex = Value
        End Set
    End Property

    Private mbSomenteMaiusculas As Boolean = False
    ''' <summary>
    ''' Uppercases keystrokes, sanitized text and pasted text.
    ''' </summary>
    Public Property SomenteMaiusculas() As Boolean
        Get
            Return mbSomenteMaiusculas
        End Get
        Set(ByVal Value As Boolean)
            mbSomenteMaiusculas = Value
        End Set
    End Property


#End Region

#Region "Eventos"
    ''' <summary>
    ''' Custom formatting applies when DisplayMember contains an apostrophe; an item whose display
    ''' property is Nothing shows blank.
    ''' </summary>
    Private Sub ComboBox1_Format(ByVal sender As System.Object, e As System.Windows.Forms.ListControlConvertEventArgs) Handles ComboBox1.Format
        ' Failures are passed to CFunGen.TrataErro instead of being thrown, so a formatting error
        ' leaves the displayed value unchanged.
        Try
            If ComboBox1.DisplayMember.Contains("'") Then
                ' Formatting is delegated with this control's DisplayMember, which is the same
                ' string as ComboBox1's.
                e.Value = Module1.PropriedadeFormatada(e.ListItem, DisplayMember, "")
            ElseIf e.ListItem IsNot Nothing AndAlso e.Value Is e.ListItem AndAlso ComboBox1.DisplayMember <> "" AndAlso
                   System.ComponentModel.TypeDescriptor.GetProperties(e.ListItem).Find(ComboBox1.DisplayMember, True) IsNot Nothing Then
                ' Mono hands the item itself when its display property is Nothing (a blank first row);
                ' Windows shows it blank.
                e.Value = ""
            End If
        Catch Exp As Exception
            CFunGen.TrataErro(Exp)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the combo filling the width to the right of the caption offset set by LeftControl.
    ''' </summary>
    Private Sub prCombo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            Me.ComboBox1.Width = Me.Width - LeftControl
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub


    ''' <summary>
    ''' Index that was selected when a read-only drop-down opened, restored when it closes; -1 when
    ''' the text matched no item.
    ''' </summary>
    Private miSelectedIndex As Int32
    ''' <summary>
    ''' Remembers the current index in read-only mode and reloads the history before the list is
    ''' shown, so the newest entries appear.
    ''' </summary>
    Private Sub ComboBox1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown
        Try
            If mbReadOnly Then
                miSelectedIndex = Me.IndexOfText(Me.Text)
            End If

            If UsarHistorico Then LeHistorico()

            RaiseEvent DropDown(Me, e)
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the typed text to the history when the control loses focus, before listeners hear of
    ''' it.
    ''' </summary>
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        Try

            If UsarHistorico Then
                AtualizaHistorico()
            End If

            RaiseEvent LostFocus(Me, e)
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ' Click evento do ComboBox
    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        ' Errors from listeners are reported through CFunGen.TrataErro instead of propagating into
        ' the inner combo.
        Try
            ' mbExecChange is shared with the selection and text handlers, so events raised by the
            ' inner combo while a listener runs are not forwarded again.
            If mbExecChange Then Exit Sub
            mbExecChange = True
            Try
                RaiseEvent Click(Me, e)
            Finally
                ' Cleared in Finally so an exception in a listener does not block all later
                ' events.
                mbExecChange = False
            End Try
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try

    End Sub

    ''' <summary>
    ''' Forwarded only when no other forwarded event is running; a listener that changes the
    ''' selection or text does not trigger a nested SelectedIndexChanged or Changed.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If mbExecChange Then Exit Sub
            mbExecChange = True
            Try
                RaiseEvent SelectedIndexChanged(Me, e)
            Finally
                mbExecChange = False
            End Try
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ' SelectedValueChanged evento do ComboBox
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        ' Guarded by the same flag as Click and SelectedIndexChanged, so only the outermost change
        ' reaches listeners.
        Try

            If mbExecChange Then Exit Sub
            mbExecChange = True
            Try
                RaiseEvent SelectedValueChanged(Me, e)
            Finally
                mbExecChange = False
            End Try
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Clipboard shortcuts go through the menu handlers so pasted text is filtered the same way as
    ''' menu pastes; suppressing the key stops the default edit control action from running as well.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        Try
            'Controle das operações de Recortar/Copiar/Colar para um combobox
            If e.Control Or e.Shift Then
                ' KeyData includes the modifiers, so only exactly Ctrl+X matches, not
                ' Ctrl+Shift+X.
                If e.KeyData = (Keys.Control + Keys.X) Then
                    mnuRecortar_Click(sender, e)
                    e.SuppressKeyPress = True
                    Exit Sub
                ElseIf e.KeyData = (Keys.Control + Keys.C) Then
                    mnuCopiar_Click(sender, e)
                    e.SuppressKeyPress = True
                    Exit Sub
                ElseIf e.KeyData = (Keys.Control + Keys.V) Or e.KeyData = (Keys.Shift + Keys.Insert) Then
                    mnuColar_Click(sender, e)
                    e.SuppressKeyPress = True
                    Exit Sub
                End If
            End If
            ' Setting SuppressKeyPress also marks the key handled, so in read-only mode typing and
            ' arrow keys cannot change the text or selection.
            e.SuppressKeyPress = mbReadOnly
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Filters each typed character before it reaches the inner combo, then forwards the possibly
    ''' changed character to listeners.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        Try
            If UsarHistorico Then
                ' The PLACA and CHASSI history keys always uppercase, independent of
                ' SomenteMaiusculas.
                If ChaveHistorico.ToUpper = "PLACA" Or ChaveHistorico.ToUpper = "CHASSI" Then
                    e.KeyChar = Char.ToUpper(e.KeyChar)
                End If
            End If

            If mbSomenteMaiusculas Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If

            ' Backspace (character 8) and the period pass through without validation; every other
            ' character is replaced by what ValidaCaractere returns for the current text.
            If e.KeyChar <> ChrW(8) And e.KeyChar <> "."c Then
                e.KeyChar = CChar(CFunGen.ValidaCaractere(e.KeyChar.ToString, ComboBox1.Text, mbAcentaAcentos, meTipo))
            End If


            RaiseEvent KeyPress(Me, e)
            ' Marks that the text change this key causes was already filtered, so TextChanged
            ' skips re-sanitizing it.
            mbDigitando = True

        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        ' Set when the flag was already held, so the Finally block neither raises Changed nor
        ' clears the flag owned by the outer handler.
        Dim bPossuiEvento As Boolean = False
        Try
            'check the current position of the cursor
            Dim selStart As Integer = sender.SelectionStart
            Dim str As String
            Dim strNew As String

            ' A nested TextChanged, such as the one caused by assigning the sanitized text below,
            ' is dropped here.
            If mbExecChange Then
                bPossuiEvento = True
                Exit Sub
            End If
            mbExecChange = True

            ' Text that did not come from typing, such as programmatic assignments or pastes, is
            ' sanitized character by character.
            If mbDigitando = False Then

                'replace invalid characters
                str = ""

                For Each chr As String In ComboBox1.Text
                    strNew = chr

                    ' Each character is checked against the full current text, the accent setting
                    ' and Tipo.
                    strNew = CFunGen.ValidaCaractere(strNew, ComboBox1.Text, mbAcentaAcentos, meTipo)

                    ' Each rejected character moves the caret one place left; example: "a#b" with
                    ' the caret at 3 and "#" rejected gives "ab" with the caret at 2.
                    If strNew = "" Then selStart -= 1

                    If mbSomenteMaiusculas Then strNew = strNew.ToUpper
                    str += strNew

                Next

                ' This assignment re-enters TextChanged, which returns early because mbExecChange
                ' is set.
                ComboBox1.Text = str
                ' Math.Max keeps the caret at 0 or beyond when several characters before it were
                ' removed.
                ComboBox1.SelectionStart = Math.Max(0, selStart)

            End If
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        Finally
            ' Changed is raised once per outer text change, after sanitizing, with the flag
            ' cleared so its listeners can trigger forwarded events.
            If Not bPossuiEvento Then
                mbExecChange = False
                RaiseEvent Changed(Me, e)
                mbExecChange = False
            End If
            ' With append-style autocomplete the flag stays set, so text appended by
            ' autocompletion is not re-filtered; otherwise it is reset so the next untyped change
            ' is sanitized.
            If AutoCompleteMode.Equals(AutoCompleteMode.Append) Or AutoCompleteMode.Equals(AutoCompleteMode.SuggestAppend) Then
                mbDigitando = True
            Else
                mbDigitando = False
            End If
        End Try
    End Sub

    ''' <summary>
    ''' In read-only mode any pick made in the tiny list is undone by restoring the index remembered
    ''' in ComboBox1_DropDown.
    ''' </summary>
    Private Sub ComboBox1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDownClosed
        Try
            If mbReadOnly Then
                ComboBox1.SelectedIndex = miSelectedIndex
            End If
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list when strings are added to or removed from Itens; when the collection
    ''' becomes empty the listed items are left as they were.
    ''' </summary>
    Private Sub moItens_CollectionChanged(ByVal sender As Object, ByVal e As System.Collections.Specialized.NotifyCollectionChangedEventArgs) Handles moItens.CollectionChanged
        Try
            If moItens.Count > 0 Then
                Refresh_()
            End If

        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub


    ''' <summary>
    ''' Cut, paste and delete are offered only when editing is allowed; copy needs only selected
    ''' text, and paste needs text on the clipboard.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            mnuRecortar.Enabled = ComboBox1.SelectedText <> "" And Not mbReadOnly
            mnuCopiar.Enabled = ComboBox1.SelectedText <> ""
            mnuColar.Enabled = Clipboard.GetText.Length > 0 And Not mbReadOnly
            mnuExcluir.Enabled = ComboBox1.SelectedText <> "" And Not mbReadOnly
            mnuSelecionarTudo.Enabled = Me.Text <> ""
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Cuts through the native edit message, so the text change reaches TextChanged like any other
    ''' untyped change.
    ''' </summary>
    Private Sub mnuRecortar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecortar.Click
        Try
            ' WM_CUT
            Module1.SendMessage(ComboBox1.Handle, &H300, 0, "")
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Copying does not change the text, so it is allowed in read-only mode.
    ''' </summary>
    Private Sub mnuCopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopiar.Click
        Try
            ' WM_COPY
            Module1.SendMessage(ComboBox1.Handle, &H301, 0, "")
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Filters the clipboard text with ValidaCaractere, puts the filtered text on the clipboard,
    ''' pastes it through the native message and then puts the original text back. Example:
    ''' clipboard "12-34" with "-" rejected pastes "1234" and leaves "12-34" on the clipboard. If
    ''' every character is rejected nothing is pasted and the clipboard is left alone.
    ''' </summary>
    Private Sub mnuColar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuColar.Click
        Try
            Dim sClipboard As String = Clipboard.GetText
            Dim sClean As String = ""
            Dim tipoOrigem As CFunGen.enTipo = meTipo

            For Each chr As String In sClipboard
                ' Each character is checked against the whole clipboard string rather than the
                ' current text of the combo.
                sClean += CFunGen.ValidaCaractere(chr, sClipboard, mbAcentaAcentos, Me.Tipo)
            Next

            If sClean <> "" Then

                Clipboard.Clear()
                If mbSomenteMaiusculas Then sClean = sClean.ToUpper
                Clipboard.SetText(sClean)
                ' WM_PASTE
                Module1.SendMessage(ComboBox1.Handle, &H302, 0, "")

                ' Volta o texto no clipboard para original
                Clipboard.Clear()
                ' Restoring the original keeps the user's clipboard unchanged by the filtering.
                Clipboard.SetText(sClipboard)
            End If
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected text through the native edit message; enabling is decided in the menu's
    ''' Opening handler.
    ''' </summary>
    Private Sub mnuExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExcluir.Click
        Try
            ' WM_CLEAR
            Module1.SendMessage(ComboBox1.Handle, &H303, 0, "")
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the whole text of the edit portion so it can be copied or replaced.
    ''' </summary>
    Private Sub mnuSelecionarTudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelecionarTudo.Click
        Try
            ComboBox1.SelectAll()
        Catch exp As Exception
            CFunGen.TrataErro(exp)
        End Try
    End Sub

#End Region

End Class
