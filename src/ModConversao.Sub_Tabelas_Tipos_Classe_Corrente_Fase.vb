' Each public Sub here fills text columns of a working table from one lookup table. It first posts
' a notice through Seta_Avisos. It then builds a MySQL multi-table UPDATE that joins
' pDataBase.pTabela (alias a) to a lookup in the BD_Falcon database (alias b) on a.id_<tipo> =
' b.id. The UPDATE copies b.sigla (or b.valor for the vl_ variants) and b.descricao into the
' matching a-side columns. Every statement runs on the shared Clas_MySQL.Adodb_Connection, so that
' connection must be open before any of these subs is called. The subs share no other state and
' each writes only its own pair of columns, so callers may run any subset in any order. Some
' lookups serve several id columns: the corrente table feeds three subs and the fase conexao table
' feeds four.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main.Integracao

Partial Public Module ModConversao

#Region "UpDate SubTabelas - Enumerados - Geral"

    ''' <summary>
    ''' Copies b.sigla and b.descricao into sg_ and ds_tipo_braco_luminaria wherever
    ''' id_tipo_braco_luminaria equals b.id. For example, a row with id 2 and a lookup row 2 holding
    ''' 'S2' and 'D2' ends with sg = 'S2' and ds = 'D2'. A row whose id is 9 with no lookup row 9,
    ''' or whose id is NULL, is not matched by the join and keeps its previous values.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Braco_Luminaria(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Braco_Luminaria & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Braco_Luminaria & " " & _
              "b SET " & _
              "a.`sg_tipo_braco_luminaria` = b.`sigla`, " & _
              "a.`ds_tipo_braco_luminaria` = b.`descricao` " & _
              "WHERE a.`id_tipo_braco_luminaria` = b.`id`;"

        ' Runs on the module-wide connection, which must already be open on a server that can see
        ' both pDataBase and BD_Falcon. Nothing returned by Execute is kept, so callers get no
        ' count of updated rows.
        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Same join-and-copy for the bypass lookup, writing sg_ and ds_tipo_bypass. Rerunning it only
    ''' rewrites the values from the lookup's current contents, so repeated calls give the same
    ''' result.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Bypass(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        ' pDataBase and pTabela are concatenated into the statement without backticks. They must
        ' be bare identifiers naming an existing schema and table that has id_, sg_ and
        ' ds_tipo_bypass columns, otherwise the server rejects the statement.
        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_ByPass & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_ByPass & " " & _
              "b SET " & _
              "a.`sg_tipo_bypass` = b.`sigla`, " & _
              "a.`ds_tipo_bypass` = b.`descricao` " & _
              "WHERE a.`id_tipo_bypass` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Fills sg_ and ds_tipo_capacidade_elo_fusivel from the elo fusivel capacity lookup, matched
    ''' on id_tipo_capacidade_elo_fusivel. Rows whose id has no lookup counterpart are left
    ''' untouched.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Capacidade_Elo_Fusivel(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Capacidade_Elo_Fusivel & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Capacidade_Elo_Fusivel & " " & _
              "b SET " & _
              "a.`sg_tipo_capacidade_elo_fusivel` = b.`sigla`, " & _
              "a.`ds_tipo_capacidade_elo_fusivel` = b.`descricao` " & _
              "WHERE a.`id_tipo_capacidade_elo_fusivel` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Unlike the sigla-based subs, this one copies b.valor into vl_tipo_capacidade_interrupcao,
    ''' together with descricao into ds_. The target table therefore needs a vl_ column able to hold
    ''' the lookup's valor, not an sg_ column.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Capacidade_Interrupcao(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Capacidade_Interrupcao & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Capacidade_Interrupcao & " " & _
              "b SET " & _
              "a.`vl_tipo_capacidade_interrupcao` = b.`valor`, " & _
              "a.`ds_tipo_capacidade_interrupcao` = b.`descricao` " & _
              "WHERE a.`id_tipo_capacidade_interrupcao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' For the class lookup, a row with id_tipo_classe 4 takes sigla and descricao from lookup row
    ''' 4. The join reads only the single id column, so a row with no class id set is not changed.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Classe(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Classe & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Classe & " " & _
              "b SET " & _
              "a.`sg_tipo_classe` = b.`sigla`, " & _
              "a.`ds_tipo_classe` = b.`descricao` " & _
              "WHERE a.`id_tipo_classe` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Handles the subclass lookup through its own id column, id_tipo_classe_sub. It is independent
    ''' of the class sub above, so the two can run in either order.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Classe_Sub(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Classe_Sub & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Classe_Sub & " " & _
              "b SET " & _
              "a.`sg_tipo_classe_sub` = b.`sigla`, " & _
              "a.`ds_tipo_classe_sub` = b.`descricao` " & _
              "WHERE a.`id_tipo_classe_sub` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Another valor-based variant: the voltage class lookup's valor goes to vl_tipo_classe_tensao
    ''' and its descricao to ds_tipo_classe_tensao, matched on id_tipo_classe_tensao.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Classe_Tensao(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Classe_Tensao & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Classe_Tensao & " " & _
              "b SET " & _
              "a.`vl_tipo_classe_tensao` = b.`valor`, " & _
              "a.`ds_tipo_classe_tensao` = b.`descricao` " & _
              "WHERE a.`id_tipo_classe_tensao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Reads the compensador reativo lookup. The equipment variant further down reads a different
    ''' constant, CO_Table_Tipo_Eq_Compensador_Reativo, and writes the separate
    ''' sg_/ds_tipo_eq_compensador_reativo columns.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Compensador_Reativo(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Compensador_Reativo & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Compensador_Reativo & " " & _
              "b SET " & _
              "a.`sg_tipo_compensador_reativo` = b.`sigla`, " & _
              "a.`ds_tipo_compensador_reativo` = b.`descricao` " & _
              "WHERE a.`id_tipo_compensador_reativo` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub


    ''' <summary>
    ''' Fills the metering-equipment communication type columns sg_ and
    ''' ds_tipo_comunicacao_eq_medidor, joined on id_tipo_comunicacao_eq_medidor = b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Comunicacao_Eq_Medidor(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Comunicacao_Eq_Medidor & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Comunicacao_Eq_Medidor & " " & _
              "b SET " & _
              "a.`sg_tipo_comunicacao_eq_medidor` = b.`sigla`, " & _
              "a.`ds_tipo_comunicacao_eq_medidor` = b.`descricao` " & _
              "WHERE a.`id_tipo_comunicacao_eq_medidor` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Fills sg_ and ds_tipo_configuracao_circuito from the circuit configuration lookup. Only rows
    ''' whose id_tipo_configuracao_circuito matches a lookup id are changed.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Configuracao_Circuito(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Configuracao_Circuito & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Configuracao_Circuito & " " & _
              "b SET " & _
              "a.`sg_tipo_configuracao_circuito` = b.`sigla`, " & _
              "a.`ds_tipo_configuracao_circuito` = b.`descricao` " & _
              "WHERE a.`id_tipo_configuracao_circuito` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Writes sg_ and ds_tipo_controle from the general control lookup. The lighting control sub
    ''' that follows uses a different lookup and different columns, so the two never overwrite each
    ''' other.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Controle(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Controle & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Controle & " " & _
              "b SET " & _
              "a.`sg_tipo_controle` = b.`sigla`, " & _
              "a.`ds_tipo_controle` = b.`descricao` " & _
              "WHERE a.`id_tipo_controle` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Lighting-control variant: joins on id_tipo_controle_iluminacao and copies sigla and
    ''' descricao into the _iluminacao columns.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Controle_Iluminacao(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Controle_Iluminacao & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Controle_Iluminacao & " " & _
              "b SET " & _
              "a.`sg_tipo_controle_iluminacao` = b.`sigla`, " & _
              "a.`ds_tipo_controle_iluminacao` = b.`descricao` " & _
              "WHERE a.`id_tipo_controle_iluminacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Copies valor, not sigla, into vl_tipo_corrente. The same CO_Table_Tipo_Corrente lookup also
    ''' serves the nominal and maximum current subs below, each through its own id column.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Corrente(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Corrente & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Corrente & " " & _
              "b SET " & _
              "a.`vl_tipo_corrente` = b.`valor`, " & _
              "a.`ds_tipo_corrente` = b.`descricao` " & _
              "WHERE a.`id_tipo_corrente` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Reads CO_Table_Tipo_Corrente again, but matches on id_tipo_corrente_nominal and writes the
    ''' _nominal vl_ and ds_ columns. Its notice text names only the shared lookup and pTabela, so
    ''' in the textbox it reads the same as the plain corrente sub's notice.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Corrente_Nominal(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Corrente & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Corrente & " " & _
              "b SET " & _
              "a.`vl_tipo_corrente_nominal` = b.`valor`, " & _
              "a.`ds_tipo_corrente_nominal` = b.`descricao` " & _
              "WHERE a.`id_tipo_corrente_nominal` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Same lookup as the two subs above, matched on id_tipo_corrente_maxima. A row with nominal id
    ''' 1 and maximum id 3 gets valor and descricao from lookup row 1 in the _nominal columns and
    ''' from row 3 in the _maxima columns.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Corrente_Maxima(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Corrente & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Corrente & " " & _
              "b SET " & _
              "a.`vl_tipo_corrente_maxima` = b.`valor`, " & _
              "a.`ds_tipo_corrente_maxima` = b.`descricao` " & _
              "WHERE a.`id_tipo_corrente_maxima` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Equipment-level reactive compensator type: copies sigla and descricao into sg_ and
    ''' ds_tipo_eq_compensador_reativo where id_tipo_eq_compensador_reativo equals b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Eq_Compensador_Reativo(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Eq_Compensador_Reativo & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Eq_Compensador_Reativo & " " & _
              "b SET " & _
              "a.`sg_tipo_eq_compensador_reativo` = b.`sigla`, " & _
              "a.`ds_tipo_eq_compensador_reativo` = b.`descricao` " & _
              "WHERE a.`id_tipo_eq_compensador_reativo` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Fills the metering equipment type columns sg_ and ds_tipo_eq_medidor from their lookup,
    ''' joined on id_tipo_eq_medidor.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Eq_Medidor(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Eq_Medidor & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Eq_Medidor & " " & _
              "b SET " & _
              "a.`sg_tipo_eq_medidor` = b.`sigla`, " & _
              "a.`ds_tipo_eq_medidor` = b.`descricao` " & _
              "WHERE a.`id_tipo_eq_medidor` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Fills sg_ and ds_tipo_eq_partida_iluminacao from the lighting start equipment lookup.
    ''' Unmatched or NULL ids leave the row's current text in place.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Eq_Partida_Iluminacao(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Eq_Partida_Iluminacao & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Eq_Partida_Iluminacao & " " & _
              "b SET " & _
              "a.`sg_tipo_eq_partida_iluminacao` = b.`sigla`, " & _
              "a.`ds_tipo_eq_partida_iluminacao` = b.`descricao` " & _
              "WHERE a.`id_tipo_eq_partida_iluminacao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Copies sigla and descricao for the regulator equipment type, matching id_tipo_eq_regulador
    ''' against b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Eq_Regulador(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Eq_Regulador & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Eq_Regulador & " " & _
              "b SET " & _
              "a.`sg_tipo_eq_regulador` = b.`sigla`, " & _
              "a.`ds_tipo_eq_regulador` = b.`descricao` " & _
              "WHERE a.`id_tipo_eq_regulador` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Copies sigla and descricao for the sectionaliser equipment type, matching
    ''' id_tipo_eq_seccionador against b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Eq_Seccionador(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Eq_Seccionador & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Eq_Seccionador & " " & _
              "b SET " & _
              "a.`sg_tipo_eq_seccionador` = b.`sigla`, " & _
              "a.`ds_tipo_eq_seccionador` = b.`descricao` " & _
              "WHERE a.`id_tipo_eq_seccionador` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Base connection-phase sub: writes sg_ and ds_tipo_fase_conexao. The primaria, secundaria and
    ''' terciaria subs below read the same lookup and differ only in the column suffix.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Fase_Conexao(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Fase_Conexao & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao & " " & _
              "b SET " & _
              "a.`sg_tipo_fase_conexao` = b.`sigla`, " & _
              "a.`ds_tipo_fase_conexao` = b.`descricao` " & _
              "WHERE a.`id_tipo_fase_conexao` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub


    ''' <summary>
    ''' Reads the phase connection lookup through id_tipo_fase_conexao_primaria. The notice appends
    ''' "(primaria)" to the table name so this run can be told apart from the other three that share
    ''' the lookup.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Primaria(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Fase_Conexao & "(primaria) na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao & " " & _
              "b SET " & _
              "a.`sg_tipo_fase_conexao_primaria` = b.`sigla`, " & _
              "a.`ds_tipo_fase_conexao_primaria` = b.`descricao` " & _
              "WHERE a.`id_tipo_fase_conexao_primaria` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Secondary-winding columns. A row whose primaria id is 1 and secundaria id is 2 receives
    ''' lookup row 1's sigla in the _primaria columns and row 2's in the _secundaria columns.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Secundaria(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Fase_Conexao & "(secundaria) na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao & " " & _
              "b SET " & _
              "a.`sg_tipo_fase_conexao_secundaria` = b.`sigla`, " & _
              "a.`ds_tipo_fase_conexao_secundaria` = b.`descricao` " & _
              "WHERE a.`id_tipo_fase_conexao_secundaria` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Tertiary-winding columns, matched on id_tipo_fase_conexao_terciaria. The target table needs
    ''' all three _terciaria columns even if it uses none of the other phase suffixes.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Fase_Conexao_Terciaria(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Fase_Conexao & "(terciaria) na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Fase_Conexao & " " & _
              "b SET " & _
              "a.`sg_tipo_fase_conexao_terciaria` = b.`sigla`, " & _
              "a.`ds_tipo_fase_conexao_terciaria` = b.`descricao` " & _
              "WHERE a.`id_tipo_fase_conexao_terciaria` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Fills sg_ and ds_tipo_fases_polos from the phases/poles lookup, matched on
    ''' id_tipo_fases_polos = b.id.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Tipo_Fases_Polos(ByRef txt_avisos As TextBox, _
                                                      ByVal pDataBase As String, _
                                                      ByVal pTabela As String)

        Dim SQL As String = System.String.Empty

        'seta aviso de processamento
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Tipo_Fases_Polos & " na tabela " & pTabela)

        'Atualiza tabela 
        SQL = "UPDATE " & _
              pDataBase & "." & pTabela & " " & _
              "a, " & BD_Falcon & "." & CO_Table_Tipo_Fases_Polos & " " & _
              "b SET " & _
              "a.`sg_tipo_fases_polos` = b.`sigla`, " & _
              "a.`ds_tipo_fases_polos` = b.`descricao` " & _
              "WHERE a.`id_tipo_fases_polos` = b.`id`;"

        ' Last statement of the region. Like the others, it runs after its notice has been posted,
        ' so that notice has already been issued if the statement raises an error.
        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

#End Region

End Module
