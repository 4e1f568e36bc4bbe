' Saves an installation, removal or swap of a service connection line for a consumer unit, using
' the values entered on this form. The Save handler fills one set of movement parameters for the
' incoming line and one for the outgoing line from the text boxes. It then checks the movement
' dates against the asset period and asks the user to confirm when they fall outside it. Next it
' hands both sets and two grids to Mod_Query.Add_Call_Extension_Dmv, and for a swap it can move
' the other consumer units to the new line. At the end it reports the outcome, refreshes a
' consumer-unit owner form and closes.
Imports System.Data.SqlClient
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Dmv
Imports Falcon_Dic.Clas_Exception
Imports Falcon_Dic.Msg_Erro
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Group
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Tool
Imports Falcon_Sup.Mod_Conversions
Imports Falcon_Sup.Mod_Data
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Maths
Imports Falcon_Sup.Mod_Mdi

Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the Save button is clicked. Each validation or save step sets IsOk, and every
    ''' later step checks IsOk before it runs, so one failure or one No answer stops the rest of the
    ''' chain. Any exception jumps to the Catch block, which shows an error message; nothing is
    ''' rethrown.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Starts as True, so install and remove movements whose dates pass the check go straight
        ' to the save call with no prompt.
        Dim IsOk As Boolean = True
        ' Each of the two parameter variables is filled only when its matching line Id text box
        ' holds a positive number. Which one is filled depends on those text boxes, not on
        ' Rule_Mov.
        Dim New_Dmv_Parameters As Dmv_Parameters = Nothing
        Dim Old_Dmv_Parameters As Dmv_Parameters = Nothing
        Try

            ' The analysis text box must be empty before anything is saved. Any text in it counts
            ' as an open inconsistency and sends the user to the validation tab instead.
            If Me.Txt_Analise_Requisicao.Text.Trim().Length = 0 Then
                ' Non-numeric or empty Id_Pat text becomes 0 through IIf, so "abc" and "" both
                ' fail this test and lead to the period warning further down.
                If CDbl(IIf(IsNumeric(Me.Txt_Id_Pat.Text), Me.Txt_Id_Pat.Text, 0)) > 0 Then
                    With Me.icls_Parameters_Forms
                        If Not IsNothing(Me.icls_Parameters_Forms) Then

                            ' Sets the table name on the shared form-parameters object before any
                            ' record is built. The same object also supplies the project fields
                            ' and Rule_Mov to both records.
                            .Table_Name = Normalize_Table_Name(Me.Name)

                            ' New Patrimony
                            If CDbl(IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao_New.Text), Me.Txt_Id_Ramal_Ligacao_New.Text, 0)) > 0 Then
                                ' Every numeric field here uses the pattern
                                ' CDbl(IIf(IsNumeric(text), text, 0)). For example, "15" gives 15,
                                ' while "" or "x" gives 0. IIf evaluates both branches, but
                                ' neither one can fail here.
                                New_Dmv_Parameters.Id_Table = CDbl(IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao_New.Text), Me.Txt_Id_Ramal_Ligacao_New.Text, 0))
                                New_Dmv_Parameters.Sg_Table = Me.Txt_Sg_Ramal_Ligacao_New.Text
                                New_Dmv_Parameters.Ds_Table = Me.Txt_Ds_Ramal_Ligacao_New.Text
                                New_Dmv_Parameters.Id_Unity = CDbl(IIf(IsNumeric(Me.Txt_Id_Un_Consumidor.Text), Me.Txt_Id_Un_Consumidor.Text, 0))
                                New_Dmv_Parameters.Ds_Unity = Me.Txt_Ds_Un_Consumidor.Text
                                ' The new line's record takes its movement date from the
                                ' installation picker, while the old line's record uses the
                                ' removal picker.
                                New_Dmv_Parameters.Dt_Moviment = Me.Dtp_Dt_Instalacao.Value

                                ' The incoming line always gets equipment-movement type 1. Its
                                ' abbreviation and description on the next two lines are read from
                                ' the database by that id.
                                New_Dmv_Parameters.Id_Type_Eq_Movement = 1
                                ' The lookup is passed a backquoted column, the movement-type
                                ' table constant and a filter built by joining strings, so an id
                                ' of 1 produces the filter "`id` = 1".
                                New_Dmv_Parameters.Sg_Type_Eq_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Eq_Movimento, "`id` = " & New_Dmv_Parameters.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                New_Dmv_Parameters.Ds_Type_Eq_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Eq_Movimento, "`id` = " & New_Dmv_Parameters.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)

                                ' The movement reason is shared by both records. Its id is read
                                ' the same way in the old-record block, where it also helps choose
                                ' the old line's movement type.
                                New_Dmv_Parameters.Id_Type_Motive_Moviment = CDbl(IIf(IsNumeric(Me.Txt_Id_Tipo_Motivo_Movimento.Text), Me.Txt_Id_Tipo_Motivo_Movimento.Text, 0))
                                New_Dmv_Parameters.Sg_Type_Motive_Moviment = Me.Txt_Sg_Tipo_Motivo_Movimento.Text
                                New_Dmv_Parameters.Ds_Type_Motive_Moviment = Me.Txt_Ds_Tipo_Motivo_Movimento.Text

                                ' Observation, validation text, asset, protocol, zone, book and
                                ' account all come from the same text boxes as in the old record.
                                ' Only the _New/_Old controls differ between the two records.
                                New_Dmv_Parameters.Observation = Me.Txt_Observacao.Text
                                New_Dmv_Parameters.Validation = Me.Txt_Analise_Laudo.Text

                                New_Dmv_Parameters.Id_Pat = CDbl(IIf(IsNumeric(Me.Txt_Id_Pat.Text), Me.Txt_Id_Pat.Text, 0))
                                New_Dmv_Parameters.Ds_Pat = Me.Txt_Ds_Pat.Text

                                ' CInt rounds fractional text to the nearest even integer, so
                                ' "2.5" is stored as 2 and "3.5" as 4.
                                New_Dmv_Parameters.Id_Pat_Det = CInt(IIf(IsNumeric(Me.Txt_Id_Pat_Det_New.Text), Me.Txt_Id_Pat_Det_New.Text, 0))
                                New_Dmv_Parameters.Pat_Model = Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                New_Dmv_Parameters.Pat_Orden = Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                New_Dmv_Parameters.Pat_Sub_Orden = Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text

                                ' Project data comes from the shared parameters object, not from a
                                ' text box. A project abbreviation or description that is Nothing
                                ' is stored as an empty string.
                                New_Dmv_Parameters.Id_Prj = .Id_Project
                                New_Dmv_Parameters.Sg_Prj = IIf(Not IsNothing(.Sg_Project) _
                                                                , .Sg_Project _
                                                                , "")
                                New_Dmv_Parameters.Ds_Prj = IIf(Not IsNothing(.Ds_Project) _
                                                                , .Ds_Project _
                                                                , "")

                                ' The service-order sequence, commercial protocol and sub-protocol
                                ' use the same 0 fallback, so an empty box saves 0 and no error is
                                ' raised.
                                New_Dmv_Parameters.Id_Sequence_Os = CDbl(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0))
                                New_Dmv_Parameters.Protocol = CDbl(IIf(IsNumeric(Me.Txt_Id_Os_Comercial.Text), Me.Txt_Id_Os_Comercial.Text, 0))
                                New_Dmv_Parameters.SubProtocol = CInt(IIf(IsNumeric(Me.Txt_Id_Sub_Os_Comercial.Text), Me.Txt_Id_Sub_Os_Comercial.Text, 0))

                                New_Dmv_Parameters.Id_Region = CDbl(IIf(IsNumeric(Me.Txt_Id_Regiao_New.Text), Me.Txt_Id_Regiao_New.Text, 0))
                                New_Dmv_Parameters.Sg_Region = Me.Txt_Sg_Regiao_New.Text
                                New_Dmv_Parameters.Ds_Region = Me.Txt_Ds_Regiao_New.Text

                                ' Both records get the same situation type,
                                ' Id_Type_Movement_Situation_Include. Its abbreviation and
                                ' description are looked up in the situation table by that id.
                                New_Dmv_Parameters.Id_Type_Situation_Dmv = CDbl(Id_Type_Movement_Situation_Include)
                                New_Dmv_Parameters.Sg_Type_Situation_Dmv = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & New_Dmv_Parameters.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                New_Dmv_Parameters.Ds_Type_Situation_Dmv = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & New_Dmv_Parameters.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)

                                ' The warehouse report and warehouse output fields are always
                                ' reset to 0 and an empty description when a record is built here.
                                New_Dmv_Parameters.Id_Report_Warehouse = 0
                                New_Dmv_Parameters.Ds_Report_Warehouse = ""

                                New_Dmv_Parameters.Id_Out_Warehouse = 0
                                New_Dmv_Parameters.Ds_Out_Warehouse = ""

                                New_Dmv_Parameters.Id_Situation_Table = CDbl(IIf(IsNumeric(Me.Txt_Id_Situacao_Ramal_Ligacao_New.Text), Me.Txt_Id_Situacao_Ramal_Ligacao_New.Text, 0))
                                New_Dmv_Parameters.Sg_Situation_Table = Me.Txt_Sg_Situacao_Ramal_Ligacao_New.Text
                                New_Dmv_Parameters.Ds_Situation_Table = Me.Txt_Ds_Situacao_Ramal_Ligacao_New.Text

                                ' An install or removal date that is not a valid date becomes the
                                ' fixed fallback "01/01/1900", because the fields are never left
                                ' empty.
                                New_Dmv_Parameters.Dt_Install = CDate(IIf(IsDate(Me.Txt_Dt_Instalacao_New.Text), Me.Txt_Dt_Instalacao_New.Text, "01/01/1900"))
                                New_Dmv_Parameters.Dt_Retired = CDate(IIf(IsDate(Me.Txt_Dt_Retirado_New.Text), Me.Txt_Dt_Retirado_New.Text, "01/01/1900"))
                                ' The lengths and the phase and neutral weights default to 0 when
                                ' their text is not numeric. The extra length and the grid
                                ' kilometres are always saved as 0.
                                New_Dmv_Parameters.Vl_Length = CDbl(IIf(IsNumeric(Me.Txt_Vl_Comprimento_New.Text), Me.Txt_Vl_Comprimento_New.Text, 0))
                                New_Dmv_Parameters.Vl_Total_Length = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Comprimento_New.Text), Me.Txt_Vl_Total_Comprimento_New.Text, 0))
                                New_Dmv_Parameters.Vl_Length_Extra = 0
                                New_Dmv_Parameters.Vl_Total_Kilo_Phase = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Kg_Fase_New.Text), Me.Txt_Vl_Total_Kg_Fase_New.Text, 0))
                                New_Dmv_Parameters.Vl_Total_Kilo_Neutral = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Kg_Neutro_New.Text), Me.Txt_Vl_Total_Kg_Neutro_New.Text, 0))
                                New_Dmv_Parameters.Vl_Kilometer_Grid = 0

                                New_Dmv_Parameters.Id_Material_Warehouse_Phase = CDbl(IIf(IsNumeric(Me.Txt_Id_Material_Almox_Fase_New.Text), Me.Txt_Id_Material_Almox_Fase_New.Text, 0))
                                New_Dmv_Parameters.Ds_Material_Warehouse_Phase = Me.Txt_Ds_Material_Almox_Fase_New.Text
                                New_Dmv_Parameters.Id_Material_Warehouse_Neutral = CDbl(IIf(IsNumeric(Me.Txt_Id_Material_Almox_Neutro_New.Text), Me.Txt_Id_Material_Almox_Neutro_New.Text, 0))
                                New_Dmv_Parameters.Ds_Material_Warehouse_Neutral = Me.Txt_Ds_Material_Almox_Neutro_New.Text
                                New_Dmv_Parameters.Id_Segment_Conductor = CDbl(IIf(IsNumeric(Me.Txt_Id_Segmento_Condutor_New.Text), Me.Txt_Id_Segmento_Condutor_New.Text, 0))
                                New_Dmv_Parameters.Sg_Segment_Conductor = Me.Txt_Sg_Segmento_Condutor_New.Text
                                New_Dmv_Parameters.Ds_Segment_Conductor = Me.Txt_Ds_Segmento_Condutor_New.Text
                                ' The wire, phase and consumer-unit counts are whole numbers
                                ' converted with CInt. The old line's consumer-unit count also
                                ' decides whether the swap warning and the group update run.
                                New_Dmv_Parameters.Amount_Yarn = CInt(IIf(IsNumeric(Me.Txt_Qt_Fios_New.Text), Me.Txt_Qt_Fios_New.Text, 0))
                                New_Dmv_Parameters.Amount_Phases = CInt(IIf(IsNumeric(Me.Txt_Qt_Fases_New.Text), Me.Txt_Qt_Fases_New.Text, 0))
                                New_Dmv_Parameters.Amount_Unity = CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc_New.Text), Me.Txt_Qtd_Uc_New.Text, 0))
                                ' The incoming line is never marked for deactivation; only the old
                                ' record reads the deactivate checkbox.
                                New_Dmv_Parameters.Deactivates = False
                                New_Dmv_Parameters.Identifier_Zone = Me.Txt_Zona.Text
                                New_Dmv_Parameters.Identifier_Book = Me.Txt_Livro.Text
                                New_Dmv_Parameters.Identifier_Account = Me.Txt_Conta.Text
                                ' Copies the rule into the record so the save routine works with
                                ' the same rule that the Select Case below branches on.
                                New_Dmv_Parameters.Rule_Mov = Me.icls_Parameters_Forms.Rule_Mov

                                New_Dmv_Parameters.Notion = Me.Txt_Parecer.Text

                            End If

                            ' Old Patrimony
                            If CDbl(IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao_Old.Text), Me.Txt_Id_Ramal_Ligacao_Old.Text, 0)) > 0 Then
                                ' The old record mirrors the new one field by field from the _Old
                                ' controls. The differences are the movement date, the movement
                                ' type and the deactivation flag.
                                Old_Dmv_Parameters.Id_Table = CDbl(IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao_Old.Text), Me.Txt_Id_Ramal_Ligacao_Old.Text, 0))
                                Old_Dmv_Parameters.Sg_Table = Me.Txt_Sg_Ramal_Ligacao_Old.Text
                                Old_Dmv_Parameters.Ds_Table = Me.Txt_Ds_Ramal_Ligacao_Old.Text
                                Old_Dmv_Parameters.Id_Unity = CDbl(IIf(IsNumeric(Me.Txt_Id_Un_Consumidor.Text), Me.Txt_Id_Un_Consumidor.Text, 0))
                                Old_Dmv_Parameters.Ds_Unity = Me.Txt_Ds_Un_Consumidor.Text
                                ' The old record takes its movement date from the removal
                                ' picker.
                                Old_Dmv_Parameters.Dt_Moviment = Me.Dtp_Dt_Retirada.Value

                                ' The old line gets movement type 3 when the reason id is 6 or the
                                ' deactivate box is checked, and type 2 otherwise. For example,
                                ' reason 6 gives 3, and reason 4 unchecked gives 2.
                                Old_Dmv_Parameters.Id_Type_Eq_Movement = If(CDbl(IIf(IsNumeric(Me.Txt_Id_Tipo_Motivo_Movimento.Text), Me.Txt_Id_Tipo_Motivo_Movimento.Text, 0)) = 6 OrElse
                                                                    Me.Chk_Desativa.Checked, 3, 2)
                                ' The abbreviation and description are looked up after the type id
                                ' has been chosen, so they always match whichever of 2 or 3 was
                                ' picked.
                                Old_Dmv_Parameters.Sg_Type_Eq_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Old_Dmv_Parameters.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                Old_Dmv_Parameters.Ds_Type_Eq_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Old_Dmv_Parameters.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)

                                Old_Dmv_Parameters.Id_Type_Motive_Moviment = CDbl(IIf(IsNumeric(Me.Txt_Id_Tipo_Motivo_Movimento.Text), Me.Txt_Id_Tipo_Motivo_Movimento.Text, 0))
                                Old_Dmv_Parameters.Sg_Type_Motive_Moviment = Me.Txt_Sg_Tipo_Motivo_Movimento.Text
                                Old_Dmv_Parameters.Ds_Type_Motive_Moviment = Me.Txt_Ds_Tipo_Motivo_Movimento.Text

                                Old_Dmv_Parameters.Observation = Me.Txt_Observacao.Text
                                Old_Dmv_Parameters.Validation = Me.Txt_Analise_Laudo.Text

                                Old_Dmv_Parameters.Id_Pat = CDbl(IIf(IsNumeric(Me.Txt_Id_Pat.Text), Me.Txt_Id_Pat.Text, 0))
                                Old_Dmv_Parameters.Ds_Pat = Me.Txt_Ds_Pat.Text

                                Old_Dmv_Parameters.Id_Pat_Det = CInt(IIf(IsNumeric(Me.Txt_Id_Pat_Det_Old.Text), Me.Txt_Id_Pat_Det_Old.Text, 0))
                                Old_Dmv_Parameters.Pat_Model = Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                                Old_Dmv_Parameters.Pat_Orden = Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                                Old_Dmv_Parameters.Pat_Sub_Orden = Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text

                                Old_Dmv_Parameters.Id_Prj = .Id_Project
                                Old_Dmv_Parameters.Sg_Prj = IIf(Not IsNothing(.Sg_Project) _
                                                                , .Sg_Project _
                                                                , "")
                                Old_Dmv_Parameters.Ds_Prj = IIf(Not IsNothing(.Ds_Project) _
                                                                , .Ds_Project _
                                                                , "")

                                Old_Dmv_Parameters.Id_Sequence_Os = CDbl(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0))
                                Old_Dmv_Parameters.Protocol = CDbl(IIf(IsNumeric(Me.Txt_Id_Os_Comercial.Text), Me.Txt_Id_Os_Comercial.Text, 0))
                                Old_Dmv_Parameters.SubProtocol = CInt(IIf(IsNumeric(Me.Txt_Id_Sub_Os_Comercial.Text), Me.Txt_Id_Sub_Os_Comercial.Text, 0))

                                Old_Dmv_Parameters.Id_Region = CDbl(IIf(IsNumeric(Me.Txt_Id_Regiao_Old.Text), Me.Txt_Id_Regiao_Old.Text, 0))
                                Old_Dmv_Parameters.Sg_Region = Me.Txt_Sg_Regiao_Old.Text
                                Old_Dmv_Parameters.Ds_Region = Me.Txt_Ds_Regiao_Old.Text

                                Old_Dmv_Parameters.Id_Type_Situation_Dmv = CDbl(Id_Type_Movement_Situation_Include)
                                Old_Dmv_Parameters.Sg_Type_Situation_Dmv = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Old_Dmv_Parameters.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                Old_Dmv_Parameters.Ds_Type_Situation_Dmv = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Old_Dmv_Parameters.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)

                                Old_Dmv_Parameters.Id_Report_Warehouse = 0
                                Old_Dmv_Parameters.Ds_Report_Warehouse = ""
                                Old_Dmv_Parameters.Id_Out_Warehouse = 0
                                Old_Dmv_Parameters.Ds_Out_Warehouse = ""

                                Old_Dmv_Parameters.Id_Situation_Table = CDbl(IIf(IsNumeric(Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Text), Me.Txt_Id_Situacao_Ramal_Ligacao_Old.Text, 0))
                                Old_Dmv_Parameters.Sg_Situation_Table = Me.Txt_Sg_Situacao_Ramal_Ligacao_Old.Text
                                Old_Dmv_Parameters.Ds_Situation_Table = Me.Txt_Ds_Situacao_Ramal_Ligacao_Old.Text

                                ' These dates have the same "01/01/1900" fallback as the new
                                ' record, read from the old line's text boxes.
                                Old_Dmv_Parameters.Dt_Install = CDate(IIf(IsDate(Me.Txt_Dt_Instalacao_Old.Text), Me.Txt_Dt_Instalacao_Old.Text, "01/01/1900"))
                                Old_Dmv_Parameters.Dt_Retired = CDate(IIf(IsDate(Me.Txt_Dt_Retirado_Old.Text), Me.Txt_Dt_Retirado_Old.Text, "01/01/1900"))
                                Old_Dmv_Parameters.Vl_Length = CDbl(IIf(IsNumeric(Me.Txt_Vl_Comprimento_Old.Text), Me.Txt_Vl_Comprimento_Old.Text, 0))
                                Old_Dmv_Parameters.Vl_Total_Length = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Comprimento_Old.Text), Me.Txt_Vl_Total_Comprimento_Old.Text, 0))
                                Old_Dmv_Parameters.Vl_Length_Extra = 0
                                Old_Dmv_Parameters.Vl_Total_Kilo_Phase = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Kg_Fase_Old.Text), Me.Txt_Vl_Total_Kg_Fase_Old.Text, 0))
                                Old_Dmv_Parameters.Vl_Total_Kilo_Neutral = CDbl(IIf(IsNumeric(Me.Txt_Vl_Total_Kg_Neutro_Old.Text), Me.Txt_Vl_Total_Kg_Neutro_Old.Text, 0))
                                Old_Dmv_Parameters.Vl_Kilometer_Grid = 0

                                Old_Dmv_Parameters.Id_Material_Warehouse_Phase = CDbl(IIf(IsNumeric(Me.Txt_Id_Material_Almox_Fase_Old.Text), Me.Txt_Id_Material_Almox_Fase_Old.Text, 0))
                                Old_Dmv_Parameters.Ds_Material_Warehouse_Phase = Me.Txt_Ds_Material_Almox_Fase_Old.Text
                                Old_Dmv_Parameters.Id_Material_Warehouse_Neutral = CDbl(IIf(IsNumeric(Me.Txt_Id_Material_Almox_Neutro_Old.Text), Me.Txt_Id_Material_Almox_Neutro_Old.Text, 0))
                                Old_Dmv_Parameters.Ds_Material_Warehouse_Neutral = Me.Txt_Ds_Material_Almox_Neutro_Old.Text
                                Old_Dmv_Parameters.Id_Segment_Conductor = CDbl(IIf(IsNumeric(Me.Txt_Id_Segmento_Condutor_Old.Text), Me.Txt_Id_Segmento_Condutor_Old.Text, 0))
                                Old_Dmv_Parameters.Sg_Segment_Conductor = Me.Txt_Sg_Segmento_Condutor_Old.Text
                                Old_Dmv_Parameters.Ds_Segment_Conductor = Me.Txt_Ds_Segmento_Condutor_Old.Text
                                Old_Dmv_Parameters.Amount_Yarn = CInt(IIf(IsNumeric(Me.Txt_Qt_Fios_Old.Text), Me.Txt_Qt_Fios_Old.Text, 0))
                                Old_Dmv_Parameters.Amount_Phases = CInt(IIf(IsNumeric(Me.Txt_Qt_Fases_Old.Text), Me.Txt_Qt_Fases_Old.Text, 0))
                                Old_Dmv_Parameters.Amount_Unity = CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc_Old.Text), Me.Txt_Qtd_Uc_Old.Text, 0))
                                ' The deactivate checkbox is copied as it stands, so a checked box
                                ' both sets this flag and forces movement type 3 above.
                                Old_Dmv_Parameters.Deactivates = Me.Chk_Desativa.Checked
                                Old_Dmv_Parameters.Identifier_Zone = Me.Txt_Zona.Text
                                Old_Dmv_Parameters.Identifier_Book = Me.Txt_Livro.Text
                                Old_Dmv_Parameters.Identifier_Account = Me.Txt_Conta.Text
                                Old_Dmv_Parameters.Rule_Mov = Me.icls_Parameters_Forms.Rule_Mov

                                Old_Dmv_Parameters.Notion = Me.Txt_Parecer.Text

                            End If

                        End If

                        ' Rule_Mov is read from the shared parameters object after both records
                        ' are built. It selects which picker dates are checked against the asset
                        ' period.
                        Select Case .Rule_Mov

                            Case CO_Rule_Mov_Eq_Install
                                ' Txt_Dt_Inicio and Txt_Dt_Termino go through CDate directly, so
                                ' text that is not a date throws and ends in the Catch message.
                                ' For an install, only the installation date is checked.
                                If Not IsValid_Dmv_Period_Date_Patrimony(Me.Dtp_Dt_Instalacao.Value.Date, CDate(Me.Txt_Dt_Inicio.Text), CDate(Me.Txt_Dt_Termino.Text)) Then
                                    ' The No button is the default, so pressing Enter cancels the
                                    ' save. Only an explicit Yes keeps IsOk True.
                                    IsOk = MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbNewLine & vbNewLine & _
                                                           "Deseja continuar mesmo assim?",
                                                           Default_MessageBox_System,
                                                           MessageBoxButtons.YesNo,
                                                           MessageBoxIcon.Question,
                                                           MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes
                                End If

                            Case CO_Rule_Mov_Eq_Remove
                                ' A removal checks only the removal picker against the same period
                                ' bounds.
                                If Not IsValid_Dmv_Period_Date_Patrimony(Me.Dtp_Dt_Retirada.Value.Date, CDate(Me.Txt_Dt_Inicio.Text), CDate(Me.Txt_Dt_Termino.Text)) Then
                                    IsOk = MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbNewLine & vbNewLine & _
                                                           "Deseja continuar mesmo assim?",
                                                           Default_MessageBox_System,
                                                           MessageBoxButtons.YesNo,
                                                           MessageBoxIcon.Question,
                                                           MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes
                                End If

                            Case CO_Rule_Mov_Eq_Replace
                                ' For a swap, either date falling outside the period triggers one
                                ' shared prompt. The second check is skipped when the first date
                                ' already fails.
                                If Not IsValid_Dmv_Period_Date_Patrimony(Me.Dtp_Dt_Instalacao.Value.Date, CDate(Me.Txt_Dt_Inicio.Text), CDate(Me.Txt_Dt_Termino.Text)) OrElse
                                   Not IsValid_Dmv_Period_Date_Patrimony(Me.Dtp_Dt_Retirada.Value.Date, CDate(Me.Txt_Dt_Inicio.Text), CDate(Me.Txt_Dt_Termino.Text)) Then
                                    IsOk = MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbNewLine & vbNewLine & _
                                                           "Deseja continuar mesmo assim?",
                                                           Default_MessageBox_System,
                                                           MessageBoxButtons.YesNo,
                                                           MessageBoxIcon.Question,
                                                           MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes

                                End If
                                    ' The warning about other consumer units on the old line
                                    ' appears for a swap whose dates are both inside the period,
                                    ' or after the date prompt was answered Yes.
                                    If IsOk AndAlso CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc_Old.Text), Me.Txt_Qtd_Uc_Old.Text, 0)) > 1 Then
                                        ' Reuses the old line's consumer-unit count and warns that
                                        ' every unit on the old line will move to the new line. A
                                        ' No answer here cancels the whole save.
                                        IsOk = MessageBox.Show("Existe outras unidades consumidoras no ramal(" & Me.Txt_Id_Ramal_Ligacao_Old.Text & ")!" & vbNewLine &
                                                               "Se você continuar, será trocado de todas as U.C. para o ramal(" & Me.Txt_Id_Ramal_Ligacao_New.Text & ")!" & vbNewLine & vbNewLine &
                                                               "Deseja continuar mesmo assim?",
                                                               Default_MessageBox_System,
                                                               MessageBoxButtons.YesNo,
                                                               MessageBoxIcon.Question,
                                                               MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes
                                    End If
                        End Select

                        ' Runs only if no prompt was answered No. Any Rule_Mov value that matches
                        ' none of the three cases keeps IsOk True and also reaches the save.
                        If IsOk Then
                            ' Both records are passed in, filled or not, together with the report
                            ' grid and the output grid. The returned Boolean decides whether the
                            ' later steps run.
                            IsOk = Mod_Query.Add_Call_Extension_Dmv(Old_Dmv_Parameters, New_Dmv_Parameters, Me.Dwg_Ramal_Ligacao_Laudo_Dmv, Me.Dwg_Ramal_Ligacao_Saida_Dmv)
                        End If

                        ' The group move runs only after a successful save, only for a swap, and
                        ' only when the old line serves more than one consumer unit.
                        If IsOk AndAlso
                           CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc_Old.Text), Me.Txt_Qtd_Uc_Old.Text, 0)) > 1 AndAlso
                           .Rule_Mov = CO_Rule_Mov_Eq_Replace Then

                            ' Atualiza a Unidade Consumidora(Mover a dependência para o novo ramal de ligação).
                            IsOk = Mod_Query.Upd_Un_Consumer_Group_Call_Extension(CDbl(Me.Txt_Id_Ramal_Ligacao_Old.Text), CDbl(Me.Txt_Id_Ramal_Ligacao_New.Text))
                        End If

                        If IsOk Then

                            ' The nested IIf chooses the word for the message: the install rule
                            ' gives "instalação", the remove rule gives "retirada", and any other
                            ' rule gives "troca".
                            MessageBox.Show("Processo de " & IIf(.Rule_Mov = CO_Rule_Mov_Eq_Install,
                                                                  "instalação",
                                                                  IIf(.Rule_Mov = CO_Rule_Mov_Eq_Remove,
                                                                      "retirada",
                                                                      "troca")) & ", realizada com sucesso!",
                                            Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' The owner is recognised by comparing its form Name with the
                            ' consumer-unit form's type name, so the refresh only runs when the
                            ' two match.
                            If Me.Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                                ' Late-bound calls pass the new line's id, abbreviation and
                                ' description to the owner, then call its update method with True.
                                ' A missing method or wrong argument count throws at run time.
                                CallByName(Me.Owner, "Upd_Id_Ramal_Ligacao", CallType.Method, Me.Txt_Id_Ramal_Ligacao_New.Text, Me.Txt_Sg_Ramal_Ligacao_New.Text, Me.Txt_Ds_Ramal_Ligacao_New.Text)
                                CallByName(Me.Owner, CO_Method_Un_Consumer_Update_Call_Extension, CallType.Method, True)
                            End If

                            ' Closes the form by clicking the close button in code, so whatever
                            ' that button's handler does also runs after a successful save.
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        Else
                            ' Reached when the save failed, when the group move failed, or when
                            ' any confirmation was answered No. All three cases show the same
                            ' failure message.
                            MessageBox.Show("Processo de " & IIf(.Rule_Mov = CO_Rule_Mov_Eq_Install,
                                                                  "instalação",
                                                                  IIf(.Rule_Mov = CO_Rule_Mov_Eq_Remove,
                                                                      "retirada",
                                                                      "troca")) & ", não foi bem sucedido!",
                                            Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If

                    End With

                Else
                    ' Without a positive asset Id the save is refused, and focus moves to the main
                    ' tab's asset box so the user can pick a period.
                    MessageBox.Show("Não foi selecionado o período do patrimônio!",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Principal
                    Me.Txt_Id_Pat.Select()
                End If

            Else
                ' Shown when the analysis text box is not empty. The user is taken to the
                ' validation tab, where that text is shown.
                MessageBox.Show("Existe inconsistências a serem resolvidas!",
                                Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Validacao
            End If

        Catch ex As Exception
            ' When the shared ADODB connection has recorded errors, the last one in its Errors
            ' collection is shown in place of the .NET exception message.
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description,
                                            Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Used when the connection has no errors recorded, for example for a CDate
                    ' conversion failure or a failed late-bound call to the owner form.
                    MessageBox.Show("Erro: " & ex.Message,
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try
    End Sub
End Class
