' Fills denormalized code and description columns in a caller-chosen table from lookup tables that
' live in the database named by Clas_Main.Integracao.BD_Falcon. Every method follows the same
' path: it posts a progress message through Seta_Avisos, builds one MySQL multi-table UPDATE that
' joins the target table (alias a) to one lookup table (alias b) on a's id column and b.id, and
' runs it on the shared Clas_MySQL.Adodb_Connection. The methods share no state except that
' connection and the database name, so they can be called in any order and repeated without
' changing the result. Each call needs the target table to have that lookup's id, code and
' description columns.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Module ModConversao

#Region "Sub Atualiza Tabela"

    ''' <summary>
    ''' Copies sigla and descricao from the transformer-equipment installation-type lookup into sg_
    ''' and ds_ columns of pDataBase.pTabela, keyed by id_tipo_instalacao_eq_transformador. For
    ''' example, a target row whose id column holds 5 takes the sigla and descricao of lookup row id
    ''' 5; a target row holding 99 with no lookup row 99 keeps its old values.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Instalacao_Eq_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                                     ByVal pDataBase As String,
                                                                     ByVal pTabela As String)

        ' The statement is built fresh on every call, so nothing from an earlier call carries
        ' over.
        Dim Str_Sql As String = String.Empty

        ' The message is posted before the statement runs, so the text box names the table being
        ' worked on even when Execute then raises an error. txt_avisos is only handed on to
        ' Seta_Avisos.
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Instalacao_Eq_Transformador & " na tabela " & pTabela)

        ' pDataBase and pTabela are joined with a dot into a qualified table name and used exactly
        ' as given, without backticks. The lookup side is qualified with BD_Falcon, so the two
        ' tables can sit in different databases on the same connection. Only rows that satisfy the
        ' WHERE join are written.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao_Eq_Transformador & " b SET " _
                   & "a.`sg_tipo_instalacao_eq_transformador` = b.`sigla`, " _
                   & "a.`ds_tipo_instalacao_eq_transformador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_instalacao_eq_transformador` = b.`id`;"

        ' The statement runs once and its result is not read, so the caller cannot tell how many
        ' rows changed. There is no error handling here, so any database error goes straight back
        ' to the caller and skips the rest of this method.
        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills sg_tipo_funcao_alimentador and ds_tipo_funcao_alimentador from the feeder-function
    ''' lookup. A target row whose id_tipo_funcao_alimentador is NULL never equals any b.id, so the
    ''' join skips it and its code and description stay as they were.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Funcao_Alimentador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                                     ByVal pDataBase As String,
                                                                     ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        ' Posts the progress message with both table names before the statement runs, in the same
        ' order as the other methods.
        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Funcao_Alimentador & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Funcao_Alimentador & " b SET " _
                   & "a.`sg_tipo_funcao_alimentador` = b.`sigla`, " _
                   & "a.`ds_tipo_funcao_alimentador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_funcao_alimentador` = b.`id`;"

        ' Runs the joined update with no error handling, so failures go back to the caller.
        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Resolves id_tipo_grupo_pol against the lookup table named by CO_Table_Tipo_Grupo_Pol and
    ''' writes that row's sigla and descricao into the target. Running it twice with unchanged
    ''' lookup data writes the same values again.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Grupo_Pol(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                  ByVal pDataBase As String,
                                                  ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Grupo_Pol & " na tabela " & pTabela)

        ' If the target table lacks any of the three tipo_grupo_pol columns, MySQL rejects the
        ' whole statement and no row changes.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Grupo_Pol & " b SET " _
                   & "a.`sg_tipo_grupo_pol` = b.`sigla`, " _
                   & "a.`ds_tipo_grupo_pol` = b.`descricao` " _
                   & "WHERE a.`id_tipo_grupo_pol` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Denormalizes the tariff-group lookup into the target by joining on id_tipo_grupo_tarifario.
    ''' The method only ever overwrites sg_ and ds_ columns and never clears them: rows whose id has
    ''' no lookup match keep whatever they held before.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Grupo_Tarifario(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                        ByVal pDataBase As String,
                                                        ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Grupo_Tarifario & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Grupo_Tarifario & " b SET " _
                   & "a.`sg_tipo_grupo_tarifario` = b.`sigla`, " _
                   & "a.`ds_tipo_grupo_tarifario` = b.`descricao` " _
                   & "WHERE a.`id_tipo_grupo_tarifario` = b.`id`;"

        ' Executed on the shared connection, so it takes part in whatever transaction or session
        ' settings that connection carries at the time.
        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Copies voltage-group code and description by matching id_tipo_grupo_tensao to the lookup id.
    ''' A lookup row that no target row references is read by the join but causes no write.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Grupo_Tensao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                     ByVal pDataBase As String,
                                                     ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Grupo_Tensao & " na tabela " & pTabela)

        ' BD_Falcon is read on each call, so a change to Clas_Main.Integracao between calls points
        ' later updates at a different lookup database.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Grupo_Tensao & " b SET " _
                   & "a.`sg_tipo_grupo_tensao` = b.`sigla`, " _
                   & "a.`ds_tipo_grupo_tensao` = b.`descricao` " _
                   & "WHERE a.`id_tipo_grupo_tensao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills the busbar-insulation-type code and description columns from
    ''' CO_Table_Tipo_Isolacao_Barramento, matched on id_tipo_isolacao_barramento. The precondition
    ''' is the same as for the others: the target table must carry all three
    ''' tipo_isolacao_barramento columns.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Isolacao_Barramento(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                            ByVal pDataBase As String,
                                                            ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Isolacao_Barramento & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Isolacao_Barramento & " b SET " _
                   & "a.`sg_tipo_isolacao_barramento` = b.`sigla`, " _
                   & "a.`ds_tipo_isolacao_barramento` = b.`descricao` " _
                   & "WHERE a.`id_tipo_isolacao_barramento` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Writes the installation-type sigla and descricao into sg_tipo_instalacao and
    ''' ds_tipo_instalacao. It is a separate routine from the transformer-equipment variant above
    ''' and uses different key and lookup names, so a table needing both must have both methods
    ''' called on it.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Instalacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                   ByVal pDataBase As String,
                                                   ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Instalacao & " na tabela " & pTabela)

        ' If the target has several rows with the same id_tipo_instalacao, each of them receives
        ' the same sigla and descricao from the one matching lookup row.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " b SET " _
                   & "a.`sg_tipo_instalacao` = b.`sigla`, " _
                   & "a.`ds_tipo_instalacao` = b.`descricao` " _
                   & "WHERE a.`id_tipo_instalacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Resolves the segment-jumper type through id_tipo_jumper_segmento and stores the lookup code
    ''' and description next to it. This lets the target be read later without joining back to the
    ''' lookup database.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Jumper_Segmento(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                        ByVal pDataBase As String,
                                                        ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Jumper_Segmento & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Jumper_Segmento & " b SET " _
                   & "a.`sg_tipo_jumper_segmento` = b.`sigla`, " _
                   & "a.`ds_tipo_jumper_segmento` = b.`descricao` " _
                   & "WHERE a.`id_tipo_jumper_segmento` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Joins on id_tipo_lampada and copies the lamp-type sigla and descricao. For example, lookup
    ''' rows id 1 and id 2 update only the target rows whose key is 1 or 2; all other rows keep
    ''' their values.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Lampada(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                ByVal pDataBase As String,
                                                ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Lampada & " na tabela " & pTabela)

        ' The lookup side always uses the columns id, sigla and descricao, so the lamp-type lookup
        ' table must expose those names.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Lampada & " b SET " _
                   & "a.`sg_tipo_lampada` = b.`sigla`, " _
                   & "a.`ds_tipo_lampada` = b.`descricao` " _
                   & "WHERE a.`id_tipo_lampada` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills the reactive-compensator connection-type columns from
    ''' CO_Table_Tipo_Ligacao_Compensador_Reativo, keyed by id_tipo_ligacao_compensador_reativo.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ligacao_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                                    ByVal pDataBase As String,
                                                                    ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ligacao_Compensador_Reativo & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ligacao_Compensador_Reativo & " b SET " _
                   & "a.`sg_tipo_ligacao_compensador_reativo` = b.`sigla`, " _
                   & "a.`ds_tipo_ligacao_compensador_reativo` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ligacao_compensador_reativo` = b.`id`;"

        ' Any error from the join, such as a missing table in either database, stops this method,
        ' and the caller's remaining update steps do not run unless the caller catches it.
        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Copies the regulator connection-type code and description by matching
    ''' id_tipo_ligacao_regulador. Like the others, it returns nothing and changes only the target
    ''' table; the lookup table is only read.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ligacao_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                          ByVal pDataBase As String,
                                                          ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ligacao_Regulador & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ligacao_Regulador & " b SET " _
                   & "a.`sg_tipo_ligacao_regulador` = b.`sigla`, " _
                   & "a.`ds_tipo_ligacao_regulador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ligacao_regulador` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Resolves id_tipo_ligacao_transformador against the transformer connection-type lookup and
    ''' writes sg_ and ds_ values from it. It is separate from the internal-connection method below,
    ''' which uses its own key column.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ligacao_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                              ByVal pDataBase As String,
                                                              ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ligacao_Transformador & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ligacao_Transformador & " b SET " _
                   & "a.`sg_tipo_ligacao_transformador` = b.`sigla`, " _
                   & "a.`ds_tipo_ligacao_transformador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ligacao_transformador` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills sg_tipo_ligacao_interna_transformador and ds_tipo_ligacao_interna_transformador from
    ''' the internal transformer connection lookup. Keys with no lookup match are left untouched.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ligacao_Interna_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                                      ByVal pDataBase As String,
                                                                      ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ligacao_Interna_Transformador & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ligacao_Interna_Transformador & " b SET " _
                   & "a.`sg_tipo_ligacao_interna_transformador` = b.`sigla`, " _
                   & "a.`ds_tipo_ligacao_interna_transformador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ligacao_interna_transformador` = b.`id`;"

        ' Runs the statement once; the affected-row result is ignored.
        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Joins the target's id_tipo_ligacao_nucleo to the core-connection lookup and copies its sigla
    ''' and descricao. An id of 0 is treated like any other value and updates only if the lookup has
    ''' a row with id 0.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ligacao_Nucleo(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                       ByVal pDataBase As String,
                                                       ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ligacao_Nucleo & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ligacao_Nucleo & " b SET " _
                   & "a.`sg_tipo_ligacao_nucleo` = b.`sigla`, " _
                   & "a.`ds_tipo_ligacao_nucleo` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ligacao_nucleo` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Copies the ventilation connection-type code and description, keyed by
    ''' id_tipo_ligacao_ventilacao, into the caller's table in pDataBase.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ligacao_Ventilacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                           ByVal pDataBase As String,
                                                           ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ligacao_Ventilacao & " na tabela " & pTabela)

        ' The SET list writes two columns in one pass, so a matched row gets both code and
        ' description from the same lookup row.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ligacao_Ventilacao & " b SET " _
                   & "a.`sg_tipo_ligacao_ventilacao` = b.`sigla`, " _
                   & "a.`ds_tipo_ligacao_ventilacao` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ligacao_ventilacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills the sectionalizer-location code and description from
    ''' CO_Table_Tipo_Local_Eq_Seccionador by matching id_tipo_local_eq_seccionador to b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Local_Eq_Seccionador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                             ByVal pDataBase As String,
                                                             ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Local_Eq_Seccionador & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Local_Eq_Seccionador & " b SET " _
                   & "a.`sg_tipo_local_eq_seccionador` = b.`sigla`, " _
                   & "a.`ds_tipo_local_eq_seccionador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_local_eq_seccionador` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Writes the luminaire-type sigla and descricao into the target, matched on id_tipo_luminaria.
    ''' It is independent of the lamp-type method, and each can run without the other.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Luminaria(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                  ByVal pDataBase As String,
                                                  ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Luminaria & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Luminaria & " b SET " _
                   & "a.`sg_tipo_luminaria` = b.`sigla`, " _
                   & "a.`ds_tipo_luminaria` = b.`descricao` " _
                   & "WHERE a.`id_tipo_luminaria` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Resolves the busbar-material key id_tipo_material_barramento against its lookup and stores
    ''' code and description beside it.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Material_Barramento(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                            ByVal pDataBase As String,
                                                            ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Material_Barramento & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Material_Barramento & " b SET " _
                   & "a.`sg_tipo_material_barramento` = b.`sigla`, " _
                   & "a.`ds_tipo_material_barramento` = b.`descricao` " _
                   & "WHERE a.`id_tipo_material_barramento` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Copies the insulating-medium code and description, keyed by id_tipo_meio_isolante. The
    ''' target table's column names must follow the sg_, ds_ and id_ prefixes with the exact suffix
    ''' tipo_meio_isolante.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Meio_Isolante(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                      ByVal pDataBase As String,
                                                      ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Meio_Isolante & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Meio_Isolante & " b SET " _
                   & "a.`sg_tipo_meio_isolante` = b.`sigla`, " _
                   & "a.`ds_tipo_meio_isolante` = b.`descricao` " _
                   & "WHERE a.`id_tipo_meio_isolante` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills the segment-nature columns from CO_Table_Tipo_Natureza_Segmento by matching
    ''' id_tipo_natureza_segmento to the lookup id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Natureza_Segmento(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                          ByVal pDataBase As String,
                                                          ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Natureza_Segmento & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Natureza_Segmento & " b SET " _
                   & "a.`sg_tipo_natureza_segmento` = b.`sigla`, " _
                   & "a.`ds_tipo_natureza_segmento` = b.`descricao` " _
                   & "WHERE a.`id_tipo_natureza_segmento` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Copies the regulator operation-type sigla and descricao, keyed by
    ''' id_tipo_operacao_regulador. Unmatched or NULL keys leave their row as it was.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Operacao_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                           ByVal pDataBase As String,
                                                           ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Operacao_Regulador & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Operacao_Regulador & " b SET " _
                   & "a.`sg_tipo_operacao_regulador` = b.`sigla`, " _
                   & "a.`ds_tipo_operacao_regulador` = b.`descricao` " _
                   & "WHERE a.`id_tipo_operacao_regulador` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Resolves id_tipo_ponto_notavel against the notable-point type lookup and writes its code and
    ''' description into the target rows that reference it.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Ponto_Notavel(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                      ByVal pDataBase As String,
                                                      ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Ponto_Notavel & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Ponto_Notavel & " b SET " _
                   & "a.`sg_tipo_ponto_notavel` = b.`sigla`, " _
                   & "a.`ds_tipo_ponto_notavel` = b.`descricao` " _
                   & "WHERE a.`id_tipo_ponto_notavel` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills the operating-state position code and description from the lookup for
    ''' id_tipo_posicao_estado_operacao. It is kept apart from the normal-operation position below,
    ''' so both keys can be resolved independently on the same table.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Posicao_Estado_Operacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                                ByVal pDataBase As String,
                                                                ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Posicao_Estado_Operacao & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Posicao_Estado_Operacao & " b SET " _
                   & "a.`sg_tipo_posicao_estado_operacao` = b.`sigla`, " _
                   & "a.`ds_tipo_posicao_estado_operacao` = b.`descricao` " _
                   & "WHERE a.`id_tipo_posicao_estado_operacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Copies the normal-operation position code and description, keyed by
    ''' id_tipo_posicao_normal_operacao.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Posicao_Normal_Operacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                                ByVal pDataBase As String,
                                                                ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Posicao_Normal_Operacao & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Posicao_Normal_Operacao & " b SET " _
                   & "a.`sg_tipo_posicao_normal_operacao` = b.`sigla`, " _
                   & "a.`ds_tipo_posicao_normal_operacao` = b.`descricao` " _
                   & "WHERE a.`id_tipo_posicao_normal_operacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Resolves the time-slot type through id_tipo_posto_horario and stores the lookup sigla and
    ''' descricao next to the key.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Posto_Horario(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                      ByVal pDataBase As String,
                                                      ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Posto_Horario & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Posto_Horario & " b SET " _
                   & "a.`sg_tipo_posto_horario` = b.`sigla`, " _
                   & "a.`ds_tipo_posto_horario` = b.`descricao` " _
                   & "WHERE a.`id_tipo_posto_horario` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Fills the transformation-station type columns from CO_Table_Tipo_Posto_Transformacao by
    ''' matching id_tipo_posto_transformacao to b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Posto_Transformacao(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                            ByVal pDataBase As String,
                                                            ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Posto_Transformacao & " na tabela " & pTabela)

        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Posto_Transformacao & " b SET " _
                   & "a.`sg_tipo_posto_transformacao` = b.`sigla`, " _
                   & "a.`ds_tipo_posto_transformacao` = b.`descricao` " _
                   & "WHERE a.`id_tipo_posto_transformacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

    ''' <summary>
    ''' Unlike every other method here, this one copies the lookup's valor column into
    ''' vl_tipo_potencia_aparente instead of a sigla into an sg_ column. The target therefore needs
    ''' vl_, ds_ and id_ columns for tipo_potencia_aparente, and the lookup needs id, valor and
    ''' descricao.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Potencia_Aparente(ByRef txt_avisos As System.Windows.Forms.TextBox,
                                                          ByVal pDataBase As String,
                                                          ByVal pTabela As String)

        Dim Str_Sql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Potencia_Aparente & " na tabela " & pTabela)

        ' Whatever type valor has in the lookup is converted by MySQL to the type of
        ' vl_tipo_potencia_aparente on assignment.
        Str_Sql = "UPDATE " _
                   & pDataBase & "." & pTabela & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Potencia_Aparente & " b SET " _
                   & "a.`vl_tipo_potencia_aparente` = b.`valor`, " _
                   & "a.`ds_tipo_potencia_aparente` = b.`descricao` " _
                   & "WHERE a.`id_tipo_potencia_aparente` = b.`id`;"

        ' Runs the update on the shared connection, and errors go back to the caller as in the
        ' other methods.
        Clas_MySQL.Adodb_Connection.Execute(Str_Sql)

    End Sub

#End Region

End Module
