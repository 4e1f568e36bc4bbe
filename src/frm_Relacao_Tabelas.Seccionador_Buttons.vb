' Toolbar handlers for medium-voltage sectionalizer equipment: one button runs the import routine,
' the other reassigns region and notable point for sectionalizer units still marked with region 1.
' Each unit's coordinates are matched against ponto_notavel, first on r_nox/r_noy and then on
' v_nox/v_noy. The per-row updates and two join updates that copy sigla and descricao run in one
' explicit transaction on the shared ADODB connection, with the progress bar advanced once per
' row. Any exception triggers ROLLBACK and shows the message.
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sys.Clas_Log_Erro
Imports Falcon_Sup.Clas_File
Imports Falcon_Sup.Clas_String
Imports Falcon_Sup.Clas_Msg_Erro
Imports Falcon_Sup.Clas_Directory
Imports VB = Microsoft.VisualBasic
Imports Falcon_Sup.Clas_Path

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Eventos da Toolbar"

#Region "Equipamentos"

#Region "Seccionadores de Media Tensão"

    Private Sub btn_Eq_Seccionador_Click(sender As Object, e As EventArgs) Handles btn_Eq_Seccionador.Click
        Call Importar_Eq_Seccionador_Indra()
    End Sub

    Private Sub btn_Arruma_Regiao_Un_Seccionadora_Click(sender As Object, e As EventArgs) Handles btn_Arruma_Regiao_Un_Seccionadora.Click

        Dim id_Un_Seccionador As Double
        Dim x As Double     'Coordenadas X do Ponto Notável
        Dim y As Double     'Coordenadas Y do Ponto Notável
        Dim id_regiao As Double     'Id da Região
        Dim id_ponto_notavel As Double     'Id do Ponto Notável
        Dim strsql As String = ""

        Dim myrs As New ADODB.Recordset


        Try

            ' Only units whose region is 1 are read, so on a rerun units already moved to another
            ' region are not visited again.
            strsql = "SELECT * " &
                    "FROM " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " &
                    Integracao.BD_Falcon & ".`un_seccionador_dlo` `b` " &
                    "WHERE `b`.`id` = `a`.`id` and b.`id_regiao` = 1"

            If Query_Consult(strsql, myrs, True, True) Then

                With myrs

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then             'Verifica se o recordset está vazio

                            ' The transaction opens only when rows exist, so every row update and
                            ' both join updates below commit together.
                            Adodb_Connection.Execute("START TRANSACTION")
                            ' The bar's maximum is the row count, and each loop step adds 1.
                            Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, .RecordCount)

                            While Not .EOF   'Enquanto o arquivo não acabar...

                                ' Null id or coordinates become 0, so a unit with no coordinates
                                ' is looked up at (0,0).
                                id_Un_Seccionador = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)
                                x = IIf(IsDBNull(.Fields("f_nox").Value), 0, .Fields("f_nox").Value)
                                y = IIf(IsDBNull(.Fields("f_noy").Value), 0, .Fields("f_noy").Value)
                                ' The region lookup passes 1 and the point lookup passes 0 as
                                ' fourth argument, which are the values the checks below treat as
                                ' no match (region <= 1, point id > 0).
                                id_regiao = GetValorCampoTabela("id_regiao", "ponto_notavel", "r_nox = " & Set_Double_MySql(x) & " AND r_noy = " & Set_Double_MySql(y), 1, True)
                                id_ponto_notavel = GetValorCampoTabela("id", "ponto_notavel", "r_nox = " & Set_Double_MySql(x) & " AND r_noy = " & Set_Double_MySql(y), 0, True)

                                ' Both values are overwritten by the v_ lookup. For example, an r_
                                ' match giving region 1 and point 57, with no v_ match, ends as
                                ' region 1 and point 0.
                                If id_regiao <= 1 Then
                                    id_regiao = GetValorCampoTabela("id_regiao", "ponto_notavel", "v_nox = " & Set_Double_MySql(x) & " AND v_noy = " & Set_Double_MySql(y), 1, True)
                                    id_ponto_notavel = GetValorCampoTabela("id", "ponto_notavel", "v_nox = " & Set_Double_MySql(x) & " AND v_noy = " & Set_Double_MySql(y), 0, True)

                                End If

                                ' A point id of 0 or less is written as SQL NULL rather than 0.
                                strsql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_dlo` " &
                                                "SET " &
                                                "  `id_regiao` = " & id_regiao & ", " &
                                                "`id_ponto_notavel` = " & IIf(id_ponto_notavel > 0, id_ponto_notavel, "NULL") & " " &
                                                "WHERE `id` = " & id_Un_Seccionador

                                Adodb_Connection.Execute(strsql)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                .MoveNext()

                            End While

                            ' This runs after the loop so sigla and descricao follow the new
                            ' region ids. It touches every joined row in the table, not only the
                            ' units changed above.
                            strsql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_dlo` `a`, " &
                                            Integracao.BD_Falcon & ".`regiao` `b` " &
                                            "SET  " &
                                            " `a`.`sg_regiao` = `b`.`sigla`, " &
                                            "`a`.`ds_regiao` = `b`.`descricao` " &
                                            "WHERE `a`.`id_regiao` = `b`.`id` "


                            Adodb_Connection.Execute(strsql)

                            ' Units with a NULL point id do not join, so they keep their previous
                            ' point sigla and descricao.
                            strsql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_dlo` `a`, " &
                                            Integracao.BD_Falcon & ".`ponto_notavel` `b` " &
                                            "SET  " &
                                            " `a`.`sg_ponto_notavel` = `b`.`sigla`, " &
                                            "`a`.`ds_ponto_notavel` = `b`.`descricao` " &
                                            "WHERE `a`.`id_ponto_notavel` = `b`.`id` "


                            Adodb_Connection.Execute(strsql)
                            Adodb_Connection.Execute("COMMIT")

                            .Close()

                        End If
                    End If
                End With

            End If

            ' Shown even when the query fails or returns no rows.
            MsgBox("OK")

        Catch ex As Exception

            Adodb_Connection.Execute("ROLLBACK")

            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            ' Closes the recordset if an exception left it open mid-loop. On success it was
            ' already closed inside the With block.
            If myrs IsNot Nothing AndAlso myrs.State = ADODB.ObjectStateEnum.adStateOpen Then myrs.Close()
            myrs = Nothing

        End Try
    End Sub


#End Region

#End Region

#End Region


End Class
