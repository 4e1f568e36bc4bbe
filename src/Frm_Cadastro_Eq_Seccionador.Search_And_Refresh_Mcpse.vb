' Loads a disconnector equipment record and its lookup sub-tables into this form's controls, then
' fills the fields that depend on them. Localizar_Sub_Tabelas sends a lookup either to the form's
' own field controls or to the warehouse database. After a unit lookup, it locks the type
' controls. Search_Eq_Disconnector_Old reads the main record from the view if one is set, or else
' from the table. ibln_control_search is false while that read runs and is set back to true
' afterwards.
Imports Falcon_Rel
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_String
Partial Public Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String, Optional Column_Name As String = "")
        If Not Clas_Objetos.Valid_Schema_Warehouse(Table_Name) Then
            ' The column name falls back to the table name, with any "Txt_" prefix removed.
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name).Replace("Txt_", "")), "", Clas_Objetos.CO_Navigate_Broad, "", "", Me)
            If Table_Name.ToLower = Clas_Objetos.CO_Table_Un_Seccionador Then
                Search_Fields_Un_Disconnector()
            End If
        Else
            ' The warehouse database prefix is removed here because the database name is passed as
            ' its own argument; no form is passed.
            Table_Name = Table_Name.Replace(Clas_Main.Integracao.BD_Almox & ".", "")
            Search_Sub_Table_Default(Id, Table_Name, ictrl_Warehouse_Fields_Control_Search, "", Clas_Objetos.CO_Navigate_Broad, Clas_Main.Integracao.BD_Almox, "", Nothing)
        End If
        ' The description is rebuilt after either branch.
        Self_Description()
    End Sub
    Public Sub Search_Eq_Disconnector_Old(Id As Double, Optional Navigate_Type As String = "")
        Dim intRetorno As Integer
        ibln_control_search = False
        intRetorno = -1
        ' An Id of zero or less leaves intRetorno at -1, so nothing is derived.
        If Id > 0 Then
            intRetorno = Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), Id, "", Navigate_Type, "", False)
        End If
        If intRetorno > -1 Then
            ' Phase count and description are filled only when the search returns 1.
            If intRetorno = 1 Then
                Self_Number_Phases()
                Self_Description()
            End If
        End If
        ibln_control_search = True
    End Sub
    Private Sub Search_Fields_Un_Disconnector()
        ' Text that is not numeric counts as 0.
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 Then
            Set_Fields_Unity_Disconnector(Me, Txt_Id_Un_Seccionador.Text)
        End If
        ' When a unit id is positive, the type field becomes read-only and its lookup, register
        ' and navigation buttons are disabled. For example, "12" locks them, while "" or "abc"
        ' leaves them usable.
        Txt_Id_Tipo_Seccionador.ReadOnly = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0)
        Txt_Id_Tipo_Seccionador.TabStop = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)
        Btn_Localiza_Tipo_Seccionador.Enabled = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)
        Btn_Cadastro_Tipo_Seccionador.Enabled = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)
        Btn_Reg_Pri_Tipo_Seccionador.Enabled = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)
        Btn_Reg_Ant_Tipo_Seccionador.Enabled = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)
        Btn_Reg_Prox_Tipo_Seccionador.Enabled = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)
        Btn_Reg_Ult_Tipo_Seccionador.Enabled = (CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 = False)

        Me.Update()
    End Sub
    Private Sub Self_Description()
        ' The description is set only when all three codes are present; otherwise it keeps its
        ' current text.
        If Txt_Sg_Tipo_Eq_Seccionador.Text.Trim.Length > 0 AndAlso _
            Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Text.Trim.Length > 0 AndAlso _
            Txt_Sg_Tipo_Fase_Conexao.Text.Trim.Length > 0 Then

            ' For example, codes A, B and C give "A (B) C".
            Txt_Descricao.Text = Txt_Sg_Tipo_Eq_Seccionador.Text & " (" & _
                Txt_Sg_Tipo_Fase_Conexao.Text & ") " & _
                Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Text
        End If
    End Sub
    Private Sub Self_Number_Phases()
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then
            Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
        End If
    End Sub
    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Mcpse.Click
        Clas_Patrimony.Set_Field_Mcpse(Me, IIf(istr_view_name.Trim.Length > 0, istr_view_name, istr_table_name))
        ' An immobilization year of 1900 with a different installation year copies the
        ' installation date over.
        If Dtp_Dt_Imobilizacao.Value.Year = 1900 AndAlso Dtp_Dt_Instalacao.Value.Year <> 1900 Then
            Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
        End If
    End Sub
End Class
