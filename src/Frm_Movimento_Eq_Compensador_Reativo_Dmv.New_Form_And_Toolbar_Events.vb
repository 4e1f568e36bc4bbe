' Records one movement of a reactive compensator equipment on a compensator unit: an install, a
' removal/deactivation or a replacement, tied to a service order, a patrimony period and warehouse
' report data. The constructor stores the movement type, equipment ids, date and order numbers.
' Load checks the user's rights, fills unit fields, adapts the screen to the type and seeds the
' dates. Save checks the data and passes one argument layout per type to
' Mod_Query.Add_Eq_Compensator_Reactive_Dmv. The flag ibln_control_search keeps the LostFocus
' lookups off while Load fills fields, and closing can call back a method on the owner.
Imports Falcon_Rel
Imports ADODB
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class Frm_Movimento_Eq_Compensador_Reativo_Dmv
    Inherits Form

#Region "Variáveis Globais"

    ''' <summary>
    ''' Last id value checked by the LostFocus handler, which runs a lookup only when the typed id
    ''' differs from this value.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Set from the constructor's required id; the optional new id below defaults to 0 when the
    ''' caller omits it.
    ''' </summary>
    Private ilng_id_eq_compensador_reativo_old As Long = 0
    Private ilng_id_eq_compensador_reativo_new As Long = 0

    ''' <summary>
    ''' Compared with CO_Rule_Mov_Eq_Install, _Remove and _Replace; it sets the title suffix, which
    ''' fields are locked, which dates are checked and which argument layout Save sends.
    ''' </summary>
    Private istr_type_mov_eq As String = String.Empty

    ''' <summary>
    ''' Starts True; Load sets it False while it fills fields in code so LostFocus lookups do not
    ''' fire, then sets it back to True at its end.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls by name, passing this form; an
    ''' empty or blank name means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

#End Region

#Region "Load"

    ''' <summary>
    ''' InitializeComponent must run first because the text boxes set below do not exist before it.
    ''' Numeric arguments are turned into text by implicit conversion, so omitted ones show as "0".
    ''' An omitted Dt_Moviment is Date's default (year 1), which Load replaces with server time.
    ''' </summary>
    Public Sub New(ByVal Id_Eq_Compensador_Reativo As Long, _
                   ByVal Type_Mov_Eq As String, _
                   Optional ByVal Id_Eq_Compensador_Reativo_New As Long = 0, _
                   Optional ByVal Dt_Moviment As Date = Nothing, _
                   Optional ByVal Protocol As Double = 0, _
                   Optional ByVal SubProtocol As Integer = 0, _
                   Optional ByVal SequenceOs As Double = 0, _
                   Optional ByVal Method_Exclude_Form_List As String = "")

        InitializeComponent()

        istr_Method_Exclude_Form_List = Method_Exclude_Form_List

        ilng_id_eq_compensador_reativo_old = Id_Eq_Compensador_Reativo
        ilng_id_eq_compensador_reativo_new = Id_Eq_Compensador_Reativo_New

        istr_type_mov_eq = Type_Mov_Eq
        idte_moviment = Dt_Moviment

        ' An omitted SequenceOs gives "0", which Load treats as no order because it looks one up
        ' only when the value is above 0.
        Txt_Sequencia_Os.Text = SequenceOs
        Txt_Id_Os_Comercial.Text = Protocol
        Txt_Id_Sub_Os_Comercial.Text = SubProtocol

    End Sub

    ''' <summary>
    ''' Order matters: rights checks first, then unit fields from the opener chain, Localizar,
    ''' type-specific setup, Regras_Campos, and only then the dates and the order lookup.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Compensador_Reativo_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Server time is read once here and used as the fallback date when no valid movement date
        ' was passed.
        Dim ldte_Agora As Date = Clas_MySQL.Get_Date_Hour_MySQL

        ' The access rule depends on the movement type, so a user can be allowed one kind of
        ' movement and refused another. On refusal the form closes, and Exit Sub skips the rest of
        ' the setup.
        If Not Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then
            MessageBox.Show(Mod_Business_Rules.Message_Mov_Acess_Profile_Denied, _
                            Clas_Main.Default_MessageBox_System, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Exit Sub
        End If

        ' Needs a collaborator row in BD_Falcon whose id_user equals the current user's id;
        ' without one the form closes the same way.
        If Not Mod_Hand.Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador, "`id_user` = " & Clas_Main.Usuario.Id, _
                                             Clas_Main.Integracao.BD_Falcon) Then
            MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator, _
                            Clas_Main.Default_MessageBox_System, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Exit Sub
        End If

        ' From here on, fields are filled in code, so lookups triggered by LostFocus are turned
        ' off.
        ibln_control_search = False

        If Not Owner Is Nothing Then

            Icon = Owner.Icon

            ' Owner.Owner is the form that opened this form's owner. Unit id, installation and
            ' description are copied only when that form is the unit registration form; otherwise
            ' the unit fields stay as they are.
            If Not Owner.Owner Is Nothing Then
                If Owner.Owner.Name = GetType(Frm_Cadastro_Un_Compensador_Reativo).Name Then
                    Txt_Id_Un_Compensador_Reativo.Text = Get_Value_Field_Id(Owner.Owner, "Txt_Id")
                    Txt_In_Un_Compensador_Reativo.Text = Get_Value_Field(Owner.Owner, "Txt_Instalacao")
                    Txt_Ds_Un_Compensador_Reativo.Text = Get_Value_Field(Owner.Owner, "Txt_Descricao")
                End If
            End If

        End If

        ' Runs after the unit fields are copied and before the type-specific setup.
        Localizar()

        Select Case istr_type_mov_eq

            Case CO_Rule_Mov_Eq_Install

                Text = Text & " - Instalação"

                ' For an install, the warehouse report id is read-only and skipped by Tab, and the
                ' button that searches for another report is disabled and also skipped.
                Txt_Id_Laudo_Almox.ReadOnly = True
                Txt_Id_Laudo_Almox.TabStop = False

                Btn_Localiza_Outro_Laudo.Enabled = False
                Btn_Localiza_Outro_Laudo.TabStop = False

            Case CO_Rule_Mov_Eq_Remove

                Text = Text & " - Retirada / Desativação"

            Case CO_Rule_Mov_Eq_Replace

                Text = Text & " - Substituição"

        End Select

        ' When Regras_Campos returns False, an error about selecting equipment is shown and the
        ' form is closed. The tab reset and focus steps after this block still run in both cases.
        If Regras_Campos() Then

            ' IIf evaluates both branches, and a year above 1900 counts as a real date. Example:
            ' Dt_Moviment omitted, so the value is 01/01/0001, Year gives 1, and both pickers get
            ' ldte_Agora.
            Dtp_Dt_Instalacao.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, ldte_Agora)
            Dtp_Dt_Retirada.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, ldte_Agora)

            ' Non-numeric text counts as 0. Example: "1234" loads order sequence 1234 with
            ' protocol and sub-protocol passed as 0, while the constructor default "0" skips the
            ' lookup.
            If CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)) > 0 Then

                Localizar_Os_Comercial(CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), 0, 0)

            End If

            Txt_Sequencia_Os.Select()
            Txt_Sequencia_Os.SelectAll()

        Else

            MessageBox.Show("Você precisa selecionar um equipamento para poder realizar a troca!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

        End If

        ' Ends on the main tab with the order sequence selected, so the user can type over it at
        ' once.
        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal

        Txt_Sequencia_Os.Select()
        Txt_Sequencia_Os.SelectAll()

        ibln_control_search = True

    End Sub

    ''' <summary>
    ''' Runs after FormClosing. It brings the opener back to the front and disposes the form.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Compensador_Reativo_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        If Not Owner Is Nothing Then Owner.BringToFront()

        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' Late-bound call: the owner must have a public method with the stored name that takes this
    ''' form as its single argument. It runs on every close path, including the early closes in
    ''' Load.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Compensador_Reativo_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        If Not Owner Is Nothing Then

            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then

                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

            End If

        End If

    End Sub
#End Region

#Region "Teclas de Atalho"

    ''' <summary>
    ''' Ctrl+S saves, Ctrl+F and Esc close, and Enter moves focus like Tab. SuppressKeyPress keeps
    ''' the key from also reaching the focused control.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Compensador_Reativo_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            Select Case e.KeyCode

                Case Keys.S

                    e.SuppressKeyPress = True
                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F

                    e.SuppressKeyPress = True
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            End Select

        Else

            Select Case e.KeyCode

                Case Keys.Escape

                    e.SuppressKeyPress = True
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Case Keys.Enter

                    e.SuppressKeyPress = True
                    ' Moves forward among tab-stop controls, including nested ones, without
                    ' wrapping, so Enter on the last control leaves focus where it is.
                    SelectNextControl(Me.ActiveControl, True, True, True, False)

            End Select
        End If

    End Sub

#End Region

#Region "Barra de Ferramenta"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Saving runs only when the request analysis text is empty and a patrimony id above 0 is set.
    ''' Each type first checks its movement dates against the patrimony start and end dates, then
    ''' saves. Success closes the form; failure keeps it open.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' Starts True, so when the dates are in period no question is asked and the save goes
        ' ahead.
        Dim lbln_Return As Boolean = True

        Try

            ' Non-empty analysis text means pending inconsistencies. The else branch reports them
            ' and switches to the validation tab instead of saving.
            If Txt_Analise_Requisicao.Text.Trim.Length = 0 Then

                ' Non-numeric text counts as 0, which leads to the "period not selected" message.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

                    Select Case istr_type_mov_eq

                        Case CO_Rule_Mov_Eq_Install

                            ' Only the date part is compared. CDate throws if the period text
                            ' boxes do not hold dates, and the Catch below shows that error. The
                            ' Yes/No question defaults to No. Answering No leaves lbln_Return
                            ' False, so the failure message is shown.
                            If Not Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then
                                lbln_Return = (MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                            End If

                            If lbln_Return Then
                                ' Install layout: the new equipment, install date, reason, region
                                ' and patrimony detail go in the slots the replace call uses for
                                ' the new side. The old-side slots get 0 or Nothing. Non-numeric
                                ' warehouse ids become 0.
                                lbln_Return = Mod_Query.Add_Eq_Compensator_Reactive_Dmv(Txt_Id_Eq_Compensador_Reativo.Text, _
                                                                               0, _
                                                                               Txt_Id_Un_Compensador_Reativo.Text, _
                                                                               Dtp_Dt_Instalacao.Value, _
                                                                               Nothing, _
                                                                               Clas_Objetos.CO_Rule_Mov_Eq_Install, _
                                                                               Txt_Id_Tipo_Motivo_Movimento.Text, _
                                                                               0, _
                                                                               False, _
                                                                               CLng(Txt_Id_Regiao.Text), _
                                                                               0, _
                                                                               Txt_Observacao.Text, _
                                                                               Txt_Sequencia_Os.Text, _
                                                                               Txt_Id_Os_Comercial.Text, _
                                                                               Txt_Id_Sub_Os_Comercial.Text, _
                                                                               Txt_Id_Pat.Text, _
                                                                               Txt_Id_Pat_Det.Text, _
                                                                               0, _
                                                                               IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), _
                                                                               Txt_Ds_Laudo_Almox.Text, _
                                                                               IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), _
                                                                               Txt_Ds_Saida_Almox.Text, _
                                                                               Txt_Analise_Laudo.Text, _
                                                                               Txt_Parecer.Text)
                            End If

                        Case CO_Rule_Mov_Eq_Remove

                            ' A removal is checked against the removal date instead of the install
                            ' date.
                            If Not Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then
                                lbln_Return = (MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                            End If

                            If lbln_Return Then
                                ' Removal layout mirrors the install: the old equipment, removal
                                ' date, reason, deactivate flag, old region and old patrimony
                                ' detail fill the old-side slots, and the new-side slots get 0 or
                                ' Nothing.
                                lbln_Return = Mod_Query.Add_Eq_Compensator_Reactive_Dmv(0, _
                                                                                Txt_Id_Eq_Compensador_Reativo_Old.Text, _
                                                                                Txt_Id_Un_Compensador_Reativo.Text, _
                                                                                Nothing, _
                                                                                Dtp_Dt_Retirada.Value, _
                                                                                Clas_Objetos.CO_Rule_Mov_Eq_Remove, _
                                                                                0, _
                                                                                Txt_Id_Tipo_Motivo_Movimento.Text, _
                                                                                Chk_Desativa.Checked, _
                                                                                0, _
                                                                                CLng(Txt_Id_Regiao_Old.Text), _
                                                                                Txt_Observacao.Text, _
                                                                                Txt_Sequencia_Os.Text, _
                                                                                Txt_Id_Os_Comercial.Text, _
                                                                                Txt_Id_Sub_Os_Comercial.Text, _
                                                                                Txt_Id_Pat.Text, _
                                                                                0, _
                                                                                Txt_Id_Pat_Det_Old.Text, _
                                                                                IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), _
                                                                                Txt_Ds_Laudo_Almox.Text, _
                                                                               IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), _
                                                                               Txt_Ds_Saida_Almox.Text, _
                                                                               Txt_Analise_Laudo.Text, _
                                                                               Txt_Parecer.Text)
                            End If

                        Case CO_Rule_Mov_Eq_Replace

                            ' Both dates must fall in the patrimony period. If either is outside,
                            ' one question covers both, and OrElse skips the second check when the
                            ' first already fails.
                            If Not Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) OrElse _
                                        Not Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then
                                lbln_Return = (MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                            End If

                            If lbln_Return Then
                                ' Replacement fills both sides, and the same movement reason is
                                ' sent for the new and the old equipment. Only this layout passes
                                ' both regions, both patrimony details and both dates.
                                lbln_Return = Mod_Query.Add_Eq_Compensator_Reactive_Dmv(Txt_Id_Eq_Compensador_Reativo.Text, _
                                                               Txt_Id_Eq_Compensador_Reativo_Old.Text, _
                                                               Txt_Id_Un_Compensador_Reativo.Text, _
                                                               Dtp_Dt_Instalacao.Value, _
                                                               Dtp_Dt_Retirada.Value, _
                                                               Clas_Objetos.CO_Rule_Mov_Eq_Replace, _
                                                               Txt_Id_Tipo_Motivo_Movimento.Text, _
                                                               Txt_Id_Tipo_Motivo_Movimento.Text, _
                                                               Chk_Desativa.Checked, _
                                                               CLng(Txt_Id_Regiao.Text), _
                                                               CLng(Txt_Id_Regiao_Old.Text), _
                                                               Txt_Observacao.Text, _
                                                               Txt_Sequencia_Os.Text, _
                                                               Txt_Id_Os_Comercial.Text, _
                                                               Txt_Id_Sub_Os_Comercial.Text, _
                                                               Txt_Id_Pat.Text, _
                                                               Txt_Id_Pat_Det.Text, _
                                                               Txt_Id_Pat_Det_Old.Text, _
                                                               IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), _
                                                               Txt_Ds_Laudo_Almox.Text, _
                                                               IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), _
                                                               Txt_Ds_Saida_Almox.Text, _
                                                               Txt_Analise_Laudo.Text, _
                                                               Txt_Parecer.Text)
                            End If

                    End Select

                    ' Any type other than install or remove is shown as "troca" in both messages.
                    ' The success path closes the form, which also triggers the owner callback.
                    If lbln_Return Then

                        MessageBox.Show("Processo de " & IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação", IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca")) & ", realizada com sucesso!", _
                                        Clas_Main.Default_MessageBox_System, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Information)

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else

                        MessageBox.Show("Processo de " & IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação", IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca")) & ", não foi bem sucedido!", _
                                        Clas_Main.Default_MessageBox_System, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error)
                    End If

                Else

                    MessageBox.Show("Não foi selecionado o período do patrimônio!", _
                                    Clas_Main.Default_MessageBox_System, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)

                End If

            Else

                MessageBox.Show("Existe inconsistências a serem resolvidas!", _
                                    Clas_Main.Default_MessageBox_System, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information)

                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao

            End If

        Catch ex As Exception

            ' When the ADODB connection holds errors, the description of the last one is shown;
            ' otherwise the exception's own message is shown.
            With Clas_MySQL.Adodb_Connection

                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, _
                                    Clas_Main.Default_MessageBox_System, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)

                Else
                    MessageBox.Show("Erro: " & ex.Message, _
                                    Clas_Main.Default_MessageBox_System, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                End If

            End With

        End Try

    End Sub

#End Region

#Region "Botões Sub Tabelas"

    ''' <summary>
    ''' One handler serves the three search buttons; Search_Sub_Table_Click works out from the
    ''' sender which sub-table to search.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Eq_Compensador_Reativo.Click, Btn_Localiza_Pat.Click, Btn_Localiza_Tipo_Motivo_Movimento.Click

        Search_Sub_Table_Click(Me, sender, "", "", "", False)

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Tipo_Motivo_Movimento.Click, Btn_Reg_Pri_Tipo_Motivo_Movimento.Click, Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, Btn_Reg_Ult_Tipo_Motivo_Movimento.Click

        ' The field set is built from the clicked button's name, so each first/previous/next/last
        ' button navigates the movement reason table. Set_Text_Laudo runs after every move so the
        ' report text follows the new reason.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, ""), "", "", Nothing)

        Set_Text_Laudo()

    End Sub

    ''' <summary>
    ''' Opens the registration form for the clicked button's sub-table, using the id in its paired
    ''' text box, or 0 when that text is not numeric.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Eq_Compensador_Reativo.Click, Btn_Cadastro_Pat.Click, Btn_Cadastro_Tipo_Motivo_Movimento.Click

        Dim lObj_Form As New Clas_Forms.Call_Forms
        Dim ltxt_Text_Box As TextBox = Nothing
        ' The paired box's name is the button name with the registration-button constant replaced
        ' by the id-textbox constant. Find searches nested containers too, and when several
        ' TextBoxes match, the last one wins.
        Dim lObjs_Control = MyBase.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
        Dim I As Integer = 0

        While I < lObjs_Control.Length

            Dim ltxt_Control As TextBox = lObjs_Control(I)

            If TypeOf ltxt_Control Is TextBox Then

                ltxt_Text_Box = ltxt_Control

            End If

            I = I + 1

        End While

        lObj_Form.Id = IIf(IsNumeric(ltxt_Text_Box.Text), ltxt_Text_Box.Text, 0)

        Call_Form(Me, sender, lObj_Form)

    End Sub

    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo.Click

        ' True is passed so the warehouse report search runs from this button.
        Localizar_Laudo_Almoxarifado(True)

    End Sub

    ''' <summary>
    ''' The lookup runs only when lookups are enabled, the text is a number above 0 and it differs
    ''' from idbl_Ctrl_Ids. The table comes from the control's name through Normalize_Table_Name, so
    ''' a new id box needs a name that this function can map.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Eq_Compensador_Reativo.LostFocus, _
                                                                                      Txt_Id_Pat.LostFocus, _
                                                                                      Txt_Id_Tipo_Motivo_Movimento.LostFocus

        If ibln_control_search Then

            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then

                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text) Then

                    Localizar_Sub_Tabelas(sender.text, Normalize_Table_Name(sender.Name))

                End If

            End If

        End If

    End Sub

#End Region

End Class
