Partial Public Class Frm_Cadastro_Situacao_Un_Regulador
    '###########################################################################################################
    '########################################### DECLARAÇÕES ###################################################
    '###########################################################################################################
    Private istr_Criterion_Owner As String = String.Empty, idbl_Ctrl_Ids As Double = 0, ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty, istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Stays Nothing until Initialize_Controls returns.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
    '###########################################################################################################
    '########################################### INICIALIZAÇÃO #################################################
    '###########################################################################################################
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        'Chama o método para iniciar a apresentação do Form padrão do Visual Studio
        Me.InitializeComponent()

        'Inicializa o nome da tabela correta, vinculada ao formulário
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        'Inicializa o nome da view, se existir campos a mais, vindos de outras tabelas
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Valida se a tabela existe, se não, não existe nada a procurar
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            ' An empty view name makes Initialize_Controls and Localizar use the table name
            ' instead.
            istr_View_Name = String.Empty
        End If

        'Inicializa variling de class form call
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is stored as an empty string, because later code calls Trim on these fields.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id records a starting record and applies the owner-criterion toolbar
            ' rule. Load then calls Localizar for that Id.
            If Parameters_Forms.Id > 0 Then 'Se o ID foi preenchido e maior que ZERO
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Inicializa objetos do formulário
        ' The list of bound controls that Localizar passes to Search is filled here, before Load.
        Initialize_Controls()
    End Sub
    ''' <summary>
    ''' Runs in New, before Load. It reads the form but sets only the field list.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Inicializa objetos do formulário
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Situacao_Un_Regulador_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        'Buscando e validando o formulário que chamou, se for a rotina do menu, não abre form extenso
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            ' Only forms whose name contains the list prefix recenter this window. The form is
            ' then moved 30 pixels below the centered position.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then 'Centraliza o formulário de programa do IMAGEM
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar gets its default setup. With one, the code comes
        ' from the calling form and can't be edited.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Carrega as configurações OWNER dos componentes da Barra de Ferramentas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'Se o campo ID tem origem de outro formulário, Bloqueio o ID para não ficar alterando
            Txt_Id.Enabled = False
        End If

        'Carrega o COMBO com imagens de ÍCONES
        Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")

        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
    End Sub
    ''' <summary>
    ''' The form is disposed as soon as it closes, so it can't be shown again after closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Regulador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Runs on every close. CallByName is late bound, so the owner must have a public method with
    ''' this name that accepts this form. A missing member raises an error at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Regulador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Se a rotina que chamou este formulário está solicitando aos componentes OWNERS que façam alguma atualização
        If Not IsNothing(Me.Owner) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
    '###########################################################################################################
    '########################################### EVENTOS DO FORMULÁRIO #########################################
    '###########################################################################################################
    Private Sub Frm_Cadastro_Situacao_Un_Regulador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'FUNÇÕES USADAS COM A TECLA CTRL
        If e.Control Then
            ' KeyPreview is on, so these Ctrl shortcuts reach the form before the focused control.
            ' They only act when neither Alt nor Shift is held.
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case CType(e.KeyCode, Keys)
                    Case Keys.Up 'Mover para o pimeiro registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left 'Mover para o anterior registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right 'Mover para o próximo registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down 'Mover para o último registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keys that are only suppressed here, with no action, are kept from reaching the focused
    ''' control.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Un_Regulador_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        'HABILITANDO COMBINAÇÕES DE TECLAS USANDO CTRL+(C,D,G,H,M,N,O,P,S,E,L,I,B,P,F,C,D,G,H,M,N,O,P)
        If e.Control Then 'SE A TECLA CTRL FOI PRESSIONADA JUNTO
            ' Blocks the focus handlers while a shortcut clicks a toolbar button, so a change of
            ' focus doesn't start a search by code. The flag is set back after the Select.
            ibln_control_search = False
            Select Case CType(e.KeyCode, Keys)
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N 'Botão NOVO
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Botão SALVAR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Botão EXCLUIR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Botão LOCALIZAR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Botão IMPRIMIR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'FECHAR
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, the close shortcut clicks Novo instead. When Fechar
                    ' is enabled, the form closes.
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
        ElseIf e.Alt OrElse e.Shift Then 'SE AS TECLAS ALT OU SHIFT FORAM PRECIONADAS
        Else ' SE APENAS AS TECLAS DE FUNÇÃO FORAM PRECIONADAS 
            ibln_control_search = False
            Select Case CType(e.KeyCode, Keys)
                Case Keys.F2 'Botão NOVO
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.F3 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.F4

                Case Keys.F5
                    e.SuppressKeyPress = True

                Case Keys.F6 'Botão SALVAR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 'Botão IMPRIMIR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.F8 'Botão EXCLUIR
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F9


                Case Keys.F10 'Botão MODELO PADRÃO
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape  'ESC
                    e.SuppressKeyPress = True
                    ' Escape follows the same rule as Ctrl+F.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Return
                    ' Set before SelectNextControl on purpose, so the LostFocus of the field being
                    ' left still runs its lookup. For example, Enter in Txt_Id searches the typed
                    ' code.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select
            ibln_control_search = True
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' This test runs after the toolbar routine, so it sees the caption that routine leaves on
        ' the button. The new-record caption moves focus to the code, and any other caption moves
        ' it to the abbreviation.
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If

        'Carrega o COMBO com imagens de ÍCONES
        Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' A non-numeric code is saved as 0.
        Dim iint_result As Integer = -1, idbl_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        iint_result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_id, False,
                                                {Igl_Sinaleira},
                                                {Falcon_Dic.Clas_Objetos.CO_ImageList_Image_Situation},
                                                Nothing, Nothing, "", "", True)
        ' Result 1 means the save completed. Result 2 means the key belongs to a deactivated
        ' record. Any other value leaves the toolbar as it was.
        If iint_result = 1 Then 'O INSERT FOI REALIZADO COMPLETO
            'Carrega as configurações padrões dos componentes da Barra de Ferramentas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_result = 2 Then 'SE O RETORNO FOR DUPLICIDADE
            ' Button2 is the default, so pressing Enter answers No and the deactivated record is
            ' not reactivated.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                               Falcon_Sup.Clas_Main.Default_MessageBox_System,
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name},
                                                        idbl_id, "", "") Then 'O INSERT FOI REALIZADO COMPLETO
                    'Carrega as configurações padrões dos componentes da Barra de Ferramentas
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Chama a rotina para desativação do registro
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            'Carrega as configurações padrões dos componentes da Barra de Ferramentas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                          Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Buttons are told apart by name. The first constant the name contains wins, so the order
        ' of these tests matters if two constants overlap.
        Dim istr_Button_Name As String = sender.Name.ToString.ToLower
        'Abre a pesquisa de tabelas dinâmica, pois existe mais do que uma tabela de referência cadastrada.
        If istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then 'Se Existir mais de um item de origem a ser pesquisado
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then 'Localiza o próximo registro
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then 'Localiza o registro anterior
            ' A non-numeric code starts from 1 when moving back and from 0 when moving forward.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then 'Localiza o primeiro registro
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Button_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then 'Localiza o último registro
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        istr_Button_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Only a saved record, one with a positive code, can be marked as the default.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Se existir ID para carregar histórico dos dados
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then 'Se o campo tiver vazio, não faz nada
                ' The value is compared with the one saved on GotFocus, so leaving the field with
                ' the code unchanged doesn't reload the record.
                If idbl_Ctrl_Ids <> CType(sender.text, Double) Then Localizar(sender.Text)
            Else
                ' Only a blank field is reset to "0". A zero or negative code stays as typed, and
                ' no search is run.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Saves the code shown on entry. Leaving the field compares against this value to
            ' decide whether to search.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Filters keystrokes so the code field only takes integer input. Text pasted into the
        ' field can still fail IsNumeric, which is why callers fall back to 0.
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, Nothing)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only the description is re-cased here. The abbreviation is already uppercased by
    ''' CharacterCasing on the text box.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
    ''' <summary>
    ''' The combo is owner-drawn, so while the flag is off its items are not painted at all.
    ''' </summary>
    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If ibln_control_search Then
            Falcon_Sup.Mod_Head.ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub
    '###########################################################################################################
    '########################################### ROTINAS DE MANIPULAÇÃO DE DADOS ###############################
    '###########################################################################################################
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim sint_result As Integer = -1

        ' Keeps the focus, leave and draw handlers idle while Search writes the record into the
        ' controls. Otherwise filling Txt_Id could start a second Localizar, and Txt_Descricao
        ' could be re-cased.
        ibln_control_search = False

        'Chama rotina para pesquisar identificador informado
        sint_result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                                   Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' -1 means the search failed. In that case the toolbar is left untouched.
        If sint_result > -1 Then 'Se não ocorreu erro
            If sint_result = 1 Then 'Se o registro foi localizado
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf sint_result = 0 Then 'Se o registro não foi localizado
                If Txt_Id.Enabled Then
                    ' The code is reset and focused only when it is editable. When an owner
                    ' criterion locks the field, its value stays as it was.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            'Carrega as configurações padrões dos componentes da Barra de Ferramentas
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        'Valida se o ID está diferente de vazio, para não perder o relacionamento de ORIGEM
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False 'Bloqueando o campo ID, se tiver identificador

        ' This must run on every path through the method, including the error result -1. Otherwise
        ' code entry, field selection and icon drawing stay off.
        ibln_control_search = True 'Volta a permitir a busca automática
    End Sub
End Class
