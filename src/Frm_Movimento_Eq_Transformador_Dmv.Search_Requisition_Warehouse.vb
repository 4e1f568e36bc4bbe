' Looks up a warehouse exit requisition for this form from its order and exit text boxes, then
' fills the exit-details grid, but only when an exit id greater than zero is present once the
' lookup has run.
Imports Falcon_Dic
Imports Falcon_Sup
Partial Public Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any box whose text is not numeric is passed as 0, and Other_Requisition is forwarded
    ''' unchanged to the lookup.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse(Optional Other_Requisition As Boolean = False)

        'Pesquisa a Saida de almoxarifado
        Set_Dmv_Requisicao_Almoxarifado(Me,
                                        IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0),
                                        IIf(IsNumeric(Txt_Sequencia_Os.Text) = True, Txt_Sequencia_Os.Text, 0),
                                        IIf(IsNumeric(Txt_Id_Os_Comercial.Text) = True, Txt_Id_Os_Comercial.Text, 0),
                                        IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text) = True, Txt_Id_Sub_Os_Comercial.Text, 0),
                                        Other_Requisition,
                                        "")

        ' The exit id box is read again after the lookup, so a value of "15" loads the grid, while
        ' an empty box or text such as "abc" becomes 0 and skips it.
        If CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            ' Filters the details grid by the current exit id and reads it from the warehouse
            ' database given by Clas_Main.Integracao.BD_Almox.
            Load_Sub_Tables_DataGridView(Clas_Objetos.CO_Table_Out_Details_Warehouse,
                                         {Dwg_Saida_Det_Almox},
                                         Get_Criterion_Out_Details_Warehouse(Txt_Id_Saida_Almox.Text),
                                         "",
                                         False,
                                         Nothing,
                                         Clas_Main.Integracao.BD_Almox,
                                         False,
                                         -1,
                                         False)

        End If
    End Sub

End Class
