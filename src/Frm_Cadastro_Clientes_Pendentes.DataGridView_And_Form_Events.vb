' Partial form logic for the pending-customers screen: it rebuilds seven grids on load, handles
' keyboard shortcuts and the tool strip, and saves grid column order on close. Load sizes the form
' against its owner, fills idwg_owner and then calls Initialize_DataGridView, so the array exists
' before any grid work. The position of each grid in idwg_owner also indexes
' ibln_alter_display_index. On closing, the owner is notified through a late-bound method name
' before column orders are saved.
Option Explicit On

Imports Falcon_Sup
Imports Falcon_Dic

Imports System.Math
Imports System.Data.Odbc

Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Initialize DataGridView"
    Private Sub Initialize_DataGridView(ByRef DataGridView_Owner() As DataGridView)

        Dim LoopDataGridView As DataGridView

        ' The flag is False while the grids are rebuilt and set back to True at the end, so
        ' handlers that read it can tell a rebuild is in progress.
        ibln_control_search = False

        Dim FrmAguarde As New Frm_Aguarde("Preparando os dados, aguarde....")
        FrmAguarde.Show(Me)

        For Each LoopDataGridView In DataGridView_Owner

            ' Clearing the columns first lets Search rebuild them under the condition `id` = 0.
            ' Headers and display order are then applied to that fresh set.
            LoopDataGridView?.Columns.Clear()
            Call Search(LoopDataGridView, "`id` = 0")
            Call Fill_DataGrigView_Replace_Headers(LoopDataGridView, Nothing, {Normalize_Table_Name(LoopDataGridView.Name)}, {Clas_Main.Integracao.BD_Falcon}, {"1"})
            Call Mod_DataGrid.Upd_DataGrigView_DisplayIndex(LoopDataGridView)

            ' Programmatic sort mode stops automatic sorting when a header is clicked; any sorting
            ' must be done in code.
            For Each Column As DataGridViewColumn In LoopDataGridView.Columns
                Column.SortMode = DataGridViewColumnSortMode.Programmatic
            Next

        Next

        FrmAguarde?.Close()
        ibln_control_search = True

    End Sub
#End Region
#Region "Record Display DataGridView"

    Private Sub Record_Display_DataGridViews(ByRef DataGridView_Owner() As DataGridView)

        Dim LoopDataGridView As DataGridView

        For Each LoopDataGridView In DataGridView_Owner
            ' The flag array is indexed by the grid's position in the array. Array.IndexOf returns
            ' the first match, so a grid listed twice would always use the earlier index.
            If ibln_alter_display_index(Array.IndexOf(DataGridView_Owner, LoopDataGridView)) Then
                Call Save_Cnf_User_Display_Index_All_Columns(LoopDataGridView)
            End If
        Next

    End Sub
#End Region

#Region "Form Load"
    Private Sub Frm_Cadastro_Clientes_Pendentes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        istr_Table_Name = Normalize_Table_Name(Name)

        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            ' Each dimension is adjusted only when the owner is larger. For example, owner Left 0
            ' and Width 1200 give Width 1027 and Left 173, so the right edges match at 1200.
            If Owner.Width > Width Then
                Width = Owner.Width - 173
                Left = Owner.Left + 173
            End If
            If Owner.Height > Height Then
                Height = Owner.Height - 126
                Top = Owner.Top + 98
            End If
        End If

        Call Initialize_Objects()

        ' The order here fixes each grid's slot in ibln_alter_display_index, and FormClosing uses
        ' the same array.
        idwg_owner = {Dwg_Clientes_Pendentes,
                      Dwg_Clientes_Medidores_Pendentes,
                      Dwg_Clientes_Pendentes_Desativacao,
                      Dwg_Clientes_Pendentes_Ligacao,
                      Dwg_Clientes_Pendentes_Troca,
                      Dwg_Clientes_Pendentes_Outros,
                      Dwg_Clientes_Ramal_Pendentes}

        Call Initialize_DataGridView(idwg_owner)

    End Sub

    Private Sub Frm_Cadastro_Clientes_Pendentes_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not Owner Is Nothing Then Owner.BringToFront()
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Clientes_Pendentes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If Not Owner Is Nothing Then
            ' The owner method is called by name at run time with this form as its argument. A
            ' blank name skips the call.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
        ' This runs after the owner call, so column orders are saved even when the owner removes
        ' this form from its list.
        Call Record_Display_DataGridViews(idwg_owner)

    End Sub
#End Region

#Region "Shortcuts"
    Private Sub Frm_Cadastro_Clientes_Pendentes_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Ctrl+P searches, and Ctrl+F closes only while the close button is enabled.
            Select Case e.KeyCode
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
            End Select
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
                Case Keys.F9
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    ' When closing is disabled, Escape triggers the search button instead of
                    ' closing.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    ' Enter in the account box searches only if zone, book and account are all
                    ' non-blank. In any other control, Enter moves focus forward and wraps past
                    ' the last control.
                    If ActiveControl.Name = Txt_Conta.Name Then
                        If Txt_Zona.Text.Trim.Length > 0 AndAlso
                           Txt_Livro.Text.Trim.Length > 0 AndAlso
                           Txt_Conta.Text.Trim.Length > 0 Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If
                    Else
                        SelectNextControl(ActiveControl, True, True, True, False)
                    End If
            End Select
        End If

    End Sub
#End Region

#Region "Toolstrip Options"

    Private Sub Tsp_Barra_Opcoes_MouseEnter(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes.MouseEnter
        ' Focus moves to the tool strip only while the form itself holds focus.
        If Focused Then sender.Focus()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click

        ' Non-numeric text counts as 0, so "abc" gives the warning and "12" goes on to check the
        ' period dates.
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
            If IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Inicio.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then
                ' If the chosen date falls outside the period, the search is not run and an error
                ' message is shown instead.
                Call Localizar("")
            Else
                MessageBox.Show(Message_Dmv_Period_Date_Patrimony,
                                Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            End If
        Else
            MessageBox.Show("Não foi selecionado o período do patrimônio!",
                            Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)
        End If

    End Sub
#End Region

End Class
