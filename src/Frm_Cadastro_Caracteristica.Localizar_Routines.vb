' Loads a record into the form, and its sub-tables, by Id. Localizar searches the main view or
' table through the form's search controls, then updates the Id box and toolbar from the result.
' Localizar_Sub_Tabelas switches to the warehouse schema and its field controls for warehouse
' tables.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Sup.Clas_Main
Imports System.Windows.Forms
Imports System.Windows.Forms.ToolStripItem
Imports Falcon_Rel
Imports Falcon_Dic.Frm_Utility
Partial Public Class Frm_Cadastro_Caracteristica
    Inherits System.Windows.Forms.Form

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Return As Integer = -1

        ' The flag is false while Search runs and is set to true again on every path.
        ibln_control_search = False
        ' Uses the view when istr_View_Name is non-blank, otherwise the table.
        int_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If int_Return > -1 Then
            ' A result of 1 keeps the found Id, or 0 if the box isn't numeric. A result of 0
            ' resets an enabled Id box to 0. A result of -1 leaves the form and toolbar unchanged.
            If int_Return = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_Return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Locks the Id box even when the search returned -1.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True

    End Sub

    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        ' Field controls are looked up by the table name with backticks removed.
        If Not Falcon_Dic.Clas_Objetos.Valid_Schema_Warehouse(Table_Name) Then
            Search_Sub_Table_Default(Id, _
                                        Table_Name, _
                                        Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), _
                                        "", _
                                        Falcon_Dic.Clas_Objetos.CO_Navigate_Broad, _
                                        "", _
                                        "", _
                                        Nothing)
        Else
            ' If BD_Almox is "almox", "almox.itens" becomes "itens", and the schema is passed
            ' separately.
            Table_Name = Table_Name.Replace(Falcon_Sup.Clas_Main.Integracao.BD_Almox & ".", "")
            Search_Sub_Table_Default(Id, _
                                        Table_Name, _
                                        ICtrl_Warehouse_Fields_Control_Search, _
                                        "", _
                                        CO_Navigate_Broad, _
                                        Falcon_Sup.Clas_Main.Integracao.BD_Almox, _
                                        "", _
                                        Nothing)
        End If

    End Sub

End Class
