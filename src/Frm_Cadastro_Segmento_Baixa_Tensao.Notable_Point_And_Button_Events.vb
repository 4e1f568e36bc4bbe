' Handles the low-voltage segment form's notable-point lookups and its button events.
' Fill_Fields_In_Notable_Point fills only the empty network-hierarchy ID boxes, in the order
' region, substation, feeder, transformer unit, then switch unit. Each later lookup depends on
' values filled by the earlier ones. The remaining handlers open the displacement form, refresh
' the Mcpse field, or open the movement dialog in replace or remove mode and then reload the
' current record.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Patrimony
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sys.Clas_Funcoes_Comuns
Imports Falcon_Sup.Clas_Main
Imports System.Windows.Forms

Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

#Region "Declare Variables"
#End Region


#Region "Fill fields in sub-keys - Fill Fields in "
    ''' <summary>
    ''' A box counts as empty when its text is non-numeric or zero, so values the user already typed
    ''' are never overwritten. The order of the blocks matters because substation feeds the feeder
    ''' lookup, and both feed the transformer and switch lookups. After each ID is found,
    ''' Search_Sub_Table_LostFocus is called as if the box had lost focus, so its dependent
    ''' sub-table fields are filled too.
    ''' </summary>
    Private Sub Fill_Fields_In_Notable_Point(ByVal Id_Notabel_Point As Double, ByVal Position As Integer)

        '' Id_Region
        If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) = 0 Then
            '' Get Id_Region
            Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(Id_Notabel_Point)
            ' The lookup result is checked again because it can come back blank or zero; in that
            ' case no sub-table search runs and the box stays empty.
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Regiao), "")
            End If
        End If

        '' Id_Substation 
        If CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) = 0 Then
            ' Unlike the region lookup, the substation lookup also takes Position along with the
            ' notable point.
            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(Id_Notabel_Point, Position)
            If CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Subestacao), "")
            End If
        End If

        '' Id_Feeder
        If CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) = 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 Then
            ' This block runs only once a substation is known. That guard means the zero fallback
            ' in the argument is never reached here.
            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(Id_Notabel_Point, Position, IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0))
            If CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Alimentador), "")
            End If
        End If

        '' Id_Un_Transformer
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) = 0 AndAlso
             CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) > 0 Then
            ' The transformer unit is looked up only when both substation and feeder are positive,
            ' and both are passed to narrow the search.
            Txt_Id_Un_Transformador.Text = Get_Id_Un_Transformer_In_Notable_Point(Id_Notabel_Point, Position, IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0),
                                                                                  IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0))
            If CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Transformador.Name, True, "", True, True, False, False, ""),
                                           Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Un_Transformador), "")
            End If
        End If


        '' Id_Un_Switch
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) = 0 AndAlso
           CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 AndAlso
           CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) > 0 AndAlso
           CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0 Then
            ' This is the first way to find the switch unit: from the transformer unit found
            ' above, scoped by substation and feeder.
            Txt_Id_Un_Seccionador.Text = Get_Id_Un_Seccionador_In_Un_Transformer(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0),
                                                                 IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0),
                                                                 IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0))
            If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Seccionador,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Seccionador.Name, True, "", True, True, False, False, ""),
                                           Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Un_Seccionador), "")
            End If
        End If

        '' Id_Un_Switch
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) = 0 AndAlso
           CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 AndAlso
           CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) > 0 Then
            ' This fallback runs only if the block above left the switch box at zero and does not
            ' need a transformer unit. For example, with no transformer unit found, the switch is
            ' looked up through the medium-voltage segment at the notable point instead.
            Txt_Id_Un_Seccionador.Text = Get_Id_Un_Seccionador_In_Segment_Medium_Voltage_In_Notable_Point(Id_Notabel_Point, Position, IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0),
                                                            IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0))
            If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Seccionador,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Seccionador.Name, True, "", True, True, False, False, ""),
                                           Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Un_Seccionador), "")
            End If
        End If

    End Sub

#End Region

#Region "Distance - Cross Section"


    ''' <summary>
    ''' Provide the displacement of the sections
    ''' </summary>
    Private Sub Btn_Deslocamento_Click(sender As Object, e As System.EventArgs) Handles Btn_Deslocamento.Click

        ' All four coordinate boxes must hold positive numbers. If any holds "0", is blank or is
        ' non-numeric, the click does nothing and shows no message.
        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) > 0 AndAlso
            CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) > 0 Then
            Dim Form_Displacement_Segment = New Falcon_Sys.Frm_Displacement_Segment
            ' The form is shown non-modally with this form as owner, so this form stays usable
            ' while it is open.
            Form_Displacement_Segment.Show(Me)
        End If

    End Sub
#End Region


    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As System.EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' Uses the view name when it has non-blank text, otherwise falls back to the table name.
        Set_Field_Mcpse(Me, IIf(istr_view_name.Trim.Length > 0, istr_view_name, istr_table_name))
    End Sub

    ''' <summary>
    ''' Opens the movement dialog in replace mode for the current record.
    ''' </summary>
    Private Sub Btn_Segmento_Baixa_Tensao_Dmv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Segmento_Baixa_Tensao_Dmv.Click
        Dim Call_Forms As Call_Forms

        ' The rule constant tells the movement dialog which operation to perform; the remove
        ' handler below differs only in this value and its message.
        Call_Forms.Rule_Mov = CO_Rule_Mov_Pnt_Replace
        ' Non-numeric text in the ID box becomes 0, which the check below rejects.
        Call_Forms.Id_Old = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Then
            Dim Frm_Movimento_Segmento_Baixa_Tensao_Dmv = New Frm_Movimento_Segmento_Baixa_Tensao_Dmv(Call_Forms)

            ' The dialog is modal, so the reload below waits until the user closes it.
            Frm_Movimento_Segmento_Baixa_Tensao_Dmv.ShowDialog(Me)

            Call Localizar(Convert.ToDouble(Txt_Id.Text), "")
        Else
            ' Shown when no record is loaded, that is, when the ID is zero or not a number.
            MessageBox.Show("Para realizar a troca do segmento de baixa tensão é necessário selecionar ao menos um registro!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub
    ''' <summary>
    ''' Opens the movement dialog in remove mode. Apart from the rule constant and the message, the
    ''' flow is the same as the replace handler.
    ''' </summary>
    Private Sub Btn_Retirar_Segmento_baixa_Tensao_Dmv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Retirar_Segmento_Baixa_Tensao_Dmv.Click

        Dim Call_Forms As Call_Forms

        ' The remove rule tells the dialog to take the segment out rather than replace it.
        Call_Forms.Rule_Mov = CO_Rule_Mov_Pnt_Remove
        Call_Forms.Id_Old = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Then
            Dim Frm_Movimento_Segmento_Baixa_Tensao_Dmv = New Frm_Movimento_Segmento_Baixa_Tensao_Dmv(Call_Forms)

            Frm_Movimento_Segmento_Baixa_Tensao_Dmv.ShowDialog(Me)

            ' Reloads the record after the modal dialog closes so the form reflects the removal.
            Call Localizar(Convert.ToDouble(Txt_Id.Text), "")
        Else
            ' Shown when no record with a positive ID is selected, so the dialog is never opened.
            MessageBox.Show("Para realizar a desativação do segmento de baixa tensão é necessário selecionar ao menos um registro!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub



End Class
