Partial Public Module ModConversao
    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Potencia_Iluminacao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_potencia_iluminacao in the given table from the reference
        ' table in the BD_Falcon base. pDataBase and pTabela are spliced into the statement
        ' without backquotes, so each must be a plain identifier MySQL accepts as written. The
        ' target table must have the id_, sg_ and ds_ columns named below, or the server rejects
        ' the statement. Both bases are used in one statement over one connection, so they must
        ' live on the same server.
        Dim sql_str As String = String.Empty

        ' The notice is posted before the statement runs, so if Execute raises, the box still
        ' names the table being processed.
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Potencia_Iluminacao & " na tabela " & pTabela)

        ' The comma join with the WHERE clause makes this a MySQL multi-table UPDATE that acts as
        ' an inner join. Only rows of a that find a row of b are written, and b is only read. For
        ' example, a target row with id_tipo_potencia_iluminacao = 7 takes sigla and descricao
        ' from reference row id 7. If the reference table has no id 7, or the target id is NULL,
        ' that row keeps its current values; nothing is blanked. A NULL sigla or descricao in a
        ' matched reference row is copied as NULL. Running the routine again writes the same
        ' values.
        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Potencia_Iluminacao & " b " & _
                   "SET " & _
                   "a.`sg_tipo_potencia_iluminacao` = b.`sigla`, " & _
                   "a.`ds_tipo_potencia_iluminacao` = b.`descricao` " & _
                   "WHERE a.`id_tipo_potencia_iluminacao` = b.`id`;"

        ' There is no handler here, so an error from Execute goes straight to the caller. The
        ' affected-row count is not read, which means a run that matches nothing looks the same as
        ' one that updates every row.
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Potencia_Reativa(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes vl_ and ds_tipo_potencia_reativa. This is a value-style reference table, so it
        ' copies `valor` rather than `sigla`.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Potencia_Reativa & " na tabela " & pTabela)

        ' The target column here is vl_, not sg_, and a target table built with
        ' sg_tipo_potencia_reativa would be rejected. The same vl_/valor pairing applies to
        ' Tipo_Tap, every Tipo_Tensao variant, Estrutura_Altura and Estrutura_Esforco.
        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Potencia_Reativa & " b " & _
                   "SET " & _
                   "a.`vl_tipo_potencia_reativa` = b.`valor`, " & _
                   "a.`ds_tipo_potencia_reativa` = b.`descricao` " & _
                   "WHERE a.`id_tipo_potencia_reativa` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Sistema_Atendimento(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_sistema_atendimento, matched on id_tipo_sistema_atendimento.
        ' Unmatched rows keep their values.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Sistema_Atendimento & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Sistema_Atendimento & " b " & _
                   "SET " & _
                   "a.`sg_tipo_sistema_atendimento` = b.`sigla`, " & _
                   "a.`ds_tipo_sistema_atendimento` = b.`descricao` " & _
                   "WHERE a.`id_tipo_sistema_atendimento` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Seccionador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_seccionador. This is a separate reference table from the one
        ' Tipo_Unidade_Seccionador reads.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Seccionador & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Seccionador & " b " & _
                   "SET " & _
                   "a.`sg_tipo_seccionador` = b.`sigla`, " & _
                   "a.`ds_tipo_seccionador` = b.`descricao` " & _
                   "WHERE a.`id_tipo_seccionador` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Condutor(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_condutor, matched on id_tipo_condutor.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Condutor & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Condutor & " b " & _
                   "SET " & _
                   "a.`sg_tipo_condutor` = b.`sigla`, " & _
                   "a.`ds_tipo_condutor` = b.`descricao` " & _
                   "WHERE a.`id_tipo_condutor` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Subestacao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_subestacao, matched on id_tipo_subestacao.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Subestacao & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Subestacao & " b " & _
                   "SET " & _
                   "a.`sg_tipo_subestacao` = b.`sigla`, " & _
                   "a.`ds_tipo_subestacao` = b.`descricao` " & _
                   "WHERE a.`id_tipo_subestacao` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tap(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes vl_ and ds_tipo_tap from `valor` and `descricao`. The tap level values are
        ' refreshed separately by Atualiza_Sub_Tabela_Tipo_Tap_Nivel.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tap & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tap & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tap` = b.`valor`, " & _
                   "a.`ds_tipo_tap` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tap` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub


    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tap_Nivel(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes vl_tipo_tap_nivel in the given table. The match reads only the raw id columns,
        ' and neither this routine nor Atualiza_Sub_Tabela_Tipo_Tap writes those, so the two can
        ' run in either order.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tap_Nivel & " na tabela " & pTabela)

        ' This is the only routine that matches on two columns. A target row takes a value only
        ' when both its level id and its id_tipo_tap agree with the same reference row. A row
        ' whose id_tipo_tap_nivel exists in the reference table under a different id_tipo_tap
        ' keeps its old value. Only the value column is written; no description is copied here.
        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tap_Nivel & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tap_nivel` = b.`valor` " & _
                   "WHERE a.`id_tipo_tap_nivel` = b.`id` AND a.`id_tipo_tap` = b.`id_tipo_tap`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Temporizador_Regulador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_temporizador_regulador, matched on
        ' id_tipo_temporizador_regulador.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Temporizador_Regulador & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Temporizador_Regulador & " b " & _
                   "SET " & _
                   "a.`sg_tipo_temporizador_regulador` = b.`sigla`, " & _
                   "a.`ds_tipo_temporizador_regulador` = b.`descricao` " & _
                   "WHERE a.`id_tipo_temporizador_regulador` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tensao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes vl_ and ds_tipo_tensao. The Nominal, Operacao, Primaria, Secundaria and
        ' Terciaria routines read this same reference table, each through its own target id
        ' column.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tensao` = b.`valor`, " & _
                   "a.`ds_tipo_tensao` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tensao` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tensao_Nominal(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Reads the same reference table as Atualiza_Sub_Tabela_Tipo_Tensao but matches on
        ' id_tipo_tensao_nominal. A table holding several voltage ids needs one call per column,
        ' and each call refreshes only its own vl_/ds_ pair.
        Dim sql_str As String = String.Empty

        ' The "(nominal)" suffix is the only thing telling this notice apart from the other
        ' voltage routines, because all of them print the same table constant.
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & "(nominal) na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tensao_nominal` = b.`valor`, " & _
                   "a.`ds_tipo_tensao_nominal` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tensao_nominal` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tensao_Operacao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Same reference table as Tipo_Tensao, matched on id_tipo_tensao_operacao.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & "(operacao) na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tensao_operacao` = b.`valor`, " & _
                   "a.`ds_tipo_tensao_operacao` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tensao_operacao` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tensao_Primaria(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Same reference table as Tipo_Tensao, matched on id_tipo_tensao_primaria.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & "(primaria) na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tensao_primaria` = b.`valor`, " & _
                   "a.`ds_tipo_tensao_primaria` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tensao_primaria` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tensao_Secundaria(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Same reference table as Tipo_Tensao, matched on id_tipo_tensao_secundaria.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & "(secundaria) na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tensao_secundaria` = b.`valor`, " & _
                   "a.`ds_tipo_tensao_secundaria` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tensao_secundaria` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)
    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Tensao_Terciaria(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Same reference table as Tipo_Tensao, matched on id_tipo_tensao_terciaria.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & "(terciaria) na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Tensao & " b " & _
                   "SET " & _
                   "a.`vl_tipo_tensao_terciaria` = b.`valor`, " & _
                   "a.`ds_tipo_tensao_terciaria` = b.`descricao` " & _
                   "WHERE a.`id_tipo_tensao_terciaria` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)
    End Sub


    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Transformador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_transformador. This table is distinct from the
        ' Tipo_Unidade_Transformador reference.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Transformador & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Transformador & " b " & _
                   "SET " & _
                   "a.`sg_tipo_transformador` = b.`sigla`, " & _
                   "a.`ds_tipo_transformador` = b.`descricao` " & _
                   "WHERE a.`id_tipo_transformador` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Protecao(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_protecao, matched on id_tipo_protecao.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Protecao & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Protecao & " b " & _
                   "SET " & _
                   "a.`sg_tipo_protecao` = b.`sigla`, " & _
                   "a.`ds_tipo_protecao` = b.`descricao` " & _
                   "WHERE a.`id_tipo_protecao` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Trecho_Segmento(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_trecho_segmento, matched on id_tipo_trecho_segmento.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Trecho_Segmento & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Trecho_Segmento & " b " & _
                   "SET " & _
                   "a.`sg_tipo_trecho_segmento` = b.`sigla`, " & _
                   "a.`ds_tipo_trecho_segmento` = b.`descricao` " & _
                   "WHERE a.`id_tipo_trecho_segmento` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Unidade(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_unidade. The same reference rows also feed the seccionador
        ' columns in Atualiza_Sub_Tabela_Tipo_Unidade_Seccionador.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade & " b " & _
                   "SET " & _
                   "a.`sg_tipo_unidade` = b.`sigla`, " & _
                   "a.`ds_tipo_unidade` = b.`descricao` " & _
                   "WHERE a.`id_tipo_unidade` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Unidade_Consumidor(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Unlike Tipo_Unidade_Seccionador, this routine has its own reference table,
        ' CO_Table_Tipo_Unidade_Consumidor.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade_Consumidor & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade_Consumidor & " b " & _
                   "SET " & _
                   "a.`sg_tipo_unidade_consumidor` = b.`sigla`, " & _
                   "a.`ds_tipo_unidade_consumidor` = b.`descricao` " & _
                   "WHERE a.`id_tipo_unidade_consumidor` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Unidade_Seccionador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' There is no separate seccionador reference table: this reads CO_Table_Tipo_Unidade, the
        ' same one used by Atualiza_Sub_Tabela_Tipo_Unidade. It writes the
        ' sg_/ds_tipo_unidade_seccionador pair, matched on its own id column.
        Dim sql_str As String = String.Empty

        ' The "(seccionador)" suffix is what separates this notice from the one printed by
        ' Atualiza_Sub_Tabela_Tipo_Unidade.
        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade & "(seccionador) na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade & " b " & _
                   "SET " & _
                   "a.`sg_tipo_unidade_seccionador` = b.`sigla`, " & _
                   "a.`ds_tipo_unidade_seccionador` = b.`descricao` " & _
                   "WHERE a.`id_tipo_unidade_seccionador` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Unidade_Transformador(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' This routine has its own reference table, CO_Table_Tipo_Unidade_Transformador, not the
        ' shared Tipo_Unidade one.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade_Transformador & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Unidade_Transformador & " b " & _
                   "SET " & _
                   "a.`sg_tipo_unidade_transformador` = b.`sigla`, " & _
                   "a.`ds_tipo_unidade_transformador` = b.`descricao` " & _
                   "WHERE a.`id_tipo_unidade_transformador` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Tipo_Vip(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_tipo_vip, matched on id_tipo_vip.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Vip & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Tipo_Vip & " b " & _
                   "SET " & _
                   "a.`sg_tipo_vip` = b.`sigla`, " & _
                   "a.`ds_tipo_vip` = b.`descricao` " & _
                   "WHERE a.`id_tipo_vip` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Estrutura_Tipo(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_estrutura_tipo. The structure columns drop the "tipo_" prefix used
        ' by the other routines, so the target must follow this naming.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Tipo & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Tipo & " b " & _
                   "SET " & _
                   "a.`sg_estrutura_tipo` = b.`sigla`, " & _
                   "a.`ds_estrutura_tipo` = b.`descricao` " & _
                   "WHERE a.`id_estrutura_tipo` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Estrutura_Material(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_estrutura_material, matched on id_estrutura_material.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Material & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Material & " b " & _
                   "SET " & _
                   "a.`sg_estrutura_material` = b.`sigla`, " & _
                   "a.`ds_estrutura_material` = b.`descricao` " & _
                   "WHERE a.`id_estrutura_material` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Estrutura_Altura(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes vl_ and ds_estrutura_altura. This copies `valor`, not `sigla`, unlike
        ' Estrutura_Tipo and Estrutura_Material.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Altura & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Altura & " b " & _
                   "SET " & _
                   "a.`vl_estrutura_altura` = b.`valor`, " & _
                   "a.`ds_estrutura_altura` = b.`descricao` " & _
                   "WHERE a.`id_estrutura_altura` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Estrutura_Esforco(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes vl_ and ds_estrutura_esforco from `valor` and `descricao`, matched on
        ' id_estrutura_esforco.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Esforco & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Estrutura_Esforco & " b " & _
                   "SET " & _
                   "a.`vl_estrutura_esforco` = b.`valor`, " & _
                   "a.`ds_estrutura_esforco` = b.`descricao` " & _
                   "WHERE a.`id_estrutura_esforco` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub

    ''' <summary>
    ''' Atualiza dados da subtabela no BD CADASTRO
    ''' </summary>
    ''' <param name="txt_avisos">Text Box onde será mostrado o avisos</param>
    ''' <param name="pDataBase">Base onde terá a tabela</param>
    ''' <param name="pTabela">Nome da tabela</param>
    Public Sub Atualiza_Sub_Tabela_Caracteristica(ByRef txt_avisos As TextBox, pDataBase As String, pTabela As String)
        ' Refreshes sg_ and ds_caracteristica, matched on id_caracteristica. Like the structure
        ' routines, its column names carry no "tipo_" prefix.
        Dim sql_str As String = String.Empty

        Call Seta_Avisos(txt_avisos, "Atualizando dados da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Caracteristica & " na tabela " & pTabela)

        sql_str = "UPDATE " & _
                   pDataBase & "." & pTabela & " a, " & _
                   Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Caracteristica & " b " & _
                   "SET " & _
                   "a.`sg_caracteristica` = b.`sigla`, " & _
                   "a.`ds_caracteristica` = b.`descricao` " & _
                   "WHERE a.`id_caracteristica` = b.`id`;"

        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(sql_str)

    End Sub
End Module
