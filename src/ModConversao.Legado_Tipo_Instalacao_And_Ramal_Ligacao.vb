' Copies descriptive and linking columns between MySQL tables during a conversion, using one
' multi-table UPDATE statement per step over the shared ADODB connection in Clas_MySQL. Each
' method first reports its step in the given text box through Seta_Avisos. It then builds the SQL
' by concatenating schema and table-name constants and executes it. There are no parameters,
' transaction or Try block, so a failing statement surfaces as an exception at the caller. Some
' steps read columns that earlier steps write, so the caller's call order matters, notably for the
' seccionador data passed from transformer rows to consumer rows.
Imports System.Windows.Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup

Partial Public Module ModConversao

#Region "Legado"

    ''' <summary>
    ''' Copies substation id, sigla and description from compensator _dlo rows into seccionador _dlo
    ''' rows. The link is read from the base seccionador table c (its id_un_compensador_reativo) and
    ''' applied to the _dlo row with the same id. A seccionador that exists only in _dlo, or that
    ''' has no compensator link, is left unchanged.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Eq_Seccionador_Un_Compensador_Reativo(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        ' The message is posted before the UPDATE runs, so the text box shows this step even if
        ' the statement then fails.
        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & CO_Table_Eq_Seccionador & "_dlo")

        ' In a MySQL multi-table UPDATE each target row is changed at most once, even when the
        ' join matches it several times. If the join produced several matches for one row, its
        ' values would come from one match that the query does not choose.
        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo b, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " c " &
              "SET a.`id_subestacao` = b.`id_subestacao`," &
              "a.`sg_subestacao` = b.`sg_subestacao`," &
              "a.`ds_subestacao` = b.`ds_subestacao` " &
              "WHERE c.`id_un_compensador_reativo` = b.`id` " &
              "AND a.`id` = c.`id`;"

        ' Execute runs the statement synchronously on the shared connection, and no affected-row
        ' count is requested, so an UPDATE matching zero rows passes silently.
        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Uses the same three-table join as the substation copy above, but for the alimentador
    ''' columns. Running both methods fills all six location columns of the seccionador _dlo rows.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Eq_Seccionador_Un_Compensador_Reativo(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & CO_Table_Eq_Seccionador & "_dlo")

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo b, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " c " &
              "SET  a.`id_alimentador` = b.`id_alimentador`," &
              "a.`sg_alimentador` = b.`sg_alimentador`," &
              "a.`ds_alimentador` = b.`ds_alimentador` " &
              "WHERE c.`id_un_compensador_reativo` = b.`id` " &
              "AND a.`id` = c.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Stamps each transformer _dlo row with the id, installation and description of the
    ''' seccionador recorded on the medium-voltage segment that starts at the transformer's notable
    ''' point and position.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Un_Transformador_Un_Seccionador_Segmento_Media_Tensao(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados seccionador da " & CO_Table_Segmento_Media_Tensao & " na tabela " & CO_Table_Un_Transformador & "_dlo")

        ' Unlike most statements here, these tables are not prefixed with BD_Falcon, so they
        ' resolve against the connection's current default schema. A transformer matches a segment
        ' when its id_ponto_notavel and posicao equal the segment's id_ponto_notavel_1 and
        ' posicao_1. The c join only requires the seccionador to exist in the _dlo table as well;
        ' the copied values come from the base table d.
        SQL = "UPDATE " & CO_Table_Un_Transformador & "_dlo `a`, " &
              CO_Table_Segmento_Media_Tensao & " `b`, " &
              CO_Table_Un_Seccionador & "_dlo `c`, " &
              CO_Table_Un_Seccionador & " `d` " &
              " SET  " &
              " `a`.`id_un_seccionador` = `d`.`id`," &
              " `a`.`in_un_seccionador` = `d`.`instalacao`," &
              " `a`.`ds_un_seccionador` = `d`.`descricao`" &
              " WHERE `c`.`id` = `d`.`id` " &
              "   AND `a`.`id_ponto_notavel` = `b`.`id_ponto_notavel_1`" &
              "   AND `a`.`posicao` = `b`.`posicao_1`" &
              "   AND `b`.`id_un_seccionador` = `d`.`id`"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Propagates the seccionador columns that the previous method writes into transformer _dlo
    ''' rows to each consumer _dlo row through id_un_transformador. It must run after that step, or
    ''' it copies whatever those columns held before.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Un_Consumidor_Un_Seccionador_Un_Transformador(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados seccionador da " & CO_Table_Un_Transformador & "_dlo na tabela " & CO_Table_Un_Consumidor & "_dlo")

        ' This statement is also not qualified by BD_Falcon. The join does not filter on the
        ' seccionador columns, so consumers whose transformer has null values there receive nulls.
        SQL = "UPDATE " & CO_Table_Un_Consumidor & "_dlo `a`, " &
              CO_Table_Un_Transformador & "_dlo `b` " &
              "SET  " &
              " `a`.`id_un_seccionador` = `b`.`id_un_seccionador`," &
              " `a`.`in_un_seccionador` = `b`.`in_un_seccionador`," &
              " `a`.`ds_un_seccionador` = `b`.`ds_un_seccionador` " &
              "WHERE `a`.`id_un_transformador` = `b`.`id` "

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Sets id_ramal_ligacao on consumer _dlo rows through a mapping table in the conversao_nss
    ''' schema. The base consumer row with the same id supplies id_antigo, which is matched against
    ''' id_useall to obtain id_falcon. Consumers without a mapping row keep their current value.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Un_Consumidor_Ramal_Ligacao(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & CO_Table_Ramal_Ligacao & " na tabela " & CO_Table_Un_Consumidor & "_dlo")

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & " b, `conversao_nss`.`cv_ramal_ligacao_u` c " &
              "SET a.`id_ramal_ligacao` = c.`id_falcon` " &
              "WHERE `a`.`id` = `b`.`id` " &
              " AND `b`.`id_antigo` = `c`.`id_useall`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Copies the coordinates of the connection's first notable point (id_ponto_notavel_1) into its
    ''' f_nox and f_noy columns, the side the method name calls Fonte.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Ramal_Ligacao_Ponto_Notavel_Nox_Noy_Fonte(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando nox e noy da tabela " & CO_Table_Ramal_Ligacao & " pela tabela " & CO_Table_Ponto_Notavel)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Ramal_Ligacao & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel & " b " &
              "SET a.`f_nox` = b.`r_nox`, " &
              "a.`f_noy` = b.`r_noy` " &
              "WHERE a.`id_ponto_notavel_1` = b.`id`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Fills s_nox and s_noy from the consumer view's d_nox and d_noy, joining on the view's
    ''' id_ramal_ligacao. When several consumers share one connection, MySQL updates that connection
    ''' once, and the query does not determine which consumer's coordinates remain.
    ''' </summary>
    Public Sub Atualiza_Sub_Tabela_Ramal_Ligacao_Un_Consumidor_Nox_Noy_Carga(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando nox e noy da tabela " & CO_Table_Ramal_Ligacao & " pela tabela " & CO_View_Un_Consumidor)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Ramal_Ligacao & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_View_Un_Consumidor & " b " &
              "SET a.`s_nox` = b.`d_nox`, " &
              "a.`s_noy` = b.`d_noy` " &
              "WHERE a.`id` = b.`id_ramal_ligacao`;"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Assigns each meter a tipo_instalacao according to the region of the consumer that references
    ''' it: region 2 gets id 8 and region 3 gets id 9. The sigla and description are looked up in
    ''' the tipo_instalacao table. Meters of consumers in any other region are not touched.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Medidor_Un_Consumidor(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Consumidor & "_dlo na tabela " & CO_Table_Eq_Medidor)

        ' Here the consumer points to the meter (b.id = a.id_eq_medidor), the reverse of the
        ' variants below, where the equipment row carries the unit id. If tipo_instalacao has no
        ' row with id 8, the scalar subqueries yield NULL while id_tipo_instalacao is still set to
        ' 8.
        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & " b " &
              "SET  b.`id_tipo_instalacao` = 8 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8) " &
              "WHERE b.`id` = a.`id_eq_medidor` " &
              "AND a.`id_regiao` = 2"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

        ' This second pass covers region 3. The two passes touch disjoint sets of consumers, so
        ' their order does not change the result.
        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Consumidor & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & " b " &
              "SET  b.`id_tipo_instalacao` = 9 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9) " &
              "WHERE b.`id` = a.`id_eq_medidor` " &
              "AND a.`id_regiao` = 3"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Applies the same region-to-tipo_instalacao rule to regulator equipment, matched through
    ''' b.id_un_regulador to the regulator unit's _dlo row, with one pass for region 2 and one for
    ''' region 3.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Regulador_Un_Regulador(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Regulador & "_dlo na tabela " & CO_Table_Eq_Regulador)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & " b " &
              "SET  b.`id_tipo_instalacao` = 8 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8) " &
              "WHERE b.`id_un_regulador` = a.`id` " &
              "AND a.`id_regiao` = 2"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Regulador & " b " &
              "SET  b.`id_tipo_instalacao` = 9 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9) " &
              "WHERE b.`id_un_regulador` = a.`id` " &
              "AND a.`id_regiao` = 3"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Applies the same rule to seccionador equipment attached to a regulator unit, taking the
    ''' region from the regulator _dlo row.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Regulador(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Regulador & "_dlo na tabela " & CO_Table_Eq_Seccionador)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 8 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8) " &
              "WHERE b.`id_un_regulador` = a.`id` " &
              "AND a.`id_regiao` = 2"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Regulador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 9 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9) " &
              "WHERE b.`id_un_regulador` = a.`id` " &
              "AND a.`id_regiao` = 3"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Applies the same rule to seccionador equipment linked through id_un_transformador, taking
    ''' the region from the transformer _dlo row.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Transformador(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Transformador & "_dlo na tabela " & CO_Table_Eq_Seccionador)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 8 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8) " &
              "WHERE b.`id_un_transformador` = a.`id` " &
              "AND a.`id_regiao` = 2"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 9 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9) " &
              "WHERE b.`id_un_transformador` = a.`id` " &
              "AND a.`id_regiao` = 3"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Applies the same rule to seccionador equipment linked through id_un_compensador_reativo,
    ''' taking the region from the compensator _dlo row.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Compensador_Reativo(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & CO_Table_Eq_Seccionador)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 8 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8) " &
              "WHERE b.`id_un_compensador_reativo` = a.`id` " &
              "AND a.`id_regiao` = 2"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Compensador_Reativo & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 9 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9) " &
              "WHERE b.`id_un_compensador_reativo` = a.`id` " &
              "AND a.`id_regiao` = 3"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Here the region comes from the seccionador unit's _dlo row, and equipment is matched through
    ''' its id_un_seccionador.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Seccionador_Un_Seccionador(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & CO_Table_Tipo_Instalacao & " conforme a região na tabela " & CO_Table_Un_Seccionador & "_dlo na tabela " & CO_Table_Eq_Seccionador)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 8 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 8) " &
              "WHERE b.`id_un_seccionador` = a.`id` " &
              "AND a.`id_regiao` = 2"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Seccionador & "_dlo a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Seccionador & " b " &
              "SET  b.`id_tipo_instalacao` = 9 ," &
              "b.`sg_tipo_instalacao` = (SELECT c.`sigla` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9)," &
              "b.`ds_tipo_instalacao` = (SELECT c.`descricao` FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Instalacao & " c WHERE c.`id` = 9) " &
              "WHERE b.`id_un_seccionador` = a.`id` " &
              "AND a.`id_regiao` = 3"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub

    ''' <summary>
    ''' Unlike the other methods, this one writes to the base transformer table rather than a _dlo
    ''' table. It copies tipo_transformador id, sigla and description from the equipment row whose
    ''' id_un_transformador points at the unit. A unit with several equipment rows keeps the values
    ''' of one of them, which the query does not choose; a unit with none is unchanged.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Transformador_Eq_Transformador_Un_Transformador(ByRef txt_avisos As TextBox)

        Dim SQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_transformador da tabela " & CO_Table_Tipo_Transformador & " na tabela " & CO_Table_Un_Transformador & " da tabela " & CO_Table_Eq_Transformador)

        SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Un_Transformador & " a, " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Eq_Transformador & " b " &
              "SET  a.`id_tipo_transformador` = b.`id_tipo_transformador` ," &
              "a.`sg_tipo_transformador` = b.`sg_tipo_transformador`," &
              "a.`ds_tipo_transformador` = b.`ds_tipo_transformador` " &
              "WHERE b.`id_un_transformador` = a.`id`"

        Clas_MySQL.Adodb_Connection.Execute(SQL)

    End Sub


#End Region

End Module
