' Sets up and maintains the grids of this form for low-voltage segments to remove and to install,
' the laudo and saida detail grids filled from those segments, and two hand-built validation
' grids. Initialize_DataGrid_Sem_Dados loads each grid's column structure, leaves it without rows
' and hides internal columns. The add buttons collect the phase and neutral material codes from
' the remove or install grid, check the typed code and hand everything to a query helper that
' fills the laudo or saida grid, then rerun a totalizer. The remove buttons drop the current row
' and rerun the same totalizer. Totalizes_Retired rebuilds Dwg_Valida_Total_Retirar from the
' remove grid, and Totalizes_Report applies the laudo rows to that grid and then calls
' Valid_Report.
Imports System.Windows.Forms

Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the columns of six grids and leaves every one of them without rows. Table-driven
    ''' grids get their structure loaded first and are cleared next, and only then are columns
    ''' hidden by name. A name that is missing from the loaded structure makes the access fail with
    ''' an exception. That exception lands in the Catch, so every grid after the failing step is
    ''' left unconfigured.
    ''' </summary>
    Private Sub Initialize_DataGrid_Sem_Dados()
        ' The wait form is shown owned by this form and does not block. The Finally block closes
        ' and disposes it, so it goes away even when a load step throws.
        Dim ofrm_Aguarde As New Falcon_Sup.Frm_Aguarde("Aguarde, preparando o controle de listas...")
        ofrm_Aguarde.Show(Me)

        Try
            'Carrega a estrutura da Tabela.
            Call Falcon_Dic.Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(Dwg_Segmento_Baixa_Tensao_Retirar, Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao_Dmv, False, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Dic.Mod_Search_Setting.SS_All)

            'Carrega a estrutura da Tabela.
            Call Falcon_Dic.Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(Dwg_Segmento_Baixa_Tensao_Instalar, Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao_Dmv, False, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Dic.Mod_Search_Setting.SS_All)

            ' Clearing after the structure load keeps the columns the helper created and removes
            ' any rows, so both segment grids start empty.
            Dwg_Segmento_Baixa_Tensao_Retirar.Rows.Clear()
            Dwg_Segmento_Baixa_Tensao_Instalar.Rows.Clear()

            ' The remove and install grids hide the same fifteen columns from the same table
            ' definition. Keep both lists in step when a column is added to or removed from that
            ' table.
            With Dwg_Segmento_Baixa_Tensao_Retirar.Columns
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

            With Dwg_Segmento_Baixa_Tensao_Instalar.Columns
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

            'Carrega a estrutura da Tabela.
            Call Falcon_Dic.Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(Dwg_Segmento_Baixa_Tensao_Laudo_Dmv, Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao_Laudo_Dmv, False, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Dic.Mod_Search_Setting.SS_All)

            'Carrega a estrutura da Tabela.
            Call Falcon_Dic.Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(Dwg_Segmento_Baixa_Tensao_Saida_Dmv, Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Baixa_Tensao_Saida_Dmv, False, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Dic.Mod_Search_Setting.SS_All)

            ' These are cleared only after both structures are loaded, for the same reason as the
            ' segment grids above.
            Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Rows.Clear()
            Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Rows.Clear()

            '----> LAUDO
            With Dwg_Segmento_Baixa_Tensao_Laudo_Dmv

                ' Unlike the segment grids, this one keeps id_laudo_almox visible and hides only
                ' its description, with nine columns hidden in all.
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


                'Ajusta o tamanho das colunas de acordo com o tamanho dos dados da coluna.
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                'Ajusta o tamanho das linhas de acordo com o tamanho dos dados da coluna.
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

                'Permite mudara largura da Linha.
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

            End With

            '----> SAÍDA
            With Dwg_Segmento_Baixa_Tensao_Saida_Dmv

                ' Mirrors the laudo grid: id_saida_almox stays visible while ds_saida_almox is
                ' hidden.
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

                'Ajusta o tamanho das colunas de acordo com o tamanho dos dados da coluna.
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                'Ajusta o tamanho das linhas de acordo com o tamanho dos dados da coluna.
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

                'Permite mudara largura da Linha.
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

            End With

            '--------> Valida_Total_Retirar
            With Dwg_Valida_Total_Retirar

                'Cria as colunas do grid
                .ColumnCount = 8

                ' These columns are defined by position rather than loaded from a table, so each
                ' Name set here is the key other code uses to find the column. Going by the
                ' headers, columns 2–3 hold the removal totals, 4–5 the laudo totals and 6–7 the
                ' differences. The material code is typed Double to match the CDbl conversions the
                ' totalizers apply to codes.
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

                'Ajusta o tamanho das colunas de acordo com o tamanho dos dados da coluna.
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                'Ajusta o tamanho das linhas de acordo com o tamanho dos dados da coluna.
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

                'Permite mudara largura da Linha.
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

                'Limpa o grid para dar início aos trabalhos
                .Rows.Clear()
            End With

            '--------> Valida_Total_Instalar
            With Dwg_Valida_Total_Instalar

                'Cria as colunas do grid
                .ColumnCount = 8

                ' Same layout as the remove validation grid. Indexes 0, 1, 6 and 7 share names
                ' across the two grids, while columns 2–5 are named for installing and for the
                ' requisition instead of removal and laudo.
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

                'Ajusta o tamanho das colunas de acordo com o tamanho dos dados da coluna.
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                'Ajusta o tamanho das linhas de acordo com o tamanho dos dados da coluna.
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

                'Permite mudara largura da Linha.
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

                'Limpa o grid para dar início aos trabalhos
                .Rows.Clear()

            End With

        Catch ex As System.Exception

            ' The text is joined to the exception message with no space after "Erro!".
            MessageBox.Show("Erro!" & ex.Message, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            'Finaliza e Libera variável
            ofrm_Aguarde.Close()
            ' The wait form is disposed right after it is closed, so it cannot be shown again.
            ofrm_Aguarde.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Builds a comma-separated list of material codes from every row of the remove grid, phase
    ''' first and then neutral. A code is added only when it is numeric and greater than zero. The
    ''' list also keeps duplicates: rows (fase 101, neutro 205) and (fase 101, neutro empty) give
    ''' "101,205,101". A comma goes in only when the list already has text, so the first code has no
    ''' leading comma.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Click
        Dim vl_Material_Fase_Origem_222 As String = String.Empty
        For Each Lin_Laudo As DataGridViewRow In Dwg_Segmento_Baixa_Tensao_Retirar.Rows
            With Lin_Laudo
                If Not IsNothing(.Cells("id_material_almox_fase").Value) Then
                    ' IIf evaluates both branches, but only the chosen value reaches CDbl, so
                    ' non-numeric text becomes 0 and is skipped. The appended value is the raw
                    ' cell value turned into text, not the converted number.
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0)) > 0 Then vl_Material_Fase_Origem_222 &= IIf(vl_Material_Fase_Origem_222.Trim.Length > 0, ",", "") & .Cells("id_material_almox_fase").Value
                End If

                If Not IsNothing(.Cells("id_material_almox_neutro").Value) Then
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0)) > 0 Then vl_Material_Fase_Origem_222 &= IIf(vl_Material_Fase_Origem_222.Trim.Length > 0, ",", "") & .Cells("id_material_almox_neutro").Value
                End If

            End With
        Next Lin_Laudo

        ' An empty list means no remove row carries a usable material code. In that case the laudo
        ' code is never checked, and only the message in the Else branch is shown.
        If vl_Material_Fase_Origem_222.Trim.Length > 0 Then

            ' The code box must be numeric because it is converted with CDbl in the call below.
            ' Exit Sub leaves the laudo grid and the totals untouched.
            If Not IsNumeric(Txt_Id_Laudo_Almox.Text) Then
                MessageBox.Show("Para adicionar laudo, você precisa informar o código do laudo!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
            ' Passes the laudo grid, the code and its description, the material list and the
            ' project id, sigla and description. A project sigla or description that is Nothing is
            ' replaced with empty text.
            Call Falcon_Dic.Mod_Query.Set_Dmv_Laudo_Det_Almoxarifado_Dwg(Dwg_Segmento_Baixa_Tensao_Laudo_Dmv, CDbl(Txt_Id_Laudo_Almox.Text), Txt_Ds_Laudo_Almox.Text, vl_Material_Fase_Origem_222, True, Me.icls_Parameters_Forms.Id_Project, IIf(IsNothing(Me.icls_Parameters_Forms.Sg_Project), "", Me.icls_Parameters_Forms.Sg_Project), IIf(IsNothing(Me.icls_Parameters_Forms.Ds_Project), "", Me.icls_Parameters_Forms.Ds_Project))

            ' Recomputed after the helper has changed the laudo grid, so the validation grid
            ' reflects the new rows.
            Call Totalizes_Report()

        Else
            MessageBox.Show("Para adicionar laudo, você precisa incluir os segmentos de baixa tensão a retira!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Removes only the current row, even when several rows are selected. The new-row placeholder
    ''' is refused, and the totals are rerun only after a real removal.
    ''' </summary>
    Private Sub Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Click

        With Dwg_Segmento_Baixa_Tensao_Laudo_Dmv
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
                Totalizes_Report()
            Else
                MessageBox.Show("Você precisa selecionar um laudo para poder remover!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same flow as the laudo add button, but it reads the install grid and the requisition code
    ''' boxes, fills the saida grid and reruns Totalizes_Out.
    ''' </summary>
    Private Sub Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Click
        Dim vl_Material_Fase_Origem_222 As String = String.Empty
        For Each Lin_Laudo As DataGridViewRow In Dwg_Segmento_Baixa_Tensao_Instalar.Rows
            With Lin_Laudo

                If Not IsNothing(.Cells("id_material_almox_fase").Value) Then
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0)) > 0 Then vl_Material_Fase_Origem_222 &= IIf(vl_Material_Fase_Origem_222.Trim.Length > 0, ",", "") & .Cells("id_material_almox_fase").Value
                End If

                If Not IsNothing(.Cells("id_material_almox_neutro").Value) Then
                    If CDbl(IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0)) > 0 Then vl_Material_Fase_Origem_222 &= IIf(vl_Material_Fase_Origem_222.Trim.Length > 0, ",", "") & .Cells("id_material_almox_neutro").Value
                End If

            End With
        Next Lin_Laudo

        ' An empty list means no install row has a usable material code, so the requisition code
        ' is not checked.
        If vl_Material_Fase_Origem_222.Trim.Length > 0 Then
            ' Required because the code is converted with CDbl in the next call; leaving early
            ' keeps the saida grid unchanged.
            If Not IsNumeric(Txt_Id_Saida_Almox.Text) Then
                MessageBox.Show("Para adicionar requisição, você precisa informar o código da requisição!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
            ' Arguments follow the laudo call, with Nothing project values again replaced by empty
            ' text.
            Call Falcon_Dic.Mod_Query.Set_Dmv_Saida_Det_Almoxarifado_Dwg(Dwg_Segmento_Baixa_Tensao_Saida_Dmv, CDbl(Txt_Id_Saida_Almox.Text), Txt_Ds_Saida_Almox.Text, vl_Material_Fase_Origem_222, True, Me.icls_Parameters_Forms.Id_Project, IIf(IsNothing(Me.icls_Parameters_Forms.Sg_Project), "", Me.icls_Parameters_Forms.Sg_Project), IIf(IsNothing(Me.icls_Parameters_Forms.Ds_Project), "", Me.icls_Parameters_Forms.Ds_Project))

            Call Totalizes_Out()


        Else
            MessageBox.Show("Para adicionar requisição, você precisa incluir os segmentos de baixa tensão a instalar!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the laudo remove button: only the current non-placeholder row is removed, then
    ''' Totalizes_Out runs.
    ''' </summary>
    Private Sub Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Click

        With Dwg_Segmento_Baixa_Tensao_Saida_Dmv
            If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
                .Rows.Remove(.CurrentRow)
                Call Totalizes_Out()
            Else
                MessageBox.Show("Você precisa selecionar uma requisição para poder remover!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the remove validation grid from scratch by calling Add_Dwg_Valida_Total_Retirar
    ''' once or twice per remove row. The phase code is sent with the row's total conductor length
    ''' and phase weight. A different neutral code is sent with the plain segment length and neutral
    ''' weight. When the neutral code equals the phase code, that code is sent again with length 0,
    ''' so only the neutral weight is added. Example: fase 101, neutro 101, vl_total_comprimento
    ''' 300, vl_comprimento 100, kg fase 30, kg neutro 10 give calls (101, 300, 30) and (101, 0,
    ''' 10). With neutro 205 the calls are (101, 300, 30) and (205, 100, 10).
    ''' </summary>
    Private Sub Totalizes_Retired()
        Dim vl_Material_Fase_Origem_222 As Double = 0
        Dim ds_Material_Grupo_Fase_Origem_222 As String = String.Empty

        Dim vl_Material_Neutro_Origem_222 As Double = 0
        Dim ds_Material_Grupo_Neutro_Origem_222 As String = String.Empty

        Dim vl_Comprimento_Origem_222 As Double = 0
        Dim vl_Condutor_Origem_222 As Double = 0
        Dim vl_Kg_Fase_Origem_222 As Double = 0
        Dim vl_Kg_Neutro_Origem_222 As Double = 0


        'Inicializa o grid
        Dwg_Valida_Total_Retirar.Rows.Clear()

        ' Clear removes every ordinary row, so the count can only be above zero here through a row
        ' that Clear leaves in place; the grid is then pinned to one row.
        If Dwg_Valida_Total_Retirar.Rows.Count > 0 Then
            Dwg_Valida_Total_Retirar.RowCount = 1
        End If

        With Dwg_Segmento_Baixa_Tensao_Retirar

            If .Rows.Count > 0 Then
                For Each Lin_Saida As DataGridViewRow In .Rows
                    With Lin_Saida
                        ' Every variable is overwritten for each row before it is used, so no
                        ' value carries over from the previous row.
                        vl_Material_Fase_Origem_222 = CDbl(IIf(IsNumeric(.Cells("id_material_almox_fase").Value), .Cells("id_material_almox_fase").Value, 0))
                        ' Descriptions are taken straight from the cells into String variables,
                        ' without the numeric guard the codes get.
                        ds_Material_Grupo_Fase_Origem_222 = .Cells("ds_material_almox_fase").Value

                        vl_Material_Neutro_Origem_222 = CDbl(IIf(IsNumeric(.Cells("id_material_almox_neutro").Value), .Cells("id_material_almox_neutro").Value, 0))
                        ds_Material_Grupo_Neutro_Origem_222 = .Cells("ds_material_almox_neutro").Value

                        ' Empty or non-numeric lengths and weights count as 0, so such a row still
                        ' adds its code with zero amounts.
                        vl_Comprimento_Origem_222 = CDbl(IIf(IsNumeric(.Cells("vl_comprimento").Value), .Cells("vl_comprimento").Value, 0))
                        vl_Condutor_Origem_222 = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))
                        vl_Kg_Fase_Origem_222 = CDbl(IIf(IsNumeric(.Cells("vl_total_kg_fase").Value), .Cells("vl_total_kg_fase").Value, 0))
                        vl_Kg_Neutro_Origem_222 = CDbl(IIf(IsNumeric(.Cells("vl_total_kg_neutro").Value), .Cells("vl_total_kg_neutro").Value, 0))
                    End With

                    ' A row with no usable phase or neutral code adds nothing to the grid.
                    If vl_Material_Fase_Origem_222 > 0 Then
                        Call Add_Dwg_Valida_Total_Retirar(vl_Material_Fase_Origem_222, ds_Material_Grupo_Fase_Origem_222, vl_Condutor_Origem_222, vl_Kg_Fase_Origem_222)

                        If vl_Material_Neutro_Origem_222 > 0 Then
                            If vl_Material_Neutro_Origem_222 <> vl_Material_Fase_Origem_222 Then
                                Call Add_Dwg_Valida_Total_Retirar(vl_Material_Neutro_Origem_222, ds_Material_Grupo_Neutro_Origem_222, vl_Comprimento_Origem_222, vl_Kg_Neutro_Origem_222)
                            Else
                                Call Add_Dwg_Valida_Total_Retirar(vl_Material_Fase_Origem_222, ds_Material_Grupo_Fase_Origem_222, 0, vl_Kg_Neutro_Origem_222)
                            End If
                        End If
                    ElseIf vl_Material_Neutro_Origem_222 > 0 Then
                        ' With no phase code, the neutral carries the row's total conductor
                        ' length, as the phase would, instead of the plain segment length.
                        Call Add_Dwg_Valida_Total_Retirar(vl_Material_Neutro_Origem_222, ds_Material_Grupo_Neutro_Origem_222, vl_Condutor_Origem_222, vl_Kg_Neutro_Origem_222)
                    End If


                Next Lin_Saida

            End If

        End With

    End Sub

    ''' <summary>
    ''' ByZero_Report runs first, then each laudo row with a material code above zero is applied
    ''' through Upd_Dwg_Valida_Total_Retirar using its total length and total weight. Valid_Report
    ''' runs last, after every laudo row has been applied. This order means the validation reads the
    ''' final laudo totals.
    ''' </summary>
    Private Sub Totalizes_Report()
        Dim vl_Material_Fase_Origem_222 As Double = 0

        Dim vl_Comprimento_Origem_222 As Double = 0
        Dim vl_Kg_Fase_Origem_222 As Double = 0

        'Chama a totalização retirada para buscar os diversos códigos, e passar o total zerado para giupos de materiais sem correspondência.
        Call ByZero_Report()

        'Totaliza o laudo
        With Dwg_Segmento_Baixa_Tensao_Laudo_Dmv
            If .Rows.Count > 0 Then
                For Each Lin_Saida As DataGridViewRow In .Rows
                    With Lin_Saida
                        ' Skips rows whose origin code cell is Nothing, such as the placeholder
                        ' row for new entries. Values are read and used inside this block, so no
                        ' value from an earlier row can reach the update.
                        If Not IsNothing(.Cells("id_material_origem").Value) Then
                            vl_Material_Fase_Origem_222 = CDbl(IIf(IsNumeric(.Cells("id_material_origem").Value), .Cells("id_material_origem").Value, 0))
                            vl_Comprimento_Origem_222 = CDbl(IIf(IsNumeric(.Cells("vl_total_comprimento").Value), .Cells("vl_total_comprimento").Value, 0))
                            vl_Kg_Fase_Origem_222 = CDbl(IIf(IsNumeric(.Cells("vl_total_kg").Value), .Cells("vl_total_kg").Value, 0))

                            ' A non-numeric origin code becomes 0 and its row is left out of the
                            ' laudo totals.
                            If vl_Material_Fase_Origem_222 > 0 Then
                                Call Upd_Dwg_Valida_Total_Retirar(vl_Material_Fase_Origem_222, vl_Comprimento_Origem_222, vl_Kg_Fase_Origem_222)
                            End If
                        End If

                    End With
                Next Lin_Saida
            End If

        End With

        'Valida os itens
        Call Valid_Report()

    End Sub

End Class
