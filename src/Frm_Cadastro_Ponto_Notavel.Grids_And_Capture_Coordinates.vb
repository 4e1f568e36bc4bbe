' Handles the notable-point form's dependent data: sub-table lookups, the related grids,
' coordinate capture through the owner form, and the replace/remove movement dialogs.
' Localizar_Ponto_Notavel_Old looks up the main record first and fills the characteristic fields
' and four grids only when Search returns 1. The structures grid then reloads the
' material-characteristic grid. Capture runs in two steps that share the Clas_Objetos capture
' fields: Execute_Capture stores the clicked button and its current coordinates, then
' Capture_NoX_NoY writes the captured values back into the boxes that match that stored button.
Imports Falcon_Sys.Mod_Access

Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Criterios
Imports Falcon_Dic.Mod_Forms
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Dic.Mod_Control
Imports Falcon_Dic.Mod_Sub_Tables
Imports Falcon_Dic.Mod_Validations
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Patrimony

Partial Public Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the fields bound to a sub-table after a lookup by Id. Backticks are stripped from
    ''' Table_Name before it is used as a field-map key. Address (CEP) tables take a separate branch
    ''' that uses "cep_"-prefixed keys.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Dim str_other_simbology As String = String.Empty

        If Not Clas_Objetos.Valid_Table_Cep(Table_Name) Then
            Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")))

            ' Once the characteristic sub-table is loaded, its detail fields are filled from
            ' Txt_Id_Caracteristica.
            If Table_Name.ToLower = Clas_Objetos.CO_Table_Caracteristica Then
                Load_Dados_Caracteristica()
            End If

            ' A change to type, situation or characteristic can change the symbology file, so it
            ' is recomputed from four ids. Any box whose text is not numeric counts as 0, and the
            ' situation id is first turned into a symbology type.
            If Table_Name.ToLower = Clas_Objetos.CO_Table_Tipo_Ponto_Notavel Or
              Table_Name.ToLower = Clas_Objetos.CO_Table_Situacao_Ponto_Notavel Or
              Table_Name.ToLower = Clas_Objetos.CO_Table_Caracteristica Then
                str_other_simbology = Get_Simbology_File_Notable_Point(CLng(IIf(IsNumeric(Txt_Id_Tipo_Ponto_Notavel.Text), Txt_Id_Tipo_Ponto_Notavel.Text, 0)),
                                                                       CLng(IIf(IsNumeric(Txt_Id_Estrutura_Tipo.Text), Txt_Id_Estrutura_Tipo.Text, 0)),
                                                                       CLng(IIf(IsNumeric(Txt_Id_Estrutura_Material.Text), Txt_Id_Estrutura_Material.Text, 0)),
                                                                       Clas_Objetos.Get_Type_Simbology_Notable_Point(CLng(IIf(IsNumeric(Txt_Id_Situacao_Ponto_Notavel.Text), Txt_Id_Situacao_Ponto_Notavel.Text, 0))))

                ' The box is overwritten only when the values differ after ignoring case and
                ' surrounding spaces. For example, "Abc.dwg " against "abc.dwg" keeps the text the
                ' user sees.
                If str_other_simbology.Trim.ToLower <> Txt_Arquivo_Simbologia.Text.Trim.ToLower Then
                    Txt_Arquivo_Simbologia.Text = str_other_simbology
                End If
            End If
        Else
            ' In the address branch, the field-map key is lower-cased, but the criterion key and
            ' the clear-fields key below keep the original case.
            Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, "cep_" & Table_Name.Replace("`", "").ToString.ToLower), Clas_Objetos.Get_Criterion_Query_Address(Me, "cep_" & Table_Name.Replace("`", "")))

            ' After the address lookup, the address fields for that table are cleared and the
            ' address enable state is reset.
            Clas_Objetos.Set_Clear_Fields_Address(Me, "cep_" & Table_Name.Replace("`", ""))
            Clas_Objetos.Set_Enable_Clear_Address(Me)
        End If
    End Sub
    ''' <summary>
    ''' Id only chooses the branch and is passed on. Both branches build the grid criterion from the
    ''' form's state through Get_Criterion_Sub_Table_Dependecy. When Id is 0 and idbl_ctrl_ids is
    ''' not positive, the grid is left as it was.
    ''' </summary>
    Public Sub Load_Dwg_Dwg_Ponto_Notavel_Estruturas(Optional ByVal Id As Double = 0)
        Dim str_criterion As String = String.Empty

        If Id > 0 Then
            str_criterion = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Estruturas.Name))

            Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Estruturas.Name), New DataGridView() {Dwg_Ponto_Notavel_Estruturas}, str_criterion)

            ' Reloading the structures grid also reloads the material-characteristic grid, which
            ' depends on it.
            Load_Dwg_Dwg_Pn_Estruturas_Mat_Car(Id)
        Else
            If idbl_ctrl_ids > 0 Then
                Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Estruturas.Name), New DataGridView() {Dwg_Ponto_Notavel_Estruturas}, Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Estruturas.Name)))

                ' No Id is passed here, so the material-characteristic grid falls back to the id
                ' in Txt_Id.
                Load_Dwg_Dwg_Pn_Estruturas_Mat_Car()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same Id-or-idbl_ctrl_ids pattern as the structures grid, with no cascade.
    ''' </summary>
    Public Sub Load_Dwg_Dwg_Ponto_Notavel_Usu_Mutuo(Optional ByVal Id As Double = 0)
        Dim str_criterion As String = String.Empty

        If Id > 0 Then
            str_criterion = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Usuo_Mutuo.Name))

            Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Usuo_Mutuo.Name), New DataGridView() {Dwg_Ponto_Notavel_Usuo_Mutuo}, str_criterion)
        Else
            If idbl_ctrl_ids > 0 Then
                Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Usuo_Mutuo.Name), New DataGridView() {Dwg_Ponto_Notavel_Usuo_Mutuo}, Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Usuo_Mutuo.Name)))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pattern as the mutual-use grid, for the protections grid.
    ''' </summary>
    Public Sub Load_Dwg_Dwg_Ponto_Notavel_Protecoes(Optional ByVal Id As Double = 0)
        Dim str_criterion As String = String.Empty

        If Id > 0 Then
            str_criterion = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Protecoes.Name))

            Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Protecoes.Name), New DataGridView() {Dwg_Ponto_Notavel_Protecoes}, str_criterion)
        Else
            If idbl_ctrl_ids > 0 Then
                Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Protecoes.Name), New DataGridView() {Dwg_Ponto_Notavel_Protecoes}, Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Protecoes.Name)))
            End If
        End If
    End Sub
    ''' <summary>
    ''' The criterion combines the characteristic id with the notable-point id. That id is the Id
    ''' argument when it is positive; otherwise it is taken from Txt_Id. For example, Id 0 with
    ''' Txt_Id "57" gives 57, and a non-numeric Txt_Id gives 0.
    ''' </summary>
    Private Sub Load_Dwg_Dwg_Pn_Estruturas_Mat_Car(Optional ByVal Id As Double = 0)
        If Id > 0 Then
            Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Pn_Estruturas_Mat_Car.Name), New DataGridView() {Dwg_Pn_Estruturas_Mat_Car},
                                         Clas_Objetos.CO_Criterion_Notable_Point_Structure_Material_Character(CLng(IIf(IsNumeric(Txt_Id_Caracteristica.Text), Txt_Id_Caracteristica.Text, 0)), CLng(Id)))
        Else
            If idbl_ctrl_ids > 0 Then
                Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Pn_Estruturas_Mat_Car.Name), New DataGridView() {Dwg_Pn_Estruturas_Mat_Car},
                                             Clas_Objetos.CO_Criterion_Notable_Point_Structure_Material_Character(CLng(IIf(IsNumeric(Txt_Id_Caracteristica.Text), Txt_Id_Caracteristica.Text, 0)),
                                                                                                         CLng(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pattern as the other grids, but passes an empty string and False as the extra
    ''' load arguments.
    ''' </summary>
    Private Sub Load_Dwg_Dwg_Ponto_Notavel_Rel(Optional ByVal Id As Double = 0)
        Dim str_criterion As String = String.Empty

        If Id > 0 Then
            str_criterion = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Rel.Name))

            Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Rel.Name), New DataGridView() {Dwg_Ponto_Notavel_Rel}, str_criterion, "", False)
        Else
            If idbl_ctrl_ids > 0 Then
                Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Ponto_Notavel_Rel.Name), New DataGridView() {Dwg_Ponto_Notavel_Rel}, Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Ponto_Notavel_Rel.Name)), "", False)
            End If
        End If
    End Sub
    Private Sub Load_Dados_Caracteristica()
        ' An empty or non-numeric characteristic id skips the lookup, so the characteristic fields
        ' keep their old values.
        If IsNumeric(Txt_Id_Caracteristica.Text) Then
            Search_Sub_Table(Me, Clas_Objetos.Get_Fields_Control(Me.Tcl_Dados_Tpg_Caracteristica, CO_Table_Caracteristica), CO_Table_Caracteristica, "`id` = " & Convert.ToDouble(Txt_Id_Caracteristica.Text))
        End If
    End Sub

    ''' <summary>
    ''' int_way starts at -1, so an Id of 0 or less never searches. Only a result of 1 loads the
    ''' characteristic and the four grids; 0 or -1 leaves them untouched.
    ''' </summary>
    Public Sub Localizar_Ponto_Notavel_Old(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_way As Integer = -1

        ' ibln_control_search is false while the search runs and is set back to true only at the
        ' end of the method.
        ibln_control_search = False

        If Id > 0 Then
            ' The view name is used when one is set; otherwise the table name is used.
            int_way = Search(Me, ictrl_Fields_Control_Search, IIf(Me.istr_view_name.Trim.Length = 0, Me.istr_table_name, Me.istr_view_name), Id, , Navigate_Type)
        End If

        If int_way > -1 Then
            If int_way = 1 Then
                Load_Dados_Caracteristica()
                Load_Dwg_Dwg_Ponto_Notavel_Estruturas(Id)
                Load_Dwg_Dwg_Ponto_Notavel_Usu_Mutuo(Id)
                Load_Dwg_Dwg_Ponto_Notavel_Protecoes(Id)
                Load_Dwg_Dwg_Ponto_Notavel_Rel(Id)
            End If
        End If

        ibln_control_search = True
    End Sub

    ''' <summary>
    ''' Opens the record for the selected structure row. A DataGridView named "Dwg_Pn_Estruturas" is
    ''' created here and passed to Call_Form along with the call settings. A non-numeric
    ''' id_pn_estruturas becomes 0, and the criterion "1=1" puts no owner filter on the call.
    ''' </summary>
    Private Sub Dwg_Ponto_Notavel_Estruturas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Ponto_Notavel_Estruturas.CellDoubleClick
        Dim str_call_type As Call_Forms = New Call_Forms
        Dim Dwg_Pn_Estruturas As DataGridView = New DataGridView With {.Name = "Dwg_Pn_Estruturas"}

        If sender.Rows.Count > 0 Then
            If sender.SelectedRows.Count > 0 Then
                str_call_type.Id = Convert.ToDouble(IIf(IsNumeric(sender.SelectedRows(0).Cells("id_pn_estruturas").Value.ToString), sender.SelectedRows(0).Cells("id_pn_estruturas").Value.ToString, 0))

                str_call_type.Criterion_Owner = "1=1"
                Call_Form(Me, Dwg_Pn_Estruturas, str_call_type)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records which button started the capture, the layer and the search method in shared
    ''' Clas_Objetos fields. Capture_NoX_NoY later reads these same fields.
    ''' </summary>
    Private Sub Execute_Capture(Btn_Action As Button)
        Clas_Objetos.Captura_Button_Owner = Btn_Action
        Clas_Objetos.Captura_Camada = Clas_Objetos.Layer_Index.Layer_Ponto_Notavel
        Clas_Objetos.Call_Method = CO_Method_Call_Search_Ponto_Cartesiano

        ' Buttons are matched by Name. A button other than the three known ones leaves the
        ' previous Captura_NoX and Captura_NoY values unchanged.
        If Captura_Button_Owner.Name = Btn_No_Real.Name Then
            Clas_Objetos.Captura_NoX = IIf(IsNumeric(Txt_R_Nox.Text), Txt_R_Nox.Text, 0)
            Clas_Objetos.Captura_NoY = IIf(IsNumeric(Txt_R_Noy.Text), Txt_R_Noy.Text, 0)
        ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
            Clas_Objetos.Captura_NoX = IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)
            Clas_Objetos.Captura_NoY = IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)
        ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
            Clas_Objetos.Captura_NoX = IIf(IsNumeric(Txt_T_Nox.Text), Txt_T_Nox.Text, 0)
            Clas_Objetos.Captura_NoY = IIf(IsNumeric(Txt_T_Noy.Text), Txt_T_Noy.Text, 0)
        End If

        ' Calls the owner form's method by name (late-bound), passing this form. When the form has
        ' no owner, nothing is plotted.
        If Not Owner Is Nothing Then
            CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
        End If
    End Sub
    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Real.Click, Btn_No_Texto.Click, Btn_No_Desenho.Click
        Execute_Capture(sender)
    End Sub
    ''' <summary>
    ''' Copies the captured coordinates into the text boxes of the button stored by Execute_Capture,
    ''' then formats them. If no button is stored, nothing changes.
    ''' </summary>
    Public Sub Capture_NoX_NoY()
        If Not Clas_Objetos.Captura_Button_Owner Is Nothing Then
            If Clas_Objetos.Captura_Button_Owner.Name = Btn_No_Real.Name Then
                Txt_R_Nox.Text = Clas_Objetos.Captura_NoX
                Txt_R_Noy.Text = Clas_Objetos.Captura_NoY

                Format_Number_Tag(Txt_R_Nox)
                Format_Number_Tag(Txt_R_Noy)
            ElseIf Clas_Objetos.Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                Txt_D_Nox.Text = Clas_Objetos.Captura_NoX
                Txt_D_Noy.Text = Clas_Objetos.Captura_NoY

                Format_Number_Tag(Txt_D_Nox)
                Format_Number_Tag(Txt_D_Noy)
            ElseIf Clas_Objetos.Captura_Button_Owner.Name = Btn_No_Texto.Name Then
                Txt_T_Nox.Text = Clas_Objetos.Captura_NoX
                Txt_T_Noy.Text = Clas_Objetos.Captura_NoY

                Format_Number_Tag(Txt_T_Nox)
                Format_Number_Tag(Txt_T_Noy)
            End If
        End If
    End Sub

    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' Refreshes the MCPSE field from the view name when one is set, otherwise from the table
        ' name.
        Set_Field_Mcpse(Me, IIf(Me.istr_view_name.Trim.Length > 0, Me.istr_view_name, Me.istr_table_name))

        ' A year of 1900 is treated as an empty date here. When only the installation date is set,
        ' it is copied into the immobilization date.
        If Me.Dtp_Dt_Imobilizacao.Value.Year = 1900 AndAlso Me.Dtp_Dt_Instalacao.Value.Year <> 1900 Then
            Me.Dtp_Dt_Imobilizacao.Value = Me.Dtp_Dt_Instalacao.Value
        End If
    End Sub

#Region " Ponpo Notavel - Dmv "
    ''' <summary>
    ''' Replaces the current notable point. Id 0 with Id_Old set to the current record is passed to
    ''' the modal movement dialog.
    ''' </summary>
    Private Sub Btn_Ponto_Notavel_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Ponto_Notavel_Dmv.Click
        Dim str_type_call As New Call_Forms

        str_type_call.Rule_Mov = CO_Rule_Mov_Pnt_Replace
        str_type_call.Id = 0
        str_type_call.Id_Old = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        If CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)) > 0 Then
            Call New Frm_Movimento_Ponto_Notavel_Dmv(str_type_call).ShowDialog(Me)

            ' Runs after the dialog closes, whatever the dialog's result. The record is then
            ' reloaded through Localizar.
            Create_Job_Notable_Point(Txt_Id.Text)

            Me.Localizar(Convert.ToDouble(Me.Txt_Id.Text), "")
        Else
            MessageBox.Show("Para realizar a troca de ponto notável é necessário selecionar ao menos um registro!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same flow as the replace button, but with the remove movement rule.
    ''' </summary>
    Private Sub Btn_Retirar_Ponto_Notavel_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Retirar_Ponto_Notavel_Dmv.Click
        Dim str_type_call As New Call_Forms

        str_type_call.Rule_Mov = CO_Rule_Mov_Pnt_Remove
        str_type_call.Id = 0
        str_type_call.Id_Old = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        If CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)) > 0 Then
            Call New Frm_Movimento_Ponto_Notavel_Dmv(str_type_call).ShowDialog(Me)

            Create_Job_Notable_Point(Txt_Id.Text)

            Me.Localizar(Convert.ToDouble(Me.Txt_Id.Text), "")
        Else
            MessageBox.Show("Para realizar a desativação do ponto notável é necessário selecionar ao menos um registro!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region

End Class
