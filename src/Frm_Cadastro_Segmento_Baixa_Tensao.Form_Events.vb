' Runs a form for registering a low-voltage segment, covering its defaults, its life cycle and its
' keyboard shortcuts. On load it sets the icon, the position and the notable-point fields, and
' then either reloads the record in idbl_ctrl_ids or, when the owner is the movement form, clicks
' New. That click can run Initialize_Value_Default, which fills lookups and formatting and, for a
' movement owner, either reloads the segment whose id comes from the owner or builds a new one
' from the owner's old segment. KeyDown and KeyUp map keys to toolbar buttons, which are clicked
' only when enabled. Closing reverts changes and may call the owner back by method name.
Imports Falcon_Rel
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits Form

    ''' <summary>
    ''' Each lookup field is filled through Fill_Fields_Value_Default with the field set that
    ''' Get_Control_Fields_Sub_Tables builds for that control's name. Number formats are then
    ''' applied. Only a movement-form owner makes it load or prepare a segment, and the installation
    ''' type and situation are filled last for every owner.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        '========================================================================================================================================================
        'Atributos
        '========================================================================================================================================================

        Fill_Fields_Value_Default(Txt_Id_Tipo_Trecho_Segmento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Trecho_Segmento.Name, True, "", True, True, False, False, ""), Nothing, "")
        ' Each of these calls uses the same Get_Control_Fields_Sub_Tables arguments and differs
        ' only in the control passed, so one new lookup field can be added by copying a line.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Natureza_Segmento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Natureza_Segmento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Jumper_Segmento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Jumper_Segmento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Segmento_Condutor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Segmento_Condutor.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Fields
        Txt_Id_Tipo_Fases_Polos.Text = Get_Value_Field_Table("qt_fases", CO_Table_Tipo_Fase_Conexao, "id = " & Txt_Id_Tipo_Fase_Conexao.Text, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        ' The phase count was just read from the connection-phase table using the connection-phase
        ' id filled above. That connection-phase default therefore has to be filled before this
        ' line.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name, True, "", True, True, False, False, ""), Nothing, "")

        '========================================================================================================================================================
        'Formatação
        '========================================================================================================================================================

        'Fields
        Format_Number_Tag(Txt_Vl_Comprimento)
        ' The length and weight totals get the same number formatting as the base length.
        Format_Number_Tag(Txt_Vl_Comprimento_Extra)
        Format_Number_Tag(Txt_Vl_Total_Comprimento)
        Format_Number_Tag(Txt_Vl_Total_Kg_Fase)
        Format_Number_Tag(Txt_Vl_Total_Kg_Neutro)


        ' Distance and both coordinate pairs are formatted too; in the Load handler the F_ pair
        ' goes with notable point 1 and the S_ pair with notable point 2.
        Format_Number_Tag(Txt_Distancia)
        Format_Number_Tag(Txt_F_Nox)
        Format_Number_Tag(Txt_F_Noy)
        Format_Number_Tag(Txt_S_Nox)
        Format_Number_Tag(Txt_S_Noy)


        '========================================================================================================================================================
        'Chamando o Form's
        '========================================================================================================================================================

        'Event
        If Not Owner Is Nothing AndAlso Owner.Name = GetType(Frm_Movimento_Segmento_Baixa_Tensao_Dmv).Name Then 'onwer Form

            'Fields
            With icls_Parameters_Forms
                ' The segment id is read from the owner field named Txt_Id_Segmento_Baixa_Tensao
                ' plus Rule_Alias when one is set. For example, an alias of "_2" reads
                ' Txt_Id_Segmento_Baixa_Tensao_2. Without a parameters object, Txt_Id keeps its
                ' current text.
                If Not IsNothing(icls_Parameters_Forms) Then Txt_Id.Text = Get_Value_Field_Id(Owner, "Txt_Id_Segmento_Baixa_Tensao" & IIf(IsNothing(.Rule_Alias), "", .Rule_Alias))
            End With

            ' A non-numeric or zero id means a new segment. For example, empty text gives 0 and
            ' takes this branch, while "15" reloads record 15 in the Else branch.
            If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then
                ' The owner's old segment is loaded first so the new record starts from its
                ' values. The id and idbl_ctrl_ids are then zeroed, so the form no longer points
                ' at the loaded record.
                Localizar_Segmento_Baixa_Tensao_Old(Get_Value_Field_Id(Owner, "Txt_Id_Segmento_Baixa_Tensao_Old"), CO_Navigate_Broad)

                idbl_ctrl_ids = 0
                Txt_Id.Text = "0"

                ' The situation becomes project when the owner's movement point type equals
                ' Id_Type_Pnt_Moviment_Project, and construction for any other type.
                If Get_Value_Field_Id(Owner, "Txt_Id_Tipo_Pnt_Movimento") = Id_Type_Pnt_Moviment_Project Then
                    Txt_Id_Situacao_Segmento_Baixa_Tensao.Text = Id_Segment_Lower_Voltage_Situation_Project
                Else
                    Txt_Id_Situacao_Segmento_Baixa_Tensao.Text = Id_Segment_Lower_Voltage_Situation_Construction
                End If

                Txt_Vl_Comprimento.ReadOnly = False

                'Tool Strip
                Rule_Inicialize_Tools_Bars_Set_New(Tsp_Barra_Opcoes)

                'Date Time Pick
                Dtp_Dt_Retirado.Checked = False
                ' A new segment starts with no removal or deactivation date, so both pickers are
                ' unchecked and locked.
                Dtp_Dt_Retirado.Enabled = False
                Dtp_Dt_Desativacao.Checked = False
                Dtp_Dt_Desativacao.Enabled = False
                Dtp_Dt_Instalacao.Checked = True
                Dtp_Dt_Instalacao.Enabled = True
                ' The installation date is taken from the owner, and the immobilization date
                ' copies it, so both start equal.
                Dtp_Dt_Instalacao.Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Instalacao")
                Dtp_Dt_Imobilizacao.Checked = True
                Dtp_Dt_Imobilizacao.Enabled = True
                Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value

                'Note Block
                Btn_No_Fonte.TabStop = CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0
                ' Like the source button above, the load button joins the tab order only when
                ' notable point 2 holds a positive id.
                Btn_No_Carga.TabStop = CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0

                'Button
                Btn_Segmento_Baixa_Tensao_Dmv.Enabled = False
                ' Both Dmv buttons stay disabled while the segment is new.
                Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Enabled = False
            Else

                ' Txt_Id is known to be numeric here, so CDbl cannot fail. The toolbar is set from
                ' istr_criterion_owner instead of the new-record layout.
                Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)

                Txt_Vl_Comprimento.ReadOnly = False
                Txt_Vl_Comprimento.TabStop = True

            End If

        End If

        ' This runs for every owner. The installation type comes from the region rule for
        ' istr_table_name, with a non-numeric region treated as 0. The situation lookup is filled
        ' last, so it shows the value set in the movement branch.
        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Situacao_Segmento_Baixa_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Segmento_Baixa_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")


    End Sub

    Private Sub Frm_Cadastro_Segmento_Baixa_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not Owner Is Nothing Then

            'Criando o Icone de Execução da Aplicação
            Me.Icon = Owner.Icon

            ' Only owners whose name contains CO_Form_List_Prefix get the form centered over them
            ' and then moved 30 pixels down.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner) ' Move o Form para o Centro do Form Owner
                Me.Top = Me.Top + 30
            End If

        End If

        'verificando se é uma interface de cadastro ou consulta
        If istr_criterion_owner.Trim.Length = 0 Then
            ' An empty criterion means a plain registration window, so the default button rules
            ' are applied with the Excluir button's text. When a criterion is present, the id box
            ' is locked instead.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        'Notes Block
        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0 Then
            ' When both source coordinates are 0 or non-numeric, notable point 1 is editable and
            ' Tab skips the coordinates. Otherwise point 1 turns read-only with the button-face
            ' color, and the coordinates take the tab stops.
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

        ' The same rule applies to notable point 2. For example, S_Nox "12.5" with S_Noy "0" fails
        ' the both-zero test, so point 2 becomes read-only and the S_ boxes become tab stops.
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

        ' A positive idbl_ctrl_ids means a record id was set before the form loaded, so that
        ' record is reloaded and then TurnOff runs.
        If idbl_ctrl_ids > 0 Then
            Localizar(idbl_ctrl_ids, CO_Navigate_Broad)

            TurnOff()
        End If

        ' A movement-form owner opens the form straight into New. That click may then run
        ' Initialize_Value_Default, depending on the New button's text.
        If Not Owner Is Nothing Then
            If Owner.Name = GetType(Frm_Movimento_Segmento_Baixa_Tensao_Dmv).Name Then

                'Tool Strip
                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

            End If
        End If

    End Sub

    Private Sub Frm_Cadastro_Segmento_Baixa_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        'Não Excluir este Trecho, senão Ocorre Erro na Interface de Listagem, 'pois a Propriedade .DialogResult é Utilizada para Identificar se a Listagem Necessita Atualizar Novamene no Form de Listagem
        If Not Owner Is Nothing Then Owner.BringToFront()

        ' The form disposes itself once closed, so the same instance cannot be shown again.
        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' MethodRevertAll runs on every close, before any owner callback.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Baixa_Tensao_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        Call MethodRevertAll()

        'Chamando Form Onwer's
        If Not Owner Is Nothing Then
            If Not icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing Then
                ' A non-blank method name is invoked late-bound on the owner, passing this form as
                ' the only argument; a blank name skips the call. CallByName raises an error at
                ' run time if the owner has no such public method.
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only Ctrl without Alt or Shift is handled here. Up, Left, Right and Down map to first,
    ''' previous, next and last, and F3 maps to search. The key press is suppressed even when the
    ''' matching button is disabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Baixa_Tensao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control() Then

            'Eventos dos Bntões das Barra de Ferramentas
            If Not e.Alt AndAlso Not e.Shift Then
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
    ''' Ctrl shortcuts and plain function keys click the matching toolbar button only when it is
    ''' enabled and, in most cases, visible. ibln_control_search stays false while the click runs
    ''' and is set back to true afterwards, so any handler the click raises sees it as false.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Baixa_Tensao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control() Then

            'Desativando a Trigger KeyPress
            'Eventos dos Bntões das Barra de Ferramentas
            'Use a tecla Control (Ctrl)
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

                ' Ctrl+B is swallowed with no action. The Ctrl+C, D, G, H, M and O cases below do
                ' nothing and leave the key press unsuppressed.
                Case Keys.B

                    e.SuppressKeyPress = True

                Case Keys.P

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F

                    e.SuppressKeyPress = True

                    ' When Close is disabled, Ctrl+F falls back to New; otherwise it closes the
                    ' form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                    'Button's ===========================================
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            'Ativando a Trigger KeyPress
            ibln_control_search = True

        Else

            ' This branch handles keys pressed without Ctrl, and only when neither Alt nor Shift
            ' is held.
            If Not e.Alt AndAlso Not e.Shift Then

                'Desativando a Trigger KeyPress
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

                        If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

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

                        ' F11 and F12 run Execute_Capture on the source and load buttons, with the
                        ' same Enabled and Visible check used for the toolbar keys.
                        If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then Execute_Capture(Btn_No_Fonte)

                    Case Keys.F12

                        e.SuppressKeyPress = True

                        If Btn_No_Carga.Enabled AndAlso Btn_No_Carga.Visible Then Execute_Capture(Btn_No_Carga)

                    Case Keys.Escape

                        e.SuppressKeyPress = True

                        ' Escape behaves like Ctrl+F: it closes when possible and otherwise starts
                        ' a new record.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter

                        'Ativando a Trigger KeyPress
                        ibln_control_search = True

                        e.SuppressKeyPress = True

                        ' Enter moves focus forward to the next tab stop, including controls
                        ' nested in containers. It does not wrap past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4, F9 and F10 take no action, and their key press is not suppressed.
                    Case Keys.F4

                    Case Keys.F9

                    Case Keys.F10

                End Select

                'Ativando a Trigger KeyPress
                ibln_control_search = True

            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        ' Closing triggers the FormClosing handler and then the FormClosed handler.
        Close()

    End Sub

    ''' <summary>
    ''' The registration rules are applied with the New button's text first. The sender's text,
    ''' lowercased and stripped of "&amp;", is then compared with CO_Rule_New. When they differ, the
    ''' form is flagged new, initialized and focused on the segment type; otherwise focus goes to
    ''' the id box.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Buttom Conf
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Buttom Conf
        If sender.Text.ToString().ToLower.Replace("&", "") <> CO_Rule_New Then

            ibln_ctrl_new = True

            'Função para Inicializar os Campos Formulários
            Initialize_Value_Default()

            ' Focus, Select and SelectAll together leave the segment-type box focused with its
            ' whole text highlighted, ready to be overwritten.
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
