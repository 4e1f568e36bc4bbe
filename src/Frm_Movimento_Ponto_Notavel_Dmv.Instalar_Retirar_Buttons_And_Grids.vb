' Adds notable points to the installation grid from the entry fields, removes rows from the
' installation and removal grids, and builds the columns of the six grids these handlers and the
' totals work on. Initialize_DataGrid_Sem_Dados has to run before the handlers, because they find
' cells and columns by the names it loads from the tables. The add handler copies text boxes, the
' project parameters and values looked up in the database into one new grid row. It then calls
' Totalizes_Install and clears the entry group. Each remove handler is blocked while its dependent
' grid (reports for removal, requisitions for installation) still holds data rows.
Imports Falcon_Dic
Imports Falcon_Dic.Mod_DataGridView_Not_DataSource
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports WC = Falcon_Sup

Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits Form

#Region " --------------------------- CÓDIGO REFERENTE AOS PONTOS NOTÁVEIS A INSTALAR ---------------------------------"
    ''' <summary>
    ''' Runs a chain of checks and stops at the first that fails, showing its own message: required
    ''' fields, a positive notable point id, a positive pat detail id, the project check, and
    ''' finally a duplicate check against the rows already in the installation grid. A row is added
    ''' only when every check passes.
    ''' </summary>
    Private Sub Btn_Adiciona_Ponto_Notavel_Instalar_Click(sender As Object, e As EventArgs) _
        Handles Btn_Adiciona_Ponto_Notavel_Instalar.Click
        ' The validator returns a text of error messages. A blank or whitespace-only result means
        ' the fields are valid, and any other text is shown as it stands in the final Else.
        Dim _Erro = Valid_Fields_Required_DataGridView()
        If _Erro.Trim.Length = 0 Then
            ' Text that is not numeric counts as 0, so "abc" or an empty box gives 0, fails the >
            ' 0 test, and shows the "informar um ponto notável" message. IIf evaluates both
            ' branches, but both are plain text reads, so that is harmless here.
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_New.Text), Txt_Id_Ponto_Notavel_New.Text, 0)) > 0 Then
                ' The same numeric guard applies to the pat detail id. A missing or zero value
                ' shows the perimeter-mismatch message rather than a missing-field message.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat_Det_New.Text), Txt_Id_Pat_Det_New.Text, 0)) > 0 Then
                    ' Converting the text directly is safe at this point, because the previous
                    ' check already proved it numeric and positive.
                    If Not Valid_Exists_Id_Notable_Point_Prj(CDbl(Txt_Id_Ponto_Notavel_New.Text)) Then
                        ' Compares the typed id with the rows already in this grid, so the same
                        ' point cannot be added twice before saving.
                        If Not Valid_Exists_Id_Notable_Point_DataGridView(Dwg_Ponto_Notavel_Instalar,
                               CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_New.Text), Txt_Id_Ponto_Notavel_New.Text, 0))) _
                            Then
                            ' Every cell below is written to the row that was just added. Hidden
                            ' columns such as id, id_parent, validacao and id_laudo get values
                            ' too, and keep them even though the user cannot see them.
                            With Me.Dwg_Ponto_Notavel_Instalar
                                ' Adds a data row whose first cell is 0. The grid's empty
                                ' new-entry row stays at the bottom, so NewRowIndex - 1 is the
                                ' added row: with two data rows, the new row goes to index 2, the
                                ' entry row moves to 3, and 3 - 1 = 2.
                                .Rows.Add(New String() {0})
                                ' The row is created with id 0 instead of a database id, and
                                ' id_parent is set to 0 further down.
                                .Rows(.NewRowIndex - 1).Cells("id").Value = 0
                                .Rows(.NewRowIndex - 1).Cells("id_ponto_notavel").Value = Txt_Id_Ponto_Notavel_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_ponto_notavel").Value = Txt_Sg_Ponto_Notavel_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_ponto_notavel").Value =
                                    Txt_Ds_Ponto_Notavel_New.Text
                                ' The movement date comes from the date picker. That picker is
                                ' reset after each add, so the next row gets the same default date
                                ' unless the user changes it.
                                .Rows(.NewRowIndex - 1).Cells("dt_movimento").Value = Dtp_Dt_Instalacao.Value
                                'Este código é para o tipo de equipamento. No caso a ponto notável é "1" na tabela "tipo_eq_movimento"
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_eq_movimento").Value = 1
                                ' Reads sigla and descricao in two separate lookups on the same
                                ' table, using the condition `id` = 1, so that the equipment-type
                                ' code in the row matches its text.
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_eq_movimento").Value =
                                    Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento,
                                                          "`id` = 1", "", Clas_Main.Integracao.BD_Falcon, False, False)
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_eq_movimento").Value =
                                    Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento,
                                                          "`id` = 1", "", Clas_Main.Integracao.BD_Falcon, False, False)
                                'Este código é para o tipo de ponto. No caso a discriminação "Real, Fantasma ou secundário." 
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_movimento").Value =
                                    Txt_Id_Tipo_Pnt_Movimento.Text
                                ' The point type and its texts are copied from text boxes as
                                ' typed, without a lookup, so they show whatever the entry fields
                                ' currently hold.
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_movimento").Value =
                                    Txt_Sg_Tipo_Pnt_Movimento.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_movimento").Value =
                                    Txt_Ds_Tipo_Pnt_Movimento.Text
                                'Este código é para a classificação do ponto. No caso a discriminação "Dano, Emergência ou Preventivo." 
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_mov_clas").Value =
                                    Txt_Id_Tipo_Pnt_Mov_Clas.Text
                                ' The classification id, sigla and description are copied as
                                ' typed, as for the point type.
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_mov_clas").Value =
                                    Txt_Sg_Tipo_Pnt_Mov_Clas.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_mov_clas").Value =
                                    Txt_Ds_Tipo_Pnt_Mov_Clas.Text
                                'Este código é para a causa do ponto.  
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_pnt_causas").Value = Txt_Id_Tipo_Pnt_Causas.Text
                                ' The cause sigla and description are copied alongside the cause
                                ' id written just above.
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_pnt_causas").Value = Txt_Sg_Tipo_Pnt_Causas.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_pnt_causas").Value = Txt_Ds_Tipo_Pnt_Causas.Text
                                'Grava a observação
                                .Rows(.NewRowIndex - 1).Cells("observacao").Value = Txt_Observacao.Text
                                ' The OS sequence and commercial OS/sub-OS ids are copied as text,
                                ' with no numeric check.
                                .Rows(.NewRowIndex - 1).Cells("id_seq_fatd").Value = Txt_Sequencia_Os.Text
                                .Rows(.NewRowIndex - 1).Cells("id_os_fatd").Value = Txt_Id_Os_Comercial.Text
                                .Rows(.NewRowIndex - 1).Cells("id_sub_os_fatd").Value = Txt_Id_Sub_Os_Comercial.Text
                                ' The pat id and description come from the header fields, while
                                ' id_pat_det below comes from the entry field that passed the
                                ' positive-id check.
                                .Rows(.NewRowIndex - 1).Cells("id_pat").Value = Txt_Id_Pat.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_pat").Value = Txt_Ds_Pat.Text
                                .Rows(.NewRowIndex - 1).Cells("id_pat_det").Value = Txt_Id_Pat_Det_New.Text
                                ' The model, order and sub-order come from their own entry text
                                ' boxes in the same way.
                                .Rows(.NewRowIndex - 1).Cells("modelo").Value = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ordem").Value = Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sub_ordem").Value = Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text
                                ' When icls_Parameters_Forms is Nothing, the three project cells
                                ' are not written at all and stay empty, unlike the Else branch
                                ' below, which writes 0 and "".
                                If Not IsNothing(icls_Parameters_Forms) Then
                                    ' A positive project id copies the id, sigla and description.
                                    ' Sigla and description fall back to "" when they are Nothing.
                                    If icls_Parameters_Forms.Id_Project > 0 Then
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = icls_Parameters_Forms.Id_Project
                                        ' IIf evaluates both arguments, which is harmless here
                                        ' because each is a plain property read. A Nothing sigla
                                        ' becomes "".
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value =
                                            IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "",
                                                icls_Parameters_Forms.Sg_Project)
                                        ' The project description follows the same Nothing-to-""
                                        ' rule.
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value =
                                            IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "",
                                                icls_Parameters_Forms.Ds_Project)
                                    Else
                                        ' A project id of zero or less writes the same neutral
                                        ' values as an unset project (0, "" and ""), so the row
                                        ' never carries a negative id.
                                        .Rows(.NewRowIndex - 1).Cells("id_prj").Value = 0
                                        .Rows(.NewRowIndex - 1).Cells("sg_prj").Value = ""
                                        .Rows(.NewRowIndex - 1).Cells("ds_prj").Value = ""
                                    End If
                                End If
                                ' The region id, sigla and description are copied from the entry
                                ' fields as typed.
                                .Rows(.NewRowIndex - 1).Cells("id_regiao").Value = Txt_Id_Regiao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("sg_regiao").Value = Txt_Sg_Regiao_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_regiao").Value = Txt_Ds_Regiao_New.Text
                                ' Every row added here starts with the "include" movement
                                ' situation defined in Mod_Business_Rules.
                                .Rows(.NewRowIndex - 1).Cells("id_tipo_situacao_dmv").Value =
                                    Mod_Business_Rules.Id_Type_Movement_Situation_Include
                                ' The situation id is joined into the lookup condition, so sigla
                                ' and descricao are read for that same id. With an id of 5, for
                                ' example, the condition reads `id` = 5.
                                .Rows(.NewRowIndex - 1).Cells("sg_tipo_situacao_dmv").Value =
                                    Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv,
                                                          "`id` = " &
                                                          Mod_Business_Rules.Id_Type_Movement_Situation_Include,
                                                          "", Clas_Main.Integracao.BD_Falcon, False, False)
                                ' The situation description uses the same condition and table as
                                ' the sigla above, which keeps the two texts in step with the id.
                                .Rows(.NewRowIndex - 1).Cells("ds_tipo_situacao_dmv").Value =
                                    Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv,
                                                          "`id` = " &
                                                          Mod_Business_Rules.Id_Type_Movement_Situation_Include,
                                                          "", Clas_Main.Integracao.BD_Falcon, False, False)
                                ' id_parent is fixed at 0 for rows added by hand.
                                .Rows(.NewRowIndex - 1).Cells("id_parent").Value = 0
                                'Este código é para o tipo de situação do ponto notável. No caso real, laudo ou retirado
                                .Rows(.NewRowIndex - 1).Cells("id_situacao_ponto_notavel").Value =
                                    Txt_Id_Situacao_Ponto_Notavel_New.Text
                                ' The situation sigla and description come from the entry fields
                                ' and are not looked up.
                                .Rows(.NewRowIndex - 1).Cells("sg_situacao_ponto_notavel").Value =
                                    Txt_Sg_Situacao_Ponto_Notavel_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_situacao_ponto_notavel").Value =
                                    Txt_Ds_Situacao_Ponto_Notavel_New.Text
                                'Aqui é valorizada a data de instalação com o campo escondido
                                If IsDate(Txt_Dt_Instalacao_New.Text) Then
                                    ' A valid date is kept only if it falls after 01/01/1900. So
                                    ' "10/05/1890" is stored as "01/01/1900", while "10/05/2020"
                                    ' is stored as the text typed. The cell holds text, not a Date
                                    ' value.
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value =
                                        IIf(CDate(Txt_Dt_Instalacao_New.Text).Date > CDate("01/01/1900"),
                                            Txt_Dt_Instalacao_New.Text, "01/01/1900")
                                Else
                                    ' An empty or unparsable date is stored as "01/01/1900", so
                                    ' the cell is never blank.
                                    .Rows(.NewRowIndex - 1).Cells("dt_instalacao").Value = "01/01/1900"
                                End If
                                'Aqui é valorizada a data de retirada com o campo escondido
                                If IsDate(Txt_Dt_Retirado_New.Text) Then
                                    ' The removal date follows the same rule: a date on or before
                                    ' 01/01/1900 is replaced by "01/01/1900".
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value =
                                        IIf(CDate(Txt_Dt_Retirado_New.Text).Date > CDate("01/01/1900"),
                                            Txt_Dt_Retirado_New.Text, "01/01/1900")
                                Else
                                    ' A missing or invalid removal date likewise becomes
                                    ' "01/01/1900".
                                    .Rows(.NewRowIndex - 1).Cells("dt_retirado").Value = "01/01/1900"
                                End If
                                ' Each added notable point counts as a quantity of 1.
                                .Rows(.NewRowIndex - 1).Cells("quantidade").Value = 1
                                ' The text of the report-analysis field goes into the hidden
                                ' validacao column, and id_laudo starts at 0.
                                .Rows(.NewRowIndex - 1).Cells("validacao").Value = Txt_Analise_Laudo.Text
                                .Rows(.NewRowIndex - 1).Cells("id_laudo").Value = 0
                                'Aqui abaixo coloca a classificação a caracterísitca na grid
                                .Rows(.NewRowIndex - 1).Cells("id_caracteristica").Value =
                                    Txt_Id_Caracteristica_New.Text
                                ' The characteristic id, sigla and description are copied together
                                ' from the entry fields.
                                .Rows(.NewRowIndex - 1).Cells("sg_caracteristica").Value =
                                    Txt_Sg_Caracteristica_New.Text
                                .Rows(.NewRowIndex - 1).Cells("ds_caracteristica").Value =
                                    Txt_Ds_Caracteristica_New.Text
                                '-----------------------------------------------------------------------
                                'Aqui abaixo coloca o material encontrado a ser usado como o material padrão ao salvar os dados
                                .Rows(.NewRowIndex - 1).Cells("id_material_almox").Value = Txt_Id_Material_Almox_New.Text
                                ' The material id and description found for the point are copied
                                ' here, to be used as the default material.
                                .Rows(.NewRowIndex - 1).Cells("ds_material_almox").Value =
                                    Txt_Ds_Material_Almox_New.Text
                                ' A checked box becomes 1 and an unchecked box becomes 0.
                                .Rows(.NewRowIndex - 1).Cells("desativa").Value =
                                    IIf(Chk_Desativa.Checked, 1, 0)
                                ' Redraws the grid so the new row appears before the totals are
                                ' recalculated.
                                .Update()
                            End With
                            ' Called only after the row is complete, so the totals include the
                            ' point just added.
                            Totalizes_Install()
                            ' Clears the entry group, so the next point starts from empty fields.
                            ' That is also why the date picker has to be set again on the next
                            ' line.
                            Form_Clear(Gbx_Ponto_Notavel_Instalar)
                            ' A movement date with a year before 1951, such as an unset Date with
                            ' year 1, gives way to the OS conclusion date. Otherwise the movement
                            ' date is used.
                            If idte_Moviment.Year < 1951 Then Dtp_Dt_Instalacao.Value = idte_os_conclusion _
                            Else Dtp_Dt_Instalacao.Value = idte_Moviment
                            ' Moves the cursor back to the point id so the next point can be typed
                            ' at once.
                            Txt_Id_Ponto_Notavel_New.Focus()
                        Else
                            ' Reached when the point id is already in this grid.
                            MessageBox.Show("Este registro já está adicionado na lista abaixo", Default_MessageBox_System,
                                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        ' Reached when the project check reports that the point already belongs to
                        ' the project.
                        MessageBox.Show("Este registro já está adicionado no projeto", Default_MessageBox_System,
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("Existe uma incompatibilidade do perímetro no ponto a instalar",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else
                MessageBox.Show("Para adicionar, você precisa informar um ponto notável", Default_MessageBox_System,
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show(_Erro, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Removal is blocked while the report grid has more than one row. A count of 1 is only the
    ''' empty new-entry row, so any real report row blocks the removal.
    ''' </summary>
    Private Sub Btn_Remove_Ponto_Notavel_Retirar_Click(sender As Object, e As EventArgs) _
        Handles Btn_Remove_Ponto_Notavel_Retirar.Click
        ' With two rows, meaning one report plus the entry row, the message is shown and nothing
        ' is removed.
        If Dwg_Ponto_Notavel_Laudo_Dmv.Rows.Count > 1 Then
            MessageBox.Show(
                "Para poder remover ponto notável você precisa remover todos os laudos antes!",
                Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            With Dwg_Ponto_Notavel_Retirar
                ' Requires a selected row, and only the first selected row is removed even if
                ' several are selected. Selecting only the new-entry row shows the message below
                ' instead.
                If .SelectedRows.Count > 0 AndAlso Not .SelectedRows(0).IsNewRow Then
                    ' The selected row is removed. The grid's empty new-entry row is never
                    ' removed.
                    .Rows.Remove(.SelectedRows(0))
                Else
                    MessageBox.Show("Você precisa selecionar um ponto notável a retirar para poder remover!",
                                    Default_MessageBox_System,
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the removal handler, but it checks the requisition grid instead of the report
    ''' grid before deleting a point to install.
    ''' </summary>
    Private Sub Btn_Remove_Ponto_Notavel_Instalar_Click(sender As Object, e As EventArgs) _
        Handles Btn_Remove_Ponto_Notavel_Instalar.Click
        ' More than one row means at least one requisition besides the empty entry row, so the
        ' point cannot be removed yet.
        If Dwg_Ponto_Notavel_Saida_Dmv.Rows.Count > 1 Then
            MessageBox.Show(
                "Para poder remover ponto notável você precisa remover todos as requisições antes!",
                Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            With Dwg_Ponto_Notavel_Instalar
                ' As in the removal grid, only the first selected row is removed, and the
                ' new-entry row is never removed.
                If .SelectedRows.Count > 0 AndAlso Not .SelectedRows(0).IsNewRow Then
                    ' The selected row is removed. The grid's empty new-entry row is never
                    ' removed.
                    .Rows.Remove(.SelectedRows(0))
                Else
                    MessageBox.Show("Você precisa selecionar um ponto notável a instalar para poder remover!",
                                    Default_MessageBox_System,
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End With
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Shows a wait window, then builds columns for the six grids and leaves each one with no data
    ''' rows. Any exception stops the remaining setup at that point, so the grids after the failing
    ''' step stay unconfigured.
    ''' </summary>
    Private Sub Initialize_DataGrid_Sem_Dados()
        ' The wait window is owned by this form and is closed in Finally whether or not the setup
        ' succeeds.
        Dim Frm_Msg As New WC.Frm_Aguarde("Aguarde, preparando o controle de listas...")
        Frm_Msg.Show(Me)
        Try
            ' Both the removal and installation grids load the same table structure, so they share
            ' the same column names that the add handler writes to.
            Load_Tables_DataGridView_Not_DataSource(Dwg_Ponto_Notavel_Retirar, Clas_Objetos.CO_Table_Ponto_Notavel_Dmv,
                                                    False, Clas_Main.Integracao.BD_Falcon, SS_All)
            Load_Tables_DataGridView_Not_DataSource(Dwg_Ponto_Notavel_Instalar, Clas_Objetos.CO_Table_Ponto_Notavel_Dmv,
                                                    False, Clas_Main.Integracao.BD_Falcon, SS_All)
            ' The rows are cleared straight after loading, so both grids start empty, whatever
            ' rows the load may have added.
            Dwg_Ponto_Notavel_Retirar.Rows.Clear()
            Dwg_Ponto_Notavel_Instalar.Rows.Clear()

            ' These columns stay in the grid, and keep any values written to them, but are hidden
            ' from the user.
            With Dwg_Ponto_Notavel_Retirar.Columns
                .Item("id").Visible = False
                .Item("id_parent").Visible = False
                .Item("id_laudo_almox").Visible = False
                .Item("ds_laudo_almox").Visible = False
                .Item("id_saida_almox").Visible = False
                .Item("ds_saida_almox").Visible = False
                .Item("padrao").Visible = False
                .Item("ativo").Visible = False
                .Item("dt_cadastro").Visible = False
                .Item("id_usuario").Visible = False
                .Item("ds_usuario").Visible = False
                .Item("data_hora_usuario").Visible = False
                .Item("validacao").Visible = False
                .Item("id_laudo").Visible = False

                ' ctrl_par is hidden as well.
                .Item("ctrl_par").Visible = False

            End With
            ' The installation grid hides exactly the same columns as the removal grid.
            With Dwg_Ponto_Notavel_Instalar.Columns
                .Item("id").Visible = False
                .Item("id_parent").Visible = False
                .Item("id_laudo_almox").Visible = False
                .Item("ds_laudo_almox").Visible = False
                .Item("id_saida_almox").Visible = False
                .Item("ds_saida_almox").Visible = False
                .Item("padrao").Visible = False
                .Item("ativo").Visible = False
                .Item("dt_cadastro").Visible = False
                .Item("id_usuario").Visible = False
                .Item("ds_usuario").Visible = False
                .Item("data_hora_usuario").Visible = False
                .Item("validacao").Visible = False
                .Item("id_laudo").Visible = False

                .Item("ctrl_par").Visible = False

            End With

            ' The report and requisition grids also get their columns from their tables. Their row
            ' counts decide whether the remove handlers may run.
            Load_Tables_DataGridView_Not_DataSource(Dwg_Ponto_Notavel_Laudo_Dmv,
                                                    Clas_Objetos.CO_Table_Ponto_Notavel_Laudo_Dmv, False,
                                                    Clas_Main.Integracao.BD_Falcon, SS_All)
            Load_Tables_DataGridView_Not_DataSource(Dwg_Ponto_Notavel_Saida_Dmv,
                                                    Clas_Objetos.CO_Table_Ponto_Notavel_Saida_Dmv, False,
                                                    Clas_Main.Integracao.BD_Falcon, SS_All)
            ' These grids are also emptied, so each starts with only the new-entry row and the
            ' remove handlers are allowed at first.
            Dwg_Ponto_Notavel_Laudo_Dmv.Rows.Clear()
            Dwg_Ponto_Notavel_Saida_Dmv.Rows.Clear()

            ' The report grid hides a shorter list. id_laudo_almox stays visible while
            ' ds_laudo_almox is hidden.
            With Dwg_Ponto_Notavel_Laudo_Dmv
                With .Columns
                    .Item("id").Visible = False
                    .Item("id_parent").Visible = False
                    .Item("ds_laudo_almox").Visible = False
                    .Item("padrao").Visible = False
                    .Item("ativo").Visible = False
                    .Item("dt_cadastro").Visible = False
                    .Item("id_usuario").Visible = False
                    .Item("ds_usuario").Visible = False
                    .Item("data_hora_usuario").Visible = False
                End With
                ' Columns size to their contents, and row headers can be resized by the user.
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
            End With
            ' The requisition grid hides ds_saida_almox but keeps id_saida_almox visible,
            ' mirroring the report grid.
            With Dwg_Ponto_Notavel_Saida_Dmv
                With .Columns
                    .Item("id").Visible = False
                    .Item("id_parent").Visible = False
                    .Item("ds_saida_almox").Visible = False
                    .Item("padrao").Visible = False
                    .Item("ativo").Visible = False
                    .Item("dt_cadastro").Visible = False
                    .Item("id_usuario").Visible = False
                    .Item("ds_usuario").Visible = False
                    .Item("data_hora_usuario").Visible = False
                End With
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
            End With

            ' Setting ColumnCount to 8 creates the columns. Only indices 0, 1, 2, 4 and 6 get
            ' names, header texts and types here, and 3, 5 and 7 keep their defaults.
            With Dwg_Valida_Total_Retirar
                .ColumnCount = 8

                .Columns(0).Name = "id_material"
                .Columns(0).HeaderText = "Cód.Material"
                ' The id and quantity columns are typed as Double and right-aligned, while the
                ' description column holds String and is left-aligned.
                .Columns(0).ValueType = GetType(Double)
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(1).Name = "ds_material"
                .Columns(1).HeaderText = "Descr.Material"
                .Columns(1).ValueType = GetType(String)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                .Columns(2).Name = "quantidade_retirar"
                .Columns(2).HeaderText = "Quantidade"
                .Columns(2).ValueType = GetType(Double)
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                ' The report quantity sits at index 4, between the quantity to remove and the
                ' difference.
                .Columns(4).Name = "quantidade_laudo"
                .Columns(4).HeaderText = "Qtde.Laudo"
                .Columns(4).ValueType = GetType(Double)
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(6).Name = "quantidade_diferenca"
                .Columns(6).HeaderText = "Qtde.Dif."
                .Columns(6).ValueType = GetType(Double)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
                ' The rows are cleared after the columns are set up, so the totals grid starts
                ' with no data rows.
                .Rows.Clear()
            End With

            ' The installation totals grid has the same layout as the removal one, but uses a
            ' requisition quantity at index 4 instead of a report quantity.
            With Dwg_Valida_Total_Instalar
                .ColumnCount = 8

                .Columns(0).Name = "id_material"
                .Columns(0).HeaderText = "Cód.Material"
                .Columns(0).ValueType = GetType(Double)
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(1).Name = "ds_material"
                .Columns(1).HeaderText = "Descr.Material"
                .Columns(1).ValueType = GetType(String)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                .Columns(2).Name = "quantidade_instalar"
                .Columns(2).HeaderText = "Quantidade"
                .Columns(2).ValueType = GetType(Double)
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                ' quantidade_requisicao takes the place of quantidade_laudo, so code looking up
                ' quantities by name has to use the name for this grid.
                .Columns(4).Name = "quantidade_requisicao"
                .Columns(4).HeaderText = "Qtde.Req."
                .Columns(4).ValueType = GetType(Double)
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(6).Name = "quantidade_diferenca"
                .Columns(6).HeaderText = "Qtde.Dif."
                .Columns(6).ValueType = GetType(Double)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
                ' This totals grid also starts with no rows.
                .Rows.Clear()
            End With

        Catch erro As Exception
            ' Shows the error text after "Erro!". Grids not yet configured when the failure
            ' happened stay as they were.
            MessageBox.Show("Erro!" & erro.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closing and disposing in Finally removes the wait window even when the setup fails.
            Frm_Msg.Close()
            Frm_Msg.Dispose()
        End Try
    End Sub

End Class
