' These routines keep descriptive columns in step with lookup tables after a conversion. Each
' Atualiza_Sub_Tabela_* routine takes a target database and table, posts a progress line through
' Seta_Avisos, then runs one MySQL multi-table UPDATE that copies sigla, descricao or valor from a
' lookup table in BD_Falcon (or BD_Almox for material) into the target's sg_/ds_/vl_ columns
' wherever the target's id_ column matches the lookup id. The Atualiza_Descricao_* and
' Atualiza_Sigla_* routines instead rebuild text columns in fixed BD_Falcon tables from values
' already stored in the same rows. Every statement is built by string concatenation and sent
' through the shared Adodb_Connection, with no parameters and no row count checked. Some derived
' texts read ds_/sg_ columns that the copy routines fill, such as ds_grandeza_medida_eq_medidor,
' so those copies have to run first for the composed texts to be current.
Imports ADODB
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_MySQL

Partial Public Module ModConversao
    ''' <summary>
    ''' Copies sigla and descricao from the measured-quantity lookup into the target rows. pDataBase
    ''' and pTabela are concatenated unquoted, so they must already be valid MySQL identifiers,
    ''' backtick-quoted by the caller if they need it. The routine shows its message, builds the
    ''' statement and executes it, and it has no other state or return value.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Grandeza_Medida_Eq_Medidor(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        ' The message is posted before Execute, so if the statement raises an error the text box
        ' still shows which step was running.
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Grandeza_medida_Eq_Medidor & " na tabela " & pTabela)

        ' The comma join works like an inner join. For example, a target row with
        ' id_grandeza_medida_eq_medidor = 3 takes sigla and descricao from lookup row id 3. Rows
        ' whose id is NULL or has no lookup match are not touched and keep their previous sg_/ds_
        ' values.
        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Grandeza_medida_Eq_Medidor & " b" &
            " SET a.`sg_grandeza_medida_eq_medidor` = b.`sigla`, a.`ds_grandeza_medida_eq_medidor` = b.`descricao`" &
            " WHERE a.`id_grandeza_medida_eq_medidor` = b.`id`;"

        ' Execute runs synchronously on the module's shared connection. Nothing here catches
        ' errors, so an unknown table or column surfaces as an exception in the caller.
        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Follows the same join pattern but copies the lookup's valor into a vl_ column instead of a
    ''' sigla, together with the descricao.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Interrupcao_Assimetrica(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Interrupcao_Assimetrica & " na tabela " & pTabela)

        ' Only target rows whose id_interrupcao_assimetrica matches a lookup id are rewritten.
        ' Unmatched rows keep their old vl_ and ds_ values.
        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Interrupcao_Assimetrica & " b" &
            " SET a.`vl_interrupcao_assimetrica` = b.`valor`, a.`ds_interrupcao_assimetrica` = b.`descricao`" &
            " WHERE a.`id_interrupcao_assimetrica` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Reads from the BD_Almox database rather than BD_Falcon, and takes the material table name
    ''' from Integration_Config_Other_Database. Only descricao is copied, because no sigla column is
    ''' set.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Material_Almox(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Integration_Config_Other_Database.DB_Almox_Table_Material & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Almox & "." & Integration_Config_Other_Database.DB_Almox_Table_Material & " b" &
            " SET a.`ds_material_almox` = b.`descricao`" &
            " WHERE a.`id_material_almox` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Uses the same material table as Atualiza_Sub_Tabela_Material_Almox but matches on
    ''' id_material_almox_fase. One target row can therefore carry up to three material
    ''' descriptions, each filled by its own routine.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Material_Almox_Fase(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Integration_Config_Other_Database.DB_Almox_Table_Material & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Almox & "." & Integration_Config_Other_Database.DB_Almox_Table_Material & " b" &
            " SET a.`ds_material_almox_fase` = b.`descricao`" &
            " WHERE a.`id_material_almox_fase` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' The third variant over the same material table, keyed on id_material_almox_neutro. Each of
    ''' the three routines can be run on its own, and running one leaves the other two ds_ columns
    ''' unchanged.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Material_Almox_Neutro(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Integration_Config_Other_Database.DB_Almox_Table_Material & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Almox & "." & Integration_Config_Other_Database.DB_Almox_Table_Material & " b" &
            " SET a.`ds_material_almox_neutro` = b.`descricao`" &
            " WHERE a.`id_material_almox_neutro` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Copies sigla and descricao from the losses lookup, matching id_perdas_trafo against the
    ''' lookup id.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Perdas_Trafo(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Perdas_Trafo & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Perdas_Trafo & " b" &
            " SET a.`sg_perdas_trafo` = b.`sigla`, a.`ds_perdas_trafo` = b.`descricao`" &
            " WHERE a.`id_perdas_trafo` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Each Eq_Medidor module lookup fills its own sg_/ds_ pair. Running this routine leaves the
    ''' display-module columns untouched.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Modulo_Corte_Eq_Medidor(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Modulo_Corte_Eq_Medidor & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Modulo_Corte_Eq_Medidor & " b" &
            " SET a.`sg_modulo_corte_eq_medidor` = b.`sigla`, a.`ds_modulo_corte_eq_medidor` = b.`descricao`" &
            " WHERE a.`id_modulo_corte_eq_medidor` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the cut-off module routine, keyed on
    ''' id_modulo_display_eq_medidor.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Modulo_Display_Eq_Medidor(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Modulo_Display_Eq_Medidor & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Modulo_Display_Eq_Medidor & " b" &
            " SET a.`sg_modulo_display_eq_medidor` = b.`sigla`, a.`ds_modulo_display_eq_medidor` = b.`descricao`" &
            " WHERE a.`id_modulo_display_eq_medidor` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Fills sg_proprietario and ds_proprietario. A NULL id_proprietario never equals a lookup id,
    ''' so such rows are skipped.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Proprietario(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Proprietario & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Proprietario & " b" &
            " SET a.`sg_proprietario` = b.`sigla`, a.`ds_proprietario` = b.`descricao`" &
            " WHERE a.`id_proprietario` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Fills the region sigla and descrição for each target row whose id_regiao matches a row in
    ''' the region lookup.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Regiao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Regiao & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Regiao & " b" &
            " SET a.`sg_regiao` = b.`sigla`, a.`ds_regiao` = b.`descricao`" &
            " WHERE a.`id_regiao` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' pTipo is appended to both column names, so one lookup can feed several column pairs in the
    ''' same target. For example, pTipo "_x" writes ds_relacao_corrente_x from
    ''' id_relacao_corrente_x. The empty default uses the base names. Only descricao is copied.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Relacao_Corrente(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pTipo As String = "")
        Dim pSQL As String = String.Empty

        ' Backticks are stripped from the table constant only for the message text. The SQL below
        ' uses the constant exactly as given.
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Relacao_Corrente.Replace("`", "") & pTipo & " na tabela " & pTabela)

        ' pTipo goes inside the backtick-quoted column names. A suffix containing a backtick would
        ' break the statement.
        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Relacao_Corrente & " b" &
            " SET a.`ds_relacao_corrente" & pTipo & "` = b.`descricao`" &
            " WHERE a.`id_relacao_corrente" & pTipo & "` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Mirrors Atualiza_Sub_Tabela_Relacao_Corrente for the power-ratio lookup, with the same pTipo
    ''' suffix rule and the same backtick stripping in the message.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Relacao_Potencia(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String, Optional pTipo As String = "")
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Relacao_Potencia.Replace("`", "") & pTipo & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Relacao_Potencia & " b" &
            " SET a.`ds_relacao_potencia" & pTipo & "` = b.`descricao`" &
            " WHERE a.`id_relacao_potencia" & pTipo & "` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Rebuilds descricao as sigla, a hyphen and the row id. For example, a row with sigla 'AB' and
    ''' id 12 becomes 'AB-12'. The WHERE clause skips rows with a NULL sigla, which keeps their
    ''' existing descricao, because MySQL CONCAT returns NULL when any argument is NULL.
    ''' </summary>
    Sub Atualiza_Descricao_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Descricao_Eq_Compensador_Reativo")

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Compensador_Reativo &
            " SET `descricao` = CONCAT(`sg_tipo_eq_compensador_reativo`,'-', `id`)" &
            " WHERE `sg_tipo_eq_compensador_reativo` IS NOT NULL; "

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Uses the same sigla-id formula as the compensator routine but has no WHERE clause. Every row
    ''' is rewritten, and rows with a NULL sg_tipo_eq_regulador get a NULL descricao.
    ''' </summary>
    Sub Atualiza_Descricao_Eq_Regulador(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Descricao_Eq_Regulador")

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador &
            " SET `descricao` = CONCAT(`sg_tipo_eq_regulador`,'-', `id`); "

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Joins the meter table with the table of the same name plus "_del" on id, and builds
    ''' descricao from type and quantity in t1 plus phases, voltage and current in t2. For example,
    ''' 'M - kWh - (3F) - 220/10' comes from those five parts. LEFT caps the result at 255
    ''' characters, and any NULL part makes the whole text NULL. Meters with no t2 row are skipped.
    ''' </summary>
    Sub Atualiza_Descricao_Eq_Medidor(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Descricao_Eq_Medidor")

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & " t1, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & "_del t2 " &
               " SET t1.`descricao` = LEFT(CONCAT(t1.`ds_tipo_eq_medidor`,' - ', t1.`ds_grandeza_medida_eq_medidor`, ' - (', t2.`sg_tipo_fases_polos`, ') - ', t2.`ds_tipo_tensao`, '/', t2.`ds_tipo_corrente_nominal`), 255) WHERE t2.id = t1.id"
        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Works the same way as the regulator rule: descricao = sigla-id on every row, and it becomes
    ''' NULL where sg_tipo_eq_seccionador is NULL.
    ''' </summary>
    Sub Atualiza_Descricao_Eq_Seccionador(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Descricao_Eq_Seccionador")

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador &
            " SET `descricao` = CONCAT(`sg_tipo_eq_seccionador`,'-', `id`); "

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Rewrites every row of the voltage-range table. The sigla is the class voltage divided by
    ''' 1000, formatted with three decimals in the pt_BR locale, which uses a comma for decimals and
    ''' a dot for thousands. For example, 13800 becomes '13,800 (kV)'. The descricao formats
    ''' tensao_ini and tensao_fim with two decimals, so 1000 and 36200 give 'Tensão Inicial 1.000,00
    ''' (V) Tensão Final 36.200,00 (V)'. CONVERT ... USING Latin1 re-encodes each FORMAT result
    ''' before concatenation.
    ''' </summary>
    Sub Atualiza_Sigla_Descricao_Faixa_Tensao(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Sigla_Descricao_Faixa_Tensao")

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Faixa_Tensao &
            " SET `sigla` = CONCAT(CONVERT(FORMAT((`vl_tipo_classe_tensao` / 1000), 3, 'pt_BR') USING Latin1), ' (kV)' ), `descricao` = CONCAT('Tensão Inicial ', CONVERT(FORMAT(`tensao_ini`, 2, 'pt_BR') USING Latin1),' (V) Tensão Final ', CONVERT(FORMAT(`tensao_fim`, 2, 'pt_BR') USING Latin1), ' (V)'); "
        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Sets every bus-bar sigla to 'BR_' followed by the row's own sg_subestacao. For example,
    ''' 'SE1' gives 'BR_SE1', and a NULL sg_subestacao yields NULL.
    ''' </summary>
    Sub Atualiza_Sigla_Barramento(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Sigla Barramento Subestação")

        '        Barramento
        'RN:         Sigla = "BR_" +  Sigla Subestação

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Barramento &
            " SET `sigla` = CONCAT('BR_',`sg_subestacao`)"
        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Sets every feeder sigla to 'AL_' followed by the feeder row's own sg_Barramento column.
    ''' MySQL column names are case-insensitive, so the capital B still matches. The result reflects
    ''' whatever bus-bar sigla that column already holds.
    ''' </summary>
    Sub Atualiza_Sigla_Alimentador(ByRef txt_avisos As TextBox)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando Sigla Alimentador Subestação")

        '        Alimentador
        'RN:         Sigla = "AL_" +  Sigla Barramento 

        pSQL = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Alimentador &
            " SET `sigla` = CONCAT('AL_',`sg_Barramento`)"
        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' The situation routines from here to the end share one shape: message, then a join on
    ''' id_situacao_&lt;entity&gt; that copies the lookup's sigla and descricao into
    ''' sg_situacao_&lt;entity&gt; and ds_situacao_&lt;entity&gt;. This one targets the feeder
    ''' situation lookup.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Alimentador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Alimentador & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Alimentador & " b" &
            " SET a.`sg_situacao_alimentador` = b.`sigla`, a.`ds_situacao_alimentador` = b.`descricao`" &
            " WHERE a.`id_situacao_alimentador` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for bus bars. Target rows whose id_situacao_barramento has no
    ''' lookup match keep their previous values.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Barramento(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Barramento & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Barramento & " b" &
            " SET a.`sg_situacao_barramento` = b.`sigla`, a.`ds_situacao_barramento` = b.`descricao`" &
            " WHERE a.`id_situacao_barramento` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for meters, matching id_situacao_eq_medidor against the lookup
    ''' id.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Eq_Medidor(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Eq_Medidor & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Eq_Medidor & " b" &
            " SET a.`sg_situacao_eq_medidor` = b.`sigla`, a.`ds_situacao_eq_medidor` = b.`descricao`" &
            " WHERE a.`id_situacao_eq_medidor` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for reactive compensators. This is independent of the
    ''' Atualiza_Descricao_Eq_Compensador_Reativo text rebuild.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Eq_Compensador_Reativo & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Eq_Compensador_Reativo & " b" &
            " SET a.`sg_situacao_eq_compensador_reativo` = b.`sigla`, a.`ds_situacao_eq_compensador_reativo` = b.`descricao`" &
            " WHERE a.`id_situacao_eq_compensador_reativo` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for regulators, writing sg_situacao_eq_regulador and
    ''' ds_situacao_eq_regulador.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Eq_Regulador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Eq_Regulador & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Eq_Regulador & " b" &
            " SET a.`sg_situacao_eq_regulador` = b.`sigla`, a.`ds_situacao_eq_regulador` = b.`descricao`" &
            " WHERE a.`id_situacao_eq_regulador` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for disconnectors, with the same unmatched-row behaviour as the
    ''' other copies.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Eq_Seccionador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Eq_Seccionador & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Eq_Seccionador & " b" &
            " SET a.`sg_situacao_eq_seccionador` = b.`sigla`, a.`ds_situacao_eq_seccionador` = b.`descricao`" &
            " WHERE a.`id_situacao_eq_seccionador` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for transformers, keyed on id_situacao_eq_transformador.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Eq_Transformador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Eq_Transformador & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Eq_Transformador & " b" &
            " SET a.`sg_situacao_eq_transformador` = b.`sigla`, a.`ds_situacao_eq_transformador` = b.`descricao`" &
            " WHERE a.`id_situacao_eq_transformador` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for lighting points. pTabela must contain all three id_/sg_/ds_
    ''' situation columns, or Execute raises an error.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Ponto_Iluminacao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Ponto_Iluminacao & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Ponto_Iluminacao & " b" &
            " SET a.`sg_situacao_ponto_iluminacao` = b.`sigla`, a.`ds_situacao_ponto_iluminacao` = b.`descricao`" &
            " WHERE a.`id_situacao_ponto_iluminacao` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for notable points, keyed on id_situacao_ponto_notavel.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Ponto_Notavel(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Ponto_Notavel & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Ponto_Notavel & " b" &
            " SET a.`sg_situacao_ponto_notavel` = b.`sigla`, a.`ds_situacao_ponto_notavel` = b.`descricao`" &
            " WHERE a.`id_situacao_ponto_notavel` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for service connections, keyed on id_situacao_ramal_ligacao.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Ramal_Ligacao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Ramal_Ligacao & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Ramal_Ligacao & " b" &
            " SET a.`sg_situacao_ramal_ligacao` = b.`sigla`, a.`ds_situacao_ramal_ligacao` = b.`descricao`" &
            " WHERE a.`id_situacao_ramal_ligacao` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

    ''' <summary>
    ''' Applies the situation copy for substations. Like every routine here, it returns nothing and
    ''' reports progress only through the text box.
    ''' </summary>
    Sub Atualiza_Sub_Tabela_Situacao_Subestacao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        Dim pSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Situacao_Subestacao & " na tabela " & pTabela)

        pSQL = "UPDATE " & pDataBase & "." & pTabela & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Situacao_Subestacao & " b" &
            " SET a.`sg_situacao_subestacao` = b.`sigla`, a.`ds_situacao_subestacao` = b.`descricao`" &
            " WHERE a.`id_situacao_subestacao` = b.`id`;"

        Adodb_Connection.Execute(pSQL)
    End Sub

End Module
