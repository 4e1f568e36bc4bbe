' Looks up the region or owner of a notable point from its coordinates, and handles form buttons
' that start segment and service-connection imports. Both lookups query the notable-point table
' named by istrTabela_Ponto_Notavel. They try the r_ coordinate pair first and the v_ pair only
' when that gives 0. Backup_Restaure_Segmento_Condutor works in the same Integracao.BD_Falcon
' database: its first call snapshots segmento_condutor, and each later call replaces the table
' contents with that snapshot.
Option Explicit On
Imports ADODB
Imports Falcon_Sys.Clas_Main
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic.Clas_Pad_Pesq
Imports Falcon_Dic.Clas_Dic_Campos
Imports Falcon_Rel.Clas_Dic

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns 0 when neither coordinate pair matches; errors are passed on to the caller.
    ''' </summary>
    Private Function Get_Id_Regiao_Ponto_Notavel(pNoX As Double, pNoY As Double)

        ' Starts at 0, so a failed query, a closed recordset or no row all leave the value that
        ' triggers the fallback query and the 0 result.
        Dim vID_REGIAO As Double = 0
        Dim vSql As String = ""
        Dim vRsPn As New ADODB.Recordset
        Try
            ' Coordinates go into the SQL as literal numbers via Set_Double_MySql, so the match is
            ' exact equality with no tolerance; LIMIT 0, 1 keeps just the first matching row.
            vSql = "SELECT `id_regiao` FROM " & Integracao.BD_Falcon & "." & ReplaceNomeNull(istrTabela_Ponto_Notavel) &
                   " WHERE `r_nox` = " & Set_Double_MySql(pNoX) &
                   "   AND `r_noy` = " & Set_Double_MySql(pNoY) &
                   " LIMIT 0, 1"
            If Query_Consult(vSql, vRsPn) Then
                With vRsPn
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        ' A NULL id becomes 0, so a point found on the r_ pair without a region
                        ' still falls through to the v_ query. Example: the r_ pair matches with
                        ' NULL, giving 0; the v_ pair then matches with 7, and 7 is returned.
                        If .RecordCount > 0 Then vID_REGIAO = IIf(IsDBNull(.Fields("id_regiao").Value), 0, .Fields("id_regiao").Value)
                        .Close()
                    End If
                End With
            End If

            If vID_REGIAO = 0 Then
                ' This query has no LIMIT, so when several rows match, only the first record's
                ' value is read.
                vSql = "SELECT `id_regiao` FROM " & Integracao.BD_Falcon & "." & ReplaceNomeNull(istrTabela_Ponto_Notavel) &
                       " WHERE `v_nox` = " & Set_Double_MySql(pNoX) &
                       "   AND `v_noy` = " & Set_Double_MySql(pNoY)
                If Query_Consult(vSql, vRsPn) Then
                    With vRsPn
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then vID_REGIAO = IIf(IsDBNull(.Fields("id_regiao").Value), 0, .Fields("id_regiao").Value)
                            .Close()
                        End If
                    End With
                End If
            End If

            Return vID_REGIAO

        Catch ex As Exception
            Throw
        Finally
            ' Only drops the reference; the recordset is closed inside the branches where it was
            ' found open.
            vRsPn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Uses the same two-step lookup as Get_Id_Regiao_Ponto_Notavel, with the same 0 result on no
    ''' match or NULL; errors are passed on to the caller.
    ''' </summary>
    Private Function Get_Id_Proprietario_Ponto_Notavel(pNoX As Double, pNoY As Double)

        Dim vID_PROPRIETARIO As Double = 0
        Dim vSql As String = ""
        Dim vRsPn As New ADODB.Recordset
        Try
            vSql = "SELECT `id_proprietario` FROM " & Integracao.BD_Falcon & "." & ReplaceNomeNull(istrTabela_Ponto_Notavel) &
                   " WHERE `r_nox` = " & Set_Double_MySql(pNoX) &
                   "   AND `r_noy` = " & Set_Double_MySql(pNoY) &
                   " LIMIT 0, 1"
            If Query_Consult(vSql, vRsPn) Then
                With vRsPn
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        If .RecordCount > 0 Then vID_PROPRIETARIO = IIf(IsDBNull(.Fields("id_proprietario").Value), 0, .Fields("id_proprietario").Value)
                        .Close()
                    End If
                End With
            End If

            ' A stored owner id of 0 counts the same as no match, so the v_ pair is tried next.
            If vID_PROPRIETARIO = 0 Then
                vSql = "SELECT `id_proprietario` FROM " & Integracao.BD_Falcon & "." & ReplaceNomeNull(istrTabela_Ponto_Notavel) &
                       " WHERE `v_nox` = " & Set_Double_MySql(pNoX) &
                       "   AND `v_noy` = " & Set_Double_MySql(pNoY)
                If Query_Consult(vSql, vRsPn) Then
                    With vRsPn
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then vID_PROPRIETARIO = IIf(IsDBNull(.Fields("id_proprietario").Value), 0, .Fields("id_proprietario").Value)
                            .Close()
                        End If
                    End With
                End If
            End If

            Return vID_PROPRIETARIO

        Catch ex As Exception
            Throw
        Finally
            vRsPn = Nothing
        End Try

    End Function


#Region "Subestação"


    Private Sub btn_Segmento_Media_Tensao_Click(sender As System.Object, e As System.EventArgs) Handles btn_Segmento_Media_Tensao.Click

        Importar_Segmento_Media_Tensao()

    End Sub

    Private Sub btn_Segmento_Baixa_Tensao_Click(sender As Object, e As EventArgs) Handles btn_Segmento_Baixa_Tensao.Click

        Importar_Segmento_Baixa_Tensao()

    End Sub


#End Region


#Region "Ramal de Ligação"

    Private Sub btn_Ramal_Ligacao_Click(sender As Object, e As EventArgs) Handles btn_Ramal_Ligacao.Click

        Importar_Ramal_Ligacao()

    End Sub

#End Region


    ''' <summary>
    ''' Acts as a snapshot on the first call and as a restore on every later call, depending only on
    ''' whether the backup table exists.
    ''' </summary>
    Private Sub Backup_Restaure_Segmento_Condutor()

        Dim vSql As String = ""

        ' First run: the current rows are copied into segmento_condutor_bkp, and the live table is
        ' left unchanged.
        If Not VerificaSeExisteTabela(Integracao.BD_Falcon & ".`segmento_condutor_bkp`", "") Then
            vSql = "CREATE TABLE " & Integracao.BD_Falcon & ".`segmento_condutor_bkp` (SELECT * FROM " & Integracao.BD_Falcon & ".`segmento_condutor`)"
            Adodb_Connection.Execute(vSql)
        Else
            ' Later runs: the live table is emptied and its auto-increment counter is reset before
            ' the backup rows are copied back, so repeated imports start from the same data.
            Adodb_Connection.Execute("DELETE FROM " & Integracao.BD_Falcon & ".`segmento_condutor`")
            Adodb_Connection.Execute("ALTER TABLE " & Integracao.BD_Falcon & ".`segmento_condutor` AUTO_INCREMENT = 1")
            ' SELECT * copies columns by position, so both tables must keep the same column
            ' layout, and the restored rows keep their stored ids.
            Adodb_Connection.Execute("INSERT INTO " & Integracao.BD_Falcon & ".`segmento_condutor` (SELECT * FROM " & Integracao.BD_Falcon & ".`segmento_condutor_bkp`)")
        End If

    End Sub

End Class
