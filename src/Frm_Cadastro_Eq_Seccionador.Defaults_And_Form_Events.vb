' Sets up the registration form for disconnector equipment: it fills default field values, handles
' the form's lifecycle events and maps keyboard shortcuts to toolbar buttons. When the owner is
' Frm_Movimento_Eq_Seccionador_Dmv, Initialize_Value_Default either prepares a new record from the
' owner's old equipment or loads the owner's record through Localizar, and Load then clicks Novo.
' The handlers share form state: idbl_ctrl_ids picks the record Load opens, istr_criterion_owner
' shapes the toolbar, icls_Parameters_Forms carries the caller's alias, project and callback, and
' ibln_control_search is lowered while shortcuts run. On closing, the form calls back into its
' owner by method name, and once closed it brings the owner to the front and disposes itself.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

#Region "Inicializa Cada Registro Como Valor Padrão"
    ''' <summary>
    ''' Brings every control back to its starting state. It first passes each lookup id box through
    ''' Fill_Fields_Value_Default, using the sub-table settings that Get_Control_Fields_Sub_Tables
    ''' returns for that box's name. It then formats the numeric boxes, locks and clears the key
    ''' boxes, and finally applies the rules for the owner form. The installation type, situation
    ''' and position are filled last because the owner branch can change the values they depend on.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        '######################
        '#### TEXT BOXs ID ####
        '######################
        '#########################
        '#### ID TIPO CONTROLE ###
        '#########################
        Fill_Fields_Value_Default(Txt_Id_Tipo_Local_Eq_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Local_Eq_Seccionador.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Eq_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Eq_Seccionador.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Seccionador.Name))
        Fill_Fields_Value_Default(Txt_Id_Relacao_Corrente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Corrente.Name))
        Fill_Fields_Value_Default(Txt_Id_Situacao_Eq_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Eq_Seccionador.Name))
        Fill_Fields_Value_Default(Txt_Id_Posicao_Eq_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Posicao_Eq_Seccionador.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Controle, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Controle.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Tensao.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Meio_Isolante, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Meio_Isolante.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Capacidade_Interrupcao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Capacidade_Interrupcao.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Capacidade_Elo_Fusivel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Corrente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Corrente.Name))
        Fill_Fields_Value_Default(Txt_Id_Interrupcao_Assimetrica, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Interrupcao_Assimetrica.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao.Name))
        Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name))
        Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name))
        Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name))
        Fill_Fields_Value_Default(Txt_Id_Fabricante, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Fabricante.Name))

        '########################
        '#### TEXT BOXs TOTAL ###
        '########################
        Format_Number_Tag(Txt_Vl_Tipo_Classe_Tensao)
        ' Format_Number_Tag is given each numeric value box so its display follows the box's own
        ' settings rather than a format fixed here.
        Format_Number_Tag(Txt_Vl_Tipo_Capacidade_Interrupcao)
        Format_Number_Tag(Txt_Vl_Tipo_Corrente)
        Format_Number_Tag(Txt_Vl_Interrupcao_Assimetrica)
        Format_Number_Tag(Txt_Tempo_Religamento)
        Format_Number_Tag(Txt_Qt_Fases)

        '###########################
        '#### DATE TIME PICKERs ####
        '###########################
        Dtp_Dt_Compra.Enabled = False

        '###########################
        '#### TEXT BOXs KEYs ####
        '###########################
        'Por default sempre que inicializar, somente cliques no botao LOCALIZA SUPORTE
        Txt_Id_Un_Seccionador.ReadOnly = True
        ' Boxes set to ReadOnly stay focusable and their text can still be selected, while the
        ' transformer, reactive compensator and installation type boxes are disabled outright. The
        ' owner branch below unlocks only the disconnector unit box.
        Txt_Id_Un_Transformador.Enabled = False
        Txt_Id_Un_Regulador.ReadOnly = True
        Txt_Id_Un_Compensador_Reativo.Enabled = False
        Txt_Id_Subestacao.ReadOnly = True
        Txt_Id_Alimentador.ReadOnly = True
        Txt_Id_Regiao.ReadOnly = True
        Txt_Id_Tipo_Instalacao.Enabled = False

        'Inicializa chaves
        Txt_Id_Un_Seccionador.Text = CO_Id_Without_Connector
        ' Every key starts at CO_Id_Without_Connector. Later checks compare numeric text against
        ' this same constant to decide whether a key is still unset.
        Txt_Id_Un_Transformador.Text = CO_Id_Without_Connector
        Txt_Id_Un_Regulador.Text = CO_Id_Without_Connector
        Txt_Id_Un_Compensador_Reativo.Text = CO_Id_Without_Connector
        Txt_Id_Subestacao.Text = CO_Id_Without_Connector
        Txt_Id_Alimentador.Text = CO_Id_Without_Connector
        Txt_Id_Regiao.Text = CO_Id_Without_Connector
        Txt_Id_Tipo_Instalacao.Text = CO_Id_Without_Connector

        'Inicializa Campos Do Form Conforme o Tipo
        If Not Owner Is Nothing Then
            ' The owner is matched by type name, so only the movement form enters this branch.
            ' With no owner or any other owner, the method goes straight to the installation type.
            If Owner.Name = GetType(Frm_Movimento_Eq_Seccionador_Dmv).Name Then
                With icls_Parameters_Forms
                    ' Reads the owner's control named "Txt_Id_Eq_Seccionador" plus the Rule_Alias
                    ' suffix, or with no suffix when Rule_Alias is Nothing. For example, an alias
                    ' of "_2" reads "Txt_Id_Eq_Seccionador_2".
                    If Not IsNothing(icls_Parameters_Forms) Then Txt_Id.Text = CStr(Get_Value_Field_Id(Owner, CStr("Txt_Id_Eq_Seccionador" & IIf(IsNothing(.Rule_Alias), "", .Rule_Alias))))
                End With

                ' Text that is not numeric is treated as 0, so CDbl never receives text it cannot
                ' convert. The new-record path runs when the owner's id equals
                ' CO_Id_Without_Connector; any other id loads that record in the Else branch.
                If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = CO_Id_Without_Connector Then
                    'Carrega Suporte
                    Call Search_Eq_Disconnector_Old(Get_Value_Field_Id(Owner, "Txt_Id_Eq_Seccionador_Old"), CO_Navigate_Broad)

                    'Inicializa Controle Dos Registros
                    idbl_ctrl_ids = 0

                    'Retira Detalhamento
                    Txt_Id.Text = CO_Id_Without_Connector

                    'Retira Detalhamento
                    If Get_Value_Field_Id(Owner, "Txt_Id_Tipo_Pnt_Movimento") = Id_Type_Pnt_Moviment_Project Then
                        ' Both cases put the equipment in reserve. Only the position differs: a
                        ' project movement gets the installation-preview position, and any other
                        ' movement gets the warehouse position.
                        Txt_Id_Situacao_Eq_Seccionador.Text = CStr(Id_Eq_Disconnector_Situation_In_Reserve)
                        Txt_Id_Posicao_Eq_Seccionador.Text = CStr(Id_Eq_Disconnector_Position_Installation_Preview)
                    Else
                        Txt_Id_Situacao_Eq_Seccionador.Text = CStr(Id_Eq_Disconnector_Situation_In_Reserve)
                        Txt_Id_Posicao_Eq_Seccionador.Text = CStr(Id_Eq_Disconnector_Position_Warehouse)
                    End If

                    'Inicializa Barra de Ferramentas
                    Rule_Inicialize_Tools_Bars_Set_New(Tsp_Barra_Opcoes)

                    'Inicializa Datas
                    Dtp_Dt_Retirado.Checked = False
                    ' Removal and deactivation dates are unchecked and locked, because a new
                    ' record cannot have them yet.
                    Dtp_Dt_Retirado.Enabled = False

                    Dtp_Dt_Desativacao.Checked = False
                    Dtp_Dt_Desativacao.Enabled = False

                    Dtp_Dt_Instalacao.Checked = True
                    Dtp_Dt_Instalacao.Enabled = True
                    ' The installation date is copied from the owner's Dtp_Dt_Instalacao. The
                    ' capitalisation date is then copied from it, so these two assignments must
                    ' stay in this order.
                    Dtp_Dt_Instalacao.Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Instalacao")

                    Dtp_Dt_Imobilizacao.Checked = True
                    Dtp_Dt_Imobilizacao.Enabled = True
                    Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value

                    'Inicializa Valores Padrao
                    Txt_Id_Un_Seccionador.Text = CO_Id_Without_Connector
                    ' Unlocks the disconnector unit box and its search, navigation and
                    ' registration buttons for the new record. This overrides the ReadOnly setting
                    ' applied at the top of the method.
                    Txt_Id_Un_Seccionador.Enabled = True
                    Txt_Id_Un_Seccionador.ReadOnly = False
                    Txt_Id_Un_Seccionador.TabStop = True
                    Btn_Localiza_Un_Seccionador.Enabled = True
                    Btn_Reg_Pri_Un_Seccionador.Enabled = True
                    Btn_Reg_Ant_Un_Seccionador.Enabled = True
                    Btn_Reg_Prox_Un_Seccionador.Enabled = True
                    Btn_Reg_Ult_Un_Seccionador.Enabled = True
                    Btn_Cadastro_Un_Seccionador.Enabled = True
                Else
                    'Traz Valores Do Suporte Da Tela Anterior
                    Call Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)

                    'Ajusta Visibilidade Do Botões Dos Toos Bars
                    Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)

                    ' The Else path only opens unit entry again for a project movement (Id_Project
                    ' > 0) whose loaded record has no disconnector unit yet. A record that already
                    ' has a unit keeps the locked state from the top of the method.
                    With icls_Parameters_Forms
                        If Not IsNothing(icls_Parameters_Forms) Then
                            If .Id_Project > 0 Then
                                ' Uses the same non-numeric-as-0 guard as the id check, so a blank
                                ' unit box counts as 0 before it is compared with
                                ' CO_Id_Without_Connector.
                                If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) = CO_Id_Without_Connector Then
                                    'Libera Inclusao De Detalhamento
                                    Txt_Id_Un_Seccionador.ReadOnly = False
                                    Txt_Id_Un_Seccionador.TabStop = True
                                    Btn_Localiza_Un_Seccionador.Enabled = True
                                    Btn_Reg_Pri_Un_Seccionador.Enabled = True
                                    Btn_Reg_Ant_Un_Seccionador.Enabled = True
                                    Btn_Reg_Prox_Un_Seccionador.Enabled = True
                                    Btn_Reg_Ult_Un_Seccionador.Enabled = True
                                    Btn_Cadastro_Un_Seccionador.Enabled = True

                                    '08/09/2019
                                    Dtp_Dt_Instalacao.Checked = True
                                    Dtp_Dt_Instalacao.Enabled = True
                                    ' Here the installation date comes from the movement date in
                                    ' the parameters, not from the owner's date picker as in the
                                    ' new-record path.
                                    Dtp_Dt_Instalacao.Value = .Dt_Movimento
                                    Dtp_Dt_Imobilizacao.Checked = True
                                    Dtp_Dt_Imobilizacao.Enabled = True

                                    ' Copied after the installation date has been assigned, so
                                    ' capitalisation always matches the installation value set
                                    ' just above.
                                    Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
                                End If
                            End If
                        End If
                    End With
                End If
            End If
        End If

        '###############################
        '#### TEXT BOXs ID TIPO INST####
        '###############################
        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)))
        ' The installation type is worked out from the table name and the current region id, with
        ' non-numeric text treated as 0. Because this runs after the owner branch, it sees
        ' whatever region that branch left in Txt_Id_Regiao. The result is then passed through
        ' Fill_Fields_Value_Default with extra arguments that differ from the plain calls above.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name))

        '##################################
        '#### TEXT BOXs ID TPOS EQUIPS ####
        '##################################
        Fill_Fields_Value_Default(Txt_Id_Situacao_Eq_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Eq_Seccionador.Name))
        ' Situation and position go through Fill_Fields_Value_Default a second time, after the
        ' owner branch may have rewritten their ids. The fill therefore matches the final values,
        ' not the ones set at the top of the method.
        Fill_Fields_Value_Default(Txt_Id_Posicao_Eq_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Posicao_Eq_Seccionador.Name))

    End Sub
#End Region

#Region "Load"
    ''' <summary>
    ''' Takes the owner's icon. For owners whose name contains CO_Form_List_Prefix, it centres the
    ''' form on the owner and moves it 30 pixels lower. With no criterion, the toolbar gets its
    ''' default registration labels; with a criterion, the id box is disabled. If idbl_ctrl_ids is
    ''' positive, that record is loaded. When the owner is the movement form, Novo is clicked
    ''' automatically.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Seccionador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Form Owner
        If Not Owner Is Nothing Then
            'Atribui O Icone
            Me.Icon = Owner.Icon

            'Carrega Posicao Form
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                ' The offset is applied after centring, so the form sits 30 pixels below the
                ' owner's centre.
                Me.Top = Me.Top + 30
            End If
        End If

        'Evento De Load Controls ToolStrip
        'Inicializa Barra Opcoes
        If Len(Trim(istr_criterion_owner)) = 0 Then
            'Inicializa Nome Registro Como Padrao
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'Desativa Campo Da Barra
            Txt_Id.Enabled = False
        End If

        'Carrega Registro Selecionado
        If idbl_ctrl_ids > 0 Then Localizar(idbl_ctrl_ids, CO_Navigate_Broad)

        'Clica Novo
        If Not Owner Is Nothing Then
            ' Repeats the owner type check used in Initialize_Value_Default, so only the movement
            ' form triggers the automatic Novo click.
            If Owner.Name = GetType(Frm_Movimento_Eq_Seccionador_Dmv).Name Then
                'Aciona Botao Novo
                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            End If
        End If
    End Sub
#End Region

#Region "Form Closed"
    ''' <summary>
    ''' Runs after FormClosing has asked the owner to remove this form from its list. The owner is
    ''' raised first and the form is then disposed, so nothing should touch this instance after this
    ''' handler.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Seccionador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'Reposiciona Form Selecionado

        'Fecha Um Determinado Form Do Controle Da Lista
        If Not Owner Is Nothing Then Owner.BringToFront()

        'Libera Memoria
        Me.Dispose()
    End Sub
#End Region

#Region "Form Closing"
    ''' <summary>
    ''' Calls back into the owner through late binding. The method named in Method_Exclude_Form_List
    ''' is invoked on the owner with this form as its argument. A name that is Nothing or blank
    ''' skips the call. A name the owner does not have makes CallByName raise a
    ''' MissingMemberException while the form is closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Seccionador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Remove  Formulario Controle Do ToolBar
        If Not Owner Is Nothing AndAlso Not IsNothing(icls_Parameters_Forms) Then
            If Not icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing Then
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
#End Region

#Region "Key UP"
    ''' <summary>
    ''' Ctrl plus an arrow key moves to the first, previous, next or last record, and Ctrl+F3 runs
    ''' Localizar. Alt and Shift combinations are ignored. Each button is clicked only if it is
    ''' enabled, and Localizar must also be visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Seccionador_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        'Teclas Com Control
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up 'Primeiro Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left 'Registro Anterior
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right 'Proximo Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down 'Ultimo Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 'Localiza Discipline
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
#End Region

#Region "Key Down"
    Private Sub Frm_Cadastro_Eq_Seccionador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Teclas Com Control
        If e.Control Then
            ' ibln_control_search stays False while a shortcut's button click runs and is set back
            ' to True once the Select ends. Any handler fired by PerformClick therefore sees it as
            ' False.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    ' Ctrl+A and Ctrl+B are consumed with no action, so the focused control never
                    ' receives them.
                    e.SuppressKeyPress = True
                Case Keys.N 'Cria Um Novo Registro Zerando Os Campos
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar Registro Corrente
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Elimina Um Registro(Detalhamento)
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P 'Inicializar Valores Default
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Fechar Form Ou Criar Novo Cadastro
                    e.SuppressKeyPress = True
                    ' Ctrl+F works like Escape: when Fechar is disabled it creates a new record
                    ' through Novo, and otherwise it closes the form.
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
        Else
            ' Unmodified keys map to toolbar actions: F2 is Novo, F3 Localizar, F6 Salvar, F7
            ' Imprimir, F8 Excluir, and Escape closes or creates a record. F5, F11 and F12 are
            ' consumed with no action.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 'Novo Cadastro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 'Localiza Discipline
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 'Elimina Um Registro(Detalhamento)
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar Form Ou Criar Registro
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            'Direciona Para o Controle Esc e executa a funcao zerar a textbox identificador
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is raised before focus moves, so the Validating or Leave
                        ' handlers that SelectNextControl triggers see ibln_control_search as
                        ' True.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Enter moves forward to the next tab-stop control, including nested
                        ' children. Because wrap is False, focus stays on the last control instead
                        ' of returning to the first.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                    Case Keys.F10
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Botoes Barra Ferramentas"
#Region "Fechar Form"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Close raises FormClosing and then FormClosed, so the owner callback and disposal above
        ' both run from this click.
        Me.Close()
    End Sub
#End Region

#End Region

End Class
