' Sets up a transformer equipment registration form: default field values, its load and close
' behavior, and keyboard shortcuts that drive the toolbar. When the form opens, Load may look up a
' stored id and then, if the owner is the transformer movement form, clicks the New button. The
' New click handler calls Initialize_Value_Default, which fills lookup defaults, formats numeric
' fields and locks the unit fields. When the owner is the movement form, it then either prepares a
' new record or loads the id the owner supplies. The key handlers and the close handlers all act
' by clicking toolbar buttons or calling back into the owning form.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Eq_Transformador
    Inherits Form

#Region "Basic"

    ''' <summary>
    ''' Fills default values for a new record in a fixed order: lookup fields first, then numeric
    ''' formatting, then unit locking, then the movement-form setup, and last the installation type,
    ''' situation and position. The situation and position defaults come after the movement block so
    ''' that ids written there are already in the text boxes.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        ' Ten lookup fields use the same call pattern and differ only in the control passed. Every
        ' one passes the control's own Name and the same flag set, so changing the flags for one
        ' field changes only that field.
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Eq_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Eq_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Ligacao_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Ligacao_Nucleo, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Nucleo.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Ligacao_Ventilacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Ventilacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Tap, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tap.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Fabricante, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Fabricante.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Protecao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Protecao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Comutacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Comutacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Perdas_Trafo, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Perdas_Trafo.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Technical Information
        Format_Number_Tag(Txt_Vl_Tipo_Classe_Tensao)
        Format_Number_Tag(Txt_Vl_Tipo_Potencia_Aparente)
        Format_Number_Tag(Txt_Vl_Tipo_Tensao_Primaria)
        Format_Number_Tag(Txt_Vl_Tipo_Tensao_Secundaria)
        Format_Number_Tag(Txt_Vl_Tipo_Tensao_Terciaria)
        Format_Number_Tag(Txt_Vl_R)
        Format_Number_Tag(Txt_Vl_Xhl)
        Format_Number_Tag(Txt_Vl_Xht)
        Format_Number_Tag(Txt_Vl_Xlt)
        Format_Number_Tag(Txt_Vl_Impedancia)
        Format_Number_Tag(Txt_Pw_Ferro)
        Format_Number_Tag(Txt_Pw_Cobre)
        Format_Number_Tag(Txt_Massa)

        ' The unit field and its six buttons start locked. The movement branches below unlock them
        ' only when no unit id is present, so the default is no editing of the linked unit.
        Txt_Id_Un_Transformador.ReadOnly = True
        Txt_Id_Un_Transformador.TabStop = False
        Btn_Localiza_Un_Transformador.Enabled = False
        Btn_Reg_Pri_Un_Transformador.Enabled = False
        Btn_Reg_Ant_Un_Transformador.Enabled = False
        Btn_Reg_Prox_Un_Transformador.Enabled = False
        Btn_Reg_Ult_Un_Transformador.Enabled = False
        Btn_Cadastro_Un_Transformador.Enabled = False

        'Begin Source Movimentation
        If Not Me.Owner Is Nothing Then
            ' The branch runs only when the owner's Name equals the class name of
            ' Frm_Movimento_Eq_Transformador_Dmv. Owners with any other name skip the whole
            ' movement setup.
            If Me.Owner.Name = GetType(Frm_Movimento_Eq_Transformador_Dmv).Name Then

                With icls_Parameters_Forms

                    'Equipment
                    If Not IsNothing(icls_Parameters_Forms) Then
                        ' The owner field name is "Txt_Id_Eq_Transformador" with Rule_Alias
                        ' appended when it is set. For example, an alias of "_2" reads
                        ' "Txt_Id_Eq_Transformador_2", and a Nothing alias reads the plain name.
                        Txt_Id.Text = Get_Value_Field_Id(Me.Owner, "Txt_Id_Eq_Transformador" & IIf(IsNothing(.Rule_Alias), "", .Rule_Alias))
                    End If

                    ' A non-numeric id is treated as 0 before CDbl, so "" or "abc" takes the
                    ' new-record path. A value such as "15" takes the Else path and loads record
                    ' 15.
                    If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then

                        ' Searches using the owner's Txt_Id_Eq_Transformador_Old value before the
                        ' id is reset. Txt_Id is written after this call, so the field ends at "0"
                        ' whatever the search does to it.
                        Search_Eq_Transformer_Old(Get_Value_Field_Id(Me.Owner, "Txt_Id_Eq_Transformador_Old"), CO_Navigate_Broad)

                        ' Clears the stored record id that the Load handler tests before calling
                        ' Localizar.
                        idbl_ctrl_ids = 0

                        Txt_Id.Text = "0"

                        ' Both branches set the same situation id. Only the position differs: a
                        ' project movement type gets the installation-preview position, and any
                        ' other type gets the warehouse position.
                        If Get_Value_Field_Id(Me.Owner, "Txt_Id_Tipo_Pnt_Movimento") = Id_Type_Pnt_Moviment_Project Then
                            Txt_Id_Situacao_Eq_Transformador.Text = Id_Eq_Transformer_Situation_In_Reserve
                            Txt_Id_Posicao_Eq_Transformador.Text = Id_Eq_Transformer_Position_Installation_Preview
                        Else
                            Txt_Id_Situacao_Eq_Transformador.Text = Id_Eq_Transformer_Situation_In_Reserve
                            Txt_Id_Posicao_Eq_Transformador.Text = Id_Eq_Transformer_Position_Warehouse
                        End If

                        Rule_Inicialize_Tools_Bars_Set_New(Tsp_Barra_Opcoes)

                        ' A new equipment record starts with the removal and deactivation dates
                        ' unchecked and disabled, so those dates cannot be entered at this point.
                        Dtp_Dt_Retirado.Checked = False
                        Dtp_Dt_Retirado.Enabled = False
                        Dtp_Dt_Desativacao.Checked = False
                        Dtp_Dt_Desativacao.Enabled = False

                        Dtp_Dt_Instalacao.Checked = True
                        Dtp_Dt_Instalacao.Enabled = True
                        ' The installation date is copied from the owner's Dtp_Dt_Instalacao. The
                        ' immobilization date then mirrors it, so both dates start equal.
                        Dtp_Dt_Instalacao.Value = Get_Value_Field_Date(Me.Owner, "Dtp_Dt_Instalacao")

                        Dtp_Dt_Imobilizacao.Checked = True
                        Dtp_Dt_Imobilizacao.Enabled = True
                        Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value

                        'Equipment
                        Txt_Id_Un_Transformador.Text = "0"
                        Txt_Id_Un_Transformador.Enabled = True
                        Txt_Id_Un_Transformador.ReadOnly = False
                        Txt_Id_Un_Transformador.TabStop = True
                        Btn_Localiza_Un_Transformador.Enabled = True
                        Btn_Reg_Pri_Un_Transformador.Enabled = True
                        Btn_Reg_Ant_Un_Transformador.Enabled = True
                        Btn_Reg_Prox_Un_Transformador.Enabled = True
                        Btn_Reg_Ult_Un_Transformador.Enabled = True
                        Btn_Cadastro_Un_Transformador.Enabled = True

                    Else
                        ' An id came from the owner, so the record is loaded and the toolbar is
                        ' set up from istr_criterion_owner instead of the new-record toolbar.
                        Call Localizar(Txt_Id.Text, CO_Navigate_Broad)
                        Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)

                        If Not IsNothing(icls_Parameters_Forms) Then
                            With icls_Parameters_Forms
                                ' Only for a positive project id whose loaded record has no unit
                                ' (a non-numeric or zero unit id): the unit controls are unlocked.
                                ' The installation and immobilization dates are then taken from
                                ' the parameters' Dt_Movimento rather than from the owner form.
                                If .Id_Project > 0 Then
                                    If CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) = 0 Then
                                        Txt_Id_Un_Transformador.ReadOnly = False
                                        Txt_Id_Un_Transformador.TabStop = True
                                        Btn_Localiza_Un_Transformador.Enabled = True
                                        Btn_Reg_Pri_Un_Transformador.Enabled = True
                                        Btn_Reg_Ant_Un_Transformador.Enabled = True
                                        Btn_Reg_Prox_Un_Transformador.Enabled = True
                                        Btn_Reg_Ult_Un_Transformador.Enabled = True
                                        Btn_Cadastro_Un_Transformador.Enabled = True

                                        Dtp_Dt_Instalacao.Checked = True
                                        Dtp_Dt_Instalacao.Enabled = True
                                        Dtp_Dt_Instalacao.Value = .Dt_Movimento

                                        Dtp_Dt_Imobilizacao.Checked = True
                                        Dtp_Dt_Imobilizacao.Enabled = True
                                        Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
                                    End If
                                End If
                            End With
                        End If

                    End If
                End With

            End If
        End If
        'End Source Movimentation

        'Installation Type
        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0))
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name), Nothing, "")

        Call Fill_Fields_Value_Default(Txt_Id_Situacao_Eq_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Eq_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Posicao_Eq_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Posicao_Eq_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")

    End Sub

    ''' <summary>
    ''' Takes the owner's icon. When the owner's name contains CO_Form_List_Prefix, the form is
    ''' centered on the owner and shifted 30 pixels down, so it does not fully cover the list.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Transformador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' An empty owner criterion applies the default button registration. Otherwise Txt_Id is
        ' disabled, so the id shown cannot be changed by hand.
        If istr_criterion_owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A positive stored id is loaded before the movement check below. When the owner is the
        ' movement form, the New click that follows then runs on top of it.
        If idbl_ctrl_ids > 0 Then Call Localizar(idbl_ctrl_ids, CO_Navigate_Broad)

        'Begin Source Movimentation
        If Not Me.Owner Is Nothing Then
            If Me.Owner.Name = GetType(Frm_Movimento_Eq_Transformador_Dmv).Name Then
                ' Opening from the movement form goes straight into the New flow, which runs
                ' Initialize_Value_Default through the New click handler.
                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            End If
        End If
        'End Source Movimentation

    End Sub

    ''' <summary>
    ''' Returns focus to the owner and then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Transformador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' Calls back into the owner by name through late binding, passing this form. This happens only
    ''' when a method name is set and is not blank. A name the owner lacks fails at run time, not at
    ''' compile time.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Transformador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not Me.Owner Is Nothing Then
            If Not icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing Then
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    CallByName(Me.Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key (without Alt or Shift) moves through records through the First,
    ''' Previous, Next and Last buttons, and Ctrl+F3 opens Find. A button is clicked only when it is
    ''' enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Transformador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' As with any form-level key handler, it sees keys typed in child controls only when the
    ''' form's KeyPreview is on. ibln_control_search is False while a shortcut runs and is set back
    ''' to True afterward.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Transformador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Ctrl shortcuts are handled here without checking Alt or Shift, unlike the non-Ctrl
        ' branch. For example, Ctrl+Shift+S still clicks Save.
        If e.Control = True Then

            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                    End If
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                ' Ctrl+B is swallowed and does nothing. Ctrl with C, D, G, H, M or O matches a
                ' case but neither acts nor suppresses the key.
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F, like Escape below, clicks Close when Close is enabled. When Close is
                ' disabled, it clicks New instead, if New is enabled and visible.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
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
            If e.Alt = False AndAlso e.Shift = False Then

                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F4 and F9 have no action and are not suppressed. F11 and F12 are suppressed
                    ' with no action.
                    Case Keys.F4
                    Case Keys.F5
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                        End If
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F9
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter moves focus forward to the next control that has a tab stop, including
                    ' nested controls, and stops at the last control instead of wrapping.
                    ' ibln_control_search is set True before the focus change.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select

                ibln_control_search = True

            End If
        End If


    End Sub

    ''' <summary>
    ''' Closing runs FormClosing (the owner callback) and then FormClosed (bring the owner to front,
    ''' then dispose).
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the default button registration for the New button's caption, then branches on the
    ''' caption of the clicked item.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is lower-cased and its ampersand mnemonics are removed before the
        ' comparison, so "&Novo" compares as "novo". If the result differs from CO_Rule_New,
        ' defaults are loaded and focus goes to the description field. Otherwise focus goes to the
        ' id field.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            ibln_ctrl_new = True

            Call Initialize_Value_Default()

            If Txt_Descricao.Enabled = True Then
                Txt_Descricao.Focus()
            End If
        Else
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        End If

    End Sub

#End Region

End Class
