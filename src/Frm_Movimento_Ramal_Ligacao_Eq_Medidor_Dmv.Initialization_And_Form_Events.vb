' Handles construction, loading and closing of a movement form that ties together a consumer unit,
' a connection branch and a meter. The constructor stores the caller's parameters and movement
' rule. Load checks the access profile and the collaborator registration and closes the form if
' either check fails. It then formats the decimal fields, applies parameters, sets control states,
' prepares an empty grid, loads sub-tables for each filled id and runs the patrimony, report and
' requisition searches. Closing can notify the owner through a method named in the parameters.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports Falcon_Dic
Imports Falcon_Sup
Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "Declaração de variáveis"

    Dim idbl_ctrl_ids As Double = 0
    ''' <summary>
    ''' Movement rule copied from the caller's parameters; it stays empty when the form is built
    ''' without parameters, and Load checks it against the access profile.
    ''' </summary>
    Dim istr_rule_mov As String = String.Empty


    Dim ibln_id_almox_laudo As Boolean = False
    ''' <summary>
    ''' Starts True; Load sets it False before its loading steps and back to True only after all
    ''' searches finish without an exception.
    ''' </summary>
    Dim ibln_control_search As Boolean = true
    
#End Region

#Region "Construtores"
    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Loading initial settings.
        ' Carregamento inicial de configurações.
        ' La carga inicial de configuración.
        InitializeComponent()
        
        ' Call with Parameters.
        ' Chamada com Parâmetros.
        ' Llamada con Parámetros.
        If (Not IsNothing(Parameters_Forms)) Then
            icls_Parameters_Forms = Parameters_Forms
            istr_rule_mov = Parameters_Forms.Rule_Mov
        End If

    End Sub
#End Region

#Region "Métodos"

    ''' <summary>
    ''' Inicializa os controles.
    ''' </summary>
    ''' <remarks>Independentemente da origem de chamada, todos os controles devem ser inicializados. Initialize all the controls.</remarks>
    Private Sub Initialize_Controls()

        ' The column name comes from the control name: "Txt_Vl_Comprimento" lowercased with "txt_"
        ' removed gives "vl_comprimento", whose decimal format in the connection-branch view is
        ' applied to the box.
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Comprimento, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Comprimento.Name.ToLower.Replace("txt_", ""))
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Total_Comprimento, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Total_Comprimento.Name.ToLower.Replace("txt_", ""))
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Fase, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Fase.Name.ToLower.Replace("txt_", ""))
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Neutro, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Neutro.Name.ToLower.Replace("txt_", ""))

    End Sub
#End Region

#Region "Eventos"


    Private Sub Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' On denial, clicking the toolbar close button closes the form, and Exit Sub stops the
            ' rest of the load.
            If Not Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_rule_mov) Then
                MessageBox.Show(Mod_Business_Rules.Message_Mov_Acess_Profile_Denied, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If


            ' Passes only when the collaborator table has a row whose id_user equals the logged-in
            ' user's id.
            If Not Falcon_Sup.Mod_Hand.Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador, "`id_user` = " & Falcon_Sup.Clas_Main.Usuario.Id, Falcon_Sup.Clas_Main.Integracao.BD_Falcon) Then
                MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If

            ' @Owner
            If Not Owner Is Nothing Then
                Me.Icon = Owner.Icon
            End If

            ibln_control_search = False

            '' Inicializando alguns controles
            Initialize_Controls()

            '' Carrega os métodos de carregamento de telas e métodos abastecedores de DataTable.
            Set_Parameters()

            '' Controla a ação do formulário
            Turn_On_Off()

            '' Inicializando o DataGrid
            Initialize_DataGrid_Sem_Dados()

            '' Carrgando as tabelas compostas pelo formulário
            With Txt_Id_Un_Consumidor
                ' Text that is not numeric counts as 0, so a blank id skips the lookup. For
                ' example, "" gives 0 and nothing is loaded, while "15" loads the sub-tables for
                ' 15 under the table name normalized from the text box name.
                If CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then Localizar_Sub_Tabelas(.Text, Mod_Head.Normalize_Table_Name(.Name))
            End With

            With Txt_Id_Ramal_Ligacao
                If CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then Localizar_Sub_Tabelas(.Text, Mod_Head.Normalize_Table_Name(.Name))
            End With

            With Txt_Id_Eq_Medidor
                If CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then Localizar_Sub_Tabelas(.Text, Mod_Head.Normalize_Table_Name(.Name))

            End With

            Search_Patrimony()

            Search_Report_Warehouse_Call_Extension(False)

            Search_Report_Warehouse_Eq_Meterage(False)

            Search_Requisition_Warehouse_Call_Extension(False)

            Search_Requisition_Warehouse_Eq_Meterage(False)


            ibln_control_search = True


        Catch ex As Exception
            ' Any failure during loading is reported in a message box, and the form stays open.
            MessageBox.Show(ex.Message, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' The form is disposed explicitly once it has closed.
        Me.Dispose()
    End Sub

    Private Sub Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not Owner Is Nothing Then

            ' The owner is called only when the caller supplied a method name that is not blank.
            ' CallByName invokes that method late-bound on the owner, with this form as its
            ' argument.
            If Not icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing Then
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    CallByName(Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If

        End If

    End Sub

#End Region ' Eventos


End Class
