Partial Public Class Frm_Cadastro_Situacao_Un_Compensador_Reativo

#Region "[Variaveis]"

    ''' <summary>
    ''' When non-empty, it restricts searches to the owner's records and keeps Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id of the record on screen. It starts as the caller's Id and is compared on Txt_Id
    ''' LostFocus to avoid reloading the same record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the focus and draw handlers skip their work. Code that fills or moves between
    ''' controls turns it off and back on.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' This is filled in the constructor and then passed to every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region

#Region "[Metodos Privados]"

    ''' <summary>
    ''' Construtor Padrão
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        ' The table name is built from the form's Name, so renaming the form changes which table
        ' every save, search, delete and print uses. It is wrapped in backticks because the later
        ' calls receive it as written here.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with its backticks stripped, prefixed with "vw_" and
        ' quoted again. For example, "`abc`" becomes "`vw_abc`".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' When the view does not exist the name is cleared, so searches read from the table
        ' instead.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            'Metodo chamado quando excluído
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Criterios / Modo de Busca
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A record is loaded and the owner criterion is applied to the toolbar only when Id is
            ' greater than 0. An Id of 0 or less opens the form empty.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        'Estruturando mapeamento de controles do form para pesquisa automatica
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Metodo responsável por inicializar os controles utilizados na busca dos registros
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Controls()
        ' The field map prefers the view over the table, with backticks removed. It runs in the
        ' constructor, so ICtrl_Fields_Control_Search is set before Load.
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Evento gerado no carregamento do Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Situacao_Un_Compensador_Reativo_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                ' Moves the form 30 pixels down so it sits below the main menu's option bar when
                ' opened from a list form.
                Me.Top += 30 'Para ficar abaixo da Barra de opçoes do Menu principal
            End If
        End If

        ' With no owner criterion the toolbar is set to its default state. With a criterion the Id
        ' is locked so the user cannot leave the owner's records.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Fills the combo and Igl_Sinaleira with the resources whose names start with "sinal_".
        Call Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        ' Opens on the record the caller asked for.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' Evento gerado no fechamento do Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Situacao_Un_Compensador_Reativo_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()
        ' The form disposes itself once closed, so an instance cannot be shown again.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Evento gerado no fechamento do Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Situacao_Un_Compensador_Reativo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            ' The owner's method is called by name, with this form as its argument, before the
            ' form is disposed. This only happens when a method name was passed in.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado ao tecla ser solta na interface
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Situacao_Un_Compensador_Reativo_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Ctrl with the arrow keys browses records. KeyPreview is on, so the form sees these keys
        ' before the focused control does.
        If e.Control Then
            If Not e.Alt And Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up '(SETA PARA CIMA)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left '(SETA PARA ESQUERDA)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right '(SETA PARA DIREITA)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down '(SETA PARA BAIXO)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado ao tecla ser pressionada na interface
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Situacao_Un_Compensador_Reativo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' While a shortcut runs, the flag is off so that focus moves caused by PerformClick do
            ' not start an Id lookup or select text. It is turned back on after the Select Case.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Suppressed with no action, so the key never reaches the focused control.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' While Fechar is disabled, Ctrl+F acts as Novo instead of closing the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are listed without suppression, so they still reach the focused
                ' control (for example Ctrl+C to copy).
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If Not e.Alt And Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        ' While Fechar is disabled, Escape acts as Novo instead of closing the
                        ' form.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is set back on before moving focus, so leaving Txt_Id with
                        ' Enter still runs the Id lookup and the next field still selects all its
                        ' text.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado no clique do botão chamado Fechar
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Evento gerado no clique do botão chamado Novo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after the rule call, lowercased and without the "&". When it matches
        ' the "new" rule, focus goes to the Id; otherwise it goes to Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If

        ' The symbol list is reloaded on every Novo as well as on load. Igl_Sinaleira is also
        ' handed to Save.
        Call Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub

    ''' <summary>
    ''' Evento gerado no clique do botão chamado Salvar
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim res As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim Ctrl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        '*******SALVANDO DADOS DO CADASTRO**********'
        res = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, Ctrl_Id, False, {Igl_Sinaleira}, {Falcon_Dic.Clas_Objetos.CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)

        '0 - Falhou
        '1 - Salvou
        '2 - Desativado / Suspenso
        If res = 1 Then
            ' A result of 1 means the record was saved. A result of 0 means the save failed, and
            ' the form is left as it was so the user can correct it.
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf res = 2 Then
            ' A result of 2 means the record exists but is deactivated. The default answer is No,
            ' and the toolbar changes only if reactivation succeeds.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, Ctrl_Id, "", "") Then
                    Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Evento gerado no clique do botão chamado Excluir
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is passed as 0.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado no clique do botão chamado Localizar
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' This one handler serves five buttons and chooses the action by checking whether the
        ' lowercased button Name contains a constant. Renaming a button changes which branch it
        ' takes, and Localizar is tested first.
        Dim Mode_Search As String = sender.Name.ToString.ToLower
        If Mode_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Mode_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' A non-numeric Id navigates forward from 0.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf Mode_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' A non-numeric Id navigates backward from 1.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf Mode_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' The Id is ignored for First and Last, so 0 is passed.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf Mode_Search.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        Mode_Search = Nothing
    End Sub

    ''' <summary>
    ''' Evento gerado no clique do botão chamado Imprimir
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    ''' <summary>
    ''' Evento gerado apos o clique do botão chamado Padrão
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric Id can be marked as default, so an unsaved record (Id 0) is
        ' ignored.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado quando o Estatus Strip é clicado duas vezes
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A non-numeric Id shows the audit trail for 0.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    ''' <summary>
    ''' Evento gerado quando o Foco é tirado do controle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Lookups happen only on user-driven focus changes, not while a search or shortcut is
        ' filling the form.
        If ibln_control_search Then
            'Verificar se não houve alteração no Id da class - CDbl(sender.text) <> idbl_Ctrl_Ids
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' The record is reloaded only if the Id differs from the one remembered on
                ' GotFocus or by the last successful Localizar.
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Call Localizar(sender.Text)
            Else
                ' An empty Id becomes "0". Zero and other non-positive values are left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado quando o foco é obtido pelo controle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Remembers the Id on entry so LostFocus can tell whether the user changed it. A
            ' non-numeric value counts as 0.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado no pressionamento de botão qualquer no controle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        'So permite entrada de numeros
        Call Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, vbNullChar)
    End Sub

    ''' <summary>
    ''' Evento gerado no pressionamento de botões específicos
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Evento gerado quando o foco é obtido pelo controle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Evento gerado quando o Foco é tirado do controle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only the description is reformatted here. Sigla is already forced to upper case by its
        ' CharacterCasing setting.
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' Items are drawn only while no search is filling the form.
        If ibln_control_search Then Call Falcon_Sup.Mod_Head.ComboBox_DrawItem(sender, e, Igl_Sinaleira)
    End Sub

#End Region

#Region "[Metodos Publicos]"

    ''' <summary>
    ''' Método responsável pela localização de registros
    ''' </summary>
    ''' <param name="Id">Código do registro a ser localizado</param>
    ''' <param name="Navigate_Type">Tipo de navegação: Anterior, Proximo, Primeiro, Ultimo</param>
    ''' <remarks></remarks>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim res As Integer = -1
        ' This stays False while Search fills the controls, so their focus, LostFocus and DrawItem
        ' handlers do not react to the values being loaded.
        ibln_control_search = False

        'Utilizando caminho de alta performace para localizar os registros
        res = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        'Resultado das pesquisas
        If res > -1 Then
            ' A result of 1 means a record was found, and its Id becomes the reference for the
            ' next LostFocus comparison.
            If res = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf res = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' The Id stays locked under an owner criterion even after the toolbar rule has run.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True
    End Sub

#End Region

End Class
