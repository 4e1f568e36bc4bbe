' Clears and re-seeds the primary-network tables in the Falcon schema and fills in derived columns
' on transformer and lighting-point rows. Every routine builds MySQL text against the schema named
' by Clas_Main.Integracao.BD_Falcon and runs it on the shared Adodb_Connection, first posting a
' progress message through Seta_Avisos. The Inicia_ functions share one pattern: DELETE every row,
' reset AUTO_INCREMENT to 1, and return True, or report the failing statement and return False.
' The two Atualiza_ subs have no error handling, so a failed statement raises to their caller.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Sup.Clas_MySQL

Partial Public Module ModConversao
    ''' <summary>
    ''' Sets the installation type of transformer equipment from the region of its unit transformer
    ''' in the _dlo table, with one UPDATE per region. Rows whose unit is in any region other than 2
    ''' or 3 are left as they were. The acronym and description are read from the installation-type
    ''' table by the same id that is written, so the three columns stay consistent. If that table
    ''' has no row with the id, both subqueries return NULL and the two text columns become NULL.
    ''' </summary>
    Public Sub Atualiza_Tabelas_Tipo_Instalacao_Eq_Transformador_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim xSQL As String = String.Empty

        ' The message goes out before any SQL runs, so it shows even when the update later throws.
        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_instalacao da tabela " & Clas_Objetos.CO_Table_Tipo_Instalacao & " conforme a região na tabela " & Clas_Objetos.CO_Table_Un_Transformador & "_dlo na tabela " & Clas_Objetos.CO_Table_Eq_Transformador)

        ' Multi-table UPDATE joining b.id_un_transformador to a.id. For example, equipment whose
        ' unit has id_regiao 2 gets id_tipo_instalacao 8 and the sigla and descricao of
        ' installation-type row 8.
        xSQL = "UPDATE " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Un_Transformador + "_dlo a, " + _
        Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Eq_Transformador + " b " + _
        "SET  " + _
        "b.`id_tipo_instalacao` = 8 ," + _
        "b.`sg_tipo_instalacao` = (SELECT c.`sigla` " + _
        "FROM " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Tipo_Instalacao + " c " + _
        "WHERE c.`id` = 8)," + _
        "b.`ds_tipo_instalacao` = (SELECT c.`descricao` " + _
        "FROM " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Tipo_Instalacao + " c " + _
        "WHERE c.`id` = 8) " + _
        "WHERE b.`id_un_transformador` = a.`id` AND a.`id_regiao` = 2"

        ' No Try here, so an ADO error propagates to the caller and the region-3 update below does
        ' not run.
        Adodb_Connection.Execute(xSQL)

        ' Same statement as above, with region 3 mapped to installation type 9.
        xSQL = "UPDATE " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Un_Transformador + "_dlo a, " + _
       Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Eq_Transformador + " b " + _
       "SET  " + _
       "b.`id_tipo_instalacao` = 9 ," + _
       "b.`sg_tipo_instalacao` = (SELECT c.`sigla` " + _
       "FROM " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Tipo_Instalacao + " c " + _
       "WHERE c.`id` = 9)," + _
       "b.`ds_tipo_instalacao` = (SELECT c.`descricao` " + _
       "FROM " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Tipo_Instalacao + " c " + _
       "WHERE c.`id` = 9) " + _
       "WHERE b.`id_un_transformador` = a.`id` AND a.`id_regiao` = 3"

        Adodb_Connection.Execute(xSQL)

    End Sub

    ''' <summary>
    ''' Copies the secondary voltage id, value and description from the transformer _del table onto
    ''' lighting points in the lighting-point _del table. A lighting point is matched through its
    ''' _dlo row (same id), which gives its unit transformer. Any transformer of that same unit then
    ''' supplies its _del row (c.id = d.id).
    ''' </summary>
    Public Sub Atualiza_Tipo_Tensao_Ponto_Iluminacao_Un_Transformador(ByRef txt_avisos As System.Windows.Forms.TextBox)
        Dim xSQL As String = String.Empty

        Seta_Avisos(txt_avisos, "Atualizando dados de tipo_tensao da tabela " & Clas_Objetos.CO_Table_Ponto_Iluminacao & "_del conforme a tensao na tabela " & Clas_Objetos.CO_Table_Eq_Transformador & "_del da tabela " & Clas_Objetos.CO_Table_Eq_Transformador & " com a tabela " & Clas_Objetos.CO_Table_Ponto_Iluminacao & "_dlo")

        ' Four-table join: a and b are the _del and _dlo lighting-point rows, c and d are the _del
        ' and base transformer rows. Only a is written. Lighting points with no transformer
        ' sharing their unit are left unchanged.
        xSQL = "UPDATE " + Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Ponto_Iluminacao + "_del a, " + _
            Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Ponto_Iluminacao + "_dlo b, " + _
            Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Eq_Transformador + "_del c, " + _
            Clas_Main.Integracao.BD_Falcon + "." + Clas_Objetos.CO_Table_Eq_Transformador + " d " + _
            "SET  " + _
            "a.`id_tipo_tensao` = c.`id_tipo_tensao_secundaria`, " + _
            " a.`vl_tipo_tensao` = c.`vl_tipo_tensao_secundaria`, " + _
            " a.`ds_tipo_tensao` = c.`ds_tipo_tensao_secundaria` " + _
            " WHERE a.`id` = b.`id` AND c.`id` = d.`id` AND b.`id_un_transformador` = d.`id_un_transformador` "

        Adodb_Connection.Execute(xSQL)

    End Sub

    ''' <summary>
    ''' Empties the electrical-set table and restarts its ids at 1. Returns True only if both
    ''' statements succeed. If the ALTER fails, the DELETE has already removed the rows and is not
    ''' undone.
    ''' </summary>
    Public Function Inicia_Conjunto_Eletrico(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Conjunto Elétrico")
            ' DELETE without WHERE removes every row but keeps the auto-increment counter, which
            ' is why the ALTER below is needed.
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Conjunto_Eletrico & ";"
            Adodb_Connection.Execute(xSQL)

            ' On the now-empty table this makes the next inserted row get id 1.
            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Conjunto_Eletrico & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Conjunto_Eletrico = True
        Catch ex As Exception
            ' xSQL is assigned before each Execute, so it still holds the statement that failed.
            ' When ADO recorded errors, the last entry (index Count - 1) is shown in preference to
            ' the .NET exception message.
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            ' False tells the caller the table may be only partly reset.
            Inicia_Conjunto_Eletrico = False
        End Try
    End Function

    ''' <summary>
    ''' Same clear-and-reset pattern for the substation table, with the same True/False contract.
    ''' </summary>
    Public Function Inicia_Subestacao(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Subestação")
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Subestacao & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Subestacao & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Subestacao = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Subestacao = False
        End Try
    End Function

    ''' <summary>
    ''' Same clear-and-reset pattern for the substation busbar table.
    ''' </summary>
    Public Function Inicia_Barramento(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Barramento da Subestação")
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Barramento & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Barramento & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Barramento = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Barramento = False
        End Try
    End Function

    ''' <summary>
    ''' Same clear-and-reset pattern for the feeder table.
    ''' </summary>
    Public Function Inicia_Alimentador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Alimentador da Subestação")
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Alimentador & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Alimentador & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Alimentador = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Alimentador = False
        End Try
    End Function

    ''' <summary>
    ''' Clears five tables in a fixed order: structures, protections, the _pat and _rel tables, and
    ''' finally the base notable-point table. Each one's counter is reset right after its DELETE.
    ''' </summary>
    Public Function Inicia_Ponto_Notavel(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Ponto Notável")
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel_Estruturas & ";"
            ' A failure at any step stops the sequence. Tables cleared before it stay empty, and
            ' the later ones keep their rows.
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel_Estruturas & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel_Protecoes & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel_Protecoes & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            ' The _pat and _rel names are formed by suffixing the base table constant, so they
            ' follow any change to that constant.
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & "_pat;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & "_pat AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & "_rel;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & "_rel AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            ' The base table is emptied last, after all four tables above.
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Ponto_Notavel & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Ponto_Notavel = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Ponto_Notavel = False
        End Try
    End Function

    ''' <summary>
    ''' Same clear-and-reset pattern for the service-order reference-point table.
    ''' </summary>
    Public Function Inicia_Os_Ponto_Referencia(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Os Ponto Referência")
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Os_Ponto_Referencia & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Os_Ponto_Referencia & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Os_Ponto_Referencia = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Os_Ponto_Referencia = False
        End Try
    End Function

    ''' <summary>
    ''' Same clear-and-reset pattern for the medium-voltage segment table.
    ''' </summary>
    Public Function Inicia_Segmento_Media_Tensao(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Segmento Média Tensão")
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Media_Tensao & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Media_Tensao & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Segmento_Media_Tensao = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Segmento_Media_Tensao = False
        End Try
    End Function

    ''' <summary>
    ''' Clears the _del and _dlo regulator-unit tables before the base regulator-unit table,
    ''' resetting each counter to 1. A failure stops the sequence and leaves the remaining tables
    ''' untouched.
    ''' </summary>
    Public Function Inicia_Un_Regulador(ByRef txt_avisos As System.Windows.Forms.TextBox) As Boolean
        Dim xSQL As String = ""

        Try
            Seta_Avisos(txt_avisos, "Inicializado Unidade Regulador")
            ' The suffix is appended to the base table constant, the same naming scheme used for
            ' the _del and _dlo tables elsewhere in this module.
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & "_del;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & "_del AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & "_dlo;"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & "_dlo AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            ' The base table is emptied last, after its _del and _dlo tables.
            xSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & ";"
            Adodb_Connection.Execute(xSQL)

            xSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Un_Regulador & " AUTO_INCREMENT = 1;"
            Adodb_Connection.Execute(xSQL)

            Inicia_Un_Regulador = True
        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & .Errors(.Errors.Count - 1).Description & vbNewLine & "SQL: " & xSQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & xSQL)
                End If
            End With
            Inicia_Un_Regulador = False
        End Try
    End Function

End Module
