' Runs the form that records a connection-branch movement, from opening checks to closing. On load
' it checks the user's movement access profile and collaborator record, and leaves through the
' close button if either fails. Otherwise it copies defaults from icls_Parameters_Forms and uses
' Rule_Mov to decide which fields, lookup buttons and grids are editable. It then loads the sub
' tables for an existing old branch, sets the dates, turns searching on and looks up the service
' order. Closing tells the owner form through a method named in the parameters, then disposes;
' keyboard shortcuts reach close and save by clicking the toolbar buttons.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Atributos"

#End Region

#Region "Controles"
#End Region

#Region "Métodos"

#Region "Gerais"
    ''' <summary>
    ''' Runs every step in a fixed order: access checks first, then controls, defaults, mode setup,
    ''' grids and dates. ibln_control_search stays False until all fields and dates are filled, and
    ''' is set True just before the service order search.
    ''' </summary>
    Private Sub Frm_Movimento_Ramal_Ligacao_Dmv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Variavel local com o tipo de data
        Dim tdt_date_time_load_form As Date
        ' Any exception shows its message with an "Erro!" prefix. The form stays open in whatever
        ' state it had reached.
        Try

            'Validação de permição do movimento
            If IsValid_Acess_Profile_Mov(istr_type_mov_eq) = False Then

                ' A denied profile shows the message and closes through the toolbar button, so the
                ' close goes through the same Click handler as a manual close.
                MessageBox.Show(Message_Mov_Acess_Profile_Denied, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

                'Chama o botão fechar
                Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Else
                'Pega a data atual do sistema
                tdt_date_time_load_form = Clas_MySQL.Get_Date_Hour_MySQL

                'Valida o cadastro do usuario como colaborador
                If Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador, "`id_user` = " & Clas_Main.Usuario.Id, Clas_Main.Integracao.BD_Falcon) = False Then
                    ' The check looks in the BD_Falcon database for a collaborator row whose
                    ' id_user equals the logged user's Id. With no such row, the user gets this
                    ' message.
                    MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

                    ' Leaves by the same close path as a denied access profile.
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Else
                    'Verifica se indicado algum formulario 
                    If Me.Owner Is Nothing = False Then
                        'Icone do formulario
                        Me.Icon = Me.Owner.Icon
                    End If

                    'Controle de Pesquisa
                    Me.ibln_control_search = False

                    ' Called before any field is filled, so the defaults and mode settings below
                    ' are applied on top of whatever it sets.
                    Initialize_Controls()

                    'Carrega valores padrões
                    With Me.icls_Parameters_Forms
                        ' Field values are copied only when a parameters object was passed in. IIf
                        ' turns each text property that is Nothing into an empty string, so the
                        ' box is cleared instead of being set from Nothing.
                        If IsNothing(Me.icls_Parameters_Forms) = False Then
                            'Unidade Consumidora
                            Me.Txt_Id_Un_Consumidor.Text = .Id_Un_Consumer
                            ' The consumer unit id is copied as given, while its description goes
                            ' through the same Nothing-to-empty conversion as the other text
                            ' properties.
                            Me.Txt_Ds_Un_Consumidor.Text = IIf(IsNothing(.Ds_Un_Consumer), "", .Ds_Un_Consumer)

                            '---------------------------------------------------------
                            'Zona
                            Me.Txt_Zona.Text = IIf(IsNothing(.Identifier_Zone), "", .Identifier_Zone)

                            'Livro
                            Me.Txt_Livro.Text = IIf(IsNothing(.Identifier_Book), "", .Identifier_Book)

                            'Conta
                            Me.Txt_Conta.Text = IIf(IsNothing(.Identifier_Account), "", .Identifier_Account)
                            '---------------------------------------------------------

                            'Data Instalação
                            Me.Dtp_Dt_Instalacao.Value = .Dt_Conection

                            'Tipo de Padrão de Medição
                            Me.Txt_Id_Tipo_Padrao_Medicao.Text = .Id_Type_Default_Meterage
                            ' The measurement standard type arrives as id, acronym and
                            ' description, and each part fills its own box.
                            Me.Txt_Sg_Tipo_Padrao_Medicao.Text = IIf(IsNothing(.Sg_Type_Default_Meterage), "", .Sg_Type_Default_Meterage)
                            Me.Txt_Ds_Tipo_Padrao_Medicao.Text = IIf(IsNothing(.Ds_Type_Default_Meterage), "", .Ds_Type_Default_Meterage)
                        End If

                        ' Install fixes the new and old ids at "0", locks report and exit, and
                        ' enables only the installation date and the exit grid. Removal takes the
                        ' old id from .Id_Old, makes the report editable, and enables only the
                        ' removal date and the report grid. Replacement makes the new id, report
                        ' and exit editable and enables both dates and both grids.
                        Select Case .Rule_Mov
                            Case Clas_Objetos.CO_Rule_Mov_Eq_Install
                                '--------------------------------------------------------------------------------------------
                                Me.Text += " - Instalação"

                                'Ramal de Ligação Novo
                                Me.Txt_Id_Ramal_Ligacao_New.Text = "0"
                                ' ReadOnly stops typing, and TabStop False also keeps the box out
                                ' of Enter navigation, because KeyDown moves focus with
                                ' SelectNextControl limited to tab stops.
                                Me.Txt_Id_Ramal_Ligacao_New.ReadOnly = True
                                Me.Txt_Id_Ramal_Ligacao_New.TabStop = False
                                Me.Txt_Sg_Ramal_Ligacao_New.Clear()
                                Me.Txt_Ds_Ramal_Ligacao_New.Clear()

                                'Ramal de Ligação Velho
                                Me.Txt_Id_Ramal_Ligacao_Old.Text = "0"
                                ' In install mode the old id stays "0", so the sub-table lookup
                                ' below is skipped.
                                Me.Txt_Id_Ramal_Ligacao_Old.ReadOnly = True
                                Me.Txt_Id_Ramal_Ligacao_Old.TabStop = False

                                'Laudo
                                Me.Txt_Id_Laudo_Almox.Text = "0"
                                ' In install mode the report id is fixed at "0" and cannot be
                                ' typed.
                                Me.Txt_Id_Laudo_Almox.ReadOnly = True
                                Me.Txt_Id_Laudo_Almox.TabStop = False
                                ' With the report lookup button disabled, the report stays at "0"
                                ' in this mode.
                                Me.Btn_Localiza_Outro_Laudo.Enabled = False
                                Me.Btn_Localiza_Outro_Laudo.TabStop = False

                                'Saída
                                Me.Txt_Id_Saida_Almox.Text = "0"
                                Me.Txt_Id_Saida_Almox.ReadOnly = True
                                Me.Txt_Id_Saida_Almox.TabStop = False

                                'Data Instalação
                                Me.Dtp_Dt_Instalacao.Enabled = True

                                'Data de Retirada
                                Me.Dtp_Dt_Retirada.Enabled = False

                                'DataGrid Ramal Ligação Laudo Dmv
                                Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Enabled = False
                                ' In install mode the report grid and its buttons are disabled.
                                Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Enabled = False
                                Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Enabled = False

                                'DataGrid Ramal Ligação Saida Dmv
                                Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Enabled = True
                                ' Install enables only the exit grid, so exit lines are the only
                                ' grid data the user can add in this mode.
                                Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Enabled = True
                                Me.Dwg_Ramal_Ligacao_Saida_Dmv.Enabled = True
                                '--------------------------------------------------------------------------------------------

                            Case Clas_Objetos.CO_Rule_Mov_Eq_Remove
                                '--------------------------------------------------------------------------------------------
                                Me.Text += " - Retirada / Desativação"

                                'Ramal de Ligação Novo
                                Me.Txt_Id_Ramal_Ligacao_New.Text = "0"
                                ' In removal mode the new branch id is fixed at "0" and read-only.
                                Me.Txt_Id_Ramal_Ligacao_New.ReadOnly = True
                                Me.Txt_Id_Ramal_Ligacao_New.TabStop = False
                                Me.Txt_Sg_Ramal_Ligacao_New.Clear()
                                Me.Txt_Ds_Ramal_Ligacao_New.Clear()

                                'Ramal de Ligação Velho
                                Me.Txt_Id_Ramal_Ligacao_Old.Text = .Id_Old
                                ' The old id comes from .Id_Old and cannot be edited. A positive
                                ' value here starts the sub-table lookup after the Select.
                                Me.Txt_Id_Ramal_Ligacao_Old.ReadOnly = True
                                Me.Txt_Id_Ramal_Ligacao_Old.TabStop = False

                                'Laudo
                                Me.Txt_Id_Laudo_Almox.Text = "0"
                                ' Removal lets the user type a report id or find one with the
                                ' lookup button.
                                Me.Txt_Id_Laudo_Almox.ReadOnly = False
                                Me.Txt_Id_Laudo_Almox.TabStop = True
                                Me.Btn_Localiza_Outro_Laudo.Enabled = True
                                Me.Btn_Localiza_Outro_Laudo.TabStop = True

                                'Saída
                                Me.Txt_Id_Saida_Almox.Text = "0"
                                ' In removal mode the exit stays at "0" and locked, and it has no
                                ' lookup button enabled.
                                Me.Txt_Id_Saida_Almox.ReadOnly = True
                                Me.Txt_Id_Saida_Almox.TabStop = False

                                'Data Instalação
                                Me.Dtp_Dt_Instalacao.Enabled = False

                                'Data de Retirada
                                Me.Dtp_Dt_Retirada.Enabled = True

                                'Localiza do Ramal de Ligação Novo
                                Me.Btn_Localiza_Ramal_Ligacao_New.Enabled = False

                                'Cadastro do Ramal de Ligação Novo
                                Me.Btn_Cadastro_Ramal_Ligacao_New.Enabled = False

                                'DataGrid Ramal Ligação Laudo Dmv
                                Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Enabled = True
                                ' Removal enables the report grid and disables the exit grid, the
                                ' reverse of install.
                                Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Enabled = True
                                Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Enabled = True

                                'DataGrid Ramal Ligação Saida Dmv
                                Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Enabled = False
                                Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Enabled = False
                                Me.Dwg_Ramal_Ligacao_Saida_Dmv.Enabled = False
                                '--------------------------------------------------------------------------------------------

                            Case Clas_Objetos.CO_Rule_Mov_Eq_Replace
                                '--------------------------------------------------------------------------------------------
                                Me.Text += " - Substituição"

                                'Ramal de Ligação Novo
                                Me.Txt_Id_Ramal_Ligacao_New.Text = "0"
                                ' Replacement is the only mode where the new branch id can be
                                ' typed and searched. Its acronym box is not cleared here, unlike
                                ' in the other two modes.
                                Me.Txt_Id_Ramal_Ligacao_New.ReadOnly = False
                                Me.Txt_Id_Ramal_Ligacao_New.TabStop = True
                                Me.Txt_Ds_Ramal_Ligacao_New.Clear()

                                'Ramal de Ligação Velho
                                Me.Txt_Id_Ramal_Ligacao_Old.Text = .Id_Old
                                ' As in removal, the old id comes from .Id_Old, so replacement
                                ' also loads the old branch's sub tables.
                                Me.Txt_Id_Ramal_Ligacao_Old.ReadOnly = True
                                Me.Txt_Id_Ramal_Ligacao_Old.TabStop = False

                                'Laudo
                                Me.Txt_Id_Laudo_Almox.Text = "0"
                                Me.Txt_Id_Laudo_Almox.ReadOnly = False
                                Me.Txt_Id_Laudo_Almox.TabStop = True
                                Me.Btn_Localiza_Outro_Laudo.Enabled = True
                                Me.Btn_Localiza_Outro_Laudo.TabStop = True

                                'Saída
                                Me.Txt_Id_Saida_Almox.Text = "0"
                                ' Only replacement makes the exit editable and enables its lookup
                                ' button.
                                Me.Txt_Id_Saida_Almox.ReadOnly = False
                                Me.Txt_Id_Saida_Almox.TabStop = True
                                Me.Btn_Localiza_Outra_Saida.Enabled = True
                                Me.Btn_Localiza_Outra_Saida.TabStop = True

                                'Data Instalação
                                Me.Dtp_Dt_Instalacao.Enabled = True

                                'Data de Retirada
                                Me.Dtp_Dt_Retirada.Enabled = True

                                'Localiza do Ramal de Ligação Novo
                                Me.Btn_Localiza_Ramal_Ligacao_New.Enabled = True

                                'Cadastro do Ramal de Ligação Novo
                                Me.Btn_Cadastro_Ramal_Ligacao_New.Enabled = True

                                'DataGrid Ramal Ligação Laudo Dmv
                                Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Enabled = True
                                Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Enabled = True
                                Me.Dwg_Ramal_Ligacao_Laudo_Dmv.Enabled = True

                                'DataGrid Ramal Ligação Saida Dmv
                                Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Enabled = True
                                ' Both grids are open in replacement, matching the two dates being
                                ' editable.
                                Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Enabled = True
                                Me.Dwg_Ramal_Ligacao_Saida_Dmv.Enabled = True
                                '--------------------------------------------------------------------------------------------
                            Case Else
                                ' Any other rule only extends the title. Controls keep the state
                                ' that Initialize_Controls left them in.
                                Me.Text += " - Instalação /  Retirada"
                        End Select

                        'DataGrid com valores vazios
                        Initialize_DataGrid_Sem_Dados()

                        'Verifica se tem movimento de saída a ser buscado (existe)
                        With Txt_Id_Ramal_Ligacao_Old
                            ' Non-numeric text counts as 0, so only a positive old id triggers the
                            ' lookup. For example, Id_Old "15" in removal passes, while "0" in
                            ' install skips it. Before the call, the last three characters of the
                            ' control name ("Old") go into istr_aux_search. Localizar_Sub_Tabelas
                            ' then receives the id text and Normalize_Table_Name of the control
                            ' name.
                            If CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                                'Seta o campo auxiliar com o complemento 
                                Me.istr_aux_search = .Name.Substring(.Name.Length - 3, 3)

                                'Realizar a localização dos itens do movimento com a organização (se aplicável)
                                Me.Localizar_Sub_Tabelas(Txt_Id_Ramal_Ligacao_Old.Text, Normalize_Table_Name(.Name))
                            End If
                        End With

                        'Seta as datas
                        Me.Dtp_Dt_Instalacao.Value = IIf(Year(Me.idte_moviment) > 1900, Me.idte_moviment, tdt_date_time_load_form)
                        ' Each date picker gets idte_moviment when its year is after 1900,
                        ' otherwise the server time read at the start of load. An unset Date (year
                        ' 1) falls back to server time. This also replaces the installation date
                        ' copied from .Dt_Conection.
                        Me.Dtp_Dt_Retirada.Value = IIf(Year(Me.idte_moviment) > 1900, Me.idte_moviment, tdt_date_time_load_form)

                        'Seleciona a aba principal
                        Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Principal

                        'Controle de Pesquisa (apos carregar os valores padrões)
                        Me.ibln_control_search = True

                        'Pesquisa da Ordem de Serviço
                        If CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)) > 0 Then
                            ' A non-numeric or zero sequence skips the search. Otherwise the
                            ' sequence is passed with two zero arguments, after
                            ' ibln_control_search has been set True.
                            Me.Search_Service_Order_Commercial(CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)), 0, 0)
                        End If

                        'Foco na sequência de movimento
                        Me.Txt_Sequencia_Os.Select()
                        ' Focus lands on the sequence box with its text selected, so typing
                        ' replaces it.
                        Me.Txt_Sequencia_Os.SelectAll()
                    End With
                End If
            End If
        Catch ex As Exception
            'Alerta Abertura
            MessageBox.Show("Erro!" + ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The owner is brought to the front before the form disposes itself.
    ''' </summary>
    Private Sub Frm_Movimento_Ramal_Ligacao_Dmv_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Ativa o formulario Pai
        If Me.Owner Is Nothing = False Then Me.Owner.BringToFront()

        'Chama o procedimento de destruição do formulario
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When there is an owner and the parameters name a non-blank method, that method is called
    ''' late-bound on the owner with this form as its argument. The name is checked first for
    ''' Nothing, then for blank after trimming.
    ''' </summary>
    Private Sub Frm_Movimento_Ramal_Ligacao_Dmv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Verifica se indicado algum formulario 
        If Me.Owner Is Nothing = False Then
            'Rotina de exclusão do formulario da lista de outros formularios
            If Me.icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing = False Then
                'Verifica se existe algum metodo
                If Me.icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    'Chamada do metodo ou propriedade
                    CallByName(Me.Owner, Me.icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each shortcut sets SuppressKeyPress, so the key does not also reach the focused control.
    ''' </summary>
    Private Sub Frm_Movimento_Ramal_Ligacao_Dmv_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' With Ctrl held, S clicks Save and F clicks Close. Any other key combined with Ctrl does
        ' nothing here.
        If e.Control Then

            Select Case e.KeyCode
                Case Keys.S
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select

        Else
            ' Without Ctrl, Escape closes the form and Enter moves focus to the next control.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    ' Moves forward from the active control among tab stops, including controls
                    ' inside nested containers. It does not wrap from the last control back to the
                    ' first.
                    Me.SelectNextControl(ActiveControl, True, True, True, False)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Close raises FormClosing and then FormClosed, which notify the owner and dispose the form.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        'Chama o procedimento de fechamento formulario
        Me.Close()
    End Sub

#End Region

#End Region

End Class
