' Drives a form for recording installation, removal or replacement of notable points, tied to a
' patrimony record and, when opened from Frm_Cadastro_Prj, to a project. Load checks the user's
' access and collaborator registration, then applies the caller's icls_Parameters_Forms: it fills
' and locks the patrimony and old-point fields and disables the grids that Rule_Mov does not use.
' Saving checks the grids against Rule_Mov and checks the patrimony period, then hands all four
' grids to Falcon_Dic.Mod_Query.Add_Notable_Point_Dmv. Closing goes through the toolbar close
' button, and the owner form is called back late-bound by method name. The locate and navigate
' buttons share handlers that work out the target table from the clicked button's Name.
Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

#Region "Declarações Privadas"

#End Region

#Region "Controles"
#End Region

#Region "Eventos"

    ''' <summary>
    ''' Each failed check closes the form from inside Load, so FormClosing and FormClosed run before
    ''' any field is filled. Any exception in Load is only reported, and the form stays open with
    ''' the fields it had filled up to that point.
    ''' </summary>
    Private Sub Frm_Movimento_Ponto_Notavel_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stays Nothing unless the access check passes; once read from the server it becomes the
        ' fallback date for both date pickers further down.
        Dim DtCurrent As Date = Nothing                                         '# Variável que armazenará data corrente

        Try
            ' The profile check uses istr_type_mov_eq, which must already be set before Load runs.
            If Not Falcon_Dic.Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then
                MessageBox.Show(Falcon_Dic.Mod_Business_Rules.Message_Mov_Acess_Profile_Denied,
                                Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                ' PerformClick runs Tsp_Barra_Opcoes_Tsb_Fechar_Click, which calls Close, so the
                ' denied user never reaches any field setup.
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()                      '# Simula o evento de clique do botão de fechar
            Else
                ' The server clock is used instead of the local one, so default dates match the
                ' database host's time.
                DtCurrent = Falcon_Sup.Clas_MySQL.Get_Date_Hour_MySQL           ' # Obtém o timestamp atual do servidor

                '# Validações de acesso do Usuário
                If Not Falcon_Sup.Mod_Hand.Valid_Registry_Table("`id`", Falcon_Dic.Clas_Objetos.CO_Table_Colaborador, ("`id_user` = " & Falcon_Sup.Clas_Main.Usuario.Id), Falcon_Sup.Clas_Main.Integracao.BD_Falcon) Then
                    ' Reached when Valid_Registry_Table finds no row in the collaborator table
                    ' whose id_user equals the logged user's Id in the BD_Falcon connection.
                    MessageBox.Show(Falcon_Dic.Mod_Business_Rules.Message_Register_Collaborator,
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()                  '# Simula o evento de clique do botão de fechar
                Else
                    If Owner IsNot Nothing Then
                        Icon = Owner.Icon                                       ' Carrega o ícone de inicialização para o página
                    End If

                    ' The flag is held False while fields are filled programmatically and is set
                    ' True only near the end of Load, so any code that tests it sees setup as
                    ' still in progress.
                    ibln_control_search = False                                 ' Inicializa a variável de controle da busca

                    ' Without parameters the Rule_Mov branches are skipped entirely, so every
                    ' section stays enabled and no suffix is added to the title.
                    If Not IsNothing(icls_Parameters_Forms) Then
                        With icls_Parameters_Forms
                            '# Verifica se existe o parâmetro com o Patrimonio
                            If .Id_Pat > 0 Then
                                ' A positive Id_Pat fixes the patrimony for this movement. Its
                                ' text boxes are filled and its locate and register buttons are
                                ' disabled, so the user cannot change it.
                                Txt_Id_Pat.Text = .Id_Pat
                                ' IIf evaluates both arguments before choosing, so a Nothing
                                ' Ds_Pat simply becomes an empty string here.
                                Txt_Ds_Pat.Text = IIf(Not IsNothing(.Ds_Pat), .Ds_Pat, "")
                                ' A missing start or end date falls back to 01/01/1900 before
                                ' being shown in dd/MM/yyyy form.
                                Txt_Dt_Inicio.Text = Format(IIf(Not IsNothing(.Dt_Pat_Start), .Dt_Pat_Start, "01/01/1900"),
                                                            "dd/MM/yyyy")
                                Txt_Dt_Termino.Text = Format(IIf(Not IsNothing(.Dt_Pat_Finish), .Dt_Pat_Finish, "01/01/1900"),
                                                             "dd/MM/yyyy")

                                Txt_Id_Pat.ReadOnly = True
                                Txt_Id_Pat.TabStop = False

                                Btn_Cadastro_Pat.Enabled = False
                                Btn_Localiza_Pat.Enabled = False

                                ' Update forces pending repaints so the filled fields show before
                                ' Search_Patrimony runs its lookup.
                                Update()                                        ' # Realiza o refresh dos dados
                                Search_Patrimony()                              ' # Localiza e carrega as informações do patrimônio
                            End If

                            ' Each rule disables the sections it does not use. Install turns off
                            ' the removal side and the Laudo section, and Remove turns off the
                            ' installation side and the Saida section. Replace leaves both sides
                            ' open.
                            Select Case .Rule_Mov

                                ' # Tratamento para Instalação
                                Case Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Pnt_Install
                                    Text &= " - Instalação"

                                    ' The old-point field is forced to "0" and locked, because an
                                    ' installation has nothing to remove.
                                    Txt_Id_Ponto_Notavel_Old.Text = "0"
                                    Txt_Id_Ponto_Notavel_Old.ReadOnly = True
                                    Txt_Id_Ponto_Notavel_Old.TabStop = False

                                    Btn_Localiza_Ponto_Notavel_Old.Enabled = False
                                    Dtp_Dt_Retirada.Enabled = False
                                    Btn_Adiciona_Ponto_Notavel_Retirar.Enabled = False
                                    Btn_Remove_Ponto_Notavel_Retirar.Enabled = False
                                    Dwg_Ponto_Notavel_Retirar.Enabled = False

                                    ' The Laudo section is zeroed and disabled together with its
                                    ' grid, so no Laudo rows can be added on an installation.
                                    Txt_Id_Laudo_Almox.Text = "0"
                                    Txt_Id_Laudo_Almox.ReadOnly = True
                                    Txt_Id_Laudo_Almox.TabStop = False

                                    Btn_Localiza_Outro_Laudo.Enabled = False
                                    Btn_Localiza_Outro_Laudo.TabStop = False
                                    Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Enabled = False
                                    Btn_Remove_Ponto_Notavel_Laudo_Dmv.Enabled = False
                                    Dwg_Ponto_Notavel_Laudo_Dmv.Enabled = False

                                Case Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Pnt_Remove
                                    Text &= " - Retirada / Desativação"

                                    ' The removal rule mirrors the installation one: the new-point
                                    ' side and the Saida section are zeroed and locked.
                                    Txt_Id_Ponto_Notavel_New.Text = "0"
                                    Txt_Id_Ponto_Notavel_New.ReadOnly = True
                                    Txt_Id_Ponto_Notavel_New.TabStop = False

                                    Btn_Localiza_Ponto_Notavel_New.Enabled = False
                                    Btn_Cadastro_Ponto_Notavel_New.Enabled = False

                                    Dtp_Dt_Instalacao.Enabled = False
                                    Btn_Adiciona_Ponto_Notavel_Instalar.Enabled = False
                                    Btn_Remove_Ponto_Notavel_Instalar.Enabled = False
                                    Dwg_Ponto_Notavel_Instalar.Enabled = False

                                    Txt_Id_Saida_Almox.Text = "0"
                                    Txt_Id_Saida_Almox.ReadOnly = True
                                    Txt_Id_Saida_Almox.TabStop = False
                                    Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Enabled = False
                                    Btn_Remove_Ponto_Notavel_Saida_Dmv.Enabled = False
                                    Dwg_Ponto_Notavel_Saida_Dmv.Enabled = False

                                    '# Verifica se existe o parâmetro com o Ponto Notável Antigo
                                    If .Id_Old > 0 Then
                                        ' When the caller supplies the point to remove, it is
                                        ' loaded at once and its field and locate button are
                                        ' locked, so the user cannot pick a different point.
                                        Txt_Id_Ponto_Notavel_Old.Text = .Id_Old
                                        Search_Notable_Point_Old(.Id_Old)

                                        Txt_Id_Ponto_Notavel_Old.ReadOnly = True
                                        Txt_Id_Ponto_Notavel_Old.TabStop = False
                                        Btn_Localiza_Ponto_Notavel_Old.Enabled = False
                                    End If

                                Case Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Pnt_Replace
                                    Text &= " - Substituição"

                                    '# Verifica se existe o parâmetro com o Ponto Notável Antigo
                                    If .Id_Old > 0 Then
                                        ' Replacement prefills and locks only the old point; the
                                        ' new point stays free to be located or registered.
                                        Txt_Id_Ponto_Notavel_Old.Text = .Id_Old
                                        Search_Notable_Point_Old(.Id_Old)

                                        Txt_Id_Ponto_Notavel_Old.ReadOnly = True
                                        Txt_Id_Ponto_Notavel_Old.TabStop = False
                                        Btn_Localiza_Ponto_Notavel_Old.Enabled = False
                                    End If

                                    '# Padronização do título para a manutenção
                                Case Else
                                    ' Any Rule_Mov value other than the three handled ones only
                                    ' gets this combined title and keeps every section enabled.
                                    Text &= " - Instalação /  Retirada"
                            End Select

                        End With
                    End If

                    '# ================================================================================================================================================================================
                    '# Início da Adição dos Novos Pontos Notáveis Dmv
                    '# ================================================================================================================================================================================
                    With Txt_Id_Tipo_Pnt_Movimento
                        ' The owner's Name is compared with the Frm_Cadastro_Prj class name. A
                        ' project owner yields the construction movement type, and any other
                        ' owner, or none, yields the emergency type.
                        If (Owner IsNot Nothing) AndAlso (Owner.Name = GetType(Frm_Cadastro_Prj).Name) Then
                            .Text = Falcon_Dic.Mod_Business_Rules.Id_Type_Pnt_Moviment_Construction             ' # # Ponto Notável na Obra
                        Else
                            .Text = Falcon_Dic.Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency               ' # # Ponto Notável de Emergência
                        End If

                        ' Focus starts on the movement type with its text selected, so typing
                        ' replaces the default value.
                        .Select()
                        .SelectAll()
                    End With

                    '# Padronização de datas
                    Dtp_Dt_Instalacao.Value = IIf(Year(idte_Moviment) > 1900, idte_Moviment, DtCurrent)
                    ' Both pickers use idte_Moviment only when its year is after 1900. For
                    ' example, an unset Date (year 1) fails that test, so both pickers get
                    ' DtCurrent from the server instead.
                    Dtp_Dt_Retirada.Value = IIf(Year(idte_Moviment) > 1900, idte_Moviment, DtCurrent)

                    ' A non-numeric or empty service order sequence becomes 0 and skips the
                    ' search. For example, "abc" gives 0 and nothing is searched, while "15"
                    ' searches order 15 with zeros for the other two arguments.
                    If CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)) > 0 Then
                        Search_Service_Order_Commercial(CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), 0, 0)
                    End If

                    ' Defaults are applied after the parameter-driven setup above has run.
                    Initialize_Value_Default()                              ' Inicializa as variáveis do formulário

                    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal         ' # Primeiro TAB

                    ' The search flag is re-enabled only after all programmatic filling is done,
                    ' just before the grids are reset.
                    ibln_control_search = True                              ' Inicializa a variável de controle da busca

                    ' # Data Grid Vazio
                    Initialize_DataGrid_Sem_Dados()                         ' Inicializa os GRID's sem dados
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Erro!" & ex.Message,
                            Falcon_Sup.Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' After the form closes, the owner is raised, and then the form disposes itself, so the same
    ''' instance cannot be shown again.
    ''' </summary>
    Private Sub Frm_Movimento_Ponto_Notavel_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Owner IsNot Nothing Then
            Owner.BringToFront()
        End If

        Dispose()
    End Sub

    ''' <summary>
    ''' A non-blank Method_Exclude_Form_List names a method on the owner, which is called late-bound
    ''' with this form as its single argument. The owner must expose a matching method, or
    ''' CallByName raises at run time.
    ''' </summary>
    Private Sub Frm_Movimento_Ponto_Notavel_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Owner IsNot Nothing Then
            If (icls_Parameters_Forms.Method_Exclude_Form_List IsNot Nothing) AndAlso
                (icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0) Then

                CallByName(Owner,
                           icls_Parameters_Forms.Method_Exclude_Form_List,
                           CallType.Method,
                           Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The form's KeyDown fires for keys pressed in child controls only when the form's KeyPreview
    ''' is on. SuppressKeyPress stops the focused control from also receiving the key.
    ''' </summary>
    Private Sub Frm_Movimento_Ponto_Notavel_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                ' Ctrl+S saves and Ctrl+F closes, both through the toolbar buttons so the same
                ' handlers and checks run.
                Case Keys.S
                    ' # CTRL + S - Simula o evento de clique do botão de salvar
                    e.SuppressKeyPress = True
                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    ' # ESC - - Simula o evento de clique do botão de fechar
                    e.SuppressKeyPress = True
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                ' Enter moves focus forward through tab-stop controls, including nested ones, and
                ' does not wrap after the last control.
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    SelectNextControl(ActiveControl, True, True, True, False)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Close raises FormClosing and then FormClosed, so every close path, including the shortcuts
    ''' and failed checks, runs the owner callbacks.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

#Region "Ponto Notável Dmv"

    ''' <summary>
    ''' YesNo carries the decision through several stages. It starts True and is cleared by a
    ''' declined prompt or a failed grid check, then reused to hold the result of
    ''' Add_Notable_Point_Dmv. A False value before the patrimony stage sends the user to the
    ''' validation tab.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim YesNo As Boolean = True
        Dim str_message As String = String.Empty

        Try
            '# Tratamento para avisar o usuário
            If Txt_Analise_Requisicao.Text.Trim.Length > 0 Then
                ' Any text in Txt_Analise_Requisicao triggers this prompt. The grid checks below
                ' still run even after a No answer, and they can only clear YesNo, never set it
                ' back.
                YesNo = (MessageBox.Show("Existe diferenças entre as quantidades dos materiais, deseja continuar mesmo assim?",
                                         Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                         MessageBoxButtons.YesNo,
                                         MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes)
            End If

            ' A grid counts as filled only with more than one row, so a grid holding a single row
            ' fails these checks.
            If (icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Pnt_Replace) Then
                '# Trata para ver se existe algum ponto a "Instalar" ##############################################
                If Not (Dwg_Ponto_Notavel_Instalar.Rows.Count > 1) Then               ' Tem que existir algum ponto para Instalar (Substitui)
                    ' Replacement needs both grids filled. The installation grid is checked first,
                    ' so when both are short only this warning is shown.
                    MessageBox.Show("Para fazer a substituição do ponto notável, é necessário que você adicione o ponto a instalar!",
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)

                    YesNo = False                                                     ' Seta que não pode salvar o registro
                ElseIf Not (Dwg_Ponto_Notavel_Retirar.Rows.Count > 1) Then            ' Tem que existir algum ponto para Retirada (Substitui)
                    MessageBox.Show("Para fazer a substituição do ponto notável, é necessário que você adicione o ponto a retirar!",
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)

                    YesNo = False                                                     ' Seta que não pode salvar o registro
                End If

            ElseIf (icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Pnt_Install) Then
                '# Trata para ver se existe algum ponto a "Instalar" ##############################################
                If Not (Dwg_Ponto_Notavel_Instalar.Rows.Count > 1) Then               ' Tem que existir algum ponto para Instalar (Substitui)
                    ' Installation checks only the installation grid; the removal grid is disabled
                    ' by Load under this rule.
                    MessageBox.Show("Para fazer a instalação do ponto notável, é necessário que você adicione o ponto a instalar!",
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)

                    YesNo = False                                                     ' Seta que não pode salvar o registro
                End If

            ElseIf (icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Pnt_Remove) Then
                ' Removal checks only the removal grid, mirroring the installation rule.
                If Not (Dwg_Ponto_Notavel_Retirar.Rows.Count > 1) Then
                    MessageBox.Show("Para fazer a retirada do ponto notável, é necessário que você adicione o ponto a retirar!",
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)

                    YesNo = False                                                         ' Seta que não pode salvar o registro
                End If
            End If

            '# Valida para processar o salvamento
            If YesNo Then
                ' A non-numeric or zero patrimony id skips saving entirely and jumps to the
                ' patrimony field instead.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                    '# Verifica se a data está no período de vigência do patrimônio
                    If Not Valid_Patrimony() Then
                        ' When Valid_Patrimony fails, the confirmation defaults to No (Button2),
                        ' so pressing Enter cancels the save.
                        YesNo = (MessageBox.Show(Falcon_Dic.Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbNewLine & vbNewLine &
                                                 "Deseja continuar mesmo assim?",
                                                 Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                                 MessageBoxButtons.YesNo,
                                                 MessageBoxIcon.Question,
                                                 MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)

                    End If

                    '# Tratamento para realizar a gravação
                    If YesNo Then
                        ' The four grids and the form parameters go to Add_Notable_Point_Dmv,
                        ' whose Boolean result replaces YesNo and decides which message follows.
                        YesNo = Falcon_Dic.Mod_Query.Add_Notable_Point_Dmv(Dwg_Ponto_Notavel_Instalar,
                                                                           Dwg_Ponto_Notavel_Retirar,
                                                                           Dwg_Ponto_Notavel_Laudo_Dmv,
                                                                           Dwg_Ponto_Notavel_Saida_Dmv,
                                                                           icls_Parameters_Forms)
                    End If

                    ' # Monta o texto para mostrar após a gravação
                    str_message = IIf((Dwg_Ponto_Notavel_Instalar.Rows.Count > 1), "instalação", "")
                    ' The label is built from the filled grids. For example, installation and
                    ' removal grids with 3 and 2 rows give "instalação e retirada", and a filled
                    ' removal grid alone gives "retirada". Declining the period prompt leaves
                    ' YesNo False, so the not-successful message follows.
                    str_message &= IIf((Dwg_Ponto_Notavel_Retirar.Rows.Count > 1),
                                       IIf(str_message.Trim.Length > 0, " e ", "") & "retirada",
                                       "")

                    If YesNo Then
                        '# Execução do carregamento 
                        If (Owner IsNot Nothing) Then
                            ' Only a Frm_Cadastro_Prj owner gets the grids copied into the project
                            ' tables. Its reload method, named by
                            ' CO_Method_Call_Load_Prj_Ponto_Notavel, is then called late-bound
                            ' with Id_Project converted to Double.
                            If (Owner.Name = GetType(Frm_Cadastro_Prj).Name) Then         ' # Ponto Notável na Obra ############################

                                '# Chama o formulário da OS Pai
                                Falcon_Dic.Mod_Query.Insert_Prj_Tables_Dwg(Dwg_Ponto_Notavel_Instalar,
                                                                           Dwg_Ponto_Notavel_Retirar,
                                                                           icls_Parameters_Forms)

                                '# Execução do método de carregamento --> LOAD_PRJ_TABLE
                                CallByName(Owner,
                                           Falcon_Dic.Clas_Objetos.CO_Method_Call_Load_Prj_Ponto_Notavel,
                                           CallType.Method,
                                           CDbl(icls_Parameters_Forms.Id_Project))
                            End If
                        End If

                        ' # Mensagem de confirmação
                        MessageBox.Show("Processo de " & str_message & ", realizada com sucesso!",
                                        Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Information)

                        ' The form closes only on a successful save; on failure it stays open so
                        ' the user can correct and retry.
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()                            ' Simula o evento de clique do botão de fechar
                    Else
                        ' # Mensagem em caso de não conseguir processar a movimentação
                        MessageBox.Show("Processo de " & str_message & ", não foi bem sucedido!",
                                        Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("Não foi selecionado o período do patrimônio!",
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)

                    ' Brings the user back to the main tab with the patrimony id selected for
                    ' typing.
                    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
                    Txt_Id_Pat.Focus()
                    Txt_Id_Pat.SelectAll()
                End If

            Else
                ' # Mostra as análises e pendências
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
            End If

        Catch ex As Exception
            ' The last entry of the ADODB connection's Errors collection is preferred over the
            ' .NET exception text, because it usually carries the database's own description.
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors.Item(.Errors.Count - 1).Description,
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message,
                                    Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                End If
            End With
        End Try
    End Sub

    ''' <summary>
    ''' The target table name is the clicked button's Name with "_Old" removed, so
    ''' "Btn_Localiza_Ponto_Notavel_Old" becomes "Btn_Localiza_Ponto_Notavel". Its last three
    ''' characters, "Old", go to istr_aux_search. The criterion passed limits the search to points
    ''' in the installed situation.
    ''' </summary>
    Public Sub Btn_Localiza_Ponto_Notavel_Old_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Ponto_Notavel_Old.Click
        Dim str_table_search As String = String.Empty

        With sender
            str_table_search = .Name.ToString.Replace("_Old", "")

            istr_aux_search = .Name.Substring(.Name.Length - 3, 3)

            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me,
                                                           sender,
                                                           Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Notable_Point_Situation_Installed,
                                                           Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                           str_table_search,
                                                           False)
        End With
    End Sub

    ''' <summary>
    ''' Locating a new point first needs a positive movement type. Empty, non-numeric or "0" text
    ''' shows the error instead, because the search criterion is built from that type id.
    ''' </summary>
    Public Sub Btn_Localiza_Ponto_Notavel_New_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Ponto_Notavel_New.Click
        Dim str_table_search As String = String.Empty

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text),
                    Txt_Id_Tipo_Pnt_Movimento.Text,
                    0)) > 0 Then
            With sender
                ' As on the Old button, "_New" is removed from the name to get the table and "New"
                ' is stored in istr_aux_search.
                str_table_search = .Name.ToString.Replace("_New", "")

                istr_aux_search = .Name.Substring(.Name.Length - 3, 3)

                Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me,
                                                               sender,
                                                               Falcon_Dic.Mod_Business_Rules.Get_Criterion_Notable_Point_Situation_Dmv(CLng(Txt_Id_Tipo_Pnt_Movimento.Text)),
                                                               Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                               str_table_search,
                                                               False)
            End With
        Else
            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbNewLine &
                            "Favor verifique.",
                            Falcon_Sup.Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' istr_aux_search is cleared first, so a suffix left by an Old or New search does not carry
    ''' over to these lookups.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Pnt_Mov_Clas.Click,
                                                                                        Btn_Localiza_Tipo_Pnt_Movimento.Click,
                                                                                        Btn_Localiza_Tipo_Pnt_Causas.Click,
                                                                                        Btn_Localiza_Pat.Click
        istr_aux_search = String.Empty

        ' For the patrimony button, the criterion limits patrimony ids to the patrimony types
        ' linked to the current movement type. A non-numeric type counts as 0. Every other button
        ' searches with empty criterion and connection arguments.
        If Falcon_Sup.Mod_Head.Normalize_Table_Name(sender.Name.ToString).ToLower = Falcon_Dic.Clas_Objetos.CO_Table_Pat Then
            '# Pesquisa por meio do Id_Patrimonio
            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me,
                                                           sender,
                                                           Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Patrimony_In_Id_Type_Patrimony(Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text),
                                                                                                                                                     Txt_Id_Tipo_Pnt_Movimento.Text,
                                                                                                                                                     0)))),
                                                           "",
                                                           "",
                                                           False)
        Else
            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender, "", "", "", False)
        End If
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Pnt_Causas.Click,
                                                                                           Btn_Reg_Pri_Tipo_Pnt_Causas.Click,
                                                                                           Btn_Reg_Prox_Tipo_Pnt_Causas.Click,
                                                                                           Btn_Reg_Ant_Tipo_Pnt_Causas.Click,
                                                                                           Btn_Reg_Ult_Tipo_Pnt_Movimento.Click,
                                                                                           Btn_Reg_Pri_Tipo_Pnt_Movimento.Click,
                                                                                           Btn_Reg_Prox_Tipo_Pnt_Movimento.Click,
                                                                                           Btn_Reg_Ant_Tipo_Pnt_Movimento.Click,
                                                                                           Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Click,
                                                                                           Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Click,
                                                                                           Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Click,
                                                                                           Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Click
        ' The clicked navigation button's name selects the sub-table controls to move through.
        Dim Ctls_Sub_Tables As Control() = Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                                 sender.name,
                                                                                                 False,
                                                                                                 "",
                                                                                                 True,
                                                                                                 True,
                                                                                                 False,
                                                                                                 False,
                                                                                                 "")

        ' Moves the sub-table controls to the first, previous, next or last record, depending on
        ' which button was clicked.
        Falcon_Dic.Clas_Objetos.Navigate_Sub_Tables(sender,
                                                    Ctls_Sub_Tables,
                                                    "",
                                                    "",
                                                    Nothing)

        '# Responsável por montar o texto do Laudo
        Set_Text_Laudo()
    End Sub

#End Region
#End Region

End Class
