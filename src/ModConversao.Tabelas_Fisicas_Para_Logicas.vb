' Copies descriptive columns between equipment and unit tables in a MySQL schema, one multi-table
' UPDATE per method. Each method first writes a progress notice to the given text box through
' Seta_Avisos, then runs its statement on the shared Adodb_Connection. Most methods refresh an
' equipment table's _dlo copy from the matching unit's _dlo row, finding the unit link through the
' base equipment table. The rest fill type columns in the base tables or in the _del copies. The
' schema name comes from Integracao.BD_Falcon and every table name from a Clas_Objetos constant,
' and the copied values are whatever the source rows hold at call time, so the source tables must
' be filled first.
Partial Public Module ModConversao
#Region "Transformar os dados Tabelas Fisicas para as tabelas Logicas"

    ''' <summary>
    ''' Sets the id_, sg_ and ds_ subestacao columns of each regulator equipment _dlo row from its
    ''' regulator unit's _dlo row. The notice is posted before Execute runs, so it shows even when
    ''' the statement then fails. There is no error handling here, so any database error goes to the
    ''' caller.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Eq_Regulador_Un_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Regulador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")
        ' There are three aliases. a is the equipment _dlo table being written, b is the unit _dlo
        ' table being read, and c is the base equipment table. The id_un_regulador link is read
        ' from c, never from a. The same a/b/c layout recurs in the _dlo methods below.
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Regulador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & " c SET "
        strsql = strsql & "a.`id_subestacao` = b.`id_subestacao`,"
        strsql = strsql & "a.`sg_subestacao` = b.`sg_subestacao`,"
        strsql = strsql & "a.`ds_subestacao` = b.`ds_subestacao` "
        ' A row of a changes only when its id exists in c and c's unit id exists in b. For
        ' example, if a.id is 7, c row 7 has id_un_regulador 3, and b row 3 exists, then a row 7
        ' gets the three values of b row 3. Rows that fail either match keep their old values.
        strsql = strsql & "WHERE c.`id_un_regulador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Same copy as the regulator version, but for disconnector equipment and units, linked through
    ''' c.id_un_seccionador.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Eq_Seccionador_Un_Seccionador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Seccionador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Seccionador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & " c SET "
        strsql = strsql & "a.`id_subestacao` = b.`id_subestacao`,"
        strsql = strsql & "a.`sg_subestacao` = b.`sg_subestacao`,"
        strsql = strsql & "a.`ds_subestacao` = b.`ds_subestacao` "
        strsql = strsql & "WHERE c.`id_un_seccionador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' This is the alimentador counterpart of the regulator substation method: the join is the
    ''' same, but it copies the id_, sg_ and ds_ alimentador columns. The two touch different
    ''' columns, so their relative order does not matter.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Eq_Regulador_Un_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Regulador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Regulador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Regulador & " c SET "
        strsql = strsql & "a.`id_alimentador` = b.`id_alimentador`,"
        strsql = strsql & "a.`sg_alimentador` = b.`sg_alimentador`,"
        strsql = strsql & "a.`ds_alimentador` = b.`ds_alimentador` "
        strsql = strsql & "WHERE c.`id_un_regulador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Alimentador columns for disconnector equipment, joined exactly as in the disconnector
    ''' substation method.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Eq_Seccionador_Un_Seccionador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Seccionador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Seccionador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & " c SET "
        strsql = strsql & "a.`id_alimentador` = b.`id_alimentador`,"
        strsql = strsql & "a.`sg_alimentador` = b.`sg_alimentador`,"
        strsql = strsql & "a.`ds_alimentador` = b.`ds_alimentador` "
        strsql = strsql & "WHERE c.`id_un_seccionador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Copies the conjunto_eletrico id_, sg_ and ds_ columns for transformers; the link column
    ''' taken from c is id_un_transformador.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Eq_Transformador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & " c SET "
        strsql = strsql & "a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` ,"
        strsql = strsql & "a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` ,"
        strsql = strsql & "a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        strsql = strsql & "WHERE c.`id_un_transformador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Substation columns for transformer equipment, using the same id_un_transformador join as the
    ''' conjunto_eletrico method above.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Eq_Transformador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & " c SET "
        strsql = strsql & "a.`id_subestacao` = b.`id_subestacao`,"
        strsql = strsql & "a.`sg_subestacao` = b.`sg_subestacao`,"
        strsql = strsql & "a.`ds_subestacao` = b.`ds_subestacao` "
        strsql = strsql & "WHERE c.`id_un_transformador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Alimentador columns for transformer equipment, with the same join as the two transformer
    ''' methods above.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Eq_Transformador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Transformador & " c SET "
        strsql = strsql & "a.`id_alimentador` = b.`id_alimentador`,"
        strsql = strsql & "a.`sg_alimentador` = b.`sg_alimentador`,"
        strsql = strsql & "a.`ds_alimentador` = b.`ds_alimentador` "
        strsql = strsql & "WHERE c.`id_un_transformador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' The equipment is disconnectors, but the unit is read from the transformer unit _dlo table.
    ''' The join uses the id_un_transformador column of the base disconnector table. Only
    ''' disconnector equipment that carries a transformer unit id is updated, and it receives that
    ''' transformer unit's conjunto_eletrico values.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Eq_Seccionador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & " c SET "
        strsql = strsql & "a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` ,"
        strsql = strsql & "a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` ,"
        strsql = strsql & "a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        ' If c.id_un_transformador is NULL, the equality is not true, so the row is skipped and a
        ' keeps its current values.
        strsql = strsql & "WHERE c.`id_un_transformador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Substation columns for disconnector equipment linked to a transformer unit. A row can match
    ''' both this join and the one in the disconnector-unit substation method. In that case,
    ''' whichever method runs later decides the stored values.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Eq_Seccionador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & " c SET "
        strsql = strsql & "a.`id_subestacao` = b.`id_subestacao`,"
        strsql = strsql & "a.`sg_subestacao` = b.`sg_subestacao`,"
        strsql = strsql & "a.`ds_subestacao` = b.`ds_subestacao` "
        strsql = strsql & "WHERE c.`id_un_transformador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Alimentador columns for disconnector equipment linked to a transformer unit. The same
    ''' later-call-wins rule applies against the disconnector-unit alimentador method.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Eq_Seccionador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Transformador & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Seccionador & " c SET "
        strsql = strsql & "a.`id_alimentador` = b.`id_alimentador`,"
        strsql = strsql & "a.`sg_alimentador` = b.`sg_alimentador`,"
        strsql = strsql & "a.`ds_alimentador` = b.`ds_alimentador` "
        strsql = strsql & "WHERE c.`id_un_transformador` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Copies the conjunto_eletrico columns from the reactive compensator unit _dlo rows into the
    ''' compensator equipment _dlo rows, linked through c.id_un_compensador_reativo.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Conjunto_Eletrico_Eq_Compensador_Reativo_Un_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de conjunto elétrico da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " c SET "
        strsql = strsql & "a.`id_conjunto_eletrico` = b.`id_conjunto_eletrico` ,"
        strsql = strsql & "a.`sg_conjunto_eletrico` = b.`sg_conjunto_eletrico` ,"
        strsql = strsql & "a.`ds_conjunto_eletrico` = b.`ds_conjunto_eletrico` "
        strsql = strsql & "WHERE c.`id_un_compensador_reativo` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Substation columns for reactive compensator equipment, with the same join as the
    ''' conjunto_eletrico method above.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Subestacao_Eq_Compensador_Reativo_Un_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de subestação da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " c SET "
        strsql = strsql & "a.`id_subestacao` = b.`id_subestacao`,"
        strsql = strsql & "a.`sg_subestacao` = b.`sg_subestacao`,"
        strsql = strsql & "a.`ds_subestacao` = b.`ds_subestacao` "
        strsql = strsql & "WHERE c.`id_un_compensador_reativo` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Alimentador columns for reactive compensator equipment, with the same join as the two
    ''' compensator methods above.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Alimentador_Eq_Compensador_Reativo_Un_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de alimentador da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo")
        ' The SET and WHERE text is attached to the UPDATE header with a line continuation instead
        ' of being appended step by step. The final statement has the same shape as in the other
        ' methods.
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_dlo a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " c SET " & _
                " a.`id_alimentador` = b.`id_alimentador`,a.`sg_alimentador` = b.`sg_alimentador`,a.`ds_alimentador` = b.`ds_alimentador` WHERE c.`id_un_compensador_reativo` = b.`id` AND a.`id` = c.`id`;"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' This method writes to the base compensator unit table a and uses its _dlo copy b only to
    ''' find where the unit sits. The unit's id_ponto_notavel and posicao must equal the first
    ''' endpoint (id_ponto_notavel_1, posicao_1) of a medium-voltage segment c. That segment's
    ''' disconnector unit d then supplies the type columns.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Unidade_Seccionador_Un_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_unidade_seccionador da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Seccionador & " na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo)
        ' The id_tipo_unidade, sg_tipo_unidade and ds_tipo_unidade values of d go into the
        ' *_tipo_unidade_seccionador columns of a. The compensator therefore records the unit type
        ' of the disconnector on the segment it touches.
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_dlo b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Segmento_Media_Tensao & " c, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Seccionador & " d SET "
        strsql = strsql & " a.`id_tipo_unidade_seccionador` = d.`id_tipo_unidade`,"
        strsql = strsql & "a.`sg_tipo_unidade_seccionador` = d.`sg_tipo_unidade`,"
        strsql = strsql & "a.`ds_tipo_unidade_seccionador` = d.`ds_tipo_unidade` "
        ' Only the segment's first endpoint is tested, so a compensator that meets a segment at
        ' any other endpoint is not matched. A segment with no d row gives nothing either.
        ' Example: b row 5 at point 40, position 1, plus a segment with id_ponto_notavel_1 40,
        ' posicao_1 1 and id_un_seccionador 9, copies d row 9's type into a row 5.
        strsql = strsql & "WHERE b.`id` = a.`id` AND b.`id_ponto_notavel` = c.`id_ponto_notavel_1` AND b.`posicao` = c.`posicao_1` AND c.`id_un_seccionador` = d.`id` "
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' This method uses base tables only. Each compensator equipment row takes the
    ''' tipo_compensador_reativo id_, sg_ and ds_ values of the unit named by its own
    ''' id_un_compensador_reativo column. Equipment whose unit id has no row in b is left as it is.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Compensador_Reativo_Eq_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_compensador_reativo da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo)
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " b SET "
        strsql = strsql & " a.`id_tipo_compensador_reativo` = b.`id_tipo_compensador_reativo`,"
        strsql = strsql & "a.`sg_tipo_compensador_reativo` = b.`sg_tipo_compensador_reativo`,"
        strsql = strsql & "a.`ds_tipo_compensador_reativo` = b.`ds_tipo_compensador_reativo` "
        strsql = strsql & "WHERE a.`id_un_compensador_reativo` = b.`id`"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
    ''' <summary>
    ''' Sets the equipment type code in the base compensator equipment table from the unit's
    ''' id_tipo_unidade, using four fixed mappings. It then passes that table to
    ''' Atualiza_Sub_Tabela_Tipo_Eq_Compensador_Reativo.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Eq_Compensador_Reativo_Eq_Compensador_Reativo(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_eq_compensador_reativo da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo)
        'Oscilatório
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " b SET "
        ' Unit type 11 becomes equipment type 2. The four WHERE clauses test different
        ' id_tipo_unidade values, so each equipment row is written by at most one of the four
        ' statements. Their order does not change the result.
        strsql = strsql & " a.`id_tipo_eq_compensador_reativo` = 2 "
        strsql = strsql & "WHERE a.`id_un_compensador_reativo` = b.`id` AND b.`id_tipo_unidade` = 11"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
        'capacitor
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " b SET "
        ' Unit type 12 becomes 3. For example, an equipment row whose unit has id_tipo_unidade 12
        ' ends with id_tipo_eq_compensador_reativo 3.
        strsql = strsql & " a.`id_tipo_eq_compensador_reativo` = 3 "
        strsql = strsql & "WHERE a.`id_un_compensador_reativo` = b.`id` AND b.`id_tipo_unidade` = 12"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
        'estático
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " b SET "
        ' Unit type 13 becomes 4.
        strsql = strsql & " a.`id_tipo_eq_compensador_reativo` = 4 "
        strsql = strsql & "WHERE a.`id_un_compensador_reativo` = b.`id` AND b.`id_tipo_unidade` = 13"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
        'tcr
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & " b SET "
        ' Unit type 10 becomes 5. Units with any other id_tipo_unidade, or NULL, leave the
        ' equipment code untouched, so a code written by an earlier run stays in place.
        strsql = strsql & " a.`id_tipo_eq_compensador_reativo` = 5 "
        strsql = strsql & "WHERE a.`id_un_compensador_reativo` = b.`id` AND b.`id_tipo_unidade` = 10"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)

        ' This call runs last, after all four codes are written, so it sees the updated
        ' id_tipo_eq_compensador_reativo values; the schema and table names are passed in
        ' explicitly. If an earlier Execute raises, this call never happens, and the statements
        ' already run are not undone here.
        Atualiza_Sub_Tabela_Tipo_Eq_Compensador_Reativo(txt_avisos, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo)
    End Sub
    ''' <summary>
    ''' This method works on the _del copies: a is the equipment _del table and b is the unit _del
    ''' table. They are linked through the base equipment table c, as in the _dlo methods. It copies
    ''' the tipo_classe_tensao id_, vl_ and ds_ columns.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Classe_Tensao_Eq_Compensador_Reativo_Del(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim strsql As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_classe_tensao da tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del na tabela " & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_del")
        strsql = "UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & "_del a, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Un_Compensador_Reativo & "_del b, " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Objetos.CO_Table_Eq_Compensador_Reativo & " c SET "
        strsql = strsql & " a.`id_tipo_classe_tensao` = b.`id_tipo_classe_tensao`,"
        strsql = strsql & "a.`vl_tipo_classe_tensao` = b.`vl_tipo_classe_tensao`,"
        strsql = strsql & "a.`ds_tipo_classe_tensao` = b.`ds_tipo_classe_tensao` "
        ' A _del equipment row is updated only if its id still exists in base table c and c's unit
        ' id exists in the unit _del table. Otherwise it keeps its current tension class values.
        strsql = strsql & "WHERE c.`id_un_compensador_reativo` = b.`id` AND a.`id` = c.`id`"
        Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(strsql)
    End Sub
#End Region

End Module
