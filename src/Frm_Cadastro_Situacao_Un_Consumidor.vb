' Edits one record of a table through a Windows form: the table name is built from the form's own
' name and wrapped in backticks, and a "vw_" view of that name is used for reads when it exists.
' The constructor takes optional launch parameters (owner criterion, a callback method on the
' owner, a starting id) and collects the field-bound controls, and Load then fetches the starting
' record through Localizar. Toolbar buttons hand save, exclude, reactivate, default, print and
' audit to the Mod_Query, mod_Impressao and Mod_Head helpers, and keyboard shortcuts replay those
' buttons with PerformClick. The shared flag ibln_control_search is false while a record is loaded
' or a shortcut runs, and the focus, text and draw handlers skip their work while it is false.
Imports Falcon_Dic
Imports Falcon_Sup

Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Situacao_Un_Consumidor

    ''' <summary>
    ''' When non-empty, Txt_Id stays disabled and this value is passed to the record search and the
    ''' search dialog. It holds an empty string rather than Nothing so the later Trim.Length checks
    ''' need no null test.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Set from the launch parameters to the id that Load should fetch. Afterwards it holds the id
    ''' last loaded or last seen when Txt_Id got focus, so Txt_Id_LostFocus can skip reloading the
    ''' same record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True at rest. Localizar and the key handlers set it to False while they change controls, and
    ''' the focus and draw handlers check it before acting.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, passing this form. An
    ''' empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Always stored with backticks. Reads use the view instead when one was found.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty

    ''' <summary>
    ''' Left empty when the view does not exist, and every read then falls back to istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls matched to the columns of the view or table. Localizar passes them to
    ''' Mod_Query.Search so it can fill them.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#Region "Parameters Form and Reset"

    ''' <summary>
    ''' Parameters_Forms may be Nothing, and the form then opens with no record loaded and no owner
    ''' criterion.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida ​​pelo Windows Form Designer.
        InitializeComponent()

        ' For example, if Normalize_Table_Name returns "abc", the table becomes "`abc`" and the
        ' view candidate "`vw_abc`", after the backticks are stripped and added again.
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' The existence check runs once here, so a view created while the form is open is not
        ' picked up.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Nothing values become empty strings, which keeps the rule that both fields are never
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept for loading on Load, and the toolbar is adjusted for the
            ' owner criterion only in that case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        'Buscar todos os campos do formulário para buscas

        ' Filled here on the form's own thread, before Load, because Localizar reads
        ' ICtrl_Fields_Control_Search and Get_Fields_Control reads the form's controls.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Passes the bare name without backticks: the view name when one was found, otherwise the
    ''' table name.
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "Control Form"

    ''' <summary>
    ''' The icon is taken from the owner. When the owner's name contains the list-form prefix, the
    ''' form is centered on it and then moved down 30 pixels.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Consumidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon

            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If

        End If

        ' With no owner criterion, the toolbar gets its default state, using the Excluir caption
        ' as the rule name. With a criterion, the id cannot be edited.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' Fills the image combo from the resource images whose names begin with "sinal_", using
        ' Igl_Sinaleira as the image list.
        Mod_Head.Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Me.Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        ' The id kept by the constructor is loaded here, after the controls exist and the combo is
        ' filled.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Disposes the form explicitly after bringing the owner back to the front.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Consumidor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' CallByName is late-bound, so a method name the owner does not have fails only at run time,
    ''' during closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Consumidor_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, {Me})
            End If

        End If

    End Sub

#End Region

#Region "Toolbar Buttons"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The toolbar is reset first. Then the button's caption, lowercased and without the "&amp;"
    ''' accelerator marker, is compared with CO_Rule_New: a match sends focus to Txt_Id, anything
    ''' else to Txt_Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If
        Else
            If Me.Txt_Sigla.Enabled Then
                Me.Txt_Sigla.Focus()
            End If
        End If

        ' The image combo is reloaded after the reset so it lists the resource images again.
        Mod_Head.Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Me.Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Retorno As Integer = -1
        ' A blank or non-numeric id becomes 0, for example "abc" gives 0 and "12" gives 12.
        Dim dbl_Ids As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        ' Igl_Sinaleira is passed with its image constant. Only return codes 1 and 2 are acted on,
        ' and any other code leaves the toolbar as it was.
        int_Retorno = Mod_Query.Save(Me, istr_Table_Name, dbl_Ids, False, {Me.Igl_Sinaleira}, {Clas_Objetos.CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)

        If int_Retorno = 1 Then

            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf int_Retorno = 2 Then

            ' Code 2 is treated as a deactivated record. The prompt defaults to No, and the
            ' toolbar is reset only when the reactivation succeeds.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Mod_Query.Save_Reactivate({istr_Table_Name}, dbl_Ids, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' Uses the same 0 fallback for a non-numeric id as Save. The toolbar is reset only when
        ' the exclusion succeeds.
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click

        ' One handler serves five buttons and tells them apart by the lowercased control name.
        Dim str_Controler_Button As String = sender.Name.ToString.ToLower

        ' Name checks run in order and the first Contains match wins. Next sends 0 when Txt_Id is
        ' not numeric, Previous sends 1, and First and Last always send 0 with only the navigate
        ' type differing.
        If str_Controler_Button.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then

            'Localizar
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Controler_Button.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then

            'Proximo
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)

        ElseIf str_Controler_Button.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then

            'Anterior
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)

        ElseIf str_Controler_Button.Contains(Clas_Objetos.CO_Btn_Manager_First) Then

            'Primeiro
            Localizar(0, Clas_Objetos.CO_Navigate_First)

        ElseIf str_Controler_Button.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then

            'Ultimos
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        str_Controler_Button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Prints using this form and the table name.
        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Marks the record as default only when Txt_Id holds a positive number, so 0 and blank are
        ' ignored.
        If IsNumeric(Me.Txt_Id.Text) Then
            If CDbl(Me.Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Me.Txt_Id.Text), "", "")
            End If
        End If

    End Sub

#End Region

#Region "Relatório Status Situação"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar shows the audit trail for the current id, or for 0 when
        ' Txt_Id is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "")

    End Sub

#End Region

#Region "Pesquisas Elementos TxtBox"

    ''' <summary>
    ''' A positive id that differs from the one noted on GotFocus loads that record with no navigate
    ''' type. For example, with 5 noted, typing 7 calls Localizar(7), while leaving 5 does nothing.
    ''' A blank box is set to "0", but other non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then
                    Localizar(sender.Text, "")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Notes the id present before editing, which LostFocus compares against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then
            Call sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Mod_Head.Integer_Only receives the typed character, with Chr(Keys.None) as the second
        ' argument.
        Call Mod_Head.Integer_Only(e.KeyChar, Chr(Keys.None))

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the id box opens the search. The key is suppressed so it does not reach the
        ' text box.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Selects the whole text on entry so typing replaces it, except while a load or shortcut is
    ''' running.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If ibln_control_search Then
            Call sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is recased on leaving, through Get_First_ToUpper. Txt_Sigla keeps what
    ''' was typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

#End Region

#Region "Exibir Objetos"

    ''' <summary>
    ''' Owner-drawn items are painted from Igl_Sinaleira, and painting is skipped while a load is
    ''' running.
    ''' </summary>
    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem

        If ibln_control_search Then
            Mod_Head.ComboBox_DrawItem(sender, e, Me.Igl_Sinaleira)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' The flag is cleared so the handlers ignore the field changes made by the search. The search
    ''' reads the view when one exists, otherwise the table. A result of 1 records the loaded id. A
    ''' result of 0 resets an enabled Txt_Id to 0 and focuses it. Both of these reset the toolbar,
    ''' and -1 changes neither the fields' state nor the toolbar.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Retorno As Integer = -1
        ibln_control_search = False

        int_Retorno = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If int_Retorno > -1 Then

            If int_Retorno = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)
            ElseIf int_Retorno = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' The id box is locked again after every search with an owner criterion, because the
        ' toolbar reset above may have re-enabled it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

#Region "Buttons Atalhos de Teclado"

    ''' <summary>
    ''' Ctrl with an arrow key navigates (Up first, Left previous, Right next, Down last) and
    ''' Ctrl+F3 searches. Ctrl+Alt or Ctrl+Shift combinations are ignored, and each button is
    ''' clicked only when enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Consumidor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl letters and the plain function keys replay toolbar buttons, and only buttons that are
    ''' enabled and visible are clicked. The flag stays false while a shortcut runs and is set back
    ''' to True at the end of each branch.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Consumidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'Selecionar Tudo
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B 'Buscas
                    e.SuppressKeyPress = True

                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F clicks Novo instead, as Escape does below.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        'Realiza o click em Novo
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        'Realiza o click em Fechar
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys have no action and are not suppressed, so they still reach the
                ' focused control.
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
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F5, F11 and F12 are suppressed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6 'Salvar            
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8 'Excluir    
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            'Realiza o click em Novo
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            'Realiza o click em Fechar
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is restored before focus moves, so the focus handlers of the next
                    ' control run normally. Enter then works like Tab, moving forward and wrapping
                    ' around.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 have no action and are not suppressed.
                    Case Keys.F4


                    Case Keys.F9


                End Select
                ibln_control_search = True
            End If
        End If

    End Sub

#End Region

End Class
