' Sets up a dataset-backed grid that lists forms by hidden name and visible title, and adds one
' fixed entry on a button click. Inicializa_dwg_Formularios must run first, because the click
' handler writes into the dataset's first table and its two columns.
Imports Falcon_Dic
Imports Falcon_Dic.cls_Dic_Tabela
Imports Falcon_Dic.cls_Dic_Trigger

Partial Public Class frm_Montar_Atributos
    Inherits System.Windows.Forms.Form

    Private Sub Inicializa_dwg_Formularios()
        With dwg_Formularios
            .DataSource = Nothing
            .Columns.Clear()
        End With
        With idts_Dados
            .Tables.Clear()
            .Tables.Add(idtb_Tabela)
            With .Tables(0)
                ' Removes columns left from an earlier call, so the Add calls below don't fail on
                ' duplicate names.
                If .Columns.Count > 0 Then .Columns.Clear()
                With .Columns
                    .Add("nome", GetType(String))
                    .Add("titulo", GetType(String))
                End With
            End With
            dwg_Formularios.DataSource = .Tables(0)
        End With
        With dwg_Formularios
            ' These lookups rely on the grid generating its columns from the table bound just
            ' above.
            With .Columns("nome")
                .HeaderText = "Nome"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .ReadOnly = True
                .Visible = False
            End With
            With .Columns("titulo")
                .HeaderText = "Itens"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .ReadOnly = True
                .Visible = True
                .Width = 100
            End With
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        idtr_Registros = idts_Dados.Tables(0).NewRow
        idtr_Registros("nome") = "frm_Cadastro_Situacao_Subestacao"
        idtr_Registros("titulo") = "Cadastro de Situação de Subestação de Subestação"
        idts_Dados.Tables(0).Rows.Add(idtr_Registros)
        ' Marks the added row as unchanged, so the dataset reports no pending edits.
        idts_Dados.AcceptChanges()
    End Sub
End Class
