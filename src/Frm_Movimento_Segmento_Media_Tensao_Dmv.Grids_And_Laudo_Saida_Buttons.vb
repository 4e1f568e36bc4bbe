' Builds and drives the grids of a form for medium-voltage segments to remove and to install, with
' the warehouse reports (laudo) and requisitions (saida) attached to them.
' Initialize_DataGrid_Sem_Dados must run before the buttons and totalizers, because it creates the
' column layouts and the named summary columns that they read and write. The add buttons collect
' the warehouse material ids from the segment grids and pass them, as a comma list, to a loader
' that fills the report or requisition grid. Each add and remove then refreshes the totals. For
' reports, Totalizes_Report zeroes the report columns of the retire summary, writes each report
' row's totals into it, and calls Valid_Report.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel
Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Carrega_Grid"

    ''' <summary>
    ''' Prepares all six grids empty: four take their column layouts from database tables, and the
    ''' two summary grids have their eight columns defined here, since the totalizers address them
    ''' by name.
    ''' </summary>
    Private Sub Initialize_DataGrid_Sem_Dados()
        ' The wait window is owned by the form and is always closed in Finally, so it cannot stay
        ' open if any setup step throws.
        Dim lfrm_aguarde As Frm_Aguarde = New Frm_Aguarde("Aguarde, preparando o controle de listas...")
        lfrm_aguarde.Show(Me)

        Try

            ' The retire and install grids share the same table layout, so both get identical
            ' columns and the same set of hidden columns below.
            Call Load_Tables_DataGridView_Not_DataSource(Me.Dwg_Segmento_Media_Tensao_Retirar, CO_Table_Segmento_Media_Tensao_Dmv, False, Clas_Main.Integracao.BD_Falcon, SS_All)
            Call Load_Tables_DataGridView_Not_DataSource(Me.Dwg_Segmento_Media_Tensao_Instalar, CO_Table_Segmento_Media_Tensao_Dmv, False, Clas_Main.Integracao.BD_Falcon, SS_All)

            ' Rows are cleared right after loading, so only the column layout is kept and the
            ' grids start with no data, whatever the loader left in them.
            Me.Dwg_Segmento_Media_Tensao_Retirar.Rows.Clear()
            Me.Dwg_Segmento_Media_Tensao_Instalar.Rows.Clear()

            ' These names must exist in the loaded layout; if one is missing, the Try ends at that
            ' line and every grid after it stays unconfigured until the Catch reports the error.
            With Me.Dwg_Segmento_Media_Tensao_Retirar.Columns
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

            With Me.Dwg_Segmento_Media_Tensao_Instalar.Columns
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

            ' The report and requisition grids load from their own tables and are cleared the same
            ' way, so rows only appear later through the add buttons.
            Call Load_Tables_DataGridView_Not_DataSource(Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv, CO_Table_Segmento_Media_Tensao_Laudo_Dmv, False, Clas_Main.Integracao.BD_Falcon, SS_All)
            Call Load_Tables_DataGridView_Not_DataSource(Me.Dwg_Segmento_Media_Tensao_Saida_Dmv, CO_Table_Segmento_Media_Tensao_Saida_Dmv, False, Clas_Main.Integracao.BD_Falcon, SS_All)
            Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv.Rows.Clear()
            Me.Dwg_Segmento_Media_Tensao_Saida_Dmv.Rows.Clear()

            ' Unlike the retire and install grids, this grid leaves id_laudo_almox visible and
            ' hides only its description, so the user can tell which report each row came from.
            With Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv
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
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
            End With

            ' This mirrors the report grid: id_saida_almox stays visible and only ds_saida_almox
            ' is hidden.
            With Me.Dwg_Segmento_Media_Tensao_Saida_Dmv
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

            ' Columns 2 and 3 hold the retired length and kilograms, columns 4 and 5 hold the
            ' report totals, and columns 6 and 7 hold the differences. ByZero_Report and the
            ' totalizers find these cells by the names given here.
            With Me.Dwg_Valida_Total_Retirar
                .ColumnCount = 8
                .Columns(0).Name = "id_material"
                .Columns(0).HeaderText = "Cód.Material"
                .Columns(0).ValueType = GetType(Double)
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(1).Name = "ds_material"
                .Columns(1).HeaderText = "Descr.Material"
                .Columns(1).ValueType = GetType(String)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(2).Name = "vl_comprimento_retirar"
                .Columns(2).HeaderText = "Comprimento"
                .Columns(2).ValueType = GetType(Double)
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(3).Name = "vl_kg_retirar"
                .Columns(3).HeaderText = "Quilo"
                .Columns(3).ValueType = GetType(Double)
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(4).Name = "vl_comprimento_laudo"
                .Columns(4).HeaderText = "Comp.Laudo"
                .Columns(4).ValueType = GetType(Double)
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(5).Name = "vl_kg_laudo"
                .Columns(5).HeaderText = "Quilo Laudo"
                .Columns(5).ValueType = GetType(Double)
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(6).Name = "vl_comprimento_diferenca"
                .Columns(6).HeaderText = "Comp.Dif."
                .Columns(6).ValueType = GetType(Double)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(7).Name = "vl_kg_diferenca"
                .Columns(7).HeaderText = "Quilo Dif."
                .Columns(7).ValueType = GetType(Double)
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
                .Rows.Clear()
            End With

            ' This grid has the same shape as the retire summary, but columns 4 and 5 compare
            ' against the requisition instead of a report.
            With Me.Dwg_Valida_Total_Instalar
                .ColumnCount = 8
                .Columns(0).Name = "id_material"
                .Columns(0).HeaderText = "Cód.Material"
                .Columns(0).ValueType = GetType(Double)
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(1).Name = "ds_material"
                .Columns(1).HeaderText = "Descr.Material"
                .Columns(1).ValueType = GetType(String)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(2).Name = "vl_comprimento_instalar"
                .Columns(2).HeaderText = "Comprimento"
                .Columns(2).ValueType = GetType(Double)
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(3).Name = "vl_kg_instalar"
                .Columns(3).HeaderText = "Quilo"
                .Columns(3).ValueType = GetType(Double)
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(4).Name = "vl_comprimento_requisicao"
                .Columns(4).HeaderText = "Comp.Req."
                .Columns(4).ValueType = GetType(Double)
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(5).Name = "vl_kg_requisicao"
                .Columns(5).HeaderText = "Quilo Req."
                .Columns(5).ValueType = GetType(Double)
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(6).Name = "vl_comprimento_diferenca"
                .Columns(6).HeaderText = "Comp.Dif."
                .Columns(6).ValueType = GetType(Double)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(7).Name = "vl_kg_diferenca"
                .Columns(7).HeaderText = "Quilo Dif."
                .Columns(7).ValueType = GetType(Double)
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
                .Rows.Clear()
            End With

        Catch ex As Exception
            ' Any failure during setup, including a column name missing from a loaded layout, is
            ' only shown to the user, and the form carries on with whatever grids were already
            ' prepared.
            MessageBox.Show("Erro!" & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lfrm_aguarde.Close()
            lfrm_aguarde.Dispose()
        End Try

    End Sub

#End Region

#Region "Botoes"

    ''' <summary>
    ''' Builds a comma list of the fase and neutro warehouse material ids found in the retire grid
    ''' and asks Set_Dmv_Laudo_Det_Almoxarifado_Dwg to add the report's rows for them. For example,
    ''' rows with fase 101 and neutro 102, then fase 101 and an empty neutro, give "101,102,101".
    ''' Ids are not deduplicated.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Click
        Dim lstr_in_almoxarifado As String = String.Empty
        For Each row As DataGridViewRow In Me.Dwg_Segmento_Media_Tensao_Retirar.Rows
            With row
                If Not IsNothing(.Cells("id_material_almox_fase").Value) Then
                    ' IIf evaluates both branches, but the cell value only reaches CDbl when
                    ' IsNumeric holds; otherwise 0 is used, and 0 or negative ids are left out of
                    ' the list.
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0)) > 0 Then
                        lstr_in_almoxarifado = lstr_in_almoxarifado & IIf(lstr_in_almoxarifado.Trim.Length > 0, ",", "") & .Cells("id_material_almox_fase").Value
                    End If
                End If
                If Not IsNothing(.Cells("id_material_almox_neutro").Value) Then
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0)) > 0 Then
                        lstr_in_almoxarifado = lstr_in_almoxarifado & IIf(lstr_in_almoxarifado.Trim.Length > 0, ",", "") & .Cells("id_material_almox_neutro").Value
                    End If
                End If
            End With
        Next
        ' With no positive material id in the retire grid, no report can be matched, so the user
        ' is told to add segments to retire first.
        If lstr_in_almoxarifado.Trim.Length > 0 Then
            ' This check comes after the list is built, so a bad report code is only reported when
            ' there are segments to retire.
            If Not IsNumeric(Me.Txt_Id_Laudo_Almox.Text) Then
                MessageBox.Show("Informe um código de laudo numérico!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' A project acronym or description that is Nothing is passed as an empty string. The
            ' report grid is filled in place, and the True flag is passed through unchanged.
            Call Set_Dmv_Laudo_Det_Almoxarifado_Dwg(Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv, CDbl(Me.Txt_Id_Laudo_Almox.Text), Me.Txt_Ds_Laudo_Almox.Text, lstr_in_almoxarifado, True, icls_Parameters_Forms.Id_Project, IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project), IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project))
            ' The totals are recomputed from the whole report grid, not from the rows just added.
            Call Totalizes_Report()
        Else
            MessageBox.Show("Para adicionar laudo, você precisa incluir os segmentos de média tensão a retira!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Removes one report row and recomputes the retire summary so that the report and difference
    ''' columns no longer count it.
    ''' </summary>
    Private Sub Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Click
        With Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv
            ' The check on IsNewRow keeps the grid's blank entry row from being removed. The row
            ' removed is CurrentRow, and it must be combined with at least one selected row.
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
                Call Totalizes_Report()
            Else
                MessageBox.Show("Você precisa selecionar um laudo para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same flow as the report button, but it reads the install grid, needs a numeric requisition
    ''' code, fills the requisition grid, and refreshes with Totalizes_Out.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Click
        Dim lstr_in_almoxarifado As String = String.Empty
        For Each row As DataGridViewRow In Me.Dwg_Segmento_Media_Tensao_Instalar.Rows
            With row
                If Not IsNothing(.Cells("id_material_almox_fase").Value) Then
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0)) > 0 Then
                        lstr_in_almoxarifado = lstr_in_almoxarifado & IIf(lstr_in_almoxarifado.Trim.Length > 0, ",", "") & .Cells("id_material_almox_fase").Value
                    End If
                End If
                If Not IsNothing(.Cells("id_material_almox_neutro").Value) Then
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0)) > 0 Then
                        lstr_in_almoxarifado = lstr_in_almoxarifado & IIf(lstr_in_almoxarifado.Trim.Length > 0, ",", "") & .Cells("id_material_almox_neutro").Value
                    End If
                End If
            End With
        Next
        If lstr_in_almoxarifado.Trim.Length > 0 Then
            If Not IsNumeric(Me.Txt_Id_Saida_Almox.Text) Then
                MessageBox.Show("Informe um código de requisição numérico!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Call Set_Dmv_Saida_Det_Almoxarifado_Dwg(Me.Dwg_Segmento_Media_Tensao_Saida_Dmv, CDbl(Me.Txt_Id_Saida_Almox.Text), Me.Txt_Ds_Saida_Almox.Text, lstr_in_almoxarifado, True, icls_Parameters_Forms.Id_Project, IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project), IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project))
            Call Totalizes_Out()
        Else
            MessageBox.Show("Para adicionar requisição, você precisa incluir os segmentos de média tensão a instalar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Removes the current requisition row under the same selection rule as the report grid, then
    ''' recomputes the requisition totals.
    ''' </summary>
    Private Sub Btn_Remove_Segmento_Media_Tensao_Saida_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Click
        With Me.Dwg_Segmento_Media_Tensao_Saida_Dmv
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
                Call Totalizes_Out()
            Else
                MessageBox.Show("Você precisa selecionar uma requisição para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the retire summary from the retire grid. Each row adds one entry for its fase
    ''' material and, when present, one for its neutro material, using Add_Dwg_Valida_Total_Retirar.
    ''' </summary>
    Private Sub Totalizes_Retired()

        Dim lnum_d1_id_material_almox_fase As Double = 0
        Dim lstr_d1_ds_material_almox_fase As String = String.Empty
        Dim lnum_d1_id_material_almox_neutro As Double = 0
        Dim lstr_d1_ds_material_almox_neutro As String = String.Empty
        Dim lnum_d2_vl_comprimento As Double = 0
        Dim lnum_d2_vl_comprimento_total As Double = 0
        Dim lnum_d2_vl_kg_total As Double = 0
        Dim lnum_d2_vl_kg_total_neutro As Double = 0

        ' The summary is cleared first, so each call rebuilds it from the current retire rows
        ' instead of adding onto earlier results.
        Me.Dwg_Valida_Total_Retirar.Rows.Clear()

        If Me.Dwg_Valida_Total_Retirar.Rows.Count > 0 Then
            Me.Dwg_Valida_Total_Retirar.RowCount = 1
        End If

        With Me.Dwg_Segmento_Media_Tensao_Retirar
            If .Rows.Count > 0 Then
                For Each row As DataGridViewRow In .Rows
                    With row
                        ' Cells that are empty or not numeric are read as 0. A 0 id means the row
                        ' has no material for that conductor.
                        lnum_d1_id_material_almox_fase = CDbl(IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0))
                        lstr_d1_ds_material_almox_fase = CStr(.Cells("ds_material_almox_fase").Value)
                        lnum_d1_id_material_almox_neutro = CDbl(IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0))
                        lstr_d1_ds_material_almox_neutro = CStr(.Cells("ds_material_almox_neutro").Value)
                        lnum_d2_vl_comprimento = CDbl(IIf(IsNumeric(.Cells("vl_comprimento").Value), .Cells("vl_comprimento").Value, 0))
                        lnum_d2_vl_comprimento_total = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))
                        lnum_d2_vl_kg_total = CDbl(IIf(IsNumeric(.Cells("vl_total_kg_fase").Value), .Cells("vl_total_kg_fase").Value, 0))
                        lnum_d2_vl_kg_total_neutro = CDbl(IIf(IsNumeric(.Cells("vl_total_kg_neutro").Value), .Cells("vl_total_kg_neutro").Value, 0))

                        ' For example, fase 101, neutro 102, vl_comprimento 100,
                        ' vl_total_comprimento 300, fase kg 50 and neutro kg 20 give (101, 300,
                        ' 50) and (102, 100, 20). With neutro also 101, they give (101, 300, 50)
                        ' and (101, 0, 20).
                        If lnum_d1_id_material_almox_fase > 0 Then
                            Call Add_Dwg_Valida_Total_Retirar(lnum_d1_id_material_almox_fase, lstr_d1_ds_material_almox_fase, lnum_d2_vl_comprimento_total, lnum_d2_vl_kg_total)
                            'id_material_almox_neutro = id_material_almox_fase então fica igual a zero (0) o comprimento do neutro
                            If lnum_d1_id_material_almox_neutro > 0 Then
                                If lnum_d1_id_material_almox_neutro <> lnum_d1_id_material_almox_fase Then
                                    ' A distinct neutro material gets the plain vl_comprimento,
                                    ' not the total length that the fase entry receives.
                                    Call Add_Dwg_Valida_Total_Retirar(lnum_d1_id_material_almox_neutro, lstr_d1_ds_material_almox_neutro, lnum_d2_vl_comprimento, lnum_d2_vl_kg_total_neutro)
                                Else
                                    Call Add_Dwg_Valida_Total_Retirar(lnum_d1_id_material_almox_fase, lstr_d1_ds_material_almox_fase, 0, lnum_d2_vl_kg_total_neutro)
                                End If
                            End If
                        Else
                            ' With no fase material, the neutro takes the row's total length as
                            ' well as its own kilograms.
                            If lnum_d1_id_material_almox_neutro > 0 Then
                                Call Add_Dwg_Valida_Total_Retirar(lnum_d1_id_material_almox_neutro, lstr_d1_ds_material_almox_neutro, lnum_d2_vl_comprimento_total, lnum_d2_vl_kg_total_neutro)
                            End If
                        End If

                    End With
                Next
            End If
        End With

    End Sub

    ''' <summary>
    ''' Recomputes the report columns of the retire summary from every row of the report grid, then
    ''' hands the result to Valid_Report.
    ''' </summary>
    Private Sub Totalizes_Report()
        'Valida pela fase, ja que o neutro nao duplica material, mas sim compoem a composição de materiais
        Dim lnum_id_material_almox_fase As Double = 0
        Dim lnum_vl_comprimento_total As Double = 0
        Dim lnum_vl_kg_total As Double = 0

        ' Zeroing must happen before the loop; otherwise totals left from an earlier run would
        ' stay in the report and difference columns.
        Call ByZero_Report()

        With Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv
            If .Rows.Count > 0 Then
                For Each row As DataGridViewRow In .Rows
                    With row
                        ' Rows without id_material_origem, such as the grid's blank entry row, are
                        ' skipped entirely.
                        If Not IsNothing(.Cells("id_material_origem").Value) Then
                            lnum_id_material_almox_fase = CDbl(IIf(IsNumeric(.Cells("id_material_origem").Value), .Cells("id_material_origem").Value, 0))
                            lnum_vl_comprimento_total = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))
                            lnum_vl_kg_total = CDbl(IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0))
                            'Direto o id que é o material de fase
                            If lnum_id_material_almox_fase > 0 Then
                                ' Each report row is matched to the summary by its origin material
                                ' id and carries that row's total length and total kilograms.
                                Call Upd_Dwg_Valida_Total_Retirar(lnum_id_material_almox_fase, lnum_vl_comprimento_total, lnum_vl_kg_total)
                            End If
                        End If
                    End With
                Next
            End If
        End With
        Call Valid_Report()
    End Sub

    ''' <summary>
    ''' Resets the report and difference columns of the retire summary to 0 and leaves the material
    ''' and retired values untouched.
    ''' </summary>
    Private Sub ByZero_Report()
        'Zera a validação para correto comportamento de auto-soma
        With Me.Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each row As DataGridViewRow In .Rows
                    ' Summary rows with no id_material, such as a blank entry row, keep their
                    ' cells as they are.
                    If Not IsNothing(row.Cells("id_material").Value) Then
                        With row
                            .Cells("vl_comprimento_laudo").Value = 0
                            .Cells("vl_kg_laudo").Value = 0
                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0
                        End With
                    End If
                Next
            End If
            ' Update repaints the grid at once, so the zeroed values are shown before the totals
            ' are written again.
            .Update()
        End With
    End Sub
#End Region

End Class
