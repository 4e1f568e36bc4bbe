' Event handlers for a medium-voltage segment registration form, covering load, closing, keyboard
' shortcuts, the Close and New toolbar buttons, and the filling of default values. Load sets the
' icon and position, prepares the toolbar and sets whether the notable-point fields can be edited.
' It then locates a record if idbl_ctrl_ids is set and, when the owner is
' Frm_Movimento_Segmento_Media_Tensao_Dmv, clicks New, which runs Initialize_Value_Default.
' Keyboard shortcuts call PerformClick on a toolbar button only when that button is enabled, and
' most also require it to be visible. The handlers share the form-level state
' icls_Parameters_Forms, istr_criterion_owner, idbl_ctrl_ids, ibln_control_search and
' ibln_ctrl_new.
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits Form

    ''' <summary>
    ''' Fills each lookup field with its default through Fill_Fields_Value_Default. When the owner
    ''' is the Dmv movement form, it also sets up a new segment copied from the owner's old segment,
    ''' or reloads the owner's existing segment. The installation type and situation lookups are
    ''' filled last because the branches above can change the region and situation ids they depend
    ''' on.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Fill_Fields_Value_Default(Txt_Id_Tipo_Trecho_Segmento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Trecho_Segmento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Natureza_Segmento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Natureza_Segmento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Jumper_Segmento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Jumper_Segmento.Name, True, "", True, True, False, False, ""), Nothing, "")

        Fill_Fields_Value_Default(Txt_Id_Segmento_Condutor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Segmento_Condutor.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")

        ' The connection id must be written before the next line because the lookup's filter is
        ' built from this text, so "3" produces the filter "id = 3" when reading qt_fases.
        Txt_Id_Tipo_Fase_Conexao.Text = 3
        Txt_Id_Tipo_Fases_Polos.Text = Get_Value_Field_Table("qt_fases", CO_Table_Tipo_Fase_Conexao, "id = " + Txt_Id_Tipo_Fase_Conexao.Text, 0, Integracao.BD_Falcon, False, False)
        ' Both phase fields are filled only after their ids are set, so the defaults resolve
        ' against the ids just assigned.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name, True, "", True, True, False, False, ""), Nothing, "")

        ' Applies number formatting to the length, weight, distance and node-coordinate boxes.
        Format_Number_Tag(Txt_Vl_Comprimento)
        Format_Number_Tag(Txt_Vl_Comprimento_Extra)
        Format_Number_Tag(Txt_Vl_Total_Comprimento)
        Format_Number_Tag(Txt_Vl_Total_Kg_Fase)
        Format_Number_Tag(Txt_Vl_Total_Kg_Neutro)

        Format_Number_Tag(Txt_Distancia)
        Format_Number_Tag(Txt_F_Nox)
        Format_Number_Tag(Txt_F_Noy)
        Format_Number_Tag(Txt_S_Nox)
        Format_Number_Tag(Txt_S_Noy)

        ' Only a Dmv movement owner supplies values. With any other owner, or no owner, only the
        ' field defaults above and the installation and situation fills below run.
        If Not Me.Owner Is Nothing Then
            If Me.Owner.Name = GetType(Frm_Movimento_Segmento_Media_Tensao_Dmv).Name Then
                With icls_Parameters_Forms
                    If Not IsNothing(icls_Parameters_Forms) Then
                        ' The owner's control name gets the Rule_Alias suffix. When Rule_Alias is
                        ' Nothing, IIf gives "", so the name read is plain
                        ' "Txt_Id_Segmento_Media_Tensao".
                        Txt_Id.Text = Get_Value_Field_Id(Owner, "Txt_Id_Segmento_Media_Tensao" & IIf(IsNothing(.Rule_Alias), "", .Rule_Alias))
                    End If
                End With

                ' A blank or non-numeric id counts as 0, which means the owner has no current
                ' segment. The form is then filled from the owner's old segment and set up as a
                ' new record.
                If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then

                    Localizar_Segmento_Media_Tensao_Old(Get_Value_Field_Id(Owner, "Txt_Id_Segmento_Media_Tensao_Old"), CO_Navigate_Broad)
                    ' Both ids are reset to zero after the copy, so the form no longer carries the
                    ' id of the old segment it was filled from.
                    idbl_ctrl_ids = 0

                    Txt_Id.Text = "0"

                    ' The situation follows the owner's movement point type: the project type
                    ' gives the project situation, and any other value gives the construction
                    ' situation.
                    If Get_Value_Field_Id(Owner, "Txt_Id_Tipo_Pnt_Movimento") = Id_Type_Pnt_Moviment_Project Then
                        Txt_Id_Situacao_Segmento_Media_Tensao.Text = Id_Segment_Medium_Voltage_Situation_Project
                    Else
                        Txt_Id_Situacao_Segmento_Media_Tensao.Text = Id_Segment_Medium_Voltage_Situation_Construction
                    End If

                    Txt_Vl_Comprimento.ReadOnly = False

                    Rule_Inicialize_Tools_Bars_Set_New(Tsp_Barra_Opcoes)

                    ' For a new segment, the removal and deactivation dates are cleared and
                    ' locked. The installation date is taken from the owner, and the
                    ' immobilization date copies it.
                    Dtp_Dt_Retirado.Checked = False : Dtp_Dt_Retirado.Enabled = False
                    Dtp_Dt_Desativacao.Checked = False : Dtp_Dt_Desativacao.Enabled = False

                    Dtp_Dt_Instalacao.Checked = True : Dtp_Dt_Instalacao.Enabled = True
                    Dtp_Dt_Instalacao.Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Instalacao")

                    Dtp_Dt_Imobilizacao.Checked = True : Dtp_Dt_Imobilizacao.Enabled = True
                    Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value

                    ' A node button is in the tab order only when its notable point id is above 0.
                    ' For example, "12" gives True, while "" becomes 0 and gives False.
                    Btn_No_Fonte.TabStop = CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0
                    Btn_No_Carga.TabStop = CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0

                    ' The Dmv segment and removal buttons stay disabled while the record is new.
                    Btn_Segmento_Media_Tensao_Dmv.Enabled = False
                    Btn_Retirar_Segmento_Media_Tensao_Dmv.Enabled = False

                Else

                    ' The owner already has a segment id, so that record is loaded and the toolbar
                    ' is set up according to istr_criterion_owner.
                    Localizar(Txt_Id.Text, CO_Navigate_Broad)
                    Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)

                    Txt_Vl_Comprimento.ReadOnly = False
                    Txt_Vl_Comprimento.TabStop = True

                End If
            End If
        End If

        ' The installation type comes from the region rule for this table. A blank or non-numeric
        ' region is passed as 0.
        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0))

        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Situacao_Segmento_Media_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Segmento_Media_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")
    End Sub

    ''' <summary>
    ''' Runs once when the form opens. Steps that need the owner check for Nothing first, so the
    ''' form also loads without an owner.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Media_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' List forms are recognised by CO_Form_List_Prefix in their name. The form is centered
            ' over such an owner and then moved down 30 pixels.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion, the default registration buttons are applied. With a criterion,
        ' the record is fixed by the owner, so the id field is disabled.
        If istr_criterion_owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' When both first-node coordinates are 0 or non-numeric (for example "0" and ""), the
        ' first notable point can be typed in and the coordinate boxes leave the tab order.
        ' Otherwise the point is read-only, shown in ButtonFace grey, and tabbing moves through
        ' the coordinates.
        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0 Then
            Txt_Id_Ponto_Notavel_1.ReadOnly = False
            Txt_Id_Ponto_Notavel_1.BackColor = SystemColors.Window
            Txt_Id_Ponto_Notavel_1.TabStop = True

            Txt_F_Nox.TabStop = False
            Txt_F_Noy.TabStop = False
        Else
            Txt_Id_Ponto_Notavel_1.ReadOnly = True
            Txt_Id_Ponto_Notavel_1.BackColor = SystemColors.ButtonFace
            Txt_Id_Ponto_Notavel_1.TabStop = False

            Txt_F_Nox.TabStop = True
            Txt_F_Noy.TabStop = True
        End If

        ' Same rule for the second node, using Txt_S_Nox and Txt_S_Noy to control
        ' Txt_Id_Ponto_Notavel_2.
        If CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) = 0 Then
            Txt_Id_Ponto_Notavel_2.ReadOnly = False
            Txt_Id_Ponto_Notavel_2.BackColor = SystemColors.Window
            Txt_Id_Ponto_Notavel_2.TabStop = True

            Txt_S_Nox.TabStop = False
            Txt_S_Noy.TabStop = False
        Else
            Txt_Id_Ponto_Notavel_2.ReadOnly = True
            Txt_Id_Ponto_Notavel_2.BackColor = SystemColors.ButtonFace
            Txt_Id_Ponto_Notavel_2.TabStop = False

            Txt_S_Nox.TabStop = True
            Txt_S_Noy.TabStop = True
        End If

        ' A positive idbl_ctrl_ids makes the form open on that record, and TurnOff is then called.
        If idbl_ctrl_ids > 0 Then

            Localizar(idbl_ctrl_ids, CO_Navigate_Broad)
            TurnOff()

        End If

        If Not Me.Owner Is Nothing Then
            If Me.Owner.Name = GetType(Frm_Movimento_Segmento_Media_Tensao_Dmv).Name Then
                ' This click runs Tsp_Barra_Opcoes_Tsb_Novo_Click, so with a Dmv owner,
                ' Initialize_Value_Default may run at this point, after the checks above.
                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            End If
        End If

        ' The neutral setting is read from the "configuracoes" table of BD_Falcon, with False
        ' passed as the default.
        ibln_medium_voltage_neutral = Get_Config("media.tensao.neutro", False, Integracao.BD_Falcon, "configuracoes")

    End Sub

    ''' <summary>
    ''' After closing, the owner is brought back to the front and the form disposes itself.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Media_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' MethodRevertAll runs before the owner is notified.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Media_Tensao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MethodRevertAll()

        If Not Me.Owner Is Nothing Then
            With icls_Parameters_Forms
                If Not .Method_Exclude_Form_List Is Nothing Then
                    If .Method_Exclude_Form_List.Trim.Length > 0 Then
                        ' A late-bound call runs the owner's method with the name given in
                        ' Method_Exclude_Form_List and passes this form. The owner must expose a
                        ' public method of that name that accepts the form, or CallByName fails at
                        ' run time.
                        CallByName(Me.Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                    End If
                End If
            End With
        End If

    End Sub


    ''' <summary>
    ''' Ctrl plus an arrow key moves to the first, previous, next or last record, and Ctrl+F3
    ''' searches. Nothing happens if Alt or Shift is also held.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Media_Tensao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If (Not e.Alt) And (Not e.Shift) Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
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
    ''' Maps Ctrl letter keys and plain function keys to toolbar actions. ibln_control_search is
    ''' False while a key is handled and set back to True afterwards. The Ctrl branch does not check
    ''' Alt or Shift.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Media_Tensao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                ' Ctrl+B is swallowed without running any action.
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F and Escape behave the same way. When Close is disabled, New is clicked
                ' instead, but only if New is enabled and visible.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These Ctrl keys have empty cases, so they run nothing and are not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O

            End Select
            ibln_control_search = True

        Else
            If (Not e.Alt) And (Not e.Shift) Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                        ' F11 and F12 start a capture on the source or load node button, but only
                        ' when that button is enabled and visible.
                        If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then Execute_Capture(Btn_No_Fonte)
                    Case Keys.F12
                        e.SuppressKeyPress = True
                        If Btn_No_Carga.Enabled AndAlso Btn_No_Carga.Visible Then Execute_Capture(Btn_No_Carga)
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter moves focus forward through tab-stop controls and wraps past the last
                    ' one. The keypress is suppressed, so the active control never receives it.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4

                    Case Keys.F9
                    Case Keys.F10
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing goes through FormClosing, so the revert and the owner notification run.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rule_Button_Registration_Default runs before the text check, so the check sees the button
    ''' text as that call leaves it. The text is lower-cased and "&amp;" is removed, so "&amp;Novo"
    ''' is compared as "novo". When it differs from CO_Rule_New, the form is marked new, filled with
    ''' defaults, and focus goes to the section type. Otherwise focus goes to the id field if it is
    ''' enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            ibln_ctrl_new = True
            Initialize_Value_Default()

            If Txt_Id_Tipo_Trecho_Segmento.Enabled Then
                Txt_Id_Tipo_Trecho_Segmento.Focus()
                Txt_Id_Tipo_Trecho_Segmento.Select()
                Txt_Id_Tipo_Trecho_Segmento.SelectAll()
            End If
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

End Class
