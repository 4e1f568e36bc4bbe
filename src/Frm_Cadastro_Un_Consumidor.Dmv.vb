' Gathers the data for a movement record about a consumer unit's connection branch and the
' warehouse material it uses, and exposes two switches that start update jobs. Call_Extension_Dmv
' fills the caller's Dmv_Parameters from text boxes, the date picker, the form's
' icls_Parameters_Forms settings and single-value database lookups.
' Add_Dwg_Ramal_Ligacao_Saida_Dmv then reads the phase and neutral material ids held in that
' object to fill an outgoing-material grid. Inside the filler, the table id and the situation id
' must be set before the lookups that filter on them. The two public setters act only when passed
' True.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Printing
Imports System.Environment
Imports System.Security.Permissions

Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

#Region "DMV"
    ''' <summary>
    ''' Parameters for creating DMV
    ''' </summary>
    ''' <param name="Dmv_Parameters">Object DMV</param>
    ''' <remarks>This method call after insert, update o delete</remarks>
    Private Sub Call_Extension_Dmv(ByRef Dmv_Parameters As Clas_Dmv.Dmv_Parameters)

        ' Non-numeric or empty text gives 0, so every later lookup filtered on Id_Table runs with
        ' "`id` = 0" instead of failing. IIf returns Object, and the value is converted when it is
        ' assigned.
        Dmv_Parameters.Id_Table = IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)
        Dmv_Parameters.Sg_Table = Txt_Sg_Ramal_Ligacao.Text
        Dmv_Parameters.Ds_Table = Txt_Ds_Ramal_Ligacao.Text

        Dmv_Parameters.Id_Unity = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Dmv_Parameters.Ds_Unity = Txt_Descricao.Text

        Dmv_Parameters.Dt_Moviment = Dtp_Dt_Ligacao.Value
        ' The movement type id is fixed here. Its acronym and description below are fetched by
        ' that id through two separate queries on the same row.
        Dmv_Parameters.Id_Type_Eq_Movement = 1

        Dmv_Parameters.Sg_Type_Eq_Movement = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & Dmv_Parameters.Id_Type_Eq_Movement, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Type_Eq_Movement = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & Dmv_Parameters.Id_Type_Eq_Movement, "", Clas_Main.Integracao.BD_Falcon, False, False)

        ' The motive id is fixed in the same way, and its acronym and description come from two
        ' lookups keyed on it.
        Dmv_Parameters.Id_Type_Motive_Moviment = 7
        Dmv_Parameters.Sg_Type_Motive_Moviment = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Motivo_Movimento, "`id` = " & Dmv_Parameters.Id_Type_Motive_Moviment, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Type_Motive_Moviment = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Motivo_Movimento, "`id` = " & Dmv_Parameters.Id_Type_Motive_Moviment, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Observation = ""
        Dmv_Parameters.Validation = ""

        Dmv_Parameters.Id_Pat = icls_Parameters_Forms.Id_Pat
        ' A Nothing description becomes an empty string, so these text fields in the parameter
        ' object never hold Nothing.
        Dmv_Parameters.Ds_Pat = IIf(IsNothing(icls_Parameters_Forms.Ds_Pat), "", icls_Parameters_Forms.Ds_Pat)
        Dmv_Parameters.Id_Pat_Det = icls_Parameters_Forms.Id_Pat_Det

        ' The detail order fields are read only for a positive detail id. Otherwise Pat_Model,
        ' Pat_Orden and Pat_Sub_Orden keep whatever the passed object already held.
        If (Dmv_Parameters.Id_Pat_Det > 0) Then
            ' Backticks are removed from the table name before "_det" is appended, so the suffix
            ' joins a bare name. The filter matches both the detail id and its parent Id_Pat.
            Dmv_Parameters.Pat_Model = Mod_Hand.Get_Value_Field_Table("`modelo_ordem_bd_vida`", Clas_Objetos.CO_Table_Pat.Replace("`", "") & "_det", "`id` = " & Dmv_Parameters.Id_Pat_Det & " AND `id_pat` = " & Dmv_Parameters.Id_Pat, "", Clas_Main.Integracao.BD_Falcon, False, False)
            Dmv_Parameters.Pat_Orden = Mod_Hand.Get_Value_Field_Table("`cod_ordem_bd_vida`", Clas_Objetos.CO_Table_Pat.Replace("`", "") & "_det", "`id` = " & Dmv_Parameters.Id_Pat_Det & " AND `id_pat` = " & Dmv_Parameters.Id_Pat, "", Clas_Main.Integracao.BD_Falcon, False, False)
            Dmv_Parameters.Pat_Sub_Orden = Mod_Hand.Get_Value_Field_Table("`sub_ordem_bd_vida`", Clas_Objetos.CO_Table_Pat.Replace("`", "") & "_det", "`id` = " & Dmv_Parameters.Id_Pat_Det & " AND `id_pat` = " & Dmv_Parameters.Id_Pat, "", Clas_Main.Integracao.BD_Falcon, False, False)
        End If

        Dmv_Parameters.Id_Prj = icls_Parameters_Forms.Id_Project
        ' Nothing project texts become empty strings, as with the pat description above.
        Dmv_Parameters.Sg_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, "")
        Dmv_Parameters.Ds_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, "")

        Dmv_Parameters.Id_Sequence_Os = icls_Parameters_Forms.Id_Sequencia_Os

        Dmv_Parameters.Protocol = icls_Parameters_Forms.Protocol
        Dmv_Parameters.SubProtocol = icls_Parameters_Forms.SubProtocol

        ' Same numeric guard as the table and unit ids: a non-numeric region id becomes 0.
        Dmv_Parameters.Id_Region = IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)
        Dmv_Parameters.Sg_Region = Txt_Sg_Regiao.Text
        Dmv_Parameters.Ds_Region = Txt_Ds_Regiao.Text

        ' The include-situation value is converted with CDbl, then its acronym and description are
        ' looked up by that id.
        Dmv_Parameters.Id_Type_Situation_Dmv = CDbl(Mod_Business_Rules.Id_Type_Movement_Situation_Include)
        Dmv_Parameters.Sg_Type_Situation_Dmv = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Dmv_Parameters.Id_Type_Situation_Dmv, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Type_Situation_Dmv = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Situacao_Dmv, "`id` = " & Dmv_Parameters.Id_Type_Situation_Dmv, "", Clas_Main.Integracao.BD_Falcon, False, False)

        Dmv_Parameters.Id_Report_Warehouse = 0
        Dmv_Parameters.Ds_Report_Warehouse = ""

        Dmv_Parameters.Id_Out_Warehouse = 0
        Dmv_Parameters.Ds_Out_Warehouse = ""

        ' This depends on Id_Table set above. The situation id read here feeds the two lookups
        ' that follow, so these three assignments must stay in this order.
        Dmv_Parameters.Id_Situation_Table = Mod_Hand.Get_Value_Field_Table(Clas_Objetos.CO_Column_Id_Situacao_Ramal_Ligacao, Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Sg_Situation_Table = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Situacao_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Situation_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Situation_Table = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Situacao_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Situation_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)

        Dmv_Parameters.Dt_Install = Dtp_Dt_Ligacao.Value
        ' CDate parses this literal with the current culture. Day and month are equal, so
        ' day-first and month-first settings give the same value.
        Dmv_Parameters.Dt_Retired = CDate("01/01/1900")

        ' Each length, weight, material and conductor value is read from the connection view row
        ' for Id_Table. Numeric columns pass 0 and text columns pass "" as the fourth argument, a
        ' pairing to keep when adding fields.
        Dmv_Parameters.Vl_Length = Mod_Hand.Get_Value_Field_Table("`vl_comprimento`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Vl_Total_Length = Mod_Hand.Get_Value_Field_Table("`vl_total_comprimento`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Vl_Length_Extra = Mod_Hand.Get_Value_Field_Table("`vl_comprimento_extra`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Vl_Total_Kilo_Phase = Mod_Hand.Get_Value_Field_Table("`vl_total_kg_fase`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Vl_Total_Kilo_Neutral = Mod_Hand.Get_Value_Field_Table("`vl_total_kg_neutro`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        ' Grid kilometres are not read from the view and stay zero for this movement.
        Dmv_Parameters.Vl_Kilometer_Grid = 0
        ' This id and the neutral one below are what Add_Dwg_Ramal_Ligacao_Saida_Dmv checks to
        ' decide which materials go into the outgoing grid.
        Dmv_Parameters.Id_Material_Warehouse_Phase = Mod_Hand.Get_Value_Field_Table("`id_material_almox_fase`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Material_Warehouse_Phase = Mod_Hand.Get_Value_Field_Table("`ds_material_almox_fase`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Id_Material_Warehouse_Neutral = Mod_Hand.Get_Value_Field_Table("`id_material_almox_neutro`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Material_Warehouse_Neutral = Mod_Hand.Get_Value_Field_Table("`ds_material_almox_neutro`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Id_Segment_Conductor = Mod_Hand.Get_Value_Field_Table("`id_segmento_condutor`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Sg_Segment_Conductor = Mod_Hand.Get_Value_Field_Table("`sg_segmento_condutor`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Ds_Segment_Conductor = Mod_Hand.Get_Value_Field_Table("`ds_segmento_condutor`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, "", Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Amount_Yarn = Mod_Hand.Get_Value_Field_Table("`qt_fios`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)
        Dmv_Parameters.Amount_Phases = Mod_Hand.Get_Value_Field_Table("`qt_fases`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & Dmv_Parameters.Id_Table, 0, Clas_Main.Integracao.BD_Falcon, False, False)

        ' Counts rows in the unit table's "_dlo" companion (name built bare, as for the pat detail
        ' table) that reference this connection id. CInt narrows the count, so it must fit in a
        ' 32-bit integer.
        Dmv_Parameters.Amount_Unity = CInt(Mod_Hand.Get_Count_Registry_Table(Clas_Objetos.CO_Table_Un_Consumidor.Replace("`", "") & "_dlo", Clas_Objetos.CO_Column_Id_Ramal_Ligacao & " = " & Dmv_Parameters.Id_Table, Clas_Main.Integracao.BD_Falcon))

        Dmv_Parameters.Deactivates = False

        ' Zone, book and account identifiers are copied exactly as typed, without trimming or
        ' validation.
        Dmv_Parameters.Identifier_Zone = Txt_Zona.Text
        Dmv_Parameters.Identifier_Book = Txt_Livro.Text
        Dmv_Parameters.Identifier_Account = Txt_Conta.Text

        Dmv_Parameters.Rule_Mov = icls_Parameters_Forms.Rule_Mov

        'Observação
        Dmv_Parameters.Notion = ""

    End Sub
#End Region

    ''' <summary>
    ''' Add movement to DWG
    ''' </summary>
    ''' <param name="Dmv_Parameters">Object Dmv_Parameters</param>
    ''' <param name="DataGridView_Owner_Out">DataGridView Owner Out</param>
    ''' <remarks>This method insert in DataGridView Owner Out the material used in this movement</remarks>
    Private Sub Add_Dwg_Ramal_Ligacao_Saida_Dmv(ByVal Dmv_Parameters As Clas_Dmv.Dmv_Parameters, ByRef DataGridView_Owner_Out As DataGridView)

        Dim Str_Id_Material As String

        ' Loads the outgoing-movement table layout into the grid, then clears its rows, so each
        ' call starts with columns only and no rows left from an earlier movement.
        Mod_DataGridView_Not_DataSource.Load_Tables_DataGridView_Not_DataSource(DataGridView_Owner_Out, Clas_Objetos.CO_Table_Ramal_Ligacao_Saida_Dmv, False, Clas_Main.Integracao.BD_Falcon, Mod_Search_Setting.SS_All)
        DataGridView_Owner_Out.Rows.Clear()

        ' Builds a comma-separated id list. A phase id of 12 and a neutral id of 15 give "12,15".
        ' Only a neutral id of 15 gives "15". Ids of 0 or less are skipped.
        Str_Id_Material = String.Empty
        If Dmv_Parameters.Id_Material_Warehouse_Phase > 0 Then
            ' A comma is added only when the list already has text, so the list never starts with
            ' a comma.
            Str_Id_Material = Str_Id_Material & (IIf(Str_Id_Material.Trim.Length > 0, ",", "") & Dmv_Parameters.Id_Material_Warehouse_Phase)
        End If
        If Dmv_Parameters.Id_Material_Warehouse_Neutral > 0 Then
            Str_Id_Material = Str_Id_Material & (IIf(Str_Id_Material.Trim.Length > 0, ",", "") & Dmv_Parameters.Id_Material_Warehouse_Neutral)
        End If

        ' With no positive material id the list stays empty, the query is skipped and the grid
        ' keeps only its columns.
        If Str_Id_Material.Trim.Length > 0 Then
            ' Passes the form's warehouse-out and project values along with the id list, turning
            ' Nothing descriptions into empty strings.
            Mod_Query.Set_Dmv_Saida_Det_Almoxarifado_Dwg(DataGridView_Owner_Out, icls_Parameters_Forms.Id_Saida_Almox, IIf(IsNothing(icls_Parameters_Forms.Ds_Saida_Almox), "", icls_Parameters_Forms.Ds_Saida_Almox), Str_Id_Material, True, icls_Parameters_Forms.Id_Project, IIf(IsNothing(icls_Parameters_Forms.Sg_Project), "", icls_Parameters_Forms.Sg_Project), IIf(IsNothing(icls_Parameters_Forms.Ds_Project), "", icls_Parameters_Forms.Ds_Project))
        End If

    End Sub

    ''' <summary>
    ''' A False value does nothing. With True, the meterage update job is created first. Pending
    ''' clients are updated only when icls_Parameters_Forms flags a meter change, using the unit id
    ''' from Txt_Id (0 if non-numeric), the new and old meter ids and the movement date.
    ''' </summary>
    Public Sub Set_Clients_Meterage_Pending(ByVal Value As Boolean)

        If Value = True Then

            Mod_Query.Create_Job_Upd_Eq_Meterage()
            If icls_Parameters_Forms.Change_Eq_Meterage Then
                Mod_Query.Upd_Clients_Meterage_Pending(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), icls_Parameters_Forms.Id_Eq_Meterage_New, icls_Parameters_Forms.Id_Eq_Meterage_Old, icls_Parameters_Forms.Dt_Movimento, True)
                ' When the form was opened for pending clients, the save-message flag is cleared
                ' before the click, so the save handler run by PerformClick already sees it turned
                ' off.
                If ibln_Form_Clients_Pending Then
                    Me.ibln_Show_Message_Save = False
                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Only True does anything: it creates the call-extension update job. False leaves everything
    ''' unchanged.
    ''' </summary>
    Public Sub Set_Update_Call_Extension(ByVal Value As Boolean)

        If Value Then
            Mod_Query.Create_Job_Upd_Call_Extension()
        End If

    End Sub

End Class
