' A record-editing form for one database table, with toolbar buttons and keyboard shortcuts for
' new, save, delete, search, navigation, print and default-record actions. The constructor builds
' a backtick-quoted table name from the form's name and switches reads to a "vw_" view when one
' exists. It also takes an optional record id, owner criterion and closing callback from the
' caller. Every toolbar action funnels into the shared Save, Exclude, Search and
' Rule_Button_Registration_Default routines, and Localizar is the one path that loads a record
' into the controls. The flag ibln_control_search is cleared while a search or shortcut runs, so
' the focus and draw handlers that test it stay idle meanwhile.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Posicao_Ponto_Iluminacao

#Region "Declarações"
    ''' <summary>
    ''' Owner criterion passed to Search and Search_Table_Dinamic. When it is non-empty, Load skips
    ''' the default toolbar setup and both Load and Localizar keep Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the id Txt_Id held when it got focus. Txt_Id_LostFocus
    ''' compares against it so that leaving the box unchanged does not search again. The constructor
    ''' seeds it from Parameters_Forms.Id so that Load can open that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True by default. Localizar and the KeyDown shortcut handling set it False, so that GotFocus,
    ''' LostFocus and DrawItem handlers testing it do nothing while those run.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    'Variáveis sistema
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Holds the table name wrapped in backticks; Save, Exclude, printing, audit and default-record
    ''' calls always use this table, never the view.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Left empty when no matching view exists; an empty value makes Initialize_Controls and
    ''' Localizar read from the table instead.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty

    'Variaveis de localizar registro.
    Dim ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtores"
    ''' <summary>
    ''' Parameters_Forms is optional; when it is Nothing every field keeps its declared default and
    ''' the form opens with no record loaded.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added, so a table name of "`abc`" gives the
        ' view name "`vw_abc`".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The existence check runs once here, and clearing the name is the only signal the rest of
        ' the form uses to fall back to the table.
        If (Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "")) Then
            istr_View_Name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then
            ' Null properties become empty strings, so the later Trim.Length tests on both fields
            ' never see Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is remembered and triggers the toolbar criterion setup; zero or a
            ' negative id leaves idbl_Ctrl_Ids at 0, so Load does not search.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' The field-control list is built here on the UI thread, before Load. Localizar reads
        ' ICtrl_Fields_Control_Search, which this call assigns.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' The control list is taken from the view when one was found, otherwise from the table,
        ' with backticks removed in both cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Eventos"
    Private Sub Frm_Cadastro_Posicao_Ponto_Iluminacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' An owner exists only when the form was shown with one; its icon is reused.
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            ' When the owner's name contains the list-form prefix, the form is centred on the
            ' owner and then shifted down 30 pixels.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' The default toolbar state uses the Excluir button's caption as the rule name; with an
        ' owner criterion that setup is skipped and the id box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' Fills Cbx_Imagem_Key through Igl_Sinaleira from the project resources, passing the
        ' "sinal_" prefix; the same call runs again after each Novo click.
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        'Localiza o registro caso exista.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' FormClosed returns focus to the owner before the form disposes itself.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Ponto_Iluminacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Posicao_Ponto_Iluminacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        'Executar metodo normalizado
        If Not IsNothing(Me.Owner) Then
            ' Calls the owner's method by late binding, using the name the caller supplied and
            ' passing this form. The owner must expose a public method with that name that accepts
            ' one argument, or CallByName raises at runtime.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyUp handles only Ctrl with no Alt or Shift: the arrows map to first, previous, next and
    ''' last, and F3 maps to Localizar. Each button is clicked only when enabled, and Localizar only
    ''' when also visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Ponto_Iluminacao_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.Control
            Case True
                Select Case e.Alt
                    Case False
                        Select Case e.Shift
                            Case False
                                Select Case e.KeyCode
                                    Case Keys.Up 'Seta cima
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                                    Case Keys.Left 'Seta esquerda
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                                    Case Keys.Right 'Seta direita
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                                    Case Keys.Down 'Seta baixo
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                                    Case Keys.F3  'Localizar
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                                End Select
                        End Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' The Ctrl branch tests only e.Control, so Ctrl+Shift and Ctrl+Alt combinations reach the same
    ''' shortcuts. The other branch accepts only keys with no modifier at all.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Ponto_Iluminacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.Control    'CTRL
            Case True
                ' Cleared before any button is clicked so that focus moves caused by the click do
                ' not fire Txt_Id lookups; it is set back to True after the Select.
                ibln_control_search = False
                Select Case e.KeyCode
                    ' Ctrl+A and Ctrl+B are swallowed with no action, while Ctrl+C, D, G, H, M and
                    ' O match cases that neither act nor suppress the key.
                    Case Keys.A 'Selecionar Todos / Anexo
                        e.SuppressKeyPress = True
                    Case Keys.N 'Novo Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.S 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.E  'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.L 'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.I  'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.B 'Pesquisa Avançada
                        e.SuppressKeyPress = True
                    Case Keys.P  'Padrao
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    ' Ctrl+F closes the form when Fechar is enabled, otherwise it behaves like
                    ' Novo; Escape below follows the same rule.
                    Case Keys.F  'Fechar | Novo
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.C 'Retencao
                    Case Keys.D 'Desativar
                    Case Keys.G 'Especifico
                    Case Keys.H 'Global
                    Case Keys.M 'Módulo
                    Case Keys.O 'Codigo
                End Select
                ibln_control_search = True
            Case Else
                Select Case e.Alt       'ALT
                    Case False
                        Select Case e.Shift     'SHIFT
                            Case False
                                ' Cleared for unmodified keys too, then restored after the Select
                                ' ends.
                                ibln_control_search = False
                                Select Case e.KeyCode   'SEM CONTROL
                                    Case Keys.F2 'Novo Registro
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                    Case Keys.F3 'Localizar / Administrador de pesquisas
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                                    Case Keys.F5 'Executar
                                        e.SuppressKeyPress = True
                                    Case Keys.F6 'Salvar
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                                    Case Keys.F7 'Imprimir
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                                    Case Keys.F8 'Excluir
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                                    Case Keys.F10 'Padrao
                                        e.SuppressKeyPress = True
                                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                                    Case Keys.F11  'Codigo
                                        e.SuppressKeyPress = True
                                    Case Keys.F12  'Legenda
                                        e.SuppressKeyPress = True
                                    Case Keys.Escape 'Fechar / Novo
                                        e.SuppressKeyPress = True
                                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                        Else
                                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                                        End If
                                    ' Enter turns the flag back on before moving focus, so
                                    ' Txt_Id_LostFocus runs its lookup when Enter leaves the id
                                    ' box. The move goes forward through tab stops and nested
                                    ' controls without wrapping.
                                    Case Keys.Enter  'Tecla Enter
                                        ibln_control_search = True
                                        e.SuppressKeyPress = True
                                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                                    Case Keys.F4  'F4
                                    Case Keys.F9  'F9
                                End Select
                                ibln_control_search = True
                        End Select
                End Select
        End Select
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The toolbar is reset first, and then the button's caption is read with "&amp;" removed and
    ''' in lower case. If it equals the new-record rule, focus goes to the id box; otherwise it goes
    ''' to Txt_Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim ibyt As Integer = -1
        ' A non-numeric id becomes 0, so "" gives 0 and "15" gives 15.
        Dim IDbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Saves to the table, never the view, and passes the image list with its position
        ' constant. A result of 1 resets the toolbar, 2 leads to the reactivation prompt, and any
        ' other value leaves the form as it is.
        ibyt = Mod_Query.Save(Me, istr_Table_Name, IDbl_Id, False, {Igl_Sinaleira}, {CO_ImageList_Image_Position}, Nothing, Nothing, "", "", True)
        If ibyt = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ibyt = 2 Then
            ' The prompt defaults to No, and the record is reactivated only after Yes and a
            ' successful Save_Reactivate.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                               "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, IDbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar resets only when Exclude returns True; a non-numeric id is passed as 0.
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from substrings of the lower-cased
    ''' button name. The first matching test wins, so the order of the checks matters if one
    ''' constant is contained in another name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Button_Manager As String = sender.Name.ToString.ToLower
        If str_Button_Manager.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Button_Manager.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from 0 when the id text is not numeric, while Previous starts from 1.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Button_Manager.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Button_Manager.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0 with only the navigation type.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf str_Button_Manager.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        str_Button_Manager = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name and the fixed argument 1.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric id above zero is marked as default; 0, negative or blank ids do nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current id, or 0 when the
        ' text is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    ''' <summary>
    ''' A typical trace: GotFocus on "7" stores 7. Typing 12 and leaving calls Localizar(12, ""),
    ''' while leaving with 7 does nothing. A blank box becomes "0", and other non-numeric text is
    ''' left untouched.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Call Localizar(CDbl(sender.Text), "")
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Snapshot of the id on entry, used by LostFocus to detect a change.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Keystrokes are passed to Integer_Only with a null second character.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then 'Localizar
            e.SuppressKeyPress = True
            ' Unlike the form-level shortcuts, F3 here clicks Localizar without checking that the
            ' button is enabled or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles _
        Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Shared by the description and abbreviation boxes; text is selected only while the flag
        ' is set.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles _
        Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only Txt_Descricao is rewritten on leave, through Get_First_ToUpper with False;
            ' Txt_Sigla is not.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' While the flag is False, during Localizar or shortcut handling, items are not drawn by
        ' this handler.
        If ibln_control_search Then ComboBox_DrawItem(sender, e, Igl_Sinaleira)
    End Sub

#End Region

#Region "Métodos"
    ''' <summary>
    ''' Search reads from the view when present and applies the owner criterion. A result of 1
    ''' stores the loaded id, 0 sets the id box to 0 and focuses it if enabled, and either of these
    ''' resets the toolbar with Localizar's caption. A result of -1 skips all of that. Txt_Id is
    ''' then locked again whenever an owner criterion exists, and the flag is restored at the end.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim ibyt As Integer = -1
        ibln_control_search = False
        ibyt = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If ibyt > -1 Then
            If ibyt = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf ibyt = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

#End Region

End Class
