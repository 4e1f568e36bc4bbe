Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

'// Eventos da janela: barra, rodapé, blocos das sub-tabelas (o material no banco do almoxarifado), MCPSE e
'// campos; Localizar e Localizar_Sub_Tabelas, chamados também pelas pesquisas.
Partial Public Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

#Region "Barra e rodapé"
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' The id box may hold blank or non-numeric text, so such text is sent to Save as 0 instead
        ' of failing the conversion to Double.
        Dim ldbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        '// O alimentador tem de ser da subestação informada.
        If Not Falcon_Dic.Mod_Business_Rules.IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
            ' The error is shown and the handler returns before Save, so nothing is written while
            ' the feeder and substation do not match.
            MessageBox.Show(Falcon_Dic.Mod_Business_Rules.Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Result 1 restores the toolbar to its idle state. Result 2 means the record exists but is
        ' deactivated (see the prompt), so the toolbar is reset only if the user agrees and
        ' Save_Reactivate succeeds. Any other result leaves the toolbar untouched.
        Select Case Save(Me, istr_Table_Name, ldbl_Id)
            Case 1 : Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            Case 2
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System,
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes AndAlso
                   Save_Reactivate({istr_Table_Name}, ldbl_Id) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        End Select
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success. A blank or non-numeric id is
        ' passed as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves all five toolbar buttons. It tells them apart by the lower-cased
        ' control name, and the first constant the name contains wins, so the order of these tests
        ' matters.
        Dim lstr_Name As String = sender.Name.ToString.ToLower
        If lstr_Name.Contains(CO_Btn_Manager_Search) Then
            ' The dynamic search gets the owner criterion, so it applies the same restriction that
            ' Localizar applies when it disables the id box.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric id falls back to 0 when stepping to the next record, but to 1 when
            ' stepping back. The id is ignored for first and last.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the listing of this form's table from the BD_Falcon database.
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric id can be marked as the default record; 0, blank or text do
        ' nothing.
        If IsNumeric(Txt_Id.Text) AndAlso CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit trail for the current id, or for 0 when the box is blank or non-numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' Uses the view name when one is set and the table name otherwise, the same choice
        ' Localizar makes for its search.
        Falcon_Dic.Clas_Patrimony.Set_Field_Mcpse(Me, IIf(istr_View_Name.Trim.Length > 0, istr_View_Name, istr_Table_Name))
        '// Sem data de imobilização (ano 1900) vale a da instalação.
        If Dtp_Dt_Imobilizacao.Value.Year = 1900 AndAlso Dtp_Dt_Instalacao.Value.Year <> 1900 Then Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
    End Sub
#End Region

#Region "Sub-tabelas"
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Alimentador.Click, Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Distribuidora.Click, Btn_Localiza_Fabricante.Click,
        Btn_Localiza_Material_Almox.Click, Btn_Localiza_Posicao_Eq_Regulador.Click, Btn_Localiza_Proprietario.Click, Btn_Localiza_Regiao.Click,
        Btn_Localiza_Relacao_Corrente.Click, Btn_Localiza_Relacao_Potencia.Click, Btn_Localiza_Situacao_Eq_Regulador.Click,
        Btn_Localiza_Subestacao.Click, Btn_Localiza_Tipo_Classe_Tensao.Click, Btn_Localiza_Tipo_Corrente.Click, Btn_Localiza_Tipo_Eq_Regulador.Click,
        Btn_Localiza_Tipo_Fase_Conexao_Primaria.Click, Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Click, Btn_Localiza_Tipo_Fases_Polos.Click,
        Btn_Localiza_Tipo_Instalacao.Click, Btn_Localiza_Tipo_Potencia_Aparente.Click, Btn_Localiza_Un_Regulador.Click
        ' Kept Public because late-bound calls through CallByName, like the one in the F3 key
        ' handler, only reach public members. One handler serves every block's search button.
        Search_Sub_Table_Click(Me, sender)
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Alimentador.Click, Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Distribuidora.Click, Btn_Cadastro_Fabricante.Click,
        Btn_Cadastro_Posicao_Eq_Regulador.Click, Btn_Cadastro_Proprietario.Click, Btn_Cadastro_Regiao.Click, Btn_Cadastro_Relacao_Corrente.Click,
        Btn_Cadastro_Relacao_Potencia.Click, Btn_Cadastro_Situacao_Eq_Regulador.Click, Btn_Cadastro_Subestacao.Click,
        Btn_Cadastro_Tipo_Classe_Tensao.Click, Btn_Cadastro_Tipo_Corrente.Click, Btn_Cadastro_Tipo_Eq_Regulador.Click,
        Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Click, Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Click, Btn_Cadastro_Tipo_Fases_Polos.Click,
        Btn_Cadastro_Tipo_Instalacao.Click, Btn_Cadastro_Tipo_Potencia_Aparente.Click, Btn_Cadastro_Un_Regulador.Click
        Dim cfrm As New Call_Forms
        ' The id box of the block is found by swapping the registration-button prefix in the
        ' sender's name for the id-box prefix. Controls.Find searches nested containers, and Last
        ' takes the deepest match. Last throws if no control has the derived name.
        Dim ctrl_Id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).Last
        ' The registration form is opened on the block's current id, or on 0 when the box holds no
        ' number.
        cfrm.Id = IIf(IsNumeric(ctrl_Id.Text), ctrl_Id.Text, 0)
        Mod_Forms.Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Ant_Distribuidora.Click, Btn_Reg_Ant_Fabricante.Click,
        Btn_Reg_Ant_Material_Almox.Click, Btn_Reg_Ant_Posicao_Eq_Regulador.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Ant_Regiao.Click,
        Btn_Reg_Ant_Relacao_Corrente.Click, Btn_Reg_Ant_Relacao_Potencia.Click, Btn_Reg_Ant_Situacao_Eq_Regulador.Click,
        Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Ant_Tipo_Classe_Tensao.Click, Btn_Reg_Ant_Tipo_Corrente.Click, Btn_Reg_Ant_Tipo_Eq_Regulador.Click,
        Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Ant_Tipo_Fases_Polos.Click,
        Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Potencia_Aparente.Click, Btn_Reg_Ant_Un_Regulador.Click, Btn_Reg_Pri_Alimentador.Click,
        Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Pri_Distribuidora.Click, Btn_Reg_Pri_Fabricante.Click, Btn_Reg_Pri_Material_Almox.Click,
        Btn_Reg_Pri_Posicao_Eq_Regulador.Click, Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Pri_Regiao.Click, Btn_Reg_Pri_Relacao_Corrente.Click,
        Btn_Reg_Pri_Relacao_Potencia.Click, Btn_Reg_Pri_Situacao_Eq_Regulador.Click, Btn_Reg_Pri_Subestacao.Click,
        Btn_Reg_Pri_Tipo_Classe_Tensao.Click, Btn_Reg_Pri_Tipo_Corrente.Click, Btn_Reg_Pri_Tipo_Eq_Regulador.Click,
        Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Pri_Tipo_Fases_Polos.Click,
        Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Potencia_Aparente.Click, Btn_Reg_Pri_Un_Regulador.Click, Btn_Reg_Prox_Alimentador.Click,
        Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Prox_Distribuidora.Click, Btn_Reg_Prox_Fabricante.Click, Btn_Reg_Prox_Material_Almox.Click,
        Btn_Reg_Prox_Posicao_Eq_Regulador.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Prox_Relacao_Corrente.Click,
        Btn_Reg_Prox_Relacao_Potencia.Click, Btn_Reg_Prox_Situacao_Eq_Regulador.Click, Btn_Reg_Prox_Subestacao.Click,
        Btn_Reg_Prox_Tipo_Classe_Tensao.Click, Btn_Reg_Prox_Tipo_Corrente.Click, Btn_Reg_Prox_Tipo_Eq_Regulador.Click,
        Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Prox_Tipo_Fases_Polos.Click,
        Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Potencia_Aparente.Click, Btn_Reg_Prox_Un_Regulador.Click,
        Btn_Reg_Ult_Alimentador.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click, Btn_Reg_Ult_Distribuidora.Click, Btn_Reg_Ult_Fabricante.Click,
        Btn_Reg_Ult_Material_Almox.Click, Btn_Reg_Ult_Posicao_Eq_Regulador.Click, Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Ult_Regiao.Click,
        Btn_Reg_Ult_Relacao_Corrente.Click, Btn_Reg_Ult_Relacao_Potencia.Click, Btn_Reg_Ult_Situacao_Eq_Regulador.Click,
        Btn_Reg_Ult_Subestacao.Click, Btn_Reg_Ult_Tipo_Classe_Tensao.Click, Btn_Reg_Ult_Tipo_Corrente.Click, Btn_Reg_Ult_Tipo_Eq_Regulador.Click,
        Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Ult_Tipo_Fases_Polos.Click,
        Btn_Reg_Ult_Tipo_Instalacao.Click, Btn_Reg_Ult_Tipo_Potencia_Aparente.Click, Btn_Reg_Ult_Un_Regulador.Click
        ' One handler serves the first, previous, next and last buttons of every block. It hands
        ' the sender on to Navigate_Sub_Tables together with the field set located from the
        ' sender's name, requested with Locked:=True.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Distribuidora.LostFocus, Txt_Id_Fabricante.LostFocus,
        Txt_Id_Material_Almox.LostFocus, Txt_Id_Posicao_Eq_Regulador.LostFocus, Txt_Id_Proprietario.LostFocus, Txt_Id_Regiao.LostFocus,
        Txt_Id_Relacao_Corrente.LostFocus, Txt_Id_Relacao_Potencia.LostFocus, Txt_Id_Situacao_Eq_Regulador.LostFocus, Txt_Id_Subestacao.LostFocus,
        Txt_Id_Tipo_Classe_Tensao.LostFocus, Txt_Id_Tipo_Corrente.LostFocus, Txt_Id_Tipo_Eq_Regulador.LostFocus,
        Txt_Id_Tipo_Fase_Conexao_Primaria.LostFocus, Txt_Id_Tipo_Fase_Conexao_Secundaria.LostFocus, Txt_Id_Tipo_Fases_Polos.LostFocus,
        Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Tipo_Potencia_Aparente.LostFocus, Txt_Id_Un_Regulador.LostFocus
        '// Um id positivo diferente do que o campo tinha ao receber o foco; um campo travado é limpo.
        If ibln_control_search Then
            ' A read-only id box cannot be edited, so leaving it clears the block's fields instead
            ' of searching.
            If sender.ReadOnly Then
                Fields_Clear(Me, sender)
            ElseIf CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_Ctrl_Ids <> CDbl(sender.Text) Then
                If sender Is Txt_Id_Material_Almox Then
                    ' The material block lives in the warehouse database, so its table name is
                    ' qualified with BD_Almox. Localizar_Sub_Tabelas routes it through the
                    ' warehouse branch and rebuilds the description itself.
                    Localizar_Sub_Tabelas(CDbl(sender.Text), Integracao.BD_Almox & "." & Normalize_Table_Name(sender.Name.ToString))
                Else
                    ' For every other block the generic lookup fills the fields. The description
                    ' is rebuilt afterwards because it depends on the looked-up description boxes.
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
                    Self_Description()
                End If
            End If
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Alimentador.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Fabricante.KeyDown,
        Txt_Id_Material_Almox.KeyDown, Txt_Id_Posicao_Eq_Regulador.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Regiao.KeyDown,
        Txt_Id_Situacao_Eq_Regulador.KeyDown, Txt_Id_Subestacao.KeyDown, Txt_Id_Tipo_Classe_Tensao.KeyDown, Txt_Id_Tipo_Corrente.KeyDown,
        Txt_Id_Tipo_Eq_Regulador.KeyDown, Txt_Id_Tipo_Fase_Conexao_Primaria.KeyDown, Txt_Id_Tipo_Fase_Conexao_Secundaria.KeyDown,
        Txt_Id_Tipo_Fases_Polos.KeyDown, Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Tipo_Potencia_Aparente.KeyDown, Txt_Id_Un_Regulador.KeyDown
        ' Read-only id boxes ignore F3. SuppressKeyPress keeps the key from reaching the box.
        If e.KeyCode = Keys.F3 AndAlso Not sender.ReadOnly Then
            e.SuppressKeyPress = True
            ' The matching search button is derived from the id box name and invoked by name
            ' through CallByName, with that button as sender. LastOrDefault yields Nothing when no
            ' button matches.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True).LastOrDefault, e)
        End If
    End Sub
#End Region

#Region "Campos"
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' ibln_control_search is False while Localizar fills the form. This stops the focus and
        ' text events raised by that filling from starting further searches or overwriting fields.
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' Only a positive id that differs from the value captured on focus triggers a new
                ' search, so tabbing through the box does not reload the record.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' A blank id becomes "0". Non-numeric text that is not blank is left as typed.
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus,
        Txt_Id_Alimentador.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Distribuidora.GotFocus, Txt_Id_Fabricante.GotFocus,
        Txt_Id_Material_Almox.GotFocus, Txt_Id_Posicao_Eq_Regulador.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Regiao.GotFocus,
        Txt_Id_Relacao_Corrente.GotFocus, Txt_Id_Relacao_Potencia.GotFocus, Txt_Id_Situacao_Eq_Regulador.GotFocus, Txt_Id_Subestacao.GotFocus,
        Txt_Id_Tipo_Classe_Tensao.GotFocus, Txt_Id_Tipo_Corrente.GotFocus, Txt_Id_Tipo_Eq_Regulador.GotFocus,
        Txt_Id_Tipo_Fase_Conexao_Primaria.GotFocus, Txt_Id_Tipo_Fase_Conexao_Secundaria.GotFocus, Txt_Id_Tipo_Fases_Polos.GotFocus,
        Txt_Id_Tipo_Instalacao.GotFocus, Txt_Id_Tipo_Potencia_Aparente.GotFocus, Txt_Id_Un_Regulador.GotFocus
        If ibln_control_search Then
            ' Selecting all the text lets a typed id replace the old one.
            sender.SelectAll()
            ' The single idbl_Ctrl_Ids field is shared by the main id box and every block id box.
            ' This works because only the focused box updates it, and its own LostFocus compares
            ' against it. Non-numeric text is stored as 0.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Qt_Fases.KeyPress,
        Txt_Id_Alimentador.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Distribuidora.KeyPress, Txt_Id_Fabricante.KeyPress,
        Txt_Id_Material_Almox.KeyPress, Txt_Id_Posicao_Eq_Regulador.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Regiao.KeyPress,
        Txt_Id_Situacao_Eq_Regulador.KeyPress, Txt_Id_Subestacao.KeyPress, Txt_Id_Tipo_Classe_Tensao.KeyPress, Txt_Id_Tipo_Corrente.KeyPress,
        Txt_Id_Tipo_Eq_Regulador.KeyPress, Txt_Id_Tipo_Fase_Conexao_Primaria.KeyPress, Txt_Id_Tipo_Fase_Conexao_Secundaria.KeyPress,
        Txt_Id_Tipo_Fases_Polos.KeyPress, Txt_Id_Tipo_Instalacao.KeyPress, Txt_Id_Tipo_Potencia_Aparente.KeyPress, Txt_Id_Un_Regulador.KeyPress
        ' The main id, every block id and the phase count accept whole numbers only.
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 on the main id runs the same path as the toolbar Localizar button, which is the
            ' dynamic search.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    '// A quantidade de fases segue a ligação primária.
    Private Sub Txt_Id_Tipo_Fase_Conexao_Primaria_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Fase_Conexao_Primaria.TextChanged
        ' Recalculated only outside a search; Localizar calls Self_Number_Phases itself after
        ' loading a record.
        If ibln_control_search Then Self_Number_Phases()
    End Sub
    Private Sub Other_Fields_Description_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Eq_Regulador.TextChanged, Txt_Id_Tipo_Potencia_Aparente.TextChanged,
        Txt_Id_Tipo_Corrente.TextChanged, Txt_Nr_Serie.TextChanged
        ' Fires when any of the four parts of the generated description changes. Self_Description
        ' writes nothing until all four parts are filled.
        If ibln_control_search Then Self_Description()
    End Sub
    '// A região dá o tipo de instalação pela regra da tabela.
    Private Sub Txt_Id_Regiao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.TextChanged
        ' Only a positive region id triggers the rule. Blank, text or 0 leave the installation
        ' type alone.
        If ibln_control_search AndAlso IsNumeric(sender.Text) AndAlso CDbl(sender.Text) > 0 Then
            ' The installation type id is overwritten with the id returned for this table and
            ' region, discarding what the user had chosen.
            Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_Table_Name, CDbl(sender.Text))
            ' The installation type's description fields are then refilled to match the id just
            ' set.
            Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name))
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Nr_Serie.GotFocus, Txt_Modelo.GotFocus, Txt_Qt_Fases.GotFocus
        ' Selecting all lets typed text replace the whole field.
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' The description is passed through Get_First_ToUpper on leaving the field, so a typed
        ' text is stored in that capitalisation.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vl_R.KeyPress, Txt_Vl_Xhl.KeyPress, Txt_Vl_Tr.KeyPress, Txt_Pw_Ferro.KeyPress, Txt_Pw_Cobre.KeyPress
        ' The resistance, reactance and loss fields accept decimal input only.
        Decimal_Only(sender, e)
    End Sub
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Vl_R.LostFocus, Txt_Vl_Xhl.LostFocus, Txt_Vl_Tr.LostFocus, Txt_Pw_Ferro.LostFocus, Txt_Pw_Cobre.LostFocus
        ' The value is shown formatted while the field is not being edited.
        If ibln_control_search Then Format_Number_Tag(sender)
    End Sub
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Vl_R.GotFocus, Txt_Vl_Xhl.GotFocus, Txt_Vl_Tr.GotFocus, Txt_Pw_Ferro.GotFocus, Txt_Pw_Cobre.GotFocus
        If ibln_control_search Then
            ' Replaces the formatted text with the bare number for editing, so non-numeric text
            ' becomes 0. The Double is converted back to text with the current culture.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub
#End Region

#Region "Rotinas"
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Search returns a negative value to abandon, 1 when a record was loaded, and any other
        ' non-negative value when none was found.
        Dim lint_Return As Integer
        ' Turned off for the whole search, so the text changes made while filling the fields do
        ' not re-enter the lookup handlers.
        ibln_control_search = False
        ' Reads from the view when one is configured, otherwise from the table. The owner
        ' criterion limits which records can be found or navigated to.
        lint_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If lint_Return > -1 Then
            If lint_Return = 1 Then
                ' The loaded id becomes the baseline, so leaving the id box right away does not
                ' search the same record again.
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                Self_Number_Phases()
            ElseIf Txt_Id.Enabled Then
                ' When nothing is found, the id is reset to 0 and focused so the user can type
                ' another, but only if the box is enabled.
                Txt_Id.Text = 0
                Txt_Id.Focus()
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' With an owner criterion the id box is disabled after every search, whether or not a
        ' record was found.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' Events may react to user edits again only after all fields are filled.
        ibln_control_search = True
        ' Both dates are always disabled after a search, whatever its result.
        Dtp_Dt_Instalacao.Enabled = False
        Dtp_Dt_Imobilizacao.Enabled = False
    End Sub
    '// Volta da pesquisa de um bloco; o bloco qualificado (Tipo_Fase_Conexao_Primaria) vem com o nome da caixa
    '// do id e o material vem como BD_Almox.material_almox.
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        ' Any table outside the warehouse database is searched with the fields located from its
        ' name with backticks removed. When Column_Name is blank the same name is used as the
        ' column. For example, Table_Name "`regiao`" with no column gives the column "regiao".
        If Not Valid_Schema_Warehouse(Table_Name) Then
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name.Replace("`", ""))), "", CO_Navigate_Broad)
        Else
            ' For the warehouse, the database prefix is stripped from the table name and passed on
            ' separately, and the warehouse field set is used instead of one located by name.
            Search_Sub_Table_Default(Id, Table_Name.Replace(Integracao.BD_Almox & ".", ""), ICtrl_Warehouse_Fields_Control_Search, "", CO_Navigate_Broad, Integracao.BD_Almox)
        End If
        ' Runs after either branch, so a block chosen from a search dialog also refreshes the
        ' generated description.
        Self_Description()
    End Sub
    Private Sub Self_Number_Phases()
        ' The phase count is overwritten only when the primary connection id is positive. A zero
        ' or blank id keeps the count already shown.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0)) > 0 Then Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao_Primaria)
    End Sub
    '// Tipo - potência - corrente - número de série, quando todos estão preenchidos.
    Private Sub Self_Description()
        If Txt_Ds_Tipo_Eq_Regulador.Text.Trim.Length > 0 AndAlso Txt_Ds_Tipo_Potencia_Aparente.Text.Trim.Length > 0 AndAlso
           Txt_Ds_Tipo_Corrente.Text.Trim.Length > 0 AndAlso Txt_Nr_Serie.Text.Trim.Length > 0 Then
            ' For example, "A", "100 kVA", "B" and serial "X1" give "A - 100 kVA - B - Nr.:X1". If
            ' any part is blank, the description already in the box is kept.
            Txt_Descricao.Text = Txt_Ds_Tipo_Eq_Regulador.Text & " - " & Txt_Ds_Tipo_Potencia_Aparente.Text & " - " & Txt_Ds_Tipo_Corrente.Text & " - Nr.:" & Txt_Nr_Serie.Text
        End If
    End Sub
#End Region

End Class
