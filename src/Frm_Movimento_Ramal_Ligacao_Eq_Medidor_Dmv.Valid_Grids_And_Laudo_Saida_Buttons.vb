' Form logic for checking branch connection material totals against the warehouse requisitions and
' the removal laudos, and for keeping the laudo and requisition grids in step.
' Initialize_DataGrid_Sem_Dados must run first, because every other method reads grid columns by
' the names it creates. The add and remove buttons change rows in the laudo or requisition grid
' and then call Totalizes_Report or Totalizes_Out to recompute the totals. Valid_Out reads the
' difference columns of the install totals grid and rebuilds Txt_Analise_Requisicao through
' Set_Valid_Out. Valid_Call_Extension_Dependecy adds its warning to that same box.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel
Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Rebuilds the requisition analysis text from scratch, so call it after the install totals are
  ''' current. Each row of Dwg_Valida_Total_Instalar adds at most one message: a nonzero length
  ''' difference is reported and its weight difference is then not checked. After the rows come the
  ''' rule warning and the meter check, in that order.
  ''' </summary>
  Private Sub Valid_Out()
    ' Stays empty when the meter check is skipped, or when Dwg_Saida_Det_Almox has no rows, so
    ' nothing is added in those cases.
    Dim ls_message As String = String.Empty

    '@Verifica cada material e os totaliza
    Txt_Analise_Requisicao.Clear()

    ' If the install totals grid is empty, no material messages are produced at all.
    With Dwg_Valida_Total_Instalar
      If .Rows.Count > 0 Then
        For Each ls_line As DataGridViewRow In .Rows
          With ls_line
            '@Verifica os campos modificados
            If .Cells("vl_comprimento_diferenca").Value <> 0 Then
              Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento da requisição!")
            ' Reached only when the length difference is exactly zero. Example: a row with length
            ' difference 0 and weight difference 2.5 gives the quilo message, while length 1 and
            ' weight 2.5 gives only the length message.
            ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
              Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos da requisição!")
            End If
          End With
        Next
      End If
    End With

    ' Appends after the material messages, so the warning lands below them in the same box.
    Valid_Call_Extension_Dependecy()

    '@Caso tenha a movimentação de medidor, verifica se o material está na requisição.
    If Chk_Eq_Medidor.Checked = True AndAlso CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text) = True, Txt_Id_Eq_Medidor.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Eq_Medidor_Id_Saida_Almox.Text) = True, Txt_Eq_Medidor_Id_Saida_Almox.Text, 0)) > 0 Then
      With Dwg_Saida_Det_Almox
        ' The "missing" message is preset and then cleared by the first matching row, so it
        ' survives only when no row carries the meter's material code.
        If .Rows.Count > 0 Then
          '@Mensagem base
          ls_message = "O código do material (" & Txt_Id_Material_Almox.Text & ") do equipamento medidor a instalar não existe na requisição."
          For Each ls_line_out As DataGridViewRow In .Rows
            ' The cell value and the text box string are compared loosely. With "123" in the box,
            ' a cell holding 123 matches.
            If ls_line_out.Cells("id_material").Value = Txt_Id_Material_Almox.Text Then
              ls_message = ""
              Exit For
            End If
          Next
        End If
      End With
      ' Empty when a match was found or the grid had no rows.
      If ls_message.Trim.Length > 0 Then
        Set_Valid_Out(ls_message)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Appends one laudo message to Txt_Analise_Laudo, separated from earlier text by ";". Starting
  ''' from an empty box, "A" then "B" gives " - A; - B". Refresh repaints the box at once, so the
  ''' message shows even while a long operation holds the UI thread.
  ''' </summary>
  Private Sub Set_Valid_Report(ByVal Message As String)
    With Txt_Analise_Laudo
      .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
      .Refresh()
    End With
  End Sub

  ''' <summary>
  ''' Same as Set_Valid_Report, but writes to Txt_Analise_Requisicao with a line break between
  ''' messages. Starting from an empty box, "A" then "B" gives " - A", a new line, then " - B".
  ''' </summary>
  Private Sub Set_Valid_Out(ByVal Message As String)
    With Txt_Analise_Requisicao
      .Text &= IIf(.Text.Trim.Length > 0, vbCrLf, "") & " - " & Message
      .Refresh()
    End With
  End Sub

  ''' <summary>
  ''' Adds the multi-unit warning only under the removal movement rule. A missing
  ''' icls_Parameters_Forms means the rule is treated as off.
  ''' </summary>
  Private Sub Valid_Call_Extension_Dependecy()
    Dim lui_Rule As Boolean = False

    ' The Nothing check lets this run before the form parameters are assigned; in that case no
    ' warning is added.
    If Not IsNothing(icls_Parameters_Forms) Then
      With icls_Parameters_Forms
        If .Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Remove Then
          lui_Rule = True
        End If
      End With
    End If

    If lui_Rule = True Then
      ' Both a laudo flag from ibln_id_almox_laudo and more than one consumer unit are required. A
      ' non-numeric unit count becomes 0, and a count of exactly 1 gives no warning.
      If ibln_id_almox_laudo = True AndAlso CInt(IIf(IsNumeric(Txt_Qtd_Uc.Text), Txt_Qtd_Uc.Text, 0)) > 1 Then
        Set_Valid_Out("AVISOS:" & vbCrLf & "- Este ramal possui um laudo de desativação." & vbCrLf & "- Este ramal está vinculado a outras Unidades Consumidoras." & vbCrLf & vbCrLf & "PROCEDIMENTO:" & vbCrLf & "- Você precisa desativar as outras Unidaddes Consumidoras, ou" & vbCrLf & "- Você precisa trocar o ramal das outras Unidaddes Consumidoras.")
      End If
    End If
  End Sub

#Region "Valid Laudo"
  ''' <summary>
  ''' Returns True when DataGrigView_Owner holds a row for Id_Material whose destination is
  ''' "desativação" at warehouse "ms", compared without regard to case. An empty grid also returns
  ''' True, so the check only blocks when rows exist and none match.
  ''' </summary>
  Private Function IsValid_Desativa_Material_Laudo(ByVal Id_Material As Double, ByRef DataGrigView_Owner As DataGridView) As Boolean
    Dim lsle_Material As DataGridViewRow = Nothing
    Dim lui_Result As Boolean = False

    '@Verificar se existe laudo, pois laudo a mais será sinal de erro, duplicidade de informação
    With DataGrigView_Owner
      ' With no rows there is nothing to contradict, so the empty case counts as valid.
      If .Rows.Count > 0 Then
        For Each lsle_Material In .Rows
          With lsle_Material
            ' AndAlso stops at the first failing test, so the destination cells are converted to
            ' text only on rows whose origin material matches.
            If .Cells("id_material_origem").Value = Id_Material AndAlso .Cells("destino").Value.ToString.ToLower = "desativação" AndAlso .Cells("almox_destino").Value.ToString.ToLower = "ms" Then
              lui_Result = True
              Exit For
            End If
          End With
        Next
      Else
        ' Reached only for a grid with zero rows.
        lui_Result = True
      End If
    End With

    Return lui_Result
  End Function

  ''' <summary>
  ''' Linear search of the laudo grid for a row whose id_laudo_almox equals Id. It stops at the
  ''' first hit and returns False for an empty grid.
  ''' </summary>
  Private Function Valid_Exists_Id_Report_Warehouse_DataGridView(ByVal Id As Double) As Boolean
    Dim lui_Result As Boolean = False

    ' Reads the column by name, so the laudo grid must already have its columns loaded by
    ' Initialize_DataGrid_Sem_Dados.
    For Each ldgr_Row As DataGridViewRow In Dwg_Ramal_Ligacao_Laudo_Dmv.Rows
      With ldgr_Row
        If .Cells("id_laudo_almox").Value = Id Then
          lui_Result = True
          Exit For
        End If
      End With
    Next

    Return lui_Result
  End Function

  ''' <summary>
  ''' Same search as the laudo version, but over the requisition grid's id_saida_almox column. Each
  ''' call is one pass over the rows.
  ''' </summary>
  Private Function Valid_Exists_Id_Requisition_Warehouse_DataGridView(ByVal Id As Double) As Boolean
    Dim lui_Result As Boolean = False

    For Each ldgr_Row As DataGridViewRow In Dwg_Ramal_Ligacao_Saida_Dmv.Rows
      With ldgr_Row
        If .Cells("id_saida_almox").Value = Id Then
          lui_Result = True
          Exit For
        End If
      End With
    Next

    Return lui_Result
  End Function
#End Region

  ''' <summary>
  ''' Sets the column layout of all four grids and leaves them without data rows. The other methods
  ''' here rely on the column names it creates. Any exception stops the setup at that point and
  ''' shows a message box, so grids after the failing step keep their previous layout.
  ''' </summary>
  Private Sub Initialize_DataGrid_Sem_Dados()
    ' Shown with this form as owner so it stays in front while the grids are prepared. The Finally
    ' block always closes it.
    Dim lfrm_Aguarde As New Frm_Aguarde("Aguarde, preparando o controle de listas...")
    lfrm_Aguarde.Show(Me)

    Try
      '@Define as tabelas - Table se refere ao comando sql, não o Nome de Conexão
      Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(Dwg_Ramal_Ligacao_Laudo_Dmv, Clas_Objetos.CO_Table_Ramal_Ligacao_Laudo_Dmv, False, Clas_Main.Integracao.BD_Falcon, Mod_Search_Setting.SS_All)
      Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(Dwg_Ramal_Ligacao_Saida_Dmv, Clas_Objetos.CO_Table_Ramal_Ligacao_Saida_Dmv, False, Clas_Main.Integracao.BD_Falcon, Mod_Search_Setting.SS_All)
      '@Preparação do datagrigview para receber os dados
      Dwg_Ramal_Ligacao_Laudo_Dmv.Rows.Clear()
      Dwg_Ramal_Ligacao_Saida_Dmv.Rows.Clear()
      '@Deixa visivel somente as colunas usadas
      With Dwg_Ramal_Ligacao_Laudo_Dmv
        With .Columns
          ' Keys, project, audit and flag columns stay in the grid so code can still read them by
          ' name; they are only hidden.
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
        ' Columns size to their content, so the widths follow whatever the add buttons load.
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
      End With
      '@Deixa visivel somente as colunas usadas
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
      '@Totalizadores Laudo x Chamado
      With Dwg_Valida_Total_Retirar
        '@Quantidade de colunas
        .ColumnCount = 8
        '@Cria o nome da coluna, para ser referenciado
        .Columns(0).Name = "id_material"
        .Columns(0).HeaderText = "Cód.Material"
        .Columns(0).ValueType = GetType(Double)
        .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(1).Name = "ds_material"
        .Columns(1).HeaderText = "Descr.Material"
        .Columns(1).ValueType = GetType(String)
        .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        '@Cria o nome da coluna, para ser referenciado
        .Columns(2).Name = "vl_comprimento_retirar"
        .Columns(2).HeaderText = "Comprimento"
        .Columns(2).ValueType = GetType(Double)
        .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(3).Name = "vl_kg_retirar"
        .Columns(3).HeaderText = "Quilo"
        .Columns(3).ValueType = GetType(Double)
        .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(4).Name = "vl_comprimento_laudo"
        .Columns(4).HeaderText = "Comp.Laudo"
        .Columns(4).ValueType = GetType(Double)
        .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(5).Name = "vl_kg_laudo"
        .Columns(5).HeaderText = "Quilo Laudo"
        .Columns(5).ValueType = GetType(Double)
        .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(6).Name = "vl_comprimento_diferenca"
        .Columns(6).HeaderText = "Comp.Dif."
        .Columns(6).ValueType = GetType(Double)
        .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(7).Name = "vl_kg_diferenca"
        .Columns(7).HeaderText = "Quilo Dif."
        .Columns(7).ValueType = GetType(Double)
        .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Parametriza o grid
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
        ' Leaves the removal totals grid empty until Totalize_Retired fills it.
        .Rows.Clear()
      End With
      '@Totalizadores Requisição x Chamado
      With Dwg_Valida_Total_Instalar
        '@Quantidade de colunas
        .ColumnCount = 8
        '@Cria o nome da coluna, para ser referenciado
        .Columns(0).Name = "id_material"
        .Columns(0).HeaderText = "Cód.Material"
        .Columns(0).ValueType = GetType(Double)
        .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(1).Name = "ds_material"
        .Columns(1).HeaderText = "Descr.Material"
        .Columns(1).ValueType = GetType(String)
        .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        '@Cria o nome da coluna, para ser referenciado
        .Columns(2).Name = "vl_comprimento_instalar"
        .Columns(2).HeaderText = "Comprimento"
        .Columns(2).ValueType = GetType(Double)
        .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(3).Name = "vl_kg_instalar"
        .Columns(3).HeaderText = "Quilo"
        .Columns(3).ValueType = GetType(Double)
        .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(4).Name = "vl_comprimento_requisicao"
        .Columns(4).HeaderText = "Comp.Req."
        .Columns(4).ValueType = GetType(Double)
        .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(5).Name = "vl_kg_requisicao"
        .Columns(5).HeaderText = "Quilo Req."
        .Columns(5).ValueType = GetType(Double)
        .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(6).Name = "vl_comprimento_diferenca"
        .Columns(6).HeaderText = "Comp.Dif."
        .Columns(6).ValueType = GetType(Double)
        .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Cria o nome da coluna, para ser referenciado
        .Columns(7).Name = "vl_kg_diferenca"
        .Columns(7).HeaderText = "Quilo Dif."
        .Columns(7).ValueType = GetType(Double)
        .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '@Parametriza o grid
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
        .Rows.Clear()
      End With
    Catch lexc_Error As Exception
      ' The error is shown and the setup ends; the method does not rethrow it.
      MessageBox.Show("Erro!" & lexc_Error.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      ' Runs on success and on failure, so the wait form never stays open.
      lfrm_Aguarde.Close()
      lfrm_Aguarde.Dispose()
    End Try
  End Sub

  ''' <summary>
  ''' Adds a laudo for the current phase and neutral materials to the laudo grid, then recomputes
  ''' the report totals and re-checks the multi-unit rule. icls_Parameters_Forms must be set here,
  ''' because its project members are read without the Nothing check used in
  ''' Valid_Call_Extension_Dependecy.
  ''' </summary>
  Private Sub Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Click
    Dim ls_Materials As String = String.Empty

    ' Only positive numeric material ids join the list. Phase "10" with neutral "20" gives
    ' "10,20", and phase blank with neutral "20" gives "20". Equal ids appear twice, as "10,10".
    If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0)) > 0 Then
      '@Deixado em trecho de código, pois o código pode ser modificado para retornar um array e tratar o erro posteriormente
      ls_Materials &= IIf(ls_Materials.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Fase.Text
    End If

    If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0)) > 0 Then
      ls_Materials &= IIf(ls_Materials.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Neutro.Text
    End If

    ' An empty list means no branch connection to remove is selected.
    If ls_Materials.Trim.Length > 0 Then
      ' The report id box must hold a number for CDbl.
      If Not IsNumeric(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text) Then
        MessageBox.Show("Para adicionar laudo, você precisa informar o código do laudo!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return
      End If
      ' Receives the laudo id, its description and the comma-separated material list, together
      ' with the project id, abbreviation and description.
      Mod_Query.Set_Dmv_Laudo_Det_Almoxarifado_Dwg(Dwg_Ramal_Ligacao_Laudo_Dmv, CDbl(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text), Txt_Ramal_Ligacao_Ds_Laudo_Almox.Text, ls_Materials, True, icls_Parameters_Forms.Id_Project, icls_Parameters_Forms.Sg_Project, icls_Parameters_Forms.Ds_Project)
      ' The totals must be recomputed before the rule check, so both follow the grid change.
      Totalizes_Report()
      Valid_Call_Extension_Dependecy()
    Else
      MessageBox.Show("Para adicionar laudo, você precisa selecionador um ramal de ligação a retira!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End If
  End Sub

  ''' <summary>
  ''' Removes the row holding the current cell, not necessarily every selected row, and then
  ''' recomputes the report totals.
  ''' </summary>
  Private Sub Btn_Remove_Ramal_Ligacao_Laudo_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Click
    With Dwg_Ramal_Ligacao_Laudo_Dmv
      ' The new-row placeholder at the bottom of the grid cannot be removed, so it is excluded
      ' here.
      If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
        .Rows.Remove(.CurrentRow)
        Totalizes_Report()
      Else
        MessageBox.Show("Você precisa selecionar um laudo para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
    End With
  End Sub

  ''' <summary>
  ''' Mirrors the laudo add, but for requisitions. It builds the same material list, requires a
  ''' numeric requisition id, fills the requisition grid and recomputes only the output totals.
  ''' </summary>
  Private Sub Btn_Adiciona_Ramal_Ligacao_Saida_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Click
    Dim ls_Materials As String = String.Empty

    If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0)) > 0 Then
      '@Deixado em trecho de código, pois o código pode ser modificado para retornar um array e tratar o erro posteriormente
      ls_Materials &= IIf(ls_Materials.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Fase.Text
    End If

    If CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0)) > 0 Then
      ls_Materials &= IIf(ls_Materials.Trim.Length > 0, ",", "") & Txt_Id_Material_Almox_Neutro.Text
    End If

    If ls_Materials.Trim.Length > 0 Then
      ' The requisition id box must hold a number for CDbl.
      If Not IsNumeric(Txt_Ramal_Ligacao_Id_Saida_Almox.Text) Then
        MessageBox.Show("Para adicionar requisição, você precisa informar o código da requisição!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return
      End If
      ' Uses the same parameters as the laudo call, in the same order. It writes into
      ' Dwg_Ramal_Ligacao_Saida_Dmv, which Valid_Exists_Id_Requisition_Warehouse_DataGridView
      ' searches.
      Mod_Query.Set_Dmv_Saida_Det_Almoxarifado_Dwg(Dwg_Ramal_Ligacao_Saida_Dmv, CDbl(Txt_Ramal_Ligacao_Id_Saida_Almox.Text), Txt_Ramal_Ligacao_Ds_Saida_Almox.Text, ls_Materials, True, icls_Parameters_Forms.Id_Project, icls_Parameters_Forms.Sg_Project, icls_Parameters_Forms.Ds_Project)
      Totalizes_Out()
    Else
      MessageBox.Show("Para adicionar requisição, você precisa ramal de ligação a instalar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End If
  End Sub

  ''' <summary>
  ''' Removes the current requisition row and recomputes the output totals. The new-row placeholder
  ''' is excluded, as in the laudo remove button.
  ''' </summary>
  Private Sub Btn_Remove_Ramal_Ligacao_Saida_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove_Ramal_Ligacao_Saida_Dmv.Click
    With Dwg_Ramal_Ligacao_Saida_Dmv
      If .SelectedRows.Count > 0 AndAlso Not .CurrentRow.IsNewRow Then
        .Rows.Remove(.CurrentRow)
        Totalizes_Out()
      Else
        MessageBox.Show("Você precisa selecionar uma requisição para poder remover!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
    End With
  End Sub

  ''' <summary>
  ''' Rebuilds Dwg_Valida_Total_Retirar from the text boxes, with one call to
  ''' Add_Dwg_Valida_Total_Retirar per material to remove. Every non-numeric box reads as 0.
  ''' </summary>
  Private Sub Totalize_Retired()
    Dim ldbl_Id_Material_Fase As Double = 0
    Dim ls_Ds_Material_Fase As String = String.Empty
    Dim ldbl_Id_Material_Neutro As Double = 0
    Dim ls_Ds_Material_Neutro As String = String.Empty

    Dim ldbl_Vl_Comprimento_Laudo As Double = 0
    Dim ldbl_Vl_Comprimento_Retirar As Double = 0
    Dim ldbl_Vl_Kg_Laudo As Double = 0
    Dim ldbl_Vl_Kg_Retirar As Double = 0

    Dwg_Valida_Total_Retirar.Rows.Clear()

    ' If the grid still reports rows after Clear, as it does when it keeps its new-row
    ' placeholder, the count is set to 1.
    If Dwg_Valida_Total_Retirar.Rows.Count > 0 Then
      Dwg_Valida_Total_Retirar.RowCount = 1
    End If

    ldbl_Id_Material_Fase = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0))
    ls_Ds_Material_Fase = Txt_Ds_Material_Almox_Fase.Text
    ' The phase row takes its length from Txt_Vl_Total_Comprimento and the neutral row from
    ' Txt_Vl_Comprimento. The weights come from the phase and neutral quilo boxes, despite the
    ' Laudo and Retirar variable names.
    ldbl_Vl_Comprimento_Laudo = CDbl(IIf(IsNumeric(Txt_Vl_Total_Comprimento.Text), Txt_Vl_Total_Comprimento.Text, 0))
    ldbl_Vl_Comprimento_Retirar = CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
    ldbl_Vl_Kg_Laudo = CDbl(IIf(IsNumeric(Txt_Vl_Total_Kg_Fase.Text), Txt_Vl_Total_Kg_Fase.Text, 0))
    ldbl_Vl_Kg_Retirar = CDbl(IIf(IsNumeric(Txt_Vl_Total_Kg_Neutro.Text), Txt_Vl_Total_Kg_Neutro.Text, 0))

    ldbl_Id_Material_Neutro = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0))
    ls_Ds_Material_Neutro = Txt_Ds_Material_Almox_Neutro.Text

    ' Example: phase 10 and neutral 20, with lengths 50 and 30 and weights 5 and 3, give rows (10,
    ' 50, 5) and (20, 30, 3).
    If ldbl_Id_Material_Fase > 0 Then
      Add_Dwg_Valida_Total_Retirar(ldbl_Id_Material_Fase, ls_Ds_Material_Fase, ldbl_Vl_Comprimento_Laudo, ldbl_Vl_Kg_Laudo)
      If ldbl_Id_Material_Neutro > 0 Then
        If ldbl_Id_Material_Neutro <> ldbl_Id_Material_Fase Then
          Add_Dwg_Valida_Total_Retirar(ldbl_Id_Material_Neutro, ls_Ds_Material_Neutro, ldbl_Vl_Comprimento_Retirar, ldbl_Vl_Kg_Retirar)
        Else
          ' When phase and neutral share one material, the second call passes length 0, so only
          ' the neutral weight is added for that id. Example: both 10 gives (10, 50, 5) then (10,
          ' 0, 3).
          Add_Dwg_Valida_Total_Retirar(ldbl_Id_Material_Fase, ls_Ds_Material_Fase, 0, ldbl_Vl_Kg_Retirar)
        End If
      End If
    Else
      ' With no phase material, the neutral row takes the total length from
      ' Txt_Vl_Total_Comprimento. Only when both ids are 0 or non-numeric is no row added at all.
      If ldbl_Id_Material_Neutro > 0 Then
        Add_Dwg_Valida_Total_Retirar(ldbl_Id_Material_Neutro, ls_Ds_Material_Neutro, ldbl_Vl_Comprimento_Laudo, ldbl_Vl_Kg_Retirar)
      End If
    End If
  End Sub
End Class
