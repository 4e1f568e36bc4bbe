' Shows movement records for several network element types, one grid per tab page, and lets the
' user filter, export, print, and reverse them. The constructor derives a table or view name from
' the form's own name, takes optional caller parameters, and starts a background thread that
' collects the search field controls. Toolbar buttons and keyboard shortcuts go through the same
' click handlers. Localizar builds one shared criterion from the filter boxes, then adds per-grid
' conditions based on which columns each table has, and reloads each grid. The print and reverse
' handlers find their target grid from the selected tab's name.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup

Partial Public Class Frm_Movimento_Controle_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled from the caller's parameters, or empty. It is passed to the toolbar setup only when
    ''' the caller also supplies an Id greater than zero.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the caller's Id. Txt_Id_Sub_Tabelas_LostFocus skips the lookup when the typed Id
    ''' equals this value.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Starts True. While it is False, leaving an Id text box triggers no lookup.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound. When it is empty,
    ''' nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name taken from the form name, so it can be placed straight into SQL
    ''' text.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted name of the matching "vw_" view. It is emptied when the view does not exist,
    ''' so Initialize_Controls falls back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

#Region "Carrega Parametros de outro form"
    ''' <summary>
    ''' Parameters_Forms is optional. With Nothing, every field keeps its default: no owner
    ''' callback, no criterion owner and Id 0.
    ''' </summary>
    Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        'This call is required by the designer
        InitializeComponent()

        'In the sequence add any code
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks and quotes the name again with the prefix. For example, a table
        ' name of `abc` gives `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name tells Initialize_Controls to read fields from the table instead.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = ""

        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing property becomes an empty string, so the later Trim calls never run on
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is stored. The criterion owner is applied to the toolbar only in
            ' this case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The thread is started but never joined, so the constructor returns and Load can run
        ' before the search field arrays are filled.
        Dim oThd_Initialize_Controls As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf Initialize_Controls))

        With oThd_Initialize_Controls
            ' As a background thread it does not keep the process alive if the application exits
            ' first.
            .IsBackground = True
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Reads field controls from the view when one exists, otherwise from the table, with backticks
    ''' removed. The warehouse search fields are fixed to the two material text boxes.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Carrega Controles do formulário
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        ICtrl_Warehouse_Fields_Control_Search = {Txt_Id_Material_Almox, Txt_Ds_Material_Almox}
    End Sub

    ''' <summary>
    ''' Copies the owner's icon when there is an owner. It then seeds the start date from the
    ''' database server's clock rather than the local clock.
    ''' </summary>
    Private Sub Frm_Movimento_Controle_Dmv_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then Me.Icon = Me.Owner.Icon

        '-------------------------------
        '* Inicialization of data field
        Dtp_Dt_Inicio.Value = Clas_MySQL.Get_Date_Hour_MySQL()

        ' Passes both pickers and 0 so the end date is set from the start date just loaded.
        Get_Period_Between_DateTimePicker(Dtp_Dt_Inicio, Dtp_Dt_Termino, 0)
    End Sub

    ''' <summary>
    ''' Returns focus to the owner before the form is released.
    ''' </summary>
    Private Sub Frm_Movimento_Controle_Dmv_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Me.Owner.BringToFront()

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Calls the owner's method, named in istr_Method_Exclude_Form_List, with this form as its only
    ''' argument. That method must exist on the owner and take one parameter. Nothing is called when
    ''' there is no owner or no method name.
    ''' </summary>
    Private Sub Frm_Movimento_Controle_Dmv_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '* Exclui form da lista de chamada
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
    End Sub

#End Region

#Region "Combinações de teclas"
    ''' <summary>
    ''' Keyboard shortcuts click the toolbar buttons, so each shortcut runs exactly the same handler
    ''' as the mouse.
    ''' </summary>
    Private Sub Frm_Movimento_Controle_Dmv_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.L
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Filtrar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.X
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Exportar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Estornar.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F reverses the selected movement when the close button is disabled, and
                    ' closes the form otherwise.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Estornar.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Ctrl+G and Ctrl+H are matched but do nothing. Their key press is not suppressed.
                Case Keys.G

                Case Keys.H
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.F9
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Filtrar.PerformClick()

                ' Escape follows the same reverse-or-close rule as Ctrl+F.
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Estornar.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Enter moves focus forward through tab stops, including nested controls. Because
                ' the wrap argument is False, focus stays put on the last control.
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select
        End If
    End Sub
#End Region

#Region "Barra de Opções"
    '* Rotina para acionar o botão FECHAR.
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        '* Fecha o formulario
        Me.Close()
    End Sub

    '* Rotina para acionar o botão LOCALIZAR.
    Private Sub Tsp_Barra_Opcoes_Tsb_Filtrar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Filtrar.Click
        ' Every movement grid on the form. Localizar loads them in this order.
        Dim Dwg_List As DataGridView() = {Dwg_Ponto_Notavel_Dmv, Dwg_Segmento_Media_Tensao_Dmv, Dwg_Segmento_Baixa_Tensao_Dmv, Dwg_Ramal_Ligacao_Dmv, Dwg_Un_Consumidor_Dmv, Dwg_Eq_Medidor_Dmv, Dwg_Eq_Transformador_Dmv, Dwg_Eq_Seccionador_Dmv, Dwg_Eq_Regulador_Dmv, Dwg_Eq_Compensador_Reativo_Dmv, Dwg_Conjunto_Medicao_Dmv}

        Localizar(Dwg_List)
    End Sub

    '* Rotina para acionar o botão IMPRIMIR.
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
    End Sub

    '* Rotina para acionar o botão IMPRIMIR LAUDO.
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.Click
        ' Builds the grid name from the selected tab page name. If Normalize_Table_Name_Tcl
        ' returns Eq_Medidor, the name is Dwg_Eq_Medidor_Dmv.
        Dim lstr_Table_Owner As String = "Dwg_" & Normalize_Table_Name_Tcl(Me.Tcl_Dados.TabPages(Me.Tcl_Dados.SelectedIndex).Name, False) & "_Dmv"
        ' Removes "_Dmv" to get the base table and reads its comment without "Cadastro de ". The
        ' result is used as the report title.
        Dim lstr_Table_Comment As String = Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(Normalize_Table_Name(lstr_Table_Owner.Replace("_Dmv", "")), Clas_Main.Integracao.BD_Falcon).Replace("Cadastro de ", "")
        Dim loDgv_Owner As DataGridView = Falcon_Dic.Clas_Objetos.Get_DataGridView(Me, lstr_Table_Owner)
        Dim li_Id_Laudo As Double = 0

        ' Nothing happens, and no message is shown, when the grid is not found, has no rows, or
        ' has no selected row.
        If Not loDgv_Owner Is Nothing Then
            With loDgv_Owner
                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then
                        ' A non-numeric id_laudo, such as an empty cell, counts as 0 and leads to
                        ' the no-report message.
                        li_Id_Laudo = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_laudo").Value), .SelectedRows.Item(0).Cells("id_laudo").Value, 0)

                        If li_Id_Laudo > 0 Then
                            Falcon_Rel.mod_Impressao.Print_Report(Me, Clas_Main.Integracao.BD_Falcon, li_Id_Laudo, lstr_Table_Comment)
                        Else
                            MessageBox.Show("Nãao foi gerado laudo para esse movimento." & vbNewLine & "Favor selecionar outra linha.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                    End If
                End If
            End With
        End If
    End Sub

    '* Rotina para acionar o botão IMPRIMIR LISTAGEM.
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.Click
        Dim lstr_Table_Owner As String = "Dwg_" & Normalize_Table_Name_Tcl(Me.Tcl_Dados.TabPages(Me.Tcl_Dados.SelectedIndex).Name, False) & "_Dmv"
        Dim lstr_Table_Comment As String = Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(Normalize_Table_Name(lstr_Table_Owner.Replace("_Dmv", "")), Clas_Main.Integracao.BD_Falcon).Replace("Cadastro de ", "")
        Dim loDgv_Owner As DataGridView = Falcon_Dic.Clas_Objetos.Get_DataGridView(Me, lstr_Table_Owner)

        ' The list report covers the picker date range and is titled with the selected tab's table
        ' comment.
        Falcon_Rel.mod_Impressao.Print_List_Report(Me, Clas_Main.Integracao.BD_Falcon, Dtp_Dt_Inicio.Value, Dtp_Dt_Termino.Value, lstr_Table_Comment)
    End Sub

    '* Rotina para acionar o botão EXPORTAR.
    Private Sub Tsp_Barra_Opcoes_Tsb_Exportar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Exportar.Click
        Dim Dwg_List As DataGridView() = {Dwg_Ponto_Notavel_Dmv, Dwg_Segmento_Media_Tensao_Dmv, Dwg_Segmento_Baixa_Tensao_Dmv, Dwg_Ramal_Ligacao_Dmv, Dwg_Un_Consumidor_Dmv, Dwg_Eq_Medidor_Dmv, Dwg_Eq_Transformador_Dmv, Dwg_Eq_Seccionador_Dmv, Dwg_Eq_Regulador_Dmv, Dwg_Eq_Compensador_Reativo_Dmv, Dwg_Conjunto_Medicao_Dmv}

        ' Exports all movement grids together, whichever tab is selected.
        Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_List)
    End Sub

    ''' <summary>
    ''' A reversal needs, in this order: a reason Id greater than zero, a selected row, a situation
    ''' of 1, and no parent row. Each failed check shows its own message.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Estornar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Estornar.Click
        Dim lstr_Table_Owner As String = "Dwg_" & Normalize_Table_Name_Tcl(Me.Tcl_Dados.TabPages(Me.Tcl_Dados.SelectedIndex).Name, False) & "_Dmv"
        Dim lstr_Table_Comment As String = Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(Normalize_Table_Name(lstr_Table_Owner.Replace("_Dmv", "")), Clas_Main.Integracao.BD_Falcon).Replace("Cadastro de ", "")
        Dim loDgv_Owner As DataGridView = Falcon_Dic.Clas_Objetos.Get_DataGridView(Me, lstr_Table_Owner)


        ' A non-numeric reason counts as 0, so the user is told the reason is required.
        If IIf(IsNumeric(Txt_Id_Tipo_Estorno_Dmv.Text), Txt_Id_Tipo_Estorno_Dmv.Text, 0) > 0 Then
            If Not loDgv_Owner Is Nothing Then
                With loDgv_Owner
                    If .Rows.Count > 0 Then
                        If .SelectedRows.Count > 0 Then
                            ' Any situation other than 1, including a non-numeric value taken as
                            ' 0, is reported as already reversed.
                            If IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_tipo_situacao_dmv").Value), .SelectedRows.Item(0).Cells("id_tipo_situacao_dmv").Value, 0) = 1 Then
                                ' A non-zero id_parent means the row depends on an earlier one.
                                ' The user is told to reverse that earlier row first.
                                If IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_parent").Value), .SelectedRows.Item(0).Cells("id_parent").Value, 0) = 0 Then
                                    Call Reverse_Dmv(loDgv_Owner)

                                    ' Reloads only this grid, using the current filters, so the
                                    ' new situation is shown.
                                    Localizar({loDgv_Owner})
                                Else
                                    MessageBox.Show("*** " & lstr_Table_Comment & " ***" & vbNewLine & vbNewLine & "Não é permitido estornar linha, " & vbNewLine & "com dependência da linha anterior!" & vbNewLine & vbNewLine & "Favor selecionar a linha anterior.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                End If
                            Else
                                MessageBox.Show("*** " & lstr_Table_Comment & " ***" & vbNewLine & vbNewLine & "Esta movimentação já foi estornada, " & vbNewLine & vbNewLine & "Favor selecionar outra movimentação.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        Else
                            MessageBox.Show("*** " & lstr_Table_Comment & " ***" & vbNewLine & vbNewLine & "Você precisa selecionar uma linha de movimento!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                    Else
                        MessageBox.Show("*** " & lstr_Table_Comment & " ***" & vbNewLine & vbNewLine & "Não existe dados de movimento!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End With
            End If
        Else
            MessageBox.Show("Obrigatório informar o motivo do estorno!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Moves focus to the reason box so the user can fill it in.
            Me.Txt_Id_Tipo_Estorno_Dmv.Select()
        End If
    End Sub

#End Region

#Region "Rotinas dos Botões"

    '* Rotina de Localizar
    Private Sub Localizar(ByRef DataGridView_Owner As DataGridView())
        '* Exibe mensagem de aguarde durante o processamento das linhas
        Dim Frm_Aguarde As New Frm_Aguarde("Carregando os dados")
        '* Passa o controle ao formulário exibido
        Frm_Aguarde.Show(Me)
        '* Processa as sub tabelas
        '**************************
        Dim lstr_Table_Owner As String = String.Empty
        ' Shared filter text that is applied to every grid in the loop below.
        Dim lstr_Table_Comment As String = String.Empty
        Dim lstr_Criterio_Geral As String = String.Empty

        ' Material condition, rebuilt for each grid from that grid's columns.
        Dim lstr_Criterio As String = String.Empty
        ' Consumer condition, rebuilt for each grid and left empty when the table has no consumer
        ' column.
        Dim lstr_Data_Extra_Complemento As String = String.Empty

        ' Worked out once, before the loop. lbln_Valida_UnConsumidor is instead reset for each
        ' grid.
        Dim lbln_Filtra_Un_Consumidor As Boolean = IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0) > 0
        Dim lbln_Valida_UnConsumidor As Boolean = False

        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 Then
            ' Adds " AND " only when text is already there. With a patrimony Id and an order
            ' sequence both given, the result is "patrimony-criterion AND order-criterion".
            lstr_Criterio_Geral = lstr_Criterio_Geral & IIf(lstr_Criterio_Geral.Trim.Length > 0, " AND ", "") & Falcon_Dic.Mod_Business_Rules.Get_Criterion_Patrimony(Txt_Id_Pat.Text)
        End If

        If IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0) > 0 Then
            lstr_Criterio_Geral = lstr_Criterio_Geral & IIf(lstr_Criterio_Geral.Trim.Length > 0, " AND ", "") & Falcon_Dic.Mod_Business_Rules.Get_Criterion_Order_Of_Service(Txt_Sequencia_Os.Text)
        End If

        '* Controla o periodo de consulta dos dados em tela de acordo com a opção 'Todos' disponiveis
        If Not Chk_All.Checked Then
            ' Only when Chk_All is unchecked. Dates are passed without their time part, so the
            ' whole end day counts.
            lstr_Criterio_Geral = lstr_Criterio_Geral & IIf(lstr_Criterio_Geral.Trim.Length > 0, " AND ", "") & Falcon_Dic.Mod_Business_Rules.Get_Criterion_Period_Dmv(Dtp_Dt_Inicio.Value.Date, Dtp_Dt_Termino.Value.Date)
        End If

        For lbyt_Count As Integer = DataGridView_Owner.GetLowerBound(0) To DataGridView_Owner.GetUpperBound(0)
            lstr_Table_Owner = Normalize_Table_Name(DataGridView_Owner(lbyt_Count).Name)
            ' The table comment appears in the waiting form. Its lookup uses the table name with
            ' "_dmv" removed.
            lstr_Table_Comment = Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(lstr_Table_Owner.Replace("_dmv", ""), Clas_Main.Integracao.BD_Falcon).Replace("Cadastro de ", "")

            lstr_Data_Extra_Complemento = ""
            lbln_Valida_UnConsumidor = False
            If IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0) > 0 Then
                ' The consumer condition is added only for tables that have the consumer column.
                ' Other tables are handled at the load step.
                If Falcon_Dic.Mod_Structure_Table.Valid_Column_Exists(lstr_Table_Owner, Falcon_Dic.Clas_Objetos.CO_Column_Id_Un_Consumidor, "") Then
                    ' Builds a condition of the form `column` = number. CDbl is safe here because
                    ' the text was checked numeric just above.
                    lstr_Data_Extra_Complemento = ("`" & Falcon_Dic.Clas_Objetos.CO_Column_Id_Un_Consumidor.Replace("`", "") & "` = " & CDbl(Txt_Id_Un_Consumidor.Text))
                    lbln_Valida_UnConsumidor = True
                End If
            End If
            Frm_Aguarde.Upd_Message(lstr_Table_Comment, True)

            lstr_Criterio = ""
            ' The material filter has three cases. A table with a phase column matches the phase
            ' or the neutral material. A table with a plain material column matches that column.
            ' Any other table gets "1 = 0" so it returns no rows.
            If IIf(IsNumeric(Txt_Id_Material_Almox.Text), Txt_Id_Material_Almox.Text, 0) > 0 Then
                If Falcon_Dic.Mod_Structure_Table.Valid_Column_Exists(lstr_Table_Owner, Falcon_Dic.Clas_Objetos.CO_Column_Id_Material_Almox_Fase, Clas_Main.Integracao.BD_Falcon) Then
                    lstr_Criterio = "(" & Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Material_Warehouse_Phase(Txt_Id_Material_Almox.Text) & " OR " & Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Material_Warehouse_Neutral(Txt_Id_Material_Almox.Text) & " )"
                ElseIf Falcon_Dic.Mod_Structure_Table.Valid_Column_Exists(lstr_Table_Owner, Falcon_Dic.Clas_Objetos.CO_Column_Id_Material_Almox, Clas_Main.Integracao.BD_Falcon) Then
                    lstr_Criterio = Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Material_Warehouse(Txt_Id_Material_Almox.Text)
                Else
                    ' lstr_Criterio is still empty here, so the IIf adds nothing and the condition
                    ' is exactly "1 = 0".
                    lstr_Criterio = IIf(lstr_Criterio.Trim.Length > 0, " AND ", "") & "1 = 0"
                End If
            End If

            ' With a consumer filter, grids whose table lacks the consumer column are not reloaded
            ' and keep their earlier rows.
            If lbln_Filtra_Un_Consumidor Then
                If lbln_Valida_UnConsumidor Then
                    ' Joins the three parts, adding each " AND " only between non-empty parts.
                    ' With general "A", no material condition and consumer "B", the final text is
                    ' "A AND B".
                    Call Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(lstr_Table_Owner, {DataGridView_Owner(lbyt_Count)}, lstr_Criterio_Geral & IIf(lstr_Criterio_Geral.Trim.Length > 0 AndAlso lstr_Criterio.Trim.Length > 0, " AND ", "") & lstr_Criterio & IIf((lstr_Criterio_Geral & lstr_Criterio).Trim.Length > 0 AndAlso lstr_Data_Extra_Complemento.Trim.Length > 0, " AND ", "") & lstr_Data_Extra_Complemento, "", False, Nothing, "", False, -1, False)
                End If
            Else
                ' Without a consumer filter, lstr_Data_Extra_Complemento is always empty, so only
                ' the general and material parts are joined.
                Call Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(lstr_Table_Owner, {DataGridView_Owner(lbyt_Count)}, lstr_Criterio_Geral & IIf(lstr_Criterio_Geral.Trim.Length > 0 AndAlso lstr_Criterio.Trim.Length > 0, " AND ", "") & lstr_Criterio & IIf((lstr_Criterio_Geral & lstr_Criterio).Trim.Length > 0 AndAlso lstr_Data_Extra_Complemento.Trim.Length > 0, " AND ", "") & lstr_Data_Extra_Complemento, "", False, Nothing, "", False, -1, False)
            End If

            ' After each load, the grid is laid out again, enabled and made editable, and both
            ' scroll bars are shown.
            DataGridView_Owner(lbyt_Count).PerformLayout()
            DataGridView_Owner(lbyt_Count).Enabled = True
            DataGridView_Owner(lbyt_Count).ReadOnly = False
            DataGridView_Owner(lbyt_Count).Update()
            DataGridView_Owner(lbyt_Count).ScrollBars = ScrollBars.Both
        Next
        '* Fecha o formulário de aguarde
        If Not Frm_Aguarde Is Nothing Then Frm_Aguarde.Close()
    End Sub


    ''' <summary>
    ''' One handler serves the four search buttons. The called routine uses sender to tell which
    ''' field it serves.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Localiza_Pat.Click, Btn_Localiza_Tipo_Estorno_Dmv.Click, Btn_Localiza_Un_Consumidor.Click, Btn_Localiza_Material_Almox.Click
        Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender, "", "", "", False)
    End Sub

    '* Direciona para que aparecam os registros seguintes e anteriores
    '* a partir do resultado obtido atravéz da rotina btn_localizar_click
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Reg_Pri_Tipo_Estorno_Dmv.Click, Btn_Reg_Ult_Tipo_Estorno_Dmv.Click, Btn_Reg_Prox_Tipo_Estorno_Dmv.Click, Btn_Reg_Ant_Tipo_Estorno_Dmv.Click, Btn_Reg_Ult_Pat.Click, Btn_Reg_Pri_Pat.Click, Btn_Reg_Prox_Pat.Click, Btn_Reg_Ant_Pat.Click
        ' The Tipo_Estorno_Dmv and Pat buttons navigate first, previous, next, and last. The
        ' fields are chosen from the sender's name. Criterion, default values, and owner form are
        ' passed empty.
        Dim lCtrl_Fields() As Control
        Dim lStr_Criterion As String = ""
        Dim lStr_Fields_Default_Values As String = ""
        Dim lForm_Owner As Form = Nothing
        '* Carrega controles a serem pesquisados, conforme parâmetros da Tabela
        lCtrl_Fields = Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, "")
        Falcon_Dic.Clas_Objetos.Navigate_Sub_Tables(sender, lCtrl_Fields, lStr_Criterion, lStr_Fields_Default_Values, lForm_Owner)
    End Sub

    '* Rotina de acionamento botão REGISTRO
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Cadastro_Tipo_Estorno_Dmv.Click, Btn_Cadastro_Pat.Click
        ' Opens the registration form for the field matching the sender button, preloaded with the
        ' Id currently typed in that field.
        Dim loCall_Form As New Call_Forms
        Dim loCtrl_Id_Sub_Tabela As TextBox = Nothing
        '*  Informa a rotina de processamento ao metodo 'Call_Form'
        '* Processa determinando o Id do Objeto

        For Each _Txt_Id As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_Button_Registration, Falcon_Dic.Clas_Objetos.CO_TextBox_Id), True)
            ' The matching text box's name is the button's name with the registration part
            ' replaced by the Id part. The search includes nested controls, and the last match
            ' found is kept.
            If TypeOf _Txt_Id Is TextBox Then loCtrl_Id_Sub_Tabela = _Txt_Id
        Next

        'Processa determinando o Id do Objeto
        loCall_Form.Id = IIf(IsNumeric(loCtrl_Id_Sub_Tabela.Text), loCtrl_Id_Sub_Tabela.Text, 0)

        '* Chama tela de cadastro e definições
        Call_Form(Me, sender, loCall_Form)
    End Sub

    ''' <summary>
    ''' Runs the lookup when an Id box loses focus. This happens only while ibln_control_search is
    ''' True and the value is a positive number.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id_Pat.LostFocus, Txt_Id_Tipo_Estorno_Dmv.LostFocus, Txt_Id_Un_Consumidor.LostFocus, Txt_Id_Material_Almox.LostFocus
        If ibln_control_search Then
            With sender
                '* Processa determinando o Id do Objeto
                If IIf(IsNumeric(.Text), .Text, 0) > 0 Then
                    ' The text is compared with the stored Double through late-bound conversion.
                    ' Typing the same Id the caller supplied skips the lookup.
                    If idbl_Ctrl_Ids <> .Text Then
                        '* Pesquisar campos da tabela
                        '*****************************
                        Call Falcon_Dic.Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, True, False, .Name), "", "")

                        ' For the consumer field only, the movement is also updated with the
                        ' chosen consumer.
                        If Normalize_Table_Name(sender.Name) = Falcon_Dic.Clas_Objetos.CO_Table_Un_Consumidor Then
                            Call Falcon_Dic.Mod_Query.Set_Dmv_Un_Consumer(Me, sender.Text, "", "")
                        End If
                    End If
                End If
            End With
        End If
    End Sub
#End Region
End Class
