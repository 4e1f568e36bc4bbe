' Copies lookup data into a target table. Each public routine reads the code (sigla) and
' description (descricao) from one lookup table in the Clas_Main.Integracao.BD_Falcon schema. It
' writes them into a pair of sg_/ds_ columns of table pTabela in schema pDataBase, matching the
' target's id_ column against the lookup's id. Every routine takes the same two steps: it posts a
' progress message to txt_avisos through Seta_Avisos, then sends one multi-table UPDATE over the
' shared Clas_MySQL.Adodb_Connection. The routines keep no state of their own and can run in any
' order, but each needs that connection open and its three columns present in pTabela.
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Module ModConversao
  ''' <summary>
  ''' Fills sg_/ds_situacao_un_compensador_reativo from the CO_Table_Situacao_Un_Compensador_Reativo
  ''' lookup. pTabela must have the id_, sg_ and ds_ columns of this family, or MySQL rejects the
  ''' statement. Nothing here catches that error, so it reaches the caller from Execute.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Situacao_Un_Compensador_Reativo(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    ' The message is posted before the query runs. If Execute then fails, the log already names
    ' the lookup table and the target table that were being processed.
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Situacao_Un_Compensador_Reativo & " na tabela " & pTabela)
    ' The comma join with aliases a and b is MySQL's multi-table UPDATE form, so only rows of a
    ' whose id_ value equals some b.id are written. For example, a row with
    ' id_situacao_un_compensador_reativo = 3 takes the sigla and descricao of the b row with id 3.
    ' A row holding 9 with no b row 9, or holding NULL, keeps its previous sg_/ds_ values.
    ' pDataBase and pTabela are concatenated without backticks, so they must be plain identifiers.
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Situacao_Un_Compensador_Reativo & " b " &
           "SET a.`sg_situacao_un_compensador_reativo` = b.`sigla`, a.`ds_situacao_un_compensador_reativo` = b.`descricao` " &
           "WHERE a.`id_situacao_un_compensador_reativo` = b.`id`;"
    ' Execute's result is discarded, so the caller learns nothing about how many rows changed.
    ' Running the routine again writes the same values, since it only copies from the lookup.
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same two steps as above, fed by CO_Table_Situacao_Un_Consumidor and writing
  ''' sg_/ds_situacao_un_consumidor. Rows whose id_situacao_un_consumidor has no match in the lookup
  ''' are left as they were.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Situacao_Un_Consumidor(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Situacao_Un_Consumidor & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Situacao_Un_Consumidor & " b " &
           "SET a.`sg_situacao_un_consumidor` = b.`sigla`, a.`ds_situacao_un_consumidor` = b.`descricao` " &
           "WHERE a.`id_situacao_un_consumidor` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Decodes id_situacao_un_regulador through CO_Table_Situacao_Un_Regulador. A target table
  ''' lacking any of the three situacao_un_regulador columns makes this statement fail on its own,
  ''' without affecting the other routines.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Situacao_Un_Regulador(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Situacao_Un_Regulador & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Situacao_Un_Regulador & " b " &
           "SET a.`sg_situacao_un_regulador` = b.`sigla`, a.`ds_situacao_un_regulador` = b.`descricao` " &
           "WHERE a.`id_situacao_un_regulador` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same pattern for the seccionador situation columns, keyed by id_situacao_un_seccionador.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Situacao_Un_Seccionador(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Situacao_Un_Seccionador & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Situacao_Un_Seccionador & " b " &
           "SET a.`sg_situacao_un_seccionador` = b.`sigla`, a.`ds_situacao_un_seccionador` = b.`descricao` " &
           "WHERE a.`id_situacao_un_seccionador` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same pattern for the transformador situation columns. Only rows whose id finds a lookup row
  ''' are touched.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Situacao_Un_Transformador(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Situacao_Un_Transformador & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Situacao_Un_Transformador & " b " &
           "SET a.`sg_situacao_un_transformador` = b.`sigla`, a.`ds_situacao_un_transformador` = b.`descricao` " &
           "WHERE a.`id_situacao_un_transformador` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' The Posicao routines from here on use the same join. Only the lookup constant and the
  ''' posicao_* column family change, so each expects its own id_/sg_/ds_ triple in pTabela.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Posicao_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Posicao_Eq_Compensador_Reativo & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Posicao_Eq_Compensador_Reativo & " b " &
           "SET a.`sg_posicao_eq_compensador_reativo` = b.`sigla`, a.`ds_posicao_eq_compensador_reativo` = b.`descricao` " &
           "WHERE a.`id_posicao_eq_compensador_reativo` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Keyed by id_posicao_eq_regulador against CO_Table_Posicao_Eq_Regulador. Unmatched or NULL ids
  ''' keep their current sg_/ds_ values.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Posicao_Eq_Regulador(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Posicao_Eq_Regulador & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Posicao_Eq_Regulador & " b " &
           "SET a.`sg_posicao_eq_regulador` = b.`sigla`, a.`ds_posicao_eq_regulador` = b.`descricao` " &
           "WHERE a.`id_posicao_eq_regulador` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same join for the seccionador position columns.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Posicao_Eq_Seccionador(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Posicao_Eq_Seccionador & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Posicao_Eq_Seccionador & " b " &
           "SET a.`sg_posicao_eq_seccionador` = b.`sigla`, a.`ds_posicao_eq_seccionador` = b.`descricao` " &
           "WHERE a.`id_posicao_eq_seccionador` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same join for the transformador position columns.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Posicao_Eq_Transformador(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Posicao_Eq_Transformador & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Posicao_Eq_Transformador & " b " &
           "SET a.`sg_posicao_eq_transformador` = b.`sigla`, a.`ds_posicao_eq_transformador` = b.`descricao` " &
           "WHERE a.`id_posicao_eq_transformador` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Fills sg_/ds_posicao_ponto_iluminacao from CO_Table_Posicao_Ponto_Iluminacao, matching on
  ''' id_posicao_ponto_iluminacao.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Posicao_Ponto_Iluminacao(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Posicao_Ponto_Iluminacao & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Posicao_Ponto_Iluminacao & " b " &
           "SET a.`sg_posicao_ponto_iluminacao` = b.`sigla`, a.`ds_posicao_ponto_iluminacao` = b.`descricao` " &
           "WHERE a.`id_posicao_ponto_iluminacao` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Fills the posicao_un_consumidor pair. As in every routine here, the message and the query name
  ''' the same lookup constant, so the log matches the table actually read.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Posicao_Un_Consumidor(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Posicao_Un_Consumidor & " na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Posicao_Un_Consumidor & " b " &
           "SET a.`sg_posicao_un_consumidor` = b.`sigla`, a.`ds_posicao_un_consumidor` = b.`descricao` " &
           "WHERE a.`id_posicao_un_consumidor` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' The Condutor routines start here. Geometria has a single id_condutor_geometria column and so a
  ''' single sg_/ds_ pair to fill.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Geometria(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Geometria & " na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Geometria & " b " &
           "SET a.`sg_condutor_geometria` = b.`sigla`, a.`ds_condutor_geometria` = b.`descricao` " &
           "WHERE a.`id_condutor_geometria` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same pattern for the condutor_formacao columns, from CO_Table_Condutor_Formacao.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Formacao(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Formacao & " na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Formacao & " b " &
           "SET a.`sg_condutor_formacao` = b.`sigla`, a.`ds_condutor_formacao` = b.`descricao` " &
           "WHERE a.`id_condutor_formacao` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' CO_Table_Condutor_Material feeds four routines: fase_1, fase_2, fase_3 and neutro. Each reads
  ''' a different id_ column of pTabela and fills its own sg_/ds_ pair, so the phases are decoded
  ''' independently. For example, id_condutor_material_fase_1 = 2 and id_condutor_material_neutro =
  ''' 4 take rows 2 and 4 of the same lookup.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Material_Fase_1(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    ' The suffix is appended with no leading space, so the message reads as the table name
    ' followed directly by "(fase_1)". This suffix is the only thing that tells the four material
    ' calls apart in the log.
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Material & "(fase_1) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Material & " b " &
     "SET a.`sg_condutor_material_fase_1` = b.`sigla`, a.`ds_condutor_material_fase_1` = b.`descricao` " &
     "WHERE a.`id_condutor_material_fase_1` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Reads id_condutor_material_fase_2 and writes only the fase_2 pair, so the fase_1 columns set
  ''' by the routine above are not disturbed.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Material_Fase_2(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Material & "(fase_2) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Material & " b " &
           "SET a.`sg_condutor_material_fase_2` = b.`sigla`, a.`ds_condutor_material_fase_2` = b.`descricao` " &
           "WHERE a.`id_condutor_material_fase_2` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Third phase of the material lookup. It is independent of the fase_1 and fase_2 routines, so
  ''' any of them can run alone.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Material_Fase_3(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Material & "(fase_3) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Material & " b " &
           "SET a.`sg_condutor_material_fase_3` = b.`sigla`, a.`ds_condutor_material_fase_3` = b.`descricao` " &
           "WHERE a.`id_condutor_material_fase_3` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Neutral conductor material. Same lookup table, keyed by id_condutor_material_neutro.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Material_Neutro(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Material & "(neutro) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Material & " b " &
           "SET a.`sg_condutor_material_neutro` = b.`sigla`, a.`ds_condutor_material_neutro` = b.`descricao` " &
           "WHERE a.`id_condutor_material_neutro` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' CO_Table_Condutor_Isolacao serves four routines in the same way as the material lookup. This
  ''' one handles fase_1, keyed by id_condutor_isolacao_fase_1.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Isolacao_Fase_1(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Isolacao & "(fase_1) na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Isolacao & " b " &
           "SET a.`sg_condutor_isolacao_fase_1` = b.`sigla`, a.`ds_condutor_isolacao_fase_1` = b.`descricao` " &
           "WHERE a.`id_condutor_isolacao_fase_1` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Insulation for fase_2, writing only the fase_2 pair.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Isolacao_Fase_2(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Isolacao & "(fase_2) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Isolacao & " b " &
           "SET a.`sg_condutor_isolacao_fase_2` = b.`sigla`, a.`ds_condutor_isolacao_fase_2` = b.`descricao` " &
           "WHERE a.`id_condutor_isolacao_fase_2` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Insulation for fase_3. The "(fase_3)" suffix in the message distinguishes it from its
  ''' siblings.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Isolacao_Fase_3(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Isolacao & "(fase_3) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Isolacao & " b " &
           "SET a.`sg_condutor_isolacao_fase_3` = b.`sigla`, a.`ds_condutor_isolacao_fase_3` = b.`descricao` " &
           "WHERE a.`id_condutor_isolacao_fase_3` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Insulation for the neutral conductor, keyed by id_condutor_isolacao_neutro.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Isolacao_Neutro(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Isolacao & "(neutro) na tabela " & pTabela)

    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Isolacao & " b " &
           "SET a.`sg_condutor_isolacao_neutro` = b.`sigla`, a.`ds_condutor_isolacao_neutro` = b.`descricao` " &
           "WHERE a.`id_condutor_isolacao_neutro` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Writes the unsuffixed sg_condutor_bitola/ds_condutor_bitola pair keyed by id_condutor_bitola.
  ''' The four routines after it read the same CO_Table_Condutor_Bitola lookup but target the
  ''' per-phase and neutral columns. A table with only per-phase columns therefore needs those
  ''' routines, since this one would fail on the missing id_condutor_bitola.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Bitola(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Bitola & " na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Bitola & " b " &
           "SET a.`sg_condutor_bitola` = b.`sigla`, a.`ds_condutor_bitola` = b.`descricao` " &
           "WHERE a.`id_condutor_bitola` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Bitola for fase_1. It uses the same lookup as the unsuffixed routine but a separate id_
  ''' column, so a row may carry different values in each.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Bitola_Fase_1(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Bitola & "(fase_1) na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Bitola & " b " &
           "SET a.`sg_condutor_bitola_fase_1` = b.`sigla`, a.`ds_condutor_bitola_fase_1` = b.`descricao` " &
           "WHERE a.`id_condutor_bitola_fase_1` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Bitola for fase_2, keyed by id_condutor_bitola_fase_2.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Bitola_Fase_2(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Bitola & "(fase_2) na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Bitola & " b " &
           "SET a.`sg_condutor_bitola_fase_2` = b.`sigla`, a.`ds_condutor_bitola_fase_2` = b.`descricao` " &
           "WHERE a.`id_condutor_bitola_fase_2` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Bitola for fase_3, keyed by id_condutor_bitola_fase_3.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Bitola_Fase_3(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Bitola & "(fase_3) na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Bitola & " b " &
           "SET a.`sg_condutor_bitola_fase_3` = b.`sigla`, a.`ds_condutor_bitola_fase_3` = b.`descricao` " &
           "WHERE a.`id_condutor_bitola_fase_3` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Bitola for the neutral conductor. Its message carries "(neutro)" to separate it from the phase
  ''' calls on the same lookup.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Condutor_Bitola_Neutro(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Condutor_Bitola & "(neutro) na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Condutor_Bitola & " b " &
           "SET a.`sg_condutor_bitola_neutro` = b.`sigla`, a.`ds_condutor_bitola_neutro` = b.`descricao` " &
           "WHERE a.`id_condutor_bitola_neutro` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub

  ''' <summary>
  ''' Same pattern keyed by id_tipo_barramento. Like the other routines, it leaves rows with no
  ''' matching lookup id untouched rather than clearing their sg_/ds_ values.
  ''' </summary>
  Public Sub Atualiza_Sub_Tabela_Tipo_Barramento(ByRef txt_avisos As TextBox, ByVal pDataBase As String, ByVal pTabela As String)
    Dim xSQL As String = String.Empty
    Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Clas_Objetos.CO_Table_Tipo_Barramento & " na tabela " & pTabela)
    xSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Tipo_Barramento & " b " &
           "SET a.`sg_tipo_barramento` = b.`sigla`, a.`ds_tipo_barramento` = b.`descricao` " &
           "WHERE a.`id_tipo_barramento` = b.`id`;"
    Clas_MySQL.Adodb_Connection.Execute(xSQL)
  End Sub
End Module
