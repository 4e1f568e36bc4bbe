' Lists the equipment rows tied to one parent record in a grid and offers filter, export, print,
' replace, remove and install actions on them. The constructor stores the caller's parameters, and
' the Load handler derives the table name and then triggers the load menu item. That load only
' runs when a positive id came in, and it filters rows by a criterion taken from the owner form.
' The three movement actions build a fresh parameter record from the stored parameters and pass it
' to Mod_Forms.Call_Form_Mov. Only the movement rule and the previous id differ between them.
Partial Public Class Frm_Lista_Eq_Seccionador

    ''' <summary>
    ''' Id of the parent record. It stays 0 unless the constructor receives parameters, and the load
    ''' handler does nothing while it is not greater than 0.
    ''' </summary>
    Private idbl_id As Double = 0
    ''' <summary>
    ''' Filled in Load from the form's own name. The loader, the wait caption and the print call all
    ''' read it, so none of them can run usefully before Load.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    ''' <summary>
    ''' Replaced by the constructor argument when one is given; the replace, remove and install
    ''' actions copy their project, unit and item fields from it.
    ''' </summary>
    Private icls_Parameters_Forms As New Falcon_Dic.Clas_Forms.Call_Forms

    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Essa chamada é requerida pelo designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            ' Keeps the whole parameter set so the movement actions can pass its context on later.
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
        End If

    End Sub

    Private Sub Frm_Lista_Eq_Seccionador_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Must run before the PerformClick below, because the load handler reads this name.
        istr_table_name = Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name)

        ' An owner is required: the load criterion and the icon come from it, so a form opened
        ' without one closes at once.
        If Not (Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon
            Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
            ' Shifts the form 100 pixels down after centering, so the owner's top area stays
            ' visible.
            Me.Top += 100
            ' Clears the columns so the loader can build them again from the table.
            Dwg_Eq_Seccionador.Columns.Clear()

            ' Reuses the load menu item's handler, so the first fill and a manual reload follow
            ' the same path.
            Call Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else
            Me.Close()

        End If

    End Sub

    Private Sub Frm_Lista_Eq_Seccionador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Returns focus to the caller's window before this instance is disposed.
        If Not (Me.Owner Is Nothing) Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Tsp_Eq_Seccionador_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsb_Fechar.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' A single handler serves the four quantity buttons. The shared routine tells them apart by
    ''' sender and applies the matching filter to the grid and toolstrip.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsb_Qtd_Urbano.Click, Tsp_Eq_Seccionador_Tsb_Qtd_Rural.Click, Tsp_Eq_Seccionador_Tsb_Qtd_Outros.Click, Tsp_Eq_Seccionador_Tsb_Qtd_Distribuidora.Click
        Call Falcon_Dic.Mod_DataGrid.Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Eq_Seccionador}, {Tsp_Eq_Seccionador})
    End Sub

    Private Sub Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Carregar.Click
        ' With an id of 0 (no parameters given) the grid is left empty and no wait form appears.
        If idbl_id > 0 Then
            Dim iobj_Frm_Aguarde As Falcon_Sup.Frm_Aguarde
            ' The wait caption uses the table's comment in lower case, so it reads as part of the
            ' sentence.
            iobj_Frm_Aguarde = New Falcon_Sup.Frm_Aguarde("Aguarde carregando, " & Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(istr_table_name, "").ToLower() & ",...")

            Try
                ' Shown with this form as owner, so it stays on top of the list while the grid
                ' loads.
                If Not iobj_Frm_Aguarde Is Nothing Then iobj_Frm_Aguarde.Show(Me)

                ' The dependency criterion comes from the owner form and limits the rows to the
                ' parent record. The status strip receives the progress display, and the totalize
                ' constant is passed to the loader.
                Call Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Eq_Seccionador}, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name, False, True), Falcon_Dic.Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, True, Sts_Barra_Progresso, "", False, -1, False)

            Finally
                ' Runs in Finally, so the wait form is closed even when loading throws.
                If Not iobj_Frm_Aguarde Is Nothing Then iobj_Frm_Aguarde.Close()
                iobj_Frm_Aguarde = Nothing
            End Try

        End If
    End Sub

    Private Sub Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Exportar.Click
        Call Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_Eq_Seccionador)
    End Sub

    Private Sub Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Imprimir.Click
        ' Prints a listing of the same table named in Load, read through the main integration's
        ' database.
        Call Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)
    End Sub

    Private Sub Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Trocar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Trocar.Click

        Dim ldbl_Id As Double = 0
        ' Takes the "id" cell of the first selected row. With no selection the id stays 0 and no
        ' form is opened.
        If Dwg_Eq_Seccionador.SelectedRows.Count > 0 Then ldbl_Id = CDbl(Dwg_Eq_Seccionador.SelectedRows(0).Cells("id").Value)

        ' Disables the clicked item while the movement form runs, so repeated clicks cannot open
        ' it twice; DoEvents repaints the disabled state first.
        sender.Enabled = False
        Application.DoEvents()

        Dim lcls_Call_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

        If ldbl_Id > 0 Then

            With lcls_Call_Forms
                ' Id 0 marks a new movement, and Id_Old carries the selected equipment that is
                ' being replaced.
                .Id = 0
                .Id_Old = ldbl_Id
                .Id_Un_Disconnector = icls_Parameters_Forms.Id_Un_Disconnector
                .In_Un_Disconnector = icls_Parameters_Forms.In_Un_Disconnector
                .Ds_Un_Disconnector = icls_Parameters_Forms.Ds_Un_Disconnector
                .Id_Project = icls_Parameters_Forms.Id_Project
                ' IIf evaluates both branches, which is harmless here because each one is a plain
                ' read; a missing value becomes an empty string.
                .Sg_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, ""))
                .Ds_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, ""))
                ' The replace rule is what separates this call from the remove and install
                ' handlers, which otherwise fill the same fields.
                .Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Replace
                .Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
                .Sg_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, ""))
                .Ds_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, ""))
                .Id_Ordem = 0
                .Id_Pat = icls_Parameters_Forms.Id_Pat
                .Ds_Pat = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat), icls_Parameters_Forms.Ds_Pat, ""))
                .Dt_Pat_Start = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start), icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900"))
                .Dt_Pat_Finish = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish), icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900"))
            End With

            ' The movement form receives this list as parent and the clicked item as sender.
            Call Mod_Forms.Call_Form_Mov(Me, sender, lcls_Call_Forms)

        End If

        ' Re-enabled after Call_Form_Mov returns.
        sender.Enabled = True
        Application.DoEvents()

    End Sub

    Private Sub Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Retirar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Retirar.Click

        Dim ldbl_Id As Double = 0
        If Dwg_Eq_Seccionador.SelectedRows.Count > 0 Then ldbl_Id = CDbl(Dwg_Eq_Seccionador.SelectedRows(0).Cells("id").Value)

        sender.Enabled = False
        Application.DoEvents()

        Dim lcls_Call_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

        If ldbl_Id > 0 Then

            With lcls_Call_Forms
                .Id = 0
                ' Id_Old names the selected equipment to be removed.
                .Id_Old = ldbl_Id
                .Id_Un_Disconnector = icls_Parameters_Forms.Id_Un_Disconnector
                .In_Un_Disconnector = icls_Parameters_Forms.In_Un_Disconnector
                .Ds_Un_Disconnector = icls_Parameters_Forms.Ds_Un_Disconnector
                .Id_Project = icls_Parameters_Forms.Id_Project
                .Sg_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, ""))
                .Ds_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, ""))
                ' The remove rule tells Call_Form_Mov to take the selected equipment out.
                .Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Remove
                .Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
                .Sg_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, ""))
                .Ds_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, ""))
                .Id_Ordem = 0
                .Id_Pat = icls_Parameters_Forms.Id_Pat
                .Ds_Pat = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat), icls_Parameters_Forms.Ds_Pat, ""))
                .Dt_Pat_Start = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start), icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900"))
                .Dt_Pat_Finish = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish), icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900"))
            End With

            Call Mod_Forms.Call_Form_Mov(Me, sender, lcls_Call_Forms)

        End If

        sender.Enabled = True
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Install needs no selected row, so it always proceeds and passes Id_Old as 0.
    ''' </summary>
    Private Sub Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Instalar_Click(sender As Object, e As EventArgs) Handles Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Instalar.Click
        sender.Enabled = False
        Application.DoEvents()

        Dim lcls_Call_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

        With lcls_Call_Forms
            .Id = 0
            .Id_Old = 0
            .Id_Un_Disconnector = icls_Parameters_Forms.Id_Un_Disconnector
            .In_Un_Disconnector = icls_Parameters_Forms.In_Un_Disconnector
            .Ds_Un_Disconnector = icls_Parameters_Forms.Ds_Un_Disconnector
            .Id_Project = icls_Parameters_Forms.Id_Project
            .Sg_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, ""))
            .Ds_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, ""))
            ' The install rule, together with Id_Old 0, signals a new piece of equipment.
            .Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Install
            .Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            .Sg_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, ""))
            .Ds_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, ""))
            .Id_Ordem = 0
            .Id_Pat = icls_Parameters_Forms.Id_Pat
            .Ds_Pat = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat), icls_Parameters_Forms.Ds_Pat, ""))
            .Dt_Pat_Start = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start), icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900"))
            .Dt_Pat_Finish = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish), icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900"))
        End With

        Call Mod_Forms.Call_Form_Mov(Me, sender, lcls_Call_Forms)

        ' Restores the item once the movement form has returned.
        sender.Enabled = True
        Application.DoEvents()

    End Sub

    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Eq_Seccionador.CellDoubleClick
        ' A header cell has RowIndex -1 and is ignored, so only data rows open the detail form.
        If e.RowIndex >= 0 Then
            ' Passes an empty table name to the criterion builder, unlike the load path, which
            ' passes istr_table_name.
            Call Mod_Forms.Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me.Owner, "", False, True))
        End If
    End Sub

    ''' <summary>
    ''' Public, so code outside this form can refresh the toolstrip totals for the grid given as
    ''' sender.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)
        Call Falcon_Dic.Mod_DataGrid.Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Eq_Seccionador})
    End Sub


End Class
