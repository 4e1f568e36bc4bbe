' Partial form code that keeps the movement screen's per-instance state and fills it from optional
' caller parameters. The constructor copies the movement date, movement rule and service-order
' identifiers into fields and textboxes. Initialize_Controls applies decimal formatting to each
' old/new pair of length and weight textboxes.
Option Strict Off

Imports Falcon_Dic
Imports Falcon_Dic.Clas_Dao_Movimento_Ramal_Ligacao
Imports Falcon_Dic.Clas_Dao_Relatorio_Consulta_Reparo
Imports Falcon_Dic.Clas_Dao_Os
Imports Falcon_Dic.Clas_Dao_Laudo_Rep
Imports Falcon_Dic.Clas_Dao_Conserto_Rep
Imports Falcon_Dic.Clas_Dao_Material
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Dao_Relatorio_Movimento_Ligacao_Dmv

Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Properties"

#Region "Constants"

    ''' <summary>
    ''' CDate(Nothing) gives the default Date value, and CDbl(Nothing) below gives 0, so these
    ''' fields start at their type defaults.
    ''' </summary>
    Dim idte_moviment As Date = CDate(Nothing)
    Dim idte_os_conclusion As Date = CDate(Nothing)
    Dim idbl_ctrl_ids As Double = CDbl(Nothing)
    Dim ibln_control_search As Boolean = True
    Dim istr_aux_search As String = String.Empty
    Dim istr_type_mov_eq As String = String.Empty
    Dim ibln_id_almox_laudo As Boolean = False

#End Region

#End Region

#Region "Construtores"

    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' Chamada necessária ao designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then

            icls_Parameters_Forms = Parameters_Forms

            idte_moviment = Parameters_Forms.Dt_Movimento
            istr_type_mov_eq = Parameters_Forms.Rule_Mov
            ' CStr turns the numeric identifiers into text for display.
            Txt_Sequencia_Os.Text = CStr(Parameters_Forms.Id_Sequencia_Os)
            Txt_Id_Os_Comercial.Text = CStr(Parameters_Forms.Protocol)
            Txt_Id_Sub_Os_Comercial.Text = CStr(Parameters_Forms.SubProtocol)

        End If
    End Sub

#End Region

#Region "Rotinas"

    ''' <summary>
    ''' Each column name comes from the control's own name. For example, Txt_Vl_Comprimento_Old is
    ''' lowercased, then loses "_old" and "txt_" to become vl_comprimento, so both textboxes of a
    ''' pair are formatted from the same column.
    ''' </summary>
    Private Sub Initialize_Controls()
        ' INICIALIZA COMPONENTES COM FORMATAÇÕES DE NÚMEROS COM CASAS DECIMAIS

        Set_Format_Field_Decimal(Txt_Vl_Comprimento_Old, CO_View_Ramal_Ligacao, Txt_Vl_Comprimento_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Comprimento_New, CO_View_Ramal_Ligacao, Txt_Vl_Comprimento_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

        ' Renaming a textbox changes the column name passed here, so names must keep the
        ' txt_…_old/_new pattern.
        Set_Format_Field_Decimal(Txt_Vl_Total_Comprimento_Old, CO_View_Ramal_Ligacao, Txt_Vl_Total_Comprimento_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Total_Comprimento_New, CO_View_Ramal_Ligacao, Txt_Vl_Total_Comprimento_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Fase_Old, CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Fase_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Fase_New, CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Fase_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Neutro_Old, CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Neutro_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Neutro_New, CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Neutro_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

    End Sub

#End Region

End Class
