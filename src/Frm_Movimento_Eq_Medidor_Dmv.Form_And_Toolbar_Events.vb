' Records a meter equipment movement for a consumer unit: an installation, a removal or
' deactivation, or a replacement, selected by istr_type_mov_eq. On load it checks the user's
' movement profile and collaborator registration, then copies consumer unit data from the calling
' form. It then runs Localizar and Regras_Campos and sets dates and the service order search.
' Saving checks the pending-issues box, the patrimony period and whether the new meter is already
' in use. Add_Eq_Meterage_Dmv runs first, and Upd_Un_Consumer_Eq_Meterage runs only if it returned
' True. On success it calls back methods on the owner by name and closes.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Movimento_Eq_Medidor_Dmv
  Inherits System.Windows.Forms.Form

#Region "Load  / Closed / Closing"
  Private Sub Frm_Movimento_Eq_Medidor_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    ' Server time is read before any checks and is the fallback for both date pickers when
    ' idte_moviment holds no real date.
    Dim idte_server As DateTime
    idte_server = Get_Date_Hour_MySQL()

    ' A failed profile check closes the form through the toolbar button. Exit Sub is still needed
    ' because PerformClick returns and the rest of the load would otherwise keep filling a closing
    ' form.
    If Not IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then

      MessageBox.Show(Message_Mov_Acess_Profile_Denied, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
      Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick
      Exit Sub

    End If

    '- Valida Cadastro colaborador
    If Not Valid_Registry_Table("`id`", CO_Table_Colaborador, "`id_user` = " + CStr(Usuario.Id), Integracao.BD_Falcon) Then

      ' The registry check looks up a collaborator row whose id_user equals the logged-in user's
      ' id. The filter text is built by concatenating that id.
      MessageBox.Show(Message_Register_Collaborator, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
      Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
      Exit Sub

    End If

    ' The search flag stays False while the load fills controls and is set back to True only when
    ' the load reaches its end. The early exits above leave it False.
    ibln_control_search = False

    '- Dados do formulario que efetuou a chamada para esta tela
    If Not Me.Owner Is Nothing Then

      ' The owner's icon is reused so the movement window matches the form that opened it.
      Icon = Owner.Icon

      '- Identifica o tipo de formulario que chamou o movimento
      If Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then

        ' The owner's controls are read by their names. The owner's connection date becomes the
        ' initial installation date, which the date rules below may overwrite.
        Txt_Id_Un_Consumidor.Text = Get_Value_Field_Id(Owner, "Txt_Id")

        Txt_Ds_Un_Consumidor.Text = Get_Value_Field(Owner, "Txt_Descricao")

        Dtp_Dt_Instalacao.Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Conexao")

        Txt_Id_Tipo_Padrao_Medicao.Text = Get_Value_Field_Id(Owner, "Txt_Id_Tipo_Padrao_Medicao")
        Txt_Sg_Tipo_Padrao_Medicao.Text = Get_Value_Field(Owner, "Txt_Sg_Tipo_Padrao_Medicao")
        Txt_Ds_Tipo_Padrao_Medicao.Text = Get_Value_Field(Owner, "Txt_Ds_Tipo_Padrao_Medicao")

      End If

    End If

    ' Localizar runs after the owner's values are in the text boxes and before the
    ' movement-specific setup and field rules.
    Localizar()

    ' Only the window title suffix and, for installation, the locking of the warehouse report
    ' field and its search button depend on the movement type. Any other value leaves the title
    ' unchanged.
    Select Case istr_type_mov_eq

      Case CO_Rule_Mov_Eq_Install

        Text &= " - Instalação"

        ' For installation the warehouse report id cannot be typed or reached with Tab, and its
        ' search button is disabled.
        Txt_Id_Laudo_Almox.ReadOnly = True
        Txt_Id_Laudo_Almox.TabStop = False

        Btn_Localiza_Outro_Laudo.Enabled = False
        Btn_Localiza_Outro_Laudo.TabStop = False

      Case CO_Rule_Mov_Eq_Remove

        Text &= " - Retirada / Desativação"
      Case CO_Rule_Mov_Eq_Replace

        Text &= " - Substituição"

    End Select

    ' Regras_Campos decides whether the form can continue. When it returns False, the error
    ' message is shown and the form is closed.
    If Regras_Campos() Then

      '- Datas
      Dtp_Dt_Instalacao.Value = If(Year(idte_moviment) > 1900, idte_moviment, idte_server)
      Dtp_Dt_Retirada.Value = If(Year(idte_moviment) > 1900, idte_moviment, idte_server)

      ' Non-numeric text counts as 0, which skips the lookup. For example, a sequence of "125"
      ' calls Localizar_Os_Comercial(125, 0, 0).
      If CLng(If(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)) > 0 Then
        Localizar_Os_Comercial(CLng(If(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), 0, 0)
      End If

      Txt_Sequencia_Os.Select
      Txt_Sequencia_Os.SelectAll()
    Else
      MessageBox.Show("Você precisa selecionar um equipamento para poder realizar a troca!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
      Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
    End If

    ' The main tab is shown and focus returns to the service order sequence in both branches,
    ' including after a close was requested.
    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal

    Txt_Sequencia_Os.Select
    Txt_Sequencia_Os.SelectAll()

    ' Searches are enabled again only after every control has been filled.
    ibln_control_search = True

  End Sub

  ''' <summary>
  ''' After closing, the calling form is brought forward and this form is disposed.
  ''' </summary>
  Private Sub Frm_Movimento_Eq_Medidor_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    If Not Owner Is Nothing Then
      Owner.BringToFront()
    End If
    MyBase.Dispose()

  End Sub

  ''' <summary>
  ''' When the owner supplied a callback name, that method is invoked late-bound with this form as
  ''' its argument before the form closes. istr_Method_Exclude_Form_List must not be Nothing,
  ''' because Trim is called on it.
  ''' </summary>
  Private Sub Frm_Movimento_Eq_Medidor_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    If Not Owner Is Nothing Then
      If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
        CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
      End If
    End If

  End Sub
#End Region

#Region "Key Down - Teclas de atalho"
  ''' <summary>
  ''' Ctrl+S saves and Ctrl+F closes. Without Ctrl, Escape closes and Enter moves focus forward.
  ''' SuppressKeyPress keeps the key from reaching the focused control.
  ''' </summary>
  Private Sub Frm_Movimento_Eq_Medidor_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    If e.Control Then

      Select Case e.KeyCode

        Case Keys.S

          e.SuppressKeyPress = True

          Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick

        Case Keys.F

          e.SuppressKeyPress = True

          Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick

      End Select

    Else

      Select Case e.KeyCode

        Case Keys.Escape

          e.SuppressKeyPress = True

          Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick

        Case Keys.Enter

          e.SuppressKeyPress = True

          ' Focus moves forward through tab-stop controls, including nested ones, and does not
          ' wrap past the last control.
          SelectNextControl(ActiveControl, True, True, True, False)

      End Select

    End If

  End Sub
#End Region

#Region "Eventos Click - Menu Principal"
  ''' <summary>
  ''' Every close path, including the shortcuts and the failed load checks, goes through this button
  ''' so that closing behaves the same everywhere.
  ''' </summary>
  Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

    Close()

  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

    ' The formatted code of the unit that already holds the chosen meter. It stays empty unless an
    ' in-use conflict is found.
    Dim istr_identifier_un_consumer As String = String.Empty

    ' Each stage may set the flag to False, and every later stage runs only while it is still
    ' True. Its final value picks the success or failure message.
    Dim ibln_validated_process As Boolean = True

    Try

      ' Any text in the analysis box means there are unresolved issues. In that case nothing is
      ' saved and the validation tab is shown instead.
      If Txt_Analise_Requisicao.Text.Trim.Length = 0 Then

        ' A patrimony id of 0 or non-numeric text means no patrimony period was chosen. The save
        ' then stops with a warning.
        If CDbl(If(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

          Select Case istr_type_mov_eq

            Case CO_Rule_Mov_Eq_Install

              ' A date outside the patrimony period only asks for confirmation, with No as the
              ' default button. CDate on an empty or invalid start or end text throws, and the
              ' Catch below reports it.
              If Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then

                ibln_validated_process = (MessageBox.Show(Message_Dmv_Period_Date_Patrimony + vbNewLine + vbNewLine + "Deseja continuar mesmo assim?", _
                                                          Default_MessageBox_System, _
                                                          MessageBoxButtons.YesNo, _
                                                          MessageBoxIcon.Question, _
                                                          MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)

              End If

              ' The in-use check runs only when a meter id greater than 0 is filled in.
              If CDbl(If(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then

                ' The ids go through CDbl and then CLng, so the text must be numeric, and a
                ' fractional value is rounded, for example "12.0" becomes 12. A non-numeric unit
                ' id is passed as 0.
                If IsValid_Meterage_In_Use(CLng(CDbl(Txt_Id_Eq_Medidor.Text)), CLng(CDbl(If(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)))) Then

                  ' The zlc of the consumer unit currently linked to this meter is read from the
                  ' consumer unit view so the error can name that unit.
                  istr_identifier_un_consumer = Get_Value_Field_Table("`zlc`", _
                                                                      CO_View_Un_Consumidor, _
                                                                      "`id_eq_medidor` = " + CStr(CDbl(If(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0))), _
                                                                      "", _
                                                                      Integracao.BD_Falcon, _
                                                                      False, _
                                                                      True)

                  istr_identifier_un_consumer = Format_Identifier_Unity_Consumer(istr_identifier_un_consumer)

                  ' The "Z.L.C:" line is appended only when a non-blank code was found.
                  MessageBox.Show(Message_Eq_Meterage_In_Use & If(istr_identifier_un_consumer.Trim.Length > 0, vbNewLine + "Z.L.C: " + istr_identifier_un_consumer, ""), _
                                  Default_MessageBox_System, _
                                  MessageBoxButtons.OK, _
                                  MessageBoxIcon.Error)

                  ibln_validated_process = False

                End If

              End If

              ' Installation passes the new meter, unit, installation date and region, and gives 0
              ' or Nothing for every old-meter argument. Fields converted without an IsNumeric
              ' guard throw on empty text, and the Catch reports the error.
              If ibln_validated_process Then
                '- Insere o medidor
                ibln_validated_process = Add_Eq_Meterage_Dmv(CDbl(Txt_Id_Eq_Medidor.Text), _
                                                             0, _
                                                             CDbl(Txt_Id_Un_Consumidor.Text), _
                                                             Dtp_Dt_Instalacao.Value, _
                                                             Nothing, _
                                                             CO_Rule_Mov_Eq_Install, _
                                                             CLng(Txt_Id_Tipo_Motivo_Movimento.Text), _
                                                             0, _
                                                             False, _
                                                             CLng(Txt_Id_Regiao.Text), _
                                                             Nothing, _
                                                             Txt_Observacao.Text, _
                                                             CDbl(Txt_Sequencia_Os.Text), _
                                                             CDbl(Txt_Id_Os_Comercial.Text), _
                                                             CInt(Txt_Id_Sub_Os_Comercial.Text), _
                                                             CDbl(Txt_Id_Pat.Text), _
                                                             CDbl(Txt_Id_Pat_Det.Text), _
                                                             0, _
                                                             CDbl(If(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)), _
                                                             Txt_Ds_Laudo_Almox.Text, _
                                                             CDbl(If(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)), _
                                                             Txt_Ds_Saida_Almox.Text, _
                                                             Txt_Analise_Laudo.Text, _
                                                             Txt_Parecer.Text)

                '- Atualiza o medidor na Tabela un_consumidor
                If ibln_validated_process Then

                  ' The unit row is updated only after the movement record was written
                  ' successfully.
                  ibln_validated_process = Upd_Un_Consumer_Eq_Meterage(CDbl(Txt_Id_Eq_Medidor.Text), CDbl(Txt_Id_Un_Consumidor.Text))

                End If

              End If

            ' Removal passes 0 as the new meter and Nothing as the installation date. It sends the
            ' old meter, the removal date, the deactivate checkbox and the old region and
            ' patrimony detail.
            Case CO_Rule_Mov_Eq_Remove

              '- Valida a data de retirada -----------------------------------------------------------------------------
              If Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then

                ibln_validated_process = (MessageBox.Show(Message_Dmv_Period_Date_Patrimony + vbNewLine + vbNewLine + "Deseja continuar mesmo assim?", _
                                                          Default_MessageBox_System, _
                                                          MessageBoxButtons.YesNo, _
                                                          MessageBoxIcon.Question, _
                                                          MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)

              End If

              ' Declining the date confirmation skips both database calls and leads to the failure
              ' message.
              If ibln_validated_process Then

                ibln_validated_process = Add_Eq_Meterage_Dmv(0, _
                                                             CDbl(Txt_Id_Eq_Medidor_Old.Text), _
                                                             CDbl(Txt_Id_Un_Consumidor.Text), _
                                                             Nothing, _
                                                             Dtp_Dt_Retirada.Value, _
                                                             CO_Rule_Mov_Eq_Remove, _
                                                             0, _
                                                             CLng(Txt_Id_Tipo_Motivo_Movimento.Text), _
                                                             Chk_Desativa.Checked, _
                                                             0, _
                                                             CLng(Txt_Id_Regiao_Old.Text), _
                                                             Txt_Observacao.Text, _
                                                             CDbl(Txt_Sequencia_Os.Text), _
                                                             CDbl(Txt_Id_Os_Comercial.Text), _
                                                             CInt(Txt_Id_Sub_Os_Comercial.Text), _
                                                             CDbl(Txt_Id_Pat.Text), _
                                                             0, _
                                                             CDbl(Txt_Id_Pat_Det_Old.Text), _
                                                             CDbl(If(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)), _
                                                             Txt_Ds_Laudo_Almox.Text, _
                                                             CDbl(If(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)), _
                                                             Txt_Ds_Saida_Almox.Text, _
                                                             Txt_Analise_Laudo.Text, _
                                                             Txt_Parecer.Text)

                '- Atualiza o medidor na Tabela un_consumidor - Define "Zerado" para retirar!
                If ibln_validated_process Then
                  ' Passing 0 as the meter id clears the meter from the consumer unit.
                  ibln_validated_process = Upd_Un_Consumer_Eq_Meterage(0, CDbl(Txt_Id_Un_Consumidor.Text))
                End If

              End If

            ' One confirmation covers both dates. It appears if either the installation or the
            ' removal date falls outside the patrimony period.
            Case CO_Rule_Mov_Eq_Replace

              '- Valida as datas de Instalação e Retirada ----------------------------------------------------------------
              If Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) OrElse _
                 Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then

                ibln_validated_process = (MessageBox.Show(Message_Dmv_Period_Date_Patrimony + vbNewLine + vbNewLine + "Deseja continuar mesmo assim?", _
                                                          Default_MessageBox_System, _
                                                          MessageBoxButtons.YesNo, _
                                                          MessageBoxIcon.Question, _
                                                          MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)

              End If

              If ibln_validated_process Then

                ' Unlike installation, this check has no greater-than-zero guard, so the new meter
                ' id text must be numeric or CDbl raises and the Catch handles it.
                If IsValid_Meterage_In_Use(CLng(CDbl(Txt_Id_Eq_Medidor.Text)), CLng(CDbl(If(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)))) Then

                  istr_identifier_un_consumer = Get_Value_Field_Table("`zlc`", _
                                                                      CO_View_Un_Consumidor, _
                                                                      "`id_eq_medidor` = " + CStr(CDbl(If(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0))), _
                                                                      "", _
                                                                      Integracao.BD_Falcon, _
                                                                      False, _
                                                                      True)

                  istr_identifier_un_consumer = Format_Identifier_Unity_Consumer(istr_identifier_un_consumer)

                  MessageBox.Show(Message_Eq_Meterage_In_Use & If(istr_identifier_un_consumer.Trim.Length > 0, vbNewLine + "Z.L.C: " + istr_identifier_un_consumer, ""), _
                                  Default_MessageBox_System, _
                                  MessageBoxButtons.OK, _
                                  MessageBoxIcon.Error)

                  ibln_validated_process = False

                End If
              End If

              If ibln_validated_process Then

                ' Replacement sends both the new and old meter, dates, regions and patrimony
                ' details. The same motive id fills both motive arguments.
                ibln_validated_process = Add_Eq_Meterage_Dmv(CDbl(Txt_Id_Eq_Medidor.Text), _
                                                             CDbl(Txt_Id_Eq_Medidor_Old.Text), _
                                                             CDbl(Txt_Id_Un_Consumidor.Text), _
                                                             Dtp_Dt_Instalacao.Value, _
                                                             Dtp_Dt_Retirada.Value, _
                                                             CO_Rule_Mov_Eq_Replace, _
                                                             CLng(Txt_Id_Tipo_Motivo_Movimento.Text), _
                                                             CLng(Txt_Id_Tipo_Motivo_Movimento.Text), _
                                                             Chk_Desativa.Checked, _
                                                             CLng(Txt_Id_Regiao.Text), _
                                                             CLng(Txt_Id_Regiao_Old.Text), _
                                                             Txt_Observacao.Text, _
                                                             CDbl(Txt_Sequencia_Os.Text), _
                                                             CDbl(Txt_Id_Os_Comercial.Text), _
                                                             CInt(Txt_Id_Sub_Os_Comercial.Text), _
                                                             CDbl(Txt_Id_Pat.Text), _
                                                             CDbl(Txt_Id_Pat_Det.Text), _
                                                             CDbl(Txt_Id_Pat_Det_Old.Text), _
                                                             CDbl(If(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)), _
                                                             Txt_Ds_Laudo_Almox.Text, _
                                                             CDbl(If(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)), _
                                                             Txt_Ds_Saida_Almox.Text, _
                                                             Txt_Analise_Laudo.Text, _
                                                             Txt_Parecer.Text)

                '- Atualiza o medidor na Tabela un_consumidor
                If ibln_validated_process Then
                  ' On success the unit points to the new meter, replacing the old one.
                  ibln_validated_process = Upd_Un_Consumer_Eq_Meterage(CDbl(Txt_Id_Eq_Medidor.Text), CDbl(Txt_Id_Un_Consumidor.Text))
                End If
              End If

          End Select

          ' Any movement type other than installation or removal is described as "troca" in both
          ' messages.
          If ibln_validated_process Then

            MessageBox.Show("Processo de " & (IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação", IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca"))) & ", realizada com sucesso!", _
                            Default_MessageBox_System, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

            ' The owner is refreshed late-bound by name, first with the meter's id, code and
            ' description and then through the pending-meter method with True. The owner must
            ' expose both methods.
            CallByName(Owner, "Upd_Id_Eq_Medidor", CallType.Method, Txt_Id_Eq_Medidor.Text, Txt_Sg_Eq_Medidor.Text, Txt_Ds_Eq_Medidor.Text)

            CallByName(Owner, CO_Method_Un_Consumer_Clients_Meterage_Pending, CallType.Method, True)

            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

          Else

            ' On failure the form stays open so the user can correct the data and save again.
            MessageBox.Show("Processo de " & (IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação", IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca"))) & ", não foi bem sucedido!", _
                            Default_MessageBox_System, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)

          End If

        Else
          MessageBox.Show("Não foi selecionado o período do patrimônio!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

      Else

        MessageBox.Show("Existe inconsistências a serem resolvidas!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao

      End If

    Catch ex As Exception

      ' Database failures are shown with the last error on the shared ADO connection when it has
      ' any. Otherwise the exception's own message is shown.
      With Adodb_Connection
        If .Errors.Count > 0 Then
          MessageBox.Show("Erro: " + .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
          MessageBox.Show("Erro: " + ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
      End With

    End Try

  End Sub

#End Region

#Region "Botões Localiza"
  ''' <summary>
  ''' One handler serves the motive, meter and patrimony search buttons. Search_Sub_Table_Click
  ''' receives the clicked button as sender to know which lookup to open.
  ''' </summary>
  Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Motivo_Movimento.Click, Btn_Localiza_Eq_Medidor.Click, Btn_Localiza_Pat.Click

    Search_Sub_Table_Click(Me, sender, "", "", "", False)

  End Sub
#End Region

End Class
