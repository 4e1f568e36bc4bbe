' Prepares this movement form for one of two movement rules, install or remove, and fills it from
' database views. Turn_On_Off resets the old and new patrimony-detail boxes and then reads
' icls_Parameters_Forms.Rule_Mov. It loads the fixed meter and call extension values, then uses
' four toggle routines to unlock either the warehouse output sections (install) or the report
' sections (remove) and to reset the other pair. Localizar_Sub_Tabelas sends each table lookup to
' a Search_ routine. Those routines fill controls from views and end in Search_Patrimony_Region,
' which runs only when Txt_Id_Pat and Txt_Id_Regiao both hold positive numbers.
Imports Falcon_Dic.Mod_Search_Setting
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Hand

Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the patrimony-detail boxes on both sides, then fills the form for the current rule.
    ''' The caption suffix is appended rather than assigned, so each call adds it to Text again.
    ''' </summary>
    Private Sub Turn_On_Off()
        Txt_Id_Pat_Det_Old.Text = "0"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Clear()
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Clear()
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Clear()
        Txt_Id_Pat_Det_New.Text = "0"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Clear()
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Clear()
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Clear()

        With icls_Parameters_Forms
            ' When icls_Parameters_Forms is Nothing, or Rule_Mov matches neither case, only the
            ' resets above take effect and every other control stays as it was.
            If Not IsNothing(icls_Parameters_Forms) Then
                Select Case .Rule_Mov
                    ' Install: the meter comes fixed from the _New parameters and is read-only.
                    ' The call extension starts at id "0" and stays editable with its locate and
                    ' register buttons enabled, so one can be chosen. The scrap checkboxes are
                    ' hidden and unchecked.
                    Case CO_Rule_Mov_Eq_Install
                        Text = Text + " - Instalação"
                        Chk_Sucata_Eq_Medidor.Enabled = False
                        Chk_Sucata_Eq_Medidor.Visible = False
                        Chk_Sucata_Eq_Medidor.Checked = False
                        Chk_Sucata_Ramal_Ligacao.Enabled = False
                        Chk_Sucata_Ramal_Ligacao.Visible = False
                        Chk_Sucata_Ramal_Ligacao.Checked = False
                        Txt_Id_Ramal_Ligacao.Text = "0"
                        Txt_Id_Ramal_Ligacao.ReadOnly = False
                        Txt_Id_Ramal_Ligacao.TabStop = True
                        Txt_Sg_Ramal_Ligacao.Clear()
                        Txt_Ds_Ramal_Ligacao.Clear()
                        Btn_Localiza_Ramal_Ligacao.Enabled = True
                        Btn_Cadastro_Ramal_Ligacao.Enabled = True
                        Txt_Id_Eq_Medidor.Text = .Id_Eq_Meterage_New
                        Txt_Id_Eq_Medidor.ReadOnly = True
                        Txt_Id_Eq_Medidor.TabStop = False
                        ' IIf evaluates both branches and returns Object, so a Nothing value
                        ' becomes an empty string here instead of reaching the TextBox.
                        Txt_Sg_Eq_Medidor.Text = IIf(Not IsNothing(.Sg_Eq_Meterage_New), .Sg_Eq_Meterage_New, "")
                        Txt_Ds_Eq_Medidor.Text = IIf(Not IsNothing(.Ds_Eq_Meterage_New), .Ds_Eq_Meterage_New, "")
                        ' Install unlocks the output sections and switches off the report
                        ' sections, which also resets their contents.
                        Call Call_Extension_Out_Turn_On_Off(True)
                        Call Eq_Meterage_Out_Turn_On_Off(True)
                        Call Call_Extension_Report_Turn_On_Off(False)
                        Call Eq_Meterage_Report_Turn_On_Off(False)
                    ' Remove: both the call extension and the meter are loaded from the _Old
                    ' parameters and locked, with the locate and register buttons disabled. The
                    ' scrap checkboxes are shown and enabled, but their Checked state is left
                    ' untouched.
                    Case CO_Rule_Mov_Eq_Remove
                        Text = Text + " - Retirada / Desativação"
                        Chk_Sucata_Eq_Medidor.Enabled = True
                        Chk_Sucata_Eq_Medidor.Visible = True
                        Chk_Sucata_Ramal_Ligacao.Enabled = True
                        Chk_Sucata_Ramal_Ligacao.Visible = True
                        Txt_Id_Ramal_Ligacao.Text = .Id_Call_Extension_Old
                        Txt_Id_Ramal_Ligacao.ReadOnly = True
                        Txt_Id_Ramal_Ligacao.TabStop = False
                        Txt_Sg_Ramal_Ligacao.Text = IIf(Not IsNothing(.Sg_Call_Extension_Old), .Sg_Call_Extension_Old, "")
                        Txt_Ds_Ramal_Ligacao.Text = IIf(Not IsNothing(.Ds_Call_Extension_Old), .Ds_Call_Extension_Old, "")
                        Btn_Localiza_Ramal_Ligacao.Enabled = False
                        Btn_Cadastro_Ramal_Ligacao.Enabled = False
                        Txt_Id_Eq_Medidor.Text = .Id_Eq_Meterage_Old
                        Txt_Id_Eq_Medidor.ReadOnly = True
                        Txt_Id_Eq_Medidor.TabStop = False
                        Txt_Sg_Eq_Medidor.Text = IIf(Not IsNothing(.Sg_Eq_Meterage_Old), .Sg_Eq_Meterage_Old, "")
                        Txt_Ds_Eq_Medidor.Text = IIf(Not IsNothing(.Ds_Eq_Meterage_Old), .Ds_Eq_Meterage_Old, "")
                        ' The mirror of the install branch: output sections are reset and locked,
                        ' report sections are unlocked.
                        Call Call_Extension_Out_Turn_On_Off(False)
                        Call Eq_Meterage_Out_Turn_On_Off(False)
                        Call Call_Extension_Report_Turn_On_Off(True)
                        Call Eq_Meterage_Report_Turn_On_Off(True)
                End Select
            End If
        End With
    End Sub

    ''' <summary>
    ''' Passing False resets every report field for the call extension to its default and disables
    ''' its four buttons. Passing True only unlocks the id box and buttons and leaves existing text
    ''' untouched, so switching on never clears anything.
    ''' </summary>
    Private Sub Call_Extension_Report_Turn_On_Off(ByVal Turn_Mode As Boolean)
        If Not Turn_Mode Then
            Txt_Ramal_Ligacao_Id_Laudo_Almox.Text = "0"
            Txt_Ramal_Ligacao_Id_Laudo_Almox.ReadOnly = True
            Txt_Ramal_Ligacao_Id_Laudo_Almox.TabStop = False
            Txt_Ramal_Ligacao_Ds_Laudo_Almox.Clear()
            Txt_Ramal_Ligacao_Data_Laudo_Almox.Clear()
            Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox.Clear()
            Txt_Ramal_Ligacao_Ordem_Laudo_Almox.Clear()
            Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox.Clear()
            Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox.Clear()
            Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox.Text = "0"
            ' Defaults are written as text with a comma decimal separator: two decimals for metres
            ' and five for kilos.
            Txt_Ramal_Ligacao_Laudo_Total_Metros.Text = "0,00"
            Txt_Ramal_Ligacao_Laudo_Total_Quilos.Text = "0,00000"
            Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Enabled = False
            Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Enabled = False
            Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Enabled = False
            Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Enabled = False
        Else
            Txt_Ramal_Ligacao_Id_Laudo_Almox.ReadOnly = False
            Txt_Ramal_Ligacao_Id_Laudo_Almox.TabStop = True
            Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Enabled = True
            Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Enabled = True
            Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Enabled = True
            Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same on/off pattern as the report toggle, applied to the call extension's warehouse output
    ''' fields and its three buttons.
    ''' </summary>
    Private Sub Call_Extension_Out_Turn_On_Off(ByVal Turn_Mode As Boolean)
        If Not Turn_Mode Then
            Txt_Ramal_Ligacao_Id_Saida_Almox.Text = "0"
            Txt_Ramal_Ligacao_Id_Saida_Almox.ReadOnly = True
            Txt_Ramal_Ligacao_Id_Saida_Almox.TabStop = False
            Txt_Ramal_Ligacao_Ds_Saida_Almox.Clear()
            Txt_Ramal_Ligacao_Data_Requisicao_Almox.Clear()
            Txt_Ramal_Ligacao_Data_Saida_Almox.Clear()
            Txt_Ramal_Ligacao_Ordem_Saida_Almox.Clear()
            Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Clear()
            Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Clear()
            Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Text = "0"
            Txt_Ramal_Ligacao_Saida_Total_Metros.Text = "0,00"
            Txt_Ramal_Ligacao_Saida_Total_Quilos.Text = "0,00000"
            Btn_Ramal_Ligacao_Localiza_Outra_Saida.Enabled = False
            Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Enabled = False
            Btn_Remove_Ramal_Ligacao_Saida_Dmv.Enabled = False
        Else
            Txt_Ramal_Ligacao_Id_Saida_Almox.ReadOnly = False
            Txt_Ramal_Ligacao_Id_Saida_Almox.TabStop = True
            Btn_Ramal_Ligacao_Localiza_Outra_Saida.Enabled = True
            Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Enabled = True
            Btn_Remove_Ramal_Ligacao_Saida_Dmv.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Report toggle for the meter. It has no metre or kilo totals, and False disables only the
    ''' single locate button.
    ''' </summary>
    Private Sub Eq_Meterage_Report_Turn_On_Off(ByVal Turn_Mode As Boolean)
        If Not Turn_Mode Then
            Txt_Eq_Medidor_Id_Laudo_Almox.Text = "0"
            Txt_Eq_Medidor_Id_Laudo_Almox.ReadOnly = True
            Txt_Eq_Medidor_Id_Laudo_Almox.TabStop = False
            Txt_Eq_Medidor_Ds_Laudo_Almox.Clear()
            Txt_Eq_Medidor_Data_Laudo_Almox.Clear()
            Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox.Clear()
            Txt_Eq_Medidor_Ordem_Laudo_Almox.Clear()
            Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox.Clear()
            Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox.Clear()
            Txt_Eq_Medidor_Id_Ordem_Laudo_Almox.Text = "0"
            Btn_Eq_Medidor_Localiza_Outro_Laudo.Enabled = False
        Else
            Txt_Eq_Medidor_Id_Laudo_Almox.ReadOnly = False
            Txt_Eq_Medidor_Id_Laudo_Almox.TabStop = True
            Btn_Eq_Medidor_Localiza_Outro_Laudo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Output toggle for the meter, following the same pattern. False resets the id and order boxes
    ''' to "0" and clears the text fields.
    ''' </summary>
    Private Sub Eq_Meterage_Out_Turn_On_Off(ByVal Turn_Mode As Boolean)
        If Not Turn_Mode Then
            Txt_Eq_Medidor_Id_Saida_Almox.Text = "0"
            Txt_Eq_Medidor_Id_Saida_Almox.ReadOnly = True
            Txt_Eq_Medidor_Id_Saida_Almox.TabStop = False
            Txt_Eq_Medidor_Ds_Saida_Almox.Clear()
            Txt_Eq_Medidor_Data_Requisicao_Almox.Clear()
            Txt_Eq_Medidor_Data_Saida_Almox.Clear()
            Txt_Eq_Medidor_Ordem_Saida_Almox.Clear()
            Txt_Eq_Medidor_Sub_Ordem_Saida_Almox.Clear()
            Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox.Clear()
            Txt_Eq_Medidor_Id_Ordem_Saida_Almox.Text = "0"
            Btn_Eq_Medidor_Localiza_Outra_Saida.Enabled = False
        Else
            Txt_Eq_Medidor_Id_Saida_Almox.ReadOnly = False
            Txt_Eq_Medidor_Id_Saida_Almox.TabStop = True
            Btn_Eq_Medidor_Localiza_Outra_Saida.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Routes an on/off request to the call extension section that the current rule uses: output on
    ''' install, report on remove. It does nothing when the parameters are Nothing or the rule is
    ''' neither.
    ''' </summary>
    Private Sub Call_Extension_Turn_Mode(ByVal Turn_Mode As Boolean)
        If Not IsNothing(icls_Parameters_Forms) Then
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                Call Call_Extension_Out_Turn_On_Off(Turn_Mode)
            ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                Call Call_Extension_Report_Turn_On_Off(Turn_Mode)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same routing as Call_Extension_Turn_Mode, applied to the meter sections.
    ''' </summary>
    Private Sub Chk_Eq_Meterage_Turn_Mode(ByVal Turn_Mode As Boolean)
        If Not IsNothing(icls_Parameters_Forms) Then
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                Call Eq_Meterage_Out_Turn_On_Off(Turn_Mode)
            ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                Call Eq_Meterage_Report_Turn_On_Off(Turn_Mode)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks a search by table name. Backticks are stripped for every comparison except the
    ''' CO_Table_Pat one, which compares the raw name. Id is used only by the movement-reason and
    ''' patrimony branches. Any exception is shown in a message box and not rethrown.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Try

            If Table_Name.Replace("`", "") = CO_Table_Un_Consumidor Then
                Call Search_Unity_Consumer()
            ElseIf Table_Name.Replace("`", "") = CO_Table_Ramal_Ligacao Then
                Call Search_Call_Extension()
            ElseIf Table_Name.Replace("`", "") = CO_Table_Eq_Medidor Then
                Call Search_Eq_Meterage()
            ElseIf Table_Name.Replace("`", "") = CO_Table_Tipo_Motivo_Movimento Then
                ' Frm_Sub ends up referencing this form itself, so the rename below changes
                ' Me.Name. For example, "Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv" becomes
                ' "Frm_Movimento_Ramal_Ligacao_Dmv", and Get_Control_Fields_Sub_Tables receives
                ' that name. Setting Frm_Sub to Nothing afterwards does not undo it.
                Dim Frm_Sub As New Form
                Frm_Sub = Me
                Frm_Sub.Name = Me.Name.Replace("_Eq_Medidor", "")
                Call Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Frm_Sub, Table_Name.Replace("`", ""),
                                                                                            True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)
                Frm_Sub = Nothing
            ElseIf Table_Name = CO_Table_Pat Then
                ' Date.MinValue is passed with the given Id. The region lookup follows only if
                ' Set_Pat_Id leaves a positive number in Txt_Id_Pat.
                Call Set_Pat_Id(Me, Date.MinValue, True, Id, 0)
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                    Call Search_Patrimony_Region()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Non-numeric or zero text counts as 0, so the lookup is skipped. Otherwise the
    ''' Gbx_Un_Consumidor fields are filled from the view, and the three dates are read by separate
    ''' queries on the same id.
    ''' </summary>
    Public Sub Search_Unity_Consumer()
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)) > 0 Then
            Call Search_Sub_Table(Me, Get_Fields_Control(Gbx_Un_Consumidor, CO_View_Un_Consumidor, SS_All, "", False), CO_View_Un_Consumidor,
                                  "`id` = " & Convert.ToDouble(Txt_Id_Un_Consumidor.Text), "")
            Txt_Dt_Conexao.Text = Get_Value_Field_Table("`dt_conexao`", CO_View_Un_Consumidor, "`id` = " & Txt_Id_Un_Consumidor.Text,
                                                            "", Integracao.BD_Falcon, False, True)
            Txt_Dt_Desligamento.Text = Get_Value_Field_Table("`dt_desligamento`", CO_View_Un_Consumidor, "`id` = " & Txt_Id_Un_Consumidor.Text,
                                                            "", Integracao.BD_Falcon, False, True)
            Txt_Dt_Desativacao.Text = Get_Value_Field_Table("`dt_desativacao`", CO_View_Un_Consumidor, "`id` = " & Txt_Id_Un_Consumidor.Text,
                                                            "", Integracao.BD_Falcon, False, True)
        End If
    End Sub

    ''' <summary>
    ''' Fills the meter data tab and its install and retired dates from the meter view. The
    ''' patrimony region is refreshed only if a patrimony id is already present.
    ''' </summary>
    Public Sub Search_Eq_Meterage()
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
            Call Search_Sub_Table(Me, Get_Fields_Control(Tcl_Eq_Medidor_Tpg_Dados, CO_View_Eq_Medidor, SS_All, "", False), CO_View_Eq_Medidor,
                                  "`id` = " & Convert.ToDouble(Txt_Id_Eq_Medidor.Text), "")
            Txt_Eq_Medidor_Dt_Instalacao.Text = Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Medidor, "`id` = " & Txt_Id_Eq_Medidor.Text,
                                                            "", Integracao.BD_Falcon, False, True)
            Txt_Eq_Medidor_Dt_Retirado.Text = Get_Value_Field_Table("`dt_retirado`", CO_View_Eq_Medidor, "`id` = " & Txt_Id_Eq_Medidor.Text,
                                                            "", Integracao.BD_Falcon, False, True)
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Call Search_Patrimony_Region()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the call extension record, counts its consumer units and reads its dates. It then
    ''' refreshes the patrimony region and recomputes totals for the current rule.
    ''' </summary>
    Public Sub Search_Call_Extension()
        If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
            Call Search_Sub_Table(Me, Get_Fields_Control(Tcl_Ramal_Ligacao_Tpg_Dados, CO_View_Ramal_Ligacao, SS_All, "", False), CO_View_Ramal_Ligacao,
                                  "`id` = " & Convert.ToDouble(Txt_Id_Ramal_Ligacao.Text), "")
            ' The count runs on the consumer-unit table name with backticks removed and "_dlo"
            ' appended, filtered by the call extension id column.
            Txt_Qtd_Uc.Text = Get_Count_Registry_Table(CO_Table_Un_Consumidor.Replace("`", "") & "_dlo", CO_Column_Id_Ramal_Ligacao & " = " &
                                                       Convert.ToDouble(Txt_Id_Ramal_Ligacao.Text), Integracao.BD_Falcon)
            Txt_Ramal_Ligacao_Dt_Instalacao.Text = Get_Value_Field_Table("`dt_instalacao`", CO_View_Ramal_Ligacao, "`id` = " & Txt_Id_Ramal_Ligacao.Text,
                                                        "", Integracao.BD_Falcon, False, True)
            Txt_Ramal_Ligacao_Dt_Retirado.Text = Get_Value_Field_Table("`dt_retirado`", CO_View_Ramal_Ligacao, "`id` = " & Txt_Id_Ramal_Ligacao.Text,
                                                        "", Integracao.BD_Falcon, False, True)
            ' Acronym and description are fetched only when blank, so values placed by Turn_On_Off
            ' from the _Old parameters on remove are kept.
            If Txt_Sg_Ramal_Ligacao.Text.Trim.Length = 0 Then Txt_Sg_Ramal_Ligacao.Text =
                    Get_Value_Field_Table("`sigla`", CO_View_Ramal_Ligacao, "`id` = " & Txt_Id_Ramal_Ligacao.Text, "", Integracao.BD_Falcon, False, True)
            If Txt_Ds_Ramal_Ligacao.Text.Trim.Length = 0 Then Txt_Ds_Ramal_Ligacao.Text =
                    Get_Value_Field_Table("`descricao`", CO_View_Ramal_Ligacao, "`id` = " & Txt_Id_Ramal_Ligacao.Text, "", Integracao.BD_Falcon, False, True)
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Call Search_Patrimony_Region()
            End If
            ' Remove totals the retired amounts and install totals the installed amounts. Any
            ' other rule computes neither.
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                Call Totalize_Retired()
            ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                Call Totalize_Install()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The patrimony id is resolved only while Txt_Id_Pat is editable. A positive id sets its
    ''' period, and anything else sets an id from the movement date with 1 as the last argument. The
    ''' region lookup runs afterwards in every case, including when the box is read-only.
    ''' </summary>
    Private Sub Search_Patrimony()
        If Not Txt_Id_Pat.ReadOnly Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Call Set_Pat_Period(Me, CDbl(Txt_Id_Pat.Text), True, False)
            Else
                Call Set_Pat_Id(Me, Dtp_Dt_Movimento.Value, True, 0, 1)
            End If
        End If
        Call Search_Patrimony_Region()
    End Sub

    ''' <summary>
    ''' Both ids must parse as positive numbers, which also keeps the CDbl and CLng conversions
    ''' below from failing. Install passes "ODI" with "New" and remove passes "ODD" with "Old",
    ''' matching the _New and _Old patrimony-detail boxes that Turn_On_Off resets.
    ''' </summary>
    Private Sub Search_Patrimony_Region()
        If Not IsNothing(icls_Parameters_Forms) Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso
                CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then
                If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                    Call Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao.Text), Dtp_Dt_Movimento.Value, "ODI", "New")
                ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                    Call Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao.Text), Dtp_Dt_Movimento.Value, "ODD", "Old")
                End If
            End If
        End If
    End Sub

End Class
