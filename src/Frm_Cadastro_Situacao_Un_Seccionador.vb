' Drives a one-record maintenance screen whose table name comes from the form's own name, reading
' through a matching vw_ view when the database has one. The constructor resolves those names,
' takes the caller's optional Id, owner filter and close callback, and builds the control list
' that Localizar hands to Mod_Query.Search. Load then places the form, sets the toolbar and, given
' an Id, opens that record. Toolbar buttons and their keyboard shortcuts go to Mod_Query for save,
' delete, reactivation and default marking, and to Localizar for search and first, previous, next
' and last navigation. ibln_control_search is shared by the handlers: it is False while Localizar
' or a shortcut runs, so the focus, formatting and drawing handlers stay idle.
Imports Falcon_Sys
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup
Partial Public Class Frm_Cadastro_Situacao_Un_Seccionador
    ''' <summary>
    ''' Owner filter from the caller, sent with every search. When it is not empty, Txt_Id is
    ''' disabled in Load and again after each Localizar, so the record cannot be switched by typing
    ''' an Id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded, or last shown in Txt_Id when that box got focus. Load opens it when
    ''' positive, and Txt_Id_LostFocus compares against it to skip a query for an unchanged Id. Zero
    ''' means no record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True by default. It is set False while Localizar fills the controls and while a keyboard
    ''' shortcut runs, so the focus, Descricao formatting and DrawItem handlers ignore the events
    ''' those actions raise.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as its argument when
    ''' the form is closing; empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name: if Normalize_Table_Name returns t, this holds `t` and the view
    ''' name is built as `vw_t`. Save, delete, print, audit, default marking and the dynamic search
    ''' use the table, never the view.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the columns of the view or table, built once in the constructor and reused
    ''' by every Mod_Query.Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing
    ''' <summary>
    ''' Without Parameters_Forms the form opens empty, with no owner filter, no close callback and
    ''' no record to load.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added, so the result is `vw_t` and not a
        ' nested quote. When that view does not exist the name is cleared and reads fall back to
        ' the table.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name) Then istr_View_Name = String.Empty

        '06_05_18
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing becomes an empty string, so the later Trim calls on these two fields never
            ' act on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept, and only then is the toolbar prepared for the owner
            ' filter; the record itself is opened later, in Load.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'ativar controles (de texto e combo) antes do Load
        ' Localizar reads the field list it assigns.
        Initialize_Controls()
    End Sub

    'aqui é chamado no construtor
    Private Sub Initialize_Controls()
        ' Makes the same view-or-table choice that Localizar makes, but with the backticks removed
        ' for the field lookup.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Any owner lends its icon. An owner whose name contains CO_Form_List_Prefix also has this
        ' form centred over it and then moved 30 pixels down.
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        'coloca botão de novo como padrão.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner filter the toolbar is put in its default state, passing the Excluir
            ' caption; with a filter the Id box is locked instead.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' Loads Cbx_Imagem_Key with Igl_Sinaleira and the sinal_ resource prefix, before any
        ' record is searched below.
        Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        ' idbl_Ctrl_Ids can only be positive here when the constructor received an Id above zero,
        ' so a plain open starts empty.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids)
    End Sub

    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Returns the owner to the front and disposes this form right after it closes.
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' CallByName is late-bound: the owner must expose a public method with this exact name that
    ''' accepts one argument, otherwise the call fails at run time during closing. It runs only when
    ''' both an owner and a method name exist.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'código para que a tabela seja atualizada quando o formulário irmão for fechado.
        If Not IsNothing(Owner) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key, without Alt or Shift, clicks First, Previous, Next or Last on key
    ''' release, and Ctrl+F3 clicks Localizar. Each button is clicked only while enabled, so the
    ''' toolbar's limits also limit the keys.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control AndAlso (Not e.Alt AndAlso Not e.Shift) Then
            Select Case e.KeyCode
                Case Keys.Up
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action. The empty C, D, G, H, M and O
                ' cases leave those keys unsuppressed, so the focused control still handles them,
                ' for example Ctrl+C copying from a text box.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F, like Escape, closes the form while Fechar is enabled; when Fechar is
                ' disabled it clicks Novo instead, if that button is usable.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                ' F5, F11 and F12 are only suppressed; F4 and F9 below are neither suppressed nor
                ' handled.
                Case Keys.F5 : e.SuppressKeyPress = True
                Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11 : e.SuppressKeyPress = True
                Case Keys.F12 : e.SuppressKeyPress = True
                Case Keys.Escape : e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    ' Restored before the focus move, so Txt_Id_LostFocus does its lookup when
                    ' Enter leaves the Id box.
                    ibln_control_search = True
                    e.SuppressKeyPress = True : Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
            End Select
            ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The caption is read after Rule_Button_Registration_Default, lowercased and with any
        ' access-key ampersand removed. If it differs from CO_Rule_New, focus goes to Txt_Sigla;
        ' otherwise it goes to Txt_Id. Each box gets focus only when enabled.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text) ''minha rotina
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
        Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_result As Integer = -1
        ' A blank or non-numeric Id is saved as 0. The result decides what follows: 1 resets the
        ' toolbar, 2 asks whether to reactivate a deactivated record, and any other value changes
        ' nothing.
        Dim ldbl_id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        lint_result = Mod_Query.Save(Me, istr_Table_Name, ldbl_id, False, {Igl_Sinaleira}, {Clas_Objetos.CO_ImageList_Image_Situation})
        If lint_result = 1 Then
            'Verifica se é preciso realizar redirecionamentos ou menu itens chamados pela tool strip botão
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf lint_result = 2 Then 'reativar.
            ' No is the default button, so pressing Enter on the prompt keeps the record
            ' deactivated; the toolbar is reset only when Save_Reactivate returns True.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Mod_Query.Save_Reactivate({istr_Table_Name}, ldbl_id) Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id goes in as 0; the toolbar is reset only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))) Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
        Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Buttons are told apart by a substring of the lowercased control Name, not the caption.
        ' The branches are tested in order, so the first matching constant wins.
        Dim str_button As String = sender.Name.ToString.ToLower ''encontra sempre com letra minúscula.

        If str_button.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then ''localizar pela pesquisa
            ' Opens the dynamic search with this form, a method-name constant, the table and the
            ' owner filter; Localizar is Public, so it can also be reached from outside the form.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf str_button.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' With a non-numeric Id, Next starts from 0 and Previous from 1; First and Last pass 0
            ' and rely only on the navigation constant.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf str_button.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_button.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf str_button.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        str_button = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id above 0 is marked as default; 0, negative values and text do nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The audit view gets the current Id, or 0 when the box is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub


    Private Sub Txt_Id_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Example: entering the box with "5" stores 5. Leaving with "7" runs Localizar(7), leaving
        ' with "5" runs nothing, and leaving it empty writes "0" without searching. Zero, negative
        ' or non-numeric text stays as typed.
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        ' Stores the Id shown on entry so LostFocus can tell whether the user changed it.
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box clicks Localizar directly, without the Enabled and Visible check
        ' that the form-level shortcut makes.
        If e.KeyCode = Keys.F3 Then e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is rewritten through Get_First_ToUpper on leaving, and not while the
        ' search flag is False.
        If ibln_control_search Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString)
    End Sub

    Private Sub Cbx_Imagem_Key_DrawItem(sender As System.Object, e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' Owner drawing of the image items is skipped while the flag is False, that is, during
        ' Localizar and keyboard shortcuts.
        If ibln_control_search Then
            Mod_Head.ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub

    ''' <summary>
    ''' Loads a record: Id and the optional Navigate_Type go to Mod_Query.Search over the view if
    ''' there is one, else the table. A result of 1 stores the Id now in Txt_Id. A result of 0
    ''' resets Txt_Id to 0 and focuses it when enabled. Any non-negative result resets the toolbar
    ''' with the Localizar caption, while -1 does neither.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_result As Integer = -1
        ' Cleared first, so focus and draw events raised while Search fills the controls are
        ' ignored instead of starting another lookup from Txt_Id_LostFocus.
        ibln_control_search = False
        lint_result = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If lint_result > -1 Then
            If lint_result = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_result = 0 AndAlso Txt_Id.Enabled Then
                Txt_Id.Text = 0 : Txt_Id.Focus()
            End If
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        ' Reapplied on every path, including a -1 result, so the Id box stays locked under an
        ' owner filter.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub

End Class
