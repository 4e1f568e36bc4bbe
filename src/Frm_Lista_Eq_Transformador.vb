' Lists the transformer equipment tied to the owner form's current record in a grid, and opens
' movement forms to install, replace or remove equipment. The constructor stores the caller's
' parameter object and its Id. Load derives the table name, centres the form on its owner and
' fires the Carregar item, which fills the grid only when that Id is above zero. The Trocar,
' Retirar and Instalar handlers each build a new parameter object from the stored one plus a
' movement rule, and hand it to Mod_Forms.Call_Form_Mov. A form with no owner closes as soon as it
' loads.
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Lista_Eq_Transformador

    '####################################################################################################
    '### INICIO - Declaracao das Variaveis
    '####################################################################################################

    Dim idbl_id As Double
    ''' <summary>
    ''' Derived from the form's Name during Load and empty before that; the load, print and filter
    ''' calls all use it, so they depend on Load having run first.
    ''' </summary>
    Dim istr_table_name As String
    ''' <summary>
    ''' Caller's parameter object, kept as given; the three movement handlers copy its unit,
    ''' project, movement-item type and PAT fields into every parameter object they send on. It
    ''' stays Nothing when no parameters are passed.
    ''' </summary>
    Dim icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms

    '####################################################################################################
    '### FIM - Declaracao das Variaveis
    '####################################################################################################

    '####################################################################################################
    '### INICIO - FUNCOES DIVERSAS
    '####################################################################################################

    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        '### primeiro inicializa variaveis

        idbl_id = 0
        ' Defaults are set before InitializeComponent so they hold when the optional argument is
        ' omitted; an idbl_id of 0 makes the Carregar handler skip loading.
        istr_table_name = String.Empty
        icls_Parameters_Forms = Nothing

        '### segundo criar o contrutor da classe

        InitializeComponent()

        '### terceiro inicializar variaveis vindas do Construtor

        If Not IsNothing(Parameters_Forms) Then

            ' Only here can idbl_id become non-zero, and that value alone decides whether the grid
            ' is ever filled.
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id

        End If

    End Sub

    ''' <summary>
    ''' The table name is set before the Carregar click because that handler reads it. Without an
    ''' owner the form closes at once, since the load criterion and the position are both taken from
    ''' Owner.
    ''' </summary>
    Private Sub Frm_Lista_Eq_Transformador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        istr_table_name = Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name)

        If Not IsNothing(Me.Owner) Then

            Me.Icon = Me.Owner.Icon
            Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)

            ' Shifts the form down from its centred position, so a centred Top of 200 becomes 300.
            Me.Top = Me.Top + 100

            ' Columns are cleared so the load routine starts from an empty column set rather than
            ' the designer's.
            Call Me.Dwg_Eq_Transformador.Columns.Clear()
            ' PerformClick runs the same handler as the menu item, so the first load and a manual
            ' reload take one path.
            Call Me.Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

        Else

            Call Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Focus goes back to the owner, and the form is disposed on close, so this instance cannot be
    ''' shown again afterwards.
    ''' </summary>
    Private Sub Frm_Lista_Eq_Transformador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not IsNothing(Me.Owner) Then

            Me.Owner.BringToFront()

        End If

        Call Me.Dispose()

    End Sub

    Private Sub Tsp_Eq_Transformador_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Tsb_Fechar.Click

        ' Closing raises FormClosed, which brings the owner forward and disposes the form.
        Call Me.Close()

    End Sub

    '####################################################################################################
    '### FIM - FUNCOES DIVERSAS
    '####################################################################################################

    '####################################################################################################
    '### INICIO - FUNCOES DE BOTOES
    '####################################################################################################

    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Tsb_Qtd_Urbano.Click, Tsp_Eq_Transformador_Tsb_Qtd_Rural.Click, Tsp_Eq_Transformador_Tsb_Qtd_Outros.Click, Tsp_Eq_Transformador_Tsb_Qtd_Distribuidora.Click

        ' The four quantity buttons share this handler; sender tells the shared routine which
        ' button was pressed, and the grid and toolstrip go in as one-element arrays.
        Call Falcon_Dic.Mod_DataGrid.Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Me.Dwg_Eq_Transformador}, {Me.Tsp_Eq_Transformador})

    End Sub

    '####################################################################################################
    '### FIM - FUNCOES DE BOTOES
    '####################################################################################################

    '####################################################################################################
    '### INICIO - FUNCOES DE DATAGRIDVIEW
    '####################################################################################################

    Private Sub Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Carregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Carregar.Click

        Dim cls_Form_Aguarde As Falcon_Sup.Frm_Aguarde

        ' With an Id of 0 nothing is loaded and the Retirar and Trocar items keep whatever enabled
        ' state they already had.
        If idbl_id > 0 Then

            ' The wait message is built from the table's comment in lower case.
            cls_Form_Aguarde = New Falcon_Sup.Frm_Aguarde("Aguarde carregando, " + Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(istr_table_name, "").ToLower + ",...")
            Try
                cls_Form_Aguarde?.Show(Me)

                ' Rows are restricted by a criterion taken from the owner form, so the list
                ' follows the owner's current record. The progress bar on this form is passed in
                ' for the loader to report into.
                Call Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(istr_table_name, {Me.Dwg_Eq_Transformador}, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name, False, True), Falcon_Dic.Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, True, Me.Sts_Barra_Progresso, "", False, -1, False)

            Finally
                ' Sitting in Finally, the wait form closes even when loading throws, and the
                ' exception still propagates.
                cls_Form_Aguarde?.Close()
                cls_Form_Aguarde = Nothing
            End Try

            With Me.Dwg_Eq_Transformador

                ' Retirar and Trocar act on a selected row, so they are enabled only when rows
                ' exist. Instalar is not changed here.
                If .Rows.Count > 0 Then

                    Me.Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Retirar.Enabled = True
                    Me.Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Trocar.Enabled = True

                Else

                    Me.Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Retirar.Enabled = False
                    Me.Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Trocar.Enabled = False

                End If

            End With

        End If

    End Sub

    Private Sub Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Exportar.Click

        ' Exports whatever the grid currently shows, including any filter applied by the quantity
        ' buttons.
        Call Falcon_Dic.Mod_DataGrid.Export_DataGridView(Me.Dwg_Eq_Transformador)

    End Sub

    Private Sub Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Imprimir.Click

        ' Prints the listing for the same table name that the grid was loaded from.
        Call Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)

    End Sub

    Private Sub Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Trocar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Trocar.Click

        Dim ldbl_Replaced_Id As Double

        ' The id comes from the "id" cell of the first selected row, so a row must be selected
        ' when this item is clicked.
        ldbl_Replaced_Id = Me.Dwg_Eq_Transformador.SelectedRows.Item(0).Cells("id").Value

        ' The clicked item is disabled while the movement form is handled and re-enabled after the
        ' call returns; DoEvents lets the disabled state repaint first.
        sender.Enabled = False
        Application.DoEvents()

        Dim cls_Parameters_Forms As New Falcon_Dic.Clas_Forms.Call_Forms

        ' An id of zero or less opens nothing.
        If ldbl_Replaced_Id > 0 Then

            ' Id 0 with Id_Old set passes a new movement that refers to the equipment being
            ' replaced.
            cls_Parameters_Forms.Id = 0
            cls_Parameters_Forms.Id_Old = ldbl_Replaced_Id

            cls_Parameters_Forms.Id_Un_Transformador = Me.icls_Parameters_Forms.Id_Un_Transformador
            cls_Parameters_Forms.In_Un_Transformador = Me.icls_Parameters_Forms.In_Un_Transformador
            cls_Parameters_Forms.Ds_Un_Transformador = Me.icls_Parameters_Forms.Ds_Un_Transformador

            cls_Parameters_Forms.Id_Project = Me.icls_Parameters_Forms.Id_Project
            ' IIf evaluates both branches, and Nothing strings become "" so the movement form
            ' receives non-null text.
            cls_Parameters_Forms.Sg_Project = IIf(Not IsNothing(Me.icls_Parameters_Forms.Sg_Project), Me.icls_Parameters_Forms.Sg_Project, "")
            cls_Parameters_Forms.Ds_Project = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Project), Me.icls_Parameters_Forms.Ds_Project, "")

            ' The replace rule is what separates this call from the Retirar and Instalar calls,
            ' which otherwise fill the same fields.
            cls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Replace

            cls_Parameters_Forms.Id_Tipo_Prj_Movto_Item = Me.icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            cls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item = IIf(Not IsNothing(Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, "")
            cls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, "")

            ' The order id is always 0 from this list.
            cls_Parameters_Forms.Id_Ordem = 0

            cls_Parameters_Forms.Id_Pat = Me.icls_Parameters_Forms.Id_Pat
            cls_Parameters_Forms.Ds_Pat = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Pat), Me.icls_Parameters_Forms.Ds_Pat, "")
            ' Missing PAT dates fall back to a fixed default date string, which is converted when
            ' it is assigned.
            cls_Parameters_Forms.Dt_Pat_Start = IIf(Not IsNothing(Me.icls_Parameters_Forms.Dt_Pat_Start), Me.icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900")
            cls_Parameters_Forms.Dt_Pat_Finish = IIf(Not IsNothing(Me.icls_Parameters_Forms.Dt_Pat_Finish), Me.icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900")

            ' Receives this form, the clicked item and the parameters; the item is re-enabled only
            ' after this returns.
            Call Mod_Forms.Call_Form_Mov(Me, sender, cls_Parameters_Forms)

        End If

        sender.Enabled = True
        Application.DoEvents()

    End Sub

    Private Sub Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Retirar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Retirar.Click

        Dim ldbl_Removed_Id As Double

        ' Reads the same "id" cell as Trocar, so it has the same need for a selected row.
        ldbl_Removed_Id = Me.Dwg_Eq_Transformador.SelectedRows.Item(0).Cells("id").Value

        sender.Enabled = False
        Application.DoEvents()

        Dim cls_Parameters_Forms As New Falcon_Dic.Clas_Forms.Call_Forms

        ' Only an id above zero opens the movement form. The button is re-enabled in either case.
        If ldbl_Removed_Id > 0 Then

            cls_Parameters_Forms.Id = 0
            ' Id_Old names the equipment to remove, while Id 0 again marks a new movement.
            cls_Parameters_Forms.Id_Old = ldbl_Removed_Id

            cls_Parameters_Forms.Id_Un_Transformador = Me.icls_Parameters_Forms.Id_Un_Transformador
            cls_Parameters_Forms.In_Un_Transformador = Me.icls_Parameters_Forms.In_Un_Transformador
            cls_Parameters_Forms.Ds_Un_Transformador = Me.icls_Parameters_Forms.Ds_Un_Transformador

            cls_Parameters_Forms.Id_Project = Me.icls_Parameters_Forms.Id_Project
            cls_Parameters_Forms.Sg_Project = IIf(Not IsNothing(Me.icls_Parameters_Forms.Sg_Project), Me.icls_Parameters_Forms.Sg_Project, "")
            cls_Parameters_Forms.Ds_Project = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Project), Me.icls_Parameters_Forms.Ds_Project, "")

            ' The remove rule is the only field that differs from the Trocar handler.
            cls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Remove

            cls_Parameters_Forms.Id_Tipo_Prj_Movto_Item = Me.icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            cls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item = IIf(Not IsNothing(Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, "")
            cls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, "")

            cls_Parameters_Forms.Id_Ordem = 0

            cls_Parameters_Forms.Id_Pat = Me.icls_Parameters_Forms.Id_Pat
            cls_Parameters_Forms.Ds_Pat = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Pat), Me.icls_Parameters_Forms.Ds_Pat, "")
            ' Uses the same default date string as Trocar when the stored dates are Nothing.
            cls_Parameters_Forms.Dt_Pat_Start = IIf(Not IsNothing(Me.icls_Parameters_Forms.Dt_Pat_Start), Me.icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900")
            cls_Parameters_Forms.Dt_Pat_Finish = IIf(Not IsNothing(Me.icls_Parameters_Forms.Dt_Pat_Finish), Me.icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900")

            Call Mod_Forms.Call_Form_Mov(Me, sender, cls_Parameters_Forms)

        End If

        sender.Enabled = True
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Needs no selected row: Id_Old is 0 and the form always opens, so it works on an empty list.
    ''' </summary>
    Private Sub Tsp_Eq_Transformador_Tsddb_Opcao_Tsmi_Instalar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Eq_Transformador_Dmv_Tsddb_Opcao_Tsmi_Instalar.Click

        sender.Enabled = False
        Application.DoEvents()

        Dim cls_Parameters_Forms As New Falcon_Dic.Clas_Forms.Call_Forms

        cls_Parameters_Forms.Id = 0
        cls_Parameters_Forms.Id_Old = 0

        cls_Parameters_Forms.Id_Un_Transformador = Me.icls_Parameters_Forms.Id_Un_Transformador
        cls_Parameters_Forms.In_Un_Transformador = Me.icls_Parameters_Forms.In_Un_Transformador
        cls_Parameters_Forms.Ds_Un_Transformador = Me.icls_Parameters_Forms.Ds_Un_Transformador

        cls_Parameters_Forms.Id_Project = Me.icls_Parameters_Forms.Id_Project
        cls_Parameters_Forms.Sg_Project = IIf(Not IsNothing(Me.icls_Parameters_Forms.Sg_Project), Me.icls_Parameters_Forms.Sg_Project, "")
        cls_Parameters_Forms.Ds_Project = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Project), Me.icls_Parameters_Forms.Ds_Project, "")

        ' The install rule, together with an Id_Old of 0, tells the movement form that no existing
        ' equipment is involved.
        cls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Install

        cls_Parameters_Forms.Id_Tipo_Prj_Movto_Item = Me.icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
        cls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item = IIf(Not IsNothing(Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, "")
        cls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, "")

        cls_Parameters_Forms.Id_Ordem = 0

        cls_Parameters_Forms.Id_Pat = Me.icls_Parameters_Forms.Id_Pat
        cls_Parameters_Forms.Ds_Pat = IIf(Not IsNothing(Me.icls_Parameters_Forms.Ds_Pat), Me.icls_Parameters_Forms.Ds_Pat, "")
        ' Copies the same unit, project, item-type and PAT context as the other two movement
        ' handlers.
        cls_Parameters_Forms.Dt_Pat_Start = IIf(Not IsNothing(Me.icls_Parameters_Forms.Dt_Pat_Start), Me.icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900")
        cls_Parameters_Forms.Dt_Pat_Finish = IIf(Not IsNothing(Me.icls_Parameters_Forms.Dt_Pat_Finish), Me.icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900")

        Call Mod_Forms.Call_Form_Mov(Me, sender, cls_Parameters_Forms)

        sender.Enabled = True
        Application.DoEvents()

    End Sub

    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Eq_Transformador.CellDoubleClick

        ' A RowIndex of -1 means the header row was double-clicked, so no form is opened.
        If e.RowIndex >= 0 Then

            ' The criterion is built from the owner with an empty table name, unlike the load
            ' call, which passes this form's table.
            Call Mod_Forms.Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me.Owner, "", False, True))

        End If

    End Sub

    ''' <summary>
    ''' Public so it can be called from outside the form; it writes totals for the given grid into
    ''' this form's toolstrip.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)

        Call Falcon_Dic.Mod_DataGrid.Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Me.Tsp_Eq_Transformador})

    End Sub

    '####################################################################################################
    '### FIM - FUNCOES DE DATAHRIDVIEW
    '####################################################################################################

End Class
