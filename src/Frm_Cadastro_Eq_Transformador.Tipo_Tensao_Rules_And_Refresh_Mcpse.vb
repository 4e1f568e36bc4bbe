' Enables or locks the secondary and tertiary voltage-type inputs according to a phase-connection
' id, and refills the Mcpse fields on request. Both rule methods use the same threshold: an id
' above 1 unlocks the controls, and any id of 1 or less locks them. The refresh handler passes the
' form to Falcon_Dic.Clas_Patrimony.Set_Field_Mcpse and then adjusts the immobilization date.
Option Explicit On
Partial Public Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Private Sub Rule_Fileds_Type_Volage_Secundary(Id_Type_Phase_Conection_Secundary As Long)
        ' An id of 1, 0 or any negative value makes the text box read-only, while 2 or higher
        ' makes it editable; the tab stop and all six buttons below follow the same boundary.
        Txt_Id_Tipo_Tensao_Secundaria.ReadOnly = Id_Type_Phase_Conection_Secundary <= 1L

        Txt_Id_Tipo_Tensao_Secundaria.TabStop = Id_Type_Phase_Conection_Secundary > 1L
        Btn_Localiza_Tipo_Tensao_Secundaria.Enabled = Id_Type_Phase_Conection_Secundary > 1L
        Btn_Cadastro_Tipo_Tensao_Secundaria.Enabled = Id_Type_Phase_Conection_Secundary > 1L
        Btn_Reg_Pri_Tipo_Tensao_Secundaria.Enabled = Id_Type_Phase_Conection_Secundary > 1L
        Btn_Reg_Ant_Tipo_Tensao_Secundaria.Enabled = Id_Type_Phase_Conection_Secundary > 1L
        Btn_Reg_Prox_Tipo_Tensao_Secundaria.Enabled = Id_Type_Phase_Conection_Secundary > 1L
        Btn_Reg_Ult_Tipo_Tensao_Secundaria.Enabled = Id_Type_Phase_Conection_Secundary > 1L

    End Sub

    Private Sub Rule_Fileds_Type_Volage_Tertiary(Id_Type_Phase_Conection_Tertiary As Long)
        ' Applies the same rule as the secondary method, with the same threshold, to the tertiary
        ' controls.
        Txt_Id_Tipo_Tensao_Terciaria.ReadOnly = Id_Type_Phase_Conection_Tertiary <= 1L

        Txt_Id_Tipo_Tensao_Terciaria.TabStop = Id_Type_Phase_Conection_Tertiary > 1L
        Btn_Localiza_Tipo_Tensao_Terciaria.Enabled = Id_Type_Phase_Conection_Tertiary > 1L
        Btn_Cadastro_Tipo_Tensao_Terciaria.Enabled = Id_Type_Phase_Conection_Tertiary > 1L
        Btn_Reg_Pri_Tipo_Tensao_Terciaria.Enabled = Id_Type_Phase_Conection_Tertiary > 1L
        Btn_Reg_Ant_Tipo_Tensao_Terciaria.Enabled = Id_Type_Phase_Conection_Tertiary > 1L
        Btn_Reg_Prox_Tipo_Tensao_Terciaria.Enabled = Id_Type_Phase_Conection_Tertiary > 1L
        Btn_Reg_Ult_Tipo_Tensao_Terciaria.Enabled = Id_Type_Phase_Conection_Tertiary > 1L

    End Sub
    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' Uses the view name when its trimmed length is above zero and the table name otherwise.
        ' IIf returns Object, so CStr converts the chosen name to a String.
        Call Falcon_Dic.Clas_Patrimony.Set_Field_Mcpse(Me, CStr(IIf(istr_view_name.Trim.Length > 0, istr_view_name, istr_table_name)))
        ' Runs after the fill so it tests the dates as loaded. For example, an immobilization date
        ' in 1900 and an installation date in 2015 makes the immobilization date take the
        ' installation value.
        If Dtp_Dt_Imobilizacao.Value.Year = 1900 AndAlso Dtp_Dt_Instalacao.Value.Year <> 1900 Then
            Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
        End If
    End Sub

End Class
