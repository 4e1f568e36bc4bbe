' A record-maintenance form for transformer equipment positions. It takes its table name from the
' form's own name and uses a vw_ view for searches when one exists. It binds the data controls
' once in the constructor, and toolbar buttons and keyboard shortcuts lead to shared routines for
' saving, deleting, searching, navigating, printing, setting the default record and viewing the
' audit trail. The ibln_control_search flag is cleared while Localizar and the shortcut handlers
' run, so focus and draw handlers don't start searches or reformat text during programmatic
' updates. A caller may pass an id, which is loaded in Load, and an owner criterion, which is
' handed to both search paths and locks the Id field.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Pesquisa

Partial Public Class Frm_Cadastro_Posicao_Eq_Transformador
    '----------------------------------------------------------------------
    'VARIÁVEIS DE ESCOPO
    '----------------------------------------------------------------------
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id passed by the caller, then the id shown in Txt_Id when it last gained focus or
    ''' the last record Localizar found; Txt_Id_LostFocus compares against it so the same record
    ''' isn't reloaded.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True in normal use. It is set False inside Localizar and the shortcut handlers, so the
    ''' GotFocus, LostFocus and DrawItem handlers do nothing while fields are being filled or
    ''' buttons clicked in code.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing invokes late-bound, with this form as argument;
    ''' empty means no call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, as built in the constructor and passed to Save, Exclude,
    ''' print, default and audit routines.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when the view doesn't exist; Search and
    ''' Get_Fields_Control prefer it over the table when set.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Stays Nothing until Initialize_Controls, called in New, assigns it. Localizar passes it to
    ''' Search.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing
    '
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        '
        'Chamada necessário pelo designer.
        InitializeComponent()
        '
        'Guarda o nome da tabela a ser trabalhada no cadastro
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        '
        'Nome da View para a pesquisa de campo
        '
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The view name is built from the table name without its quotes, e.g. `abc` becomes
        ' `vw_abc`; if no such view exists it is emptied, and later code falls back to the table.
        If Not Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If
        '
        'Verifica se foi mandado algum parâmetro para o cadastro
        If Not IsNothing(Parameters_Forms) Then
            '
            'Verifica se existe restrição de método de exclusão da lista de chamada para o IN
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            '
            'Guarda o critério
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            '
            'Verifica se existe algum id (código) para o cadastro
            If Parameters_Forms.Id > 0 Then
                '
                'Guarda o id do cprocedimento de cadastro de parâmetro
                idbl_Ctrl_Ids = Parameters_Forms.Id
                '
                'Configura botões da barra de ferramentas com base no criterio
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
                '
            End If
            '
        End If
        '
        'Chamada dos procedimentos de carregamento dos controles do formulário
        Initialize_Controls()
        '
    End Sub

    ''' <summary>
    ''' Must run after istr_View_Name is settled in the constructor, because it binds the controls
    ''' to the view (quotes stripped) when one exists, otherwise to the table.
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))))
    End Sub

    ''' <summary>
    ''' The icon is inherited from the owner, and the form is centred on it and moved 30 pixels down
    ''' only when the owner's name contains the list-form prefix. A caller-supplied id is searched
    ''' here rather than in New so the controls are already bound.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Transformador_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not IsNothing(Owner) Then
            Me.Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top += 30
            End If
        End If

        'Valida o botão excluir
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion the toolbar gets its default state for the delete rule;
            ' with a criterion the Id field is locked instead.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        '
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
        '
        'Se foi mandado algum id (código) como parâmetro
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    ''' <summary>
    ''' The owner is brought forward before this form disposes itself, so focus returns to the
    ''' calling screen.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Transformador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Owner) Then Owner.BringToFront()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The owner is notified only when it exists and a method name was supplied; the named method
    ''' must accept this form as its single argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Transformador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key, without Alt or Shift, goes to the first, previous, next or last
    ''' record, and Ctrl+F3 opens search; each button is clicked only when enabled, and search must
    ''' also be visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Transformador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The flag is cleared for the whole shortcut handling and restored at the end, so button
    ''' clicks fired here don't set off focus-driven searches or text changes.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Eq_Transformador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form when Fechar is enabled; when it
                    ' is disabled it clicks Novo instead, if that is available.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These Ctrl combinations are listed with no action and no key suppression, so
                ' they pass through to the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is turned back on before moving focus, so the LostFocus of the
                    ' current field and the GotFocus of the next one run their search and select
                    ' logic; Enter in Txt_Id can therefore load a record.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 do nothing and are not suppressed.
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The button text is read after the rule routine has run, lowercased and with the mnemonic
    ''' ampersand removed, and compared with CO_Rule_New. A match focuses Txt_Id, otherwise
    ''' Txt_Sigla, each only if enabled; the image combo is then reloaded.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        End If
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
    End Sub

    ''' <summary>
    ''' A non-numeric Id is saved as 0. The signal image list and its position constant are passed
    ''' so Save can handle the image chosen in the combo.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_result As Integer = -1
        Dim dbl_Ids As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        int_result = Save(Me, istr_Table_Name, dbl_Ids, False, New ImageList() {Igl_Sinaleira}, New String() {CO_ImageList_Image_Position})
        '
        If int_result = 1 Then
            ' Result 1 means the save succeeded and the toolbar is reset. Result 2 means the
            ' record is deactivated, and the user is asked whether to reactivate it, with No as
            ' the default. Any other result leaves the form as it is.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            '
        ElseIf int_result = 2 Then
            'PERGUNTAR AO USUÁRIO SE QUER REATIVAR O REGISTRO
            If MessageBox.Show(String.Format("Este registro está desativado.{0}Deseja reativar este registro?", vbNewLine), Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, dbl_Ids) Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The toolbar is reset only when Exclude reports success; a non-numeric Id is sent as 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' Five buttons share this handler, which picks the action by testing the lowercased button
    ''' name against constants in order, so the first constant the name contains decides.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim tsb_button As String = sender.Name.ToString.ToLower
        If tsb_button.Contains(CO_Btn_Manager_Search) Then
            'ABRE O FORMULÁRIO DE LOCALIZAÇÃO DE REGISTRO
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf tsb_button.Contains(CO_Btn_Manager_Next) Then
            ' For next, a non-numeric Id falls back to 0; for previous (below) it falls back to 1.
            ' First and last ignore the id and pass 0.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf tsb_button.Contains(CO_Btn_Manager_Previous) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf tsb_button.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf tsb_button.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        tsb_button = Nothing
    End Sub

    ''' <summary>
    ''' Prints using this form and its table name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Marks the current record as default only when Txt_Id holds a number greater than zero;
    ''' otherwise nothing happens.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the status bar opens the audit view for the current id, or 0 if it isn't
    ''' numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

    ''' <summary>
    ''' Example: Txt_Id held 5 on focus, so idbl_Ctrl_Ids is 5. Typing 7 and leaving calls
    ''' Localizar(7), and leaving 5 does nothing. A blank field becomes "0", and other non-numeric
    ''' text is left untouched.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the text and records the id present on entry, which LostFocus uses to detect a
    ''' change.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        'Se for para controlar a pesquisa nos campos que estão selecionando todo o campo
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Keystrokes are filtered by Integer_Only before reaching the box.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' F3 inside Txt_Id opens search without checking the button's Enabled or Visible state, unlike
    ''' the form-level shortcut.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao gets the capitalization on leave; Txt_Sigla just has its text selected on
    ''' entry.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        'Se for para controlar a pesquisa nos campos que estão selecionando todo o campo
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub

    ''' <summary>
    ''' Items are owner-drawn with the signal image list only while the flag is set, so nothing is
    ''' drawn during Localizar.
    ''' </summary>
    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If ibln_control_search Then ComboBox_DrawItem(sender, e, Igl_Sinaleira)
    End Sub

    ''' <summary>
    ''' Searches the view if one exists, else the table, filtered by the owner criterion. A result
    ''' of 1 records the found id. A result of 0 resets Txt_Id to 0 and focuses it when enabled.
    ''' Negative results leave the toolbar unchanged. With a criterion, Txt_Id is locked again after
    ''' every call.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_result As Integer = -1
        ibln_control_search = False
        '
        int_result = Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type)
        '
        If int_result > -1 Then
            If int_result = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_result = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        '
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        '
        ibln_control_search = True
        '
    End Sub

End Class
