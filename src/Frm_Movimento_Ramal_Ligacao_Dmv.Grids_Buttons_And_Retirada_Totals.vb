' Prepares and maintains the grids a movement form uses to check material being removed against
' reports ("laudo") and material being installed against requisitions ("saída").
' Initialize_DataGrid_Sem_Dados must run first: it loads the two entry grids from database table
' definitions and builds the two eight-column validation grids whose column names the rest of the
' code looks up. The add and remove buttons change an entry grid and then re-run the matching
' totalization. In the Retirada region, Totalize_Retired fills the removal validation grid from
' the form's textboxes and merges rows by material code. Totalizes_Report then zeroes the report
' and difference columns and folds each report row back in before calling Valid_Report, setting
' the shared flag ibln_id_almox_laudo along the way.
Imports Falcon_Dic
Imports Falcon_Sys
Imports Falcon_Sup

Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form


#Region " Metodos "


    ''' <summary>
    ''' Builds every grid's columns and leaves all four grids empty; any exception is shown to the
    ''' user instead of being rethrown, and the wait window is always closed.
    ''' </summary>
    Private Sub Initialize_DataGrid_Sem_Dados()
        ' The wait window is shown with the form as owner so it stays on top while the table
        ' definitions load.
        Dim ofrm_Aguarde As Frm_Aguarde = New Frm_Aguarde("Aguarde, preparando o controle de listas...")
        ofrm_Aguarde.Show(Me)
        Try
            ' This call gives the two entry grids their columns; the name lookups below need those
            ' columns, and a missing name raises an exception that the Catch reports, skipping
            ' every later step.
            Load_Tables_DataGridView_Not_DataSource(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, Clas_Objetos.CO_Table_Ramal_Ligacao_Laudo_Dmv, False, Integracao.BD_Falcon, SS_All)
            Load_Tables_DataGridView_Not_DataSource(Me.Dwg_Ramal_Ligacao_Saida_Dmv, Clas_Objetos.CO_Table_Ramal_Ligacao_Saida_Dmv, False, Integracao.BD_Falcon, SS_All)

            ' Clearing here removes any rows the load left behind, so the grids start empty
            ' whatever the loader does.
            Dwg_Ramal_Ligacao_Laudo_Dmv.Rows.Clear()
            Dwg_Ramal_Ligacao_Saida_Dmv.Rows.Clear()

            ' These columns stay in the grid so code can read them (ids, project and audit fields)
            ' but are hidden from the user.
            With Me.Dwg_Ramal_Ligacao_Laudo_Dmv
                With .Columns
                    .Item("id").Visible = False

                    .Item("id_parent").Visible = False

                    .Item("id_prj").Visible = False
                    .Item("sg_prj").Visible = False
                    .Item("ds_prj").Visible = False

                    .Item("ds_laudo_almox").Visible = False
                    .Item("padrao").Visible = False
                    .Item("ativo").Visible = False
                    .Item("dt_cadastro").Visible = False

                    .Item("id_usuario").Visible = False
                    .Item("ds_usuario").Visible = False
                    .Item("data_hora_usuario").Visible = False
                End With

                ' AllCells sizes each column to its widest cell, headers included, so widths
                ' change as rows are added.
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
            End With

            With Dwg_Ramal_Ligacao_Saida_Dmv
                With .Columns
                    .Item("id").Visible = False

                    .Item("id_parent").Visible = False

                    .Item("id_prj").Visible = False
                    .Item("sg_prj").Visible = False
                    .Item("ds_prj").Visible = False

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

            ' Unlike the entry grids, the two validation grids get no table definition; their
            ' columns are created here in code, and later methods reach them by these exact names.
            With Dwg_Valida_Total_Retirar
                ' Setting ColumnCount to 8 creates the unnamed columns that indexes 0 to 7 below
                ' then name and type.
                .ColumnCount = 8

                .Columns(0).Name = "id_material"
                .Columns(0).HeaderText = "Cód.Material"
                ' The material code column is typed Double, which matches the Double ids that
                ' Add_Dwg_Valida_Total_Retirar compares against it.
                .Columns(0).ValueType = GetType(System.Double)
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(1).Name = "ds_material"
                .Columns(1).HeaderText = "Descr.Material"
                .Columns(1).ValueType = GetType(System.String)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                ' Columns 2 and 3 hold the amounts expected to be removed, 4 and 5 the amounts
                ' covered by reports, and 6 and 7 the differences between them.
                .Columns(2).Name = "vl_comprimento_retirar"
                .Columns(2).HeaderText = "Comprimento"
                .Columns(2).ValueType = GetType(System.Double)
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(3).Name = "vl_kg_retirar"
                .Columns(3).HeaderText = "Quilo"
                .Columns(3).ValueType = GetType(System.Double)
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(4).Name = "vl_comprimento_laudo"
                .Columns(4).HeaderText = "Comp.Laudo"
                .Columns(4).ValueType = GetType(System.Double)
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(5).Name = "vl_kg_laudo"
                .Columns(5).HeaderText = "Quilo Laudo"
                .Columns(5).ValueType = GetType(System.Double)
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(6).Name = "vl_comprimento_diferenca"
                .Columns(6).HeaderText = "Comp.Dif."
                .Columns(6).ValueType = GetType(System.Double)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(7).Name = "vl_kg_diferenca"
                .Columns(7).HeaderText = "Quilo Dif."
                .Columns(7).ValueType = GetType(System.Double)
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

                ' Rows are cleared after the columns are defined, so the grid holds no data rows
                ' until Totalize_Retired fills it.
                .Rows.Clear()

            End With

            ' Mirrors the removal grid, except columns 2 to 5 compare amounts to install against
            ' amounts on requisitions.
            With Dwg_Valida_Total_Instalar
                .ColumnCount = 8

                .Columns(0).Name = "id_material"
                .Columns(0).HeaderText = "Cód.Material"
                .Columns(0).ValueType = GetType(System.Double)
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(1).Name = "ds_material"
                .Columns(1).HeaderText = "Descr.Material"
                .Columns(1).ValueType = GetType(System.String)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                .Columns(2).Name = "vl_comprimento_instalar"
                .Columns(2).HeaderText = "Comprimento"
                .Columns(2).ValueType = GetType(System.Double)
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(3).Name = "vl_kg_instalar"
                .Columns(3).HeaderText = "Quilo"
                .Columns(3).ValueType = GetType(System.Double)
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(4).Name = "vl_comprimento_requisicao"
                .Columns(4).HeaderText = "Comp.Req."
                .Columns(4).ValueType = GetType(System.Double)
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(5).Name = "vl_kg_requisicao"
                .Columns(5).HeaderText = "Quilo Req."
                .Columns(5).ValueType = GetType(System.Double)
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(6).Name = "vl_comprimento_diferenca"
                .Columns(6).HeaderText = "Comp.Dif."
                .Columns(6).ValueType = GetType(System.Double)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(7).Name = "vl_kg_diferenca"
                .Columns(7).HeaderText = "Quilo Dif."
                .Columns(7).ValueType = GetType(System.Double)
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

                .Rows.Clear()

            End With

        Catch ex As Exception
            ' The error message follows "Erro!" with no separator.
            MessageBox.Show("Erro!" & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on failure, so the wait window is never left open.
            ofrm_Aguarde.Close()
            ofrm_Aguarde.Dispose()
        End Try

    End Sub

#End Region

#Region " Eventos "

    ''' <summary>
    ''' Adds a report entry for the removed phase and/or neutral material, then refreshes the
    ''' removal totals.
    ''' </summary>
    Private Sub Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Click
        Dim sid_material As String = String.Empty

        ' IsNumeric guards CDbl, so a blank or non-numeric code counts as 0 and is skipped; IIf
        ' evaluates both branches, which is harmless here because neither branch converts.
        If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase_Old.Text), Txt_Id_Material_Almox_Fase_Old.Text, 0)) > 0 Then
            ' The list is still empty here, so no comma is added; with phase "101" and neutral
            ' "205" the result is "101,205", and equal codes give "101,101".
            sid_material &= IIf(sid_material.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Fase_Old.Text
        End If
        If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_Old.Text), Txt_Id_Material_Almox_Neutro_Old.Text, 0)) > 0 Then
            sid_material &= IIf(sid_material.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Neutro_Old.Text
        End If

        ' An empty list means neither removed material code is filled in, so no report can be tied
        ' to it.
        If sid_material.Trim.Length > 0 Then
            ' Only the report code is checked; the description from Txt_Ds_Laudo_Almox is passed
            ' as it stands, even when empty.
            If Not IsNumeric(Txt_Id_Laudo_Almox.Text) Then
                MessageBox.Show("Para adicionar laudo, você precisa informar o código do laudo!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
            ' The report code is converted with CDbl only after the IsNumeric check above, so this
            ' conversion cannot fail on the text.
            Set_Dmv_Laudo_Det_Almoxarifado_Dwg(Dwg_Ramal_Ligacao_Laudo_Dmv, CDbl(Txt_Id_Laudo_Almox.Text), Txt_Ds_Laudo_Almox.Text, sid_material, True, icls_Parameters_Forms.Id_Project, icls_Parameters_Forms.Sg_Project, icls_Parameters_Forms.Ds_Project)

            ' Totals are recomputed from the whole report grid rather than adjusted by the new
            ' entry, so repeated adds cannot drift.
            Totalizes_Report()
            Valid_Call_Extension_Dependecy()
        Else
            ' This branch only runs when both removed material codes are missing or not greater
            ' than zero.
            MessageBox.Show("Para adicionar laudo, você precisa selecionador um ramal de ligação a retira!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Removes one report entry and recomputes the removal totals from the rows that remain.
    ''' </summary>
    Private Sub Btn_Remove_Ramal_Ligacao_Laudo_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Click
        With Dwg_Ramal_Ligacao_Laudo_Dmv
            ' The IsNewRow check stops removal of the grid's blank entry row, which Rows.Remove
            ' would reject.
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                ' The row removed is CurrentRow, the row holding the current cell.
                .Rows.Remove(.CurrentRow)
                Totalizes_Report()
            Else
                MessageBox.Show("Você precisa selecionar um laudo para poder remover!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same flow as the report add, but for the newly installed phase and neutral materials and a
    ''' requisition, followed by Totalizes_Out.
    ''' </summary>
    Private Sub Btn_Adiciona_Ramal_Ligacao_Saida_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Click
        Dim sid_material As String = String.Empty

        If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase_New.Text), Txt_Id_Material_Almox_Fase_New.Text, 0)) > 0 Then
            sid_material &= IIf(sid_material.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Fase_New.Text
        End If
        If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_New.Text), Txt_Id_Material_Almox_Neutro_New.Text, 0)) > 0 Then
            sid_material &= IIf(sid_material.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Neutro_New.Text
        End If

        If sid_material.Trim.Length > 0 Then
            If Not IsNumeric(Txt_Id_Saida_Almox.Text) Then
                MessageBox.Show("Para adicionar requisição, você precisa informar o código da requisição!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
            ' As with the report code, the requisition code is converted only after IsNumeric has
            ' accepted it.
            Set_Dmv_Saida_Det_Almoxarifado_Dwg(Dwg_Ramal_Ligacao_Saida_Dmv, CDbl(Txt_Id_Saida_Almox.Text), Txt_Ds_Saida_Almox.Text, sid_material, True, icls_Parameters_Forms.Id_Project, icls_Parameters_Forms.Sg_Project, icls_Parameters_Forms.Ds_Project)

            ' Unlike the report add, no extension dependency check follows here; only the install
            ' totals are refreshed.
            Totalizes_Out()
        Else
            MessageBox.Show("Para adicionar requisição, você precisa ramal de ligação a instalar!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Removes one requisition entry and recomputes the install totals; the same new-row guard
    ''' applies.
    ''' </summary>
    Private Sub Btn_Remove_Ramal_Ligacao_Saida_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Remove_Ramal_Ligacao_Saida_Dmv.Click
        With Dwg_Ramal_Ligacao_Saida_Dmv
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
                Totalizes_Out()
            Else
                MessageBox.Show("Você precisa selecionar uma requisição para poder remover!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With
    End Sub


#End Region

#Region "Retirada"

    ''' <summary>
    ''' Rebuilds the removal validation grid from the "Old" textboxes: one row per distinct material
    ''' code, carrying length and weight to remove.
    ''' </summary>
    Private Sub Totalize_Retired()
        Dim id_material_almox_fase As Double = 0
        Dim ds_material_almox_fase As String = String.Empty
        Dim id_material_almox_neutro As Double = 0
        Dim ds_material_almox_neutro As String = String.Empty
        Dim vl_total_comprimento As Double = 0
        Dim vl_comprimento As Double = 0
        Dim vl_total_kg As Double = 0
        Dim vl_kg As Double = 0

        ' Clearing first means each call rebuilds the grid from scratch instead of adding to
        ' earlier totals.
        Dwg_Valida_Total_Retirar.Rows.Clear()

        ' After Clear only the blank entry row, if enabled, can remain, so this forces the count
        ' to that one row.
        If Dwg_Valida_Total_Retirar.Rows.Count > 0 Then
            Dwg_Valida_Total_Retirar.RowCount = 1
        End If

        ' Each non-numeric textbox counts as 0; a 0 code switches its material off in the branches
        ' below.
        id_material_almox_fase = IIf(IsNumeric(Txt_Id_Material_Almox_Fase_Old.Text), Txt_Id_Material_Almox_Fase_Old.Text, 0)
        ds_material_almox_fase = Txt_Ds_Material_Almox_Fase_Old.Text
        ' vl_total_comprimento and vl_total_kg belong to the phase material; vl_comprimento and
        ' vl_kg (neutral kilos) belong to the neutral material.
        vl_total_comprimento = IIf(IsNumeric(Txt_Vl_Total_Comprimento_Old.Text), Txt_Vl_Total_Comprimento_Old.Text, 0)
        vl_comprimento = IIf(IsNumeric(Txt_Vl_Comprimento_Old.Text), Txt_Vl_Comprimento_Old.Text, 0)
        vl_total_kg = IIf(IsNumeric(Txt_Vl_Total_Kg_Fase_Old.Text), Txt_Vl_Total_Kg_Fase_Old.Text, 0)
        vl_kg = IIf(IsNumeric(Txt_Vl_Total_Kg_Neutro_Old.Text), Txt_Vl_Total_Kg_Neutro_Old.Text, 0)

        id_material_almox_neutro = IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_Old.Text), Txt_Id_Material_Almox_Neutro_Old.Text, 0)
        ds_material_almox_neutro = Txt_Ds_Material_Almox_Neutro_Old.Text

        'somente ramal fase
        If id_material_almox_fase > 0 Then
            ' The phase material is always listed first when present, with the total length and
            ' phase weight.
            Add_Dwg_Valida_Total_Retirar(id_material_almox_fase, ds_material_almox_fase, vl_total_comprimento, vl_total_kg)

            'com laudo de ramal de neutro
            If id_material_almox_neutro > 0 Then
                'se cod. material de neutro diferente de fase
                If id_material_almox_neutro <> id_material_almox_fase Then
                    ' Distinct codes give two rows, e.g. phase 101 with 50 m and 12 kg, and
                    ' neutral 205 with its own length and 5 kg.
                    Add_Dwg_Valida_Total_Retirar(id_material_almox_neutro, ds_material_almox_neutro, vl_comprimento, vl_kg)
                Else
                    ' Equal codes go into one row: length 0 plus the neutral kilos, so phase 101
                    ' with 50 m and 12 kg ends as 50 m and 17 kg.
                    Add_Dwg_Valida_Total_Retirar(id_material_almox_fase, ds_material_almox_fase, 0, vl_kg)
                End If
            End If
        Else
            'somente ramal neutro
            If id_material_almox_neutro > 0 Then
                ' With no phase material, the neutral row takes the total length, not the neutral
                ' length, along with the neutral weight.
                Add_Dwg_Valida_Total_Retirar(id_material_almox_neutro, ds_material_almox_neutro, vl_total_comprimento, vl_kg)
            End If
        End If

        Return
    End Sub

    ''' <summary>
    ''' Recomputes the report side of the removal grid from every report row, then validates the
    ''' result.
    ''' </summary>
    Private Sub Totalizes_Report()
        Dim id_material As Double = 0
        Dim vl_total_comprimento As Double = 0
        Dim vl_total_kg As Double = 0

        ' Resets the report and difference columns first so the loop below builds them from zero
        ' rather than adding to old totals.
        ByZero_Report()

        ' The flag becomes True only if at least one report row has a source material value.
        ibln_id_almox_laudo = False

        With Dwg_Ramal_Ligacao_Laudo_Dmv
            ' The Rows.Count check and the IsNothing test on id_material_origem below skip empty
            ' grids and the blank entry row, whose cells hold Nothing.
            If .Rows.Count > 0 Then
                For Each linha As DataGridViewRow In .Rows
                    With linha

                        If Not IsNothing(.Cells("id_material_origem").Value) Then
                            ' Non-numeric cell values count as 0, so a row with an unreadable code
                            ' is left out of the totals.
                            id_material = IIf(IsNumeric(.Cells("id_material_origem").Value), .Cells("id_material_origem").Value, 0)
                            vl_total_comprimento = IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0)
                            vl_total_kg = IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0)

                            'somente ramal fase
                            If id_material > 0 Then
                                ' Each report row with a positive source material code is passed
                                ' to Upd_Dwg_Valida_Total_Retirar with its length and weight.
                                Upd_Dwg_Valida_Total_Retirar(id_material, vl_total_comprimento, vl_total_kg)
                            End If

                            ' This is set even when the code read as 0, so the flag means a report
                            ' row exists, not that it matched a material.
                            ibln_id_almox_laudo = True
                        End If

                    End With
                Next
            End If
        End With

        ' Valid_Report runs only after every report row has been folded in.
        Valid_Report()
    End Sub

    ''' <summary>
    ''' Keeps the amounts to remove but resets the report and difference columns to 0 on every row
    ''' that has a material code.
    ''' </summary>
    Private Sub ByZero_Report()
        With Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each linha As DataGridViewRow In .Rows
                    ' Rows without a material code, such as the blank entry row, are left
                    ' untouched.
                    If Not IsNothing(linha.Cells("id_material").Value) Then
                        With linha
                            .Cells("vl_comprimento_laudo").Value = 0
                            .Cells("vl_kg_laudo").Value = 0
                            .Cells("vl_comprimento_diferenca").Value = 0
                            .Cells("vl_kg_diferenca").Value = 0
                        End With
                    End If
                Next
            End If

            ' Control.Update repaints any invalidated part of the grid right away.
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Adds length and weight to the removal grid's row for a material code, creating the row if
    ''' none exists.
    ''' </summary>
    Private Sub Add_Dwg_Valida_Total_Retirar(ByVal Id As Double, ByVal Description As String, ByVal Value_Length As Double, Value_Kilo As Double)

        With Dwg_Valida_Total_Retirar
            'Verifica se já existe material
            If .Rows.Count > 1 Then
                ' Only the first row with a matching code is updated, because the loop exits as
                ' soon as it finds one.
                Dim bln_encontrado As Boolean = False
                For Each linha As DataGridViewRow In .Rows
                    If Not IsNothing(linha.Cells("id_material").Value) Then
                        ' The cell value is compared with the Double Id through late binding, so a
                        ' code stored as the number 101 matches Id 101.
                        If linha.Cells("id_material").Value = Id Then
                            With linha
                                ' Both the stored length and the added length are rounded to two
                                ' places before adding, e.g. 10.004 plus 2.336 gives 10.00 + 2.34
                                ' = 12.34.
                                .Cells("vl_comprimento_retirar").Value = Math.Round(CDbl(IIf(IsNumeric(.Cells("vl_comprimento_retirar").Value), .Cells("vl_comprimento_retirar").Value, 0)), 2) + Math.Round(Value_Length, 2)
                                ' Kilos are added without rounding, unlike the length.
                                .Cells("vl_kg_retirar").Value = CDbl(IIf(IsNumeric(.Cells("vl_kg_retirar").Value), .Cells("vl_kg_retirar").Value, 0)) + Value_Kilo
                            End With
                            bln_encontrado = True
                            Exit For
                        End If
                    End If
                Next
                ' Reached only when no existing row had this code, so each code appears at most
                ' once.
                If Not bln_encontrado Then
                    ' The row is added after the loop, once no row matched. The one-element
                    ' array only seeds a "0" that the lines below overwrite.
                    .Rows.Add(New String() {0})
                    ' NewRowIndex - 1 is the row just added, because Rows.Add inserts it directly
                    ' above the grid's blank entry row.
                    .Rows.Item(.NewRowIndex - 1).Cells("id_material").Value = Id
                    .Rows.Item(.NewRowIndex - 1).Cells("ds_material").Value = Description
                    .Rows.Item(.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                    .Rows.Item(.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo
                End If
            Else
                ' With one row or fewer there is nothing to merge with, so the row is added
                ' without searching.
                .Rows.Add(New String() {0})
                .Rows.Item(.NewRowIndex - 1).Cells("id_material").Value = Id
                .Rows.Item(.NewRowIndex - 1).Cells("ds_material").Value = Description
                .Rows.Item(.NewRowIndex - 1).Cells("vl_comprimento_retirar").Value = Math.Round(Value_Length, 2)
                .Rows.Item(.NewRowIndex - 1).Cells("vl_kg_retirar").Value = Value_Kilo
            End If

            ' Repaints the grid so the new or updated row shows before the caller goes on.
            .Update()
        End With

    End Sub


#End Region

End Class
