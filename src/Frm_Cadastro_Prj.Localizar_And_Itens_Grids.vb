' Finds a project record by id and then fills five child grids with the project's active rows.
' Localizar runs the shared Search over the view or table and stores the found id in
' idbl_Ctrl_Ids. It then calls Load_Prj_Itens, which shows a wait dialog and runs each grid loader
' in a fixed order. Each loader builds a filter from the form's dependency criterion plus `ativo`
' = 1, and loads only when idbl_Ctrl_Ids or its Id_Project argument is positive.
' ibln_control_search is False while Localizar runs and is set back to True at its end.
Imports System.Security.Cryptography
Imports ADODB
Imports Falcon_Rel.CR_DataSet_Report

Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Dic.Mod_Msg
Imports Falcon_Dic.Mod_Criterios
Imports Falcon_Dic.Mod_Structure_Table

Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main

Imports Falcon_Sys.Mod_Auditoria
Imports Falcon_Sys.Mod_Security

Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Socket

Partial Public Class Frm_Cadastro_Prj
    Inherits System.Windows.Forms.Form



   
    ''' <summary>
    ''' Any Search result above -1 reaches the toolbar rule. A result of 1 stores the id and loads
    ''' the child grids. A result of 0 resets Txt_Id. A negative result touches neither the fields
    ''' nor the buttons.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Control_Search As Integer = -1

        ibln_control_search = False

        ' The view name wins when it has any non-blank text; a blank or all-spaces view name falls
        ' back to istr_Table_Name.
        int_Control_Search = Search(Me, _
                                    ICtrl_Fields_Control_Search, _
                                    IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                                    Id, _
                                    istr_Criterion_Owner, _
                                    Navigate_Type, _
                                    "", _
                                    False)


        If int_Control_Search > -1 Then


            If int_Control_Search = 1 Then


                ' Non-numeric text in Txt_Id gives 0 here. With 0 stored, the loaders skip their
                ' grids unless an Id_Project above 0 is passed, because their guard needs a
                ' positive value.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                ' The period is set only when Txt_Id_Pat is numeric and above 0. For example, "7"
                ' passes, while "" or "0" skips the call.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then Set_Pat_Period(Me, CDbl(Txt_Id_Pat.Text), True, False)

                Load_Prj_Itens()


            ElseIf int_Control_Search = 0 Then

                ' In a single-line If, both colon-separated statements run only when Txt_Id is
                ' enabled, so a disabled field is neither cleared nor focused.
                If Txt_Id.Enabled = True Then Txt_Id.Text = 0 : Txt_Id.Focus()

            End If

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If
        ' When an owner criterion is set, the id field is locked after every call, whatever the
        ' search returned.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub


    ''' <summary>
    ''' Backticks are stripped only for the control lookup. The raw Table_Name is what is passed to
    ''' Search_Sub_Table_Default and compared with CO_Table_Pat.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        Dim ICtrl_Fields_Control_Search() As System.Windows.Forms.Control

        ICtrl_Fields_Control_Search = Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, "")

        Search_Sub_Table_Default(Id, Table_Name, ICtrl_Fields_Control_Search, "", CO_Navigate_Broad, "", "", Nothing)

        If Table_Name = CO_Table_Pat Then

            Set_Pat_Period(Me, Id, True, False)

            ' Each picker is copied only when its text parses as a date; otherwise it keeps its
            ' earlier value.
            If IsDate(Txt_Dt_Inicio.Text) Then Dtp_Dt_Inicio.Value = CDate(Txt_Dt_Inicio.Text)
            If IsDate(Txt_Dt_Termino.Text) Then Dtp_Dt_Termino.Value = CDate(Txt_Dt_Termino.Text)

            ' Dtp_Dt_Prevista follows Dtp_Dt_Termino's value, so it also gets the earlier end date
            ' when Txt_Dt_Termino did not parse.
            Dtp_Dt_Prevista.Value = Dtp_Dt_Termino.Value

        End If

    End Sub


    Public Sub Insert_Prj_Tables_Dwg(ByRef DataGridView_Owner_New As DataGridView, _
                                     ByRef DataGridView_Owner_Old As DataGridView)

        With DataGridView_Owner_New

            If .Rows.Count > 0 Then

                For Each Row As System.Windows.Forms.DataGridViewRow In .Rows
                    With Row

                    End With
                Next

            End If

        End With

    End Sub


    ''' <summary>
    ''' Layout of the tab control is suspended while the five grids reload so that it is redone
    ''' once. The Finally block resumes layout and closes the wait dialog even when a loader throws.
    ''' </summary>
    Public Sub Load_Prj_Itens()

        Dim FRM_Aguarde As New Falcon_Sup.Frm_Aguarde("Aguarde carregando, " & _
                                                  Get_Table_Comment(istr_Table_Name, "").ToLower & _
                                                  ",...")

        If FRM_Aguarde IsNot Nothing Then

            FRM_Aguarde.Show(Me)

        End If

        Me.Tcl_Dados.SuspendLayout()

        Try
            Load_Prj_Ponto_Notavel()
            Load_Prj_Eq_Seccionador()
            Load_Prj_Segmento_Media_Tensao()
            Load_Prj_Eq_Transformador()
            Load_Prj_Segmento_Baixa_Tensao()

        Finally
            Me.Tcl_Dados.ResumeLayout()

            If FRM_Aguarde IsNot Nothing Then

                FRM_Aguarde.Close()

            End If
        End Try

        FRM_Aguarde = Nothing

    End Sub


    ''' <summary>
    ''' Id_Project only opens the guard and is not added to the filter. For example, a criterion of
    ''' "`id_prj` = 5" becomes "`id_prj` = 5 AND `ativo` = 1", and an empty criterion leaves just
    ''' "`ativo` = 1".
    ''' </summary>
    Public Sub Load_Prj_Ponto_Notavel(Optional ByVal Id_Project As Double = 0)

        Dim Cls_Sql As String = String.Empty

        Cls_Sql = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Prj_Ponto_Notavel.Name), True, True)

        Cls_Sql &= IIf(Cls_Sql.Trim.Length > 0, " AND ", "") & _
                     "`ativo` = 1"


        ' When both values are 0 or negative, nothing is loaded and the grid keeps whatever rows
        ' it already showed.
        If idbl_Ctrl_Ids > 0 Or Id_Project > 0 Then

            Call Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Prj_Ponto_Notavel.Name), _
                                              New DataGridView() {Dwg_Prj_Ponto_Notavel}, _
                                              Cls_Sql, "", False, Nothing, Integracao.BD_Falcon, False, Mod_Search_Setting.SS_Visible_Grid, False)

            Call Hidden_Columns_DataGridView(Dwg_Prj_Ponto_Notavel)

        End If

    End Sub


    ''' <summary>
    ''' Uses the same filter building and positive-id guard as Load_Prj_Ponto_Notavel, applied to
    ''' the seccionador grid.
    ''' </summary>
    Public Sub Load_Prj_Eq_Seccionador(Optional ByVal Id_Project As Double = 0)

        Dim Cls_Sql As String = String.Empty

        Cls_Sql = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Prj_Eq_Seccionador.Name), True, True)

        Cls_Sql &= IIf(Cls_Sql.Trim.Length > 0, " AND ", "") & _
                     "`ativo` = 1"


        If idbl_Ctrl_Ids > 0 Or Id_Project > 0 Then

            Call Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Prj_Eq_Seccionador.Name), _
                                              New DataGridView() {Dwg_Prj_Eq_Seccionador}, _
                                              Cls_Sql, "", False, Nothing, Integracao.BD_Falcon, False, Mod_Search_Setting.SS_Visible_Grid, False)

            Call Hidden_Columns_DataGridView(Dwg_Prj_Eq_Seccionador)

        End If

    End Sub


    ''' <summary>
    ''' Uses the same filter and guard pattern, applied to the medium-voltage segment grid.
    ''' </summary>
    Public Sub Load_Prj_Segmento_Media_Tensao(Optional ByVal Id_Project As Double = 0)

        Dim Cls_Sql As String = String.Empty

        Cls_Sql = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Prj_Segmento_Media_Tensao.Name), True, True)

        Cls_Sql &= IIf(Cls_Sql.Trim.Length > 0, " AND ", "") & _
                     "`ativo` = 1"


        If idbl_Ctrl_Ids > 0 Or Id_Project > 0 Then

            Call Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Prj_Segmento_Media_Tensao.Name), _
                                              New DataGridView() {Dwg_Prj_Segmento_Media_Tensao}, _
                                              Cls_Sql, "", False, Nothing, Integracao.BD_Falcon, False, Mod_Search_Setting.SS_Visible_Grid, False)

            Call Hidden_Columns_DataGridView(Dwg_Prj_Segmento_Media_Tensao)

        End If

    End Sub


    ''' <summary>
    ''' Uses the same filter and guard pattern, applied to the transformer grid.
    ''' </summary>
    Public Sub Load_Prj_Eq_Transformador(Optional ByVal Id_Project As Double = 0)

        Dim Cls_Sql As String = String.Empty

        Cls_Sql = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Prj_Eq_Transformador.Name), True, True)

        Cls_Sql &= IIf(Cls_Sql.Trim.Length > 0, " AND ", "") & _
                     "`ativo` = 1"


        If idbl_Ctrl_Ids > 0 Or Id_Project > 0 Then

            Call Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Prj_Eq_Transformador.Name), _
                                              New DataGridView() {Dwg_Prj_Eq_Transformador}, _
                                              Cls_Sql, "", False, Nothing, Integracao.BD_Falcon, False, Mod_Search_Setting.SS_Visible_Grid, False)

            Call Hidden_Columns_DataGridView(Dwg_Prj_Eq_Transformador)

        End If

    End Sub


    ''' <summary>
    ''' Uses the same filter and guard pattern, applied to the low-voltage segment grid. It runs
    ''' last in Load_Prj_Itens.
    ''' </summary>
    Public Sub Load_Prj_Segmento_Baixa_Tensao(Optional ByVal Id_Project As Double = 0)

        Dim Cls_Sql As String = String.Empty

        Cls_Sql = Get_Criterion_Sub_Table_Dependecy(Me, Normalize_Table_Name(Dwg_Prj_Segmento_Baixa_Tensao.Name), True, True)

        Cls_Sql &= IIf(Cls_Sql.Trim.Length > 0, " AND ", "") & _
                     "`ativo` = 1"


        If idbl_Ctrl_Ids > 0 Or Id_Project > 0 Then

            Call Load_Sub_Tables_DataGridView(Normalize_Table_Name(Dwg_Prj_Segmento_Baixa_Tensao.Name), _
                                              New DataGridView() {Dwg_Prj_Segmento_Baixa_Tensao}, _
                                              Cls_Sql, "", False, Nothing, Integracao.BD_Falcon, False, Mod_Search_Setting.SS_Visible_Grid, False)

            Call Hidden_Columns_DataGridView(Dwg_Prj_Segmento_Baixa_Tensao)

        End If

    End Sub


    ''' <summary>
    ''' Every grid passed in must contain all eight named columns. Looking up a missing name yields
    ''' Nothing, and setting Visible on it then throws.
    ''' </summary>
    Private Sub Hidden_Columns_DataGridView(ByRef DataGridView_Owner As DataGridView)

        With DataGridView_Owner

            With .Columns
                .Item("id").Visible = False
                .Item("id_prj").Visible = False
                .Item("sg_prj").Visible = False
                .Item("ds_prj").Visible = False
                .Item("id_tipo_prj_movto_item").Visible = False
                .Item("ds_tipo_prj_movto_item").Visible = False
                .Item("dt_cadastro").Visible = False
                .Item("ds_usuario").Visible = False
            End With

            ' AllCells sizes each column to the widest value across every row. On large grids this
            ' makes each reload slower.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing

        End With

    End Sub


End Class
