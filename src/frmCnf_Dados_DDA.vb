' Lets a user link records of a Falcon table to records of a DDA table, storing each link as a row
' of a MySQL configuration table. On load the top grid lists the configured table pairs;
' double-clicking a pair fills one grid with the Falcon table's records, one with the DDA table's
' records, and a fourth grid with the links already stored for that pair. Toolbar buttons and Ctrl
' shortcuts go into Salvar (insert a link, or switch the active flag of the selected link) and
' Excluir (delete it), and both then reload the link grid for the pair they read. Every query is
' built as text and run through Clas_MySQL.Adodb_Connection.Execute or Clas_MySQL.FillDataGrid. An
' optional method name from the constructor lets the opening form be called back when this form
' closes.
Imports ADODB
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class frmCnf_Dados_DDA
#Region "Variáveis"
    '------------------------------------------------------------------------------
    '-->> Para identificar o ID da linha selecionada no Grid
    '-->> para caso de necessidade ter esta informação nas procedures.
    '------------------------------------------------------------------------------
    Private istr_Criterio_Owner As String = ""
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls through CallByName, passing this
    ''' form; when it is empty or only spaces, no call is made.
    ''' </summary>
    Private istrMetodo_Elimina_Form_Lista As String = ""
#End Region

#Region "Inicio"

    ''' <summary>
    ''' The owner callback name and the criterion are stored for the load and close events; when
    ''' pMetodo_Elimina_Form_Lista is given, the owner must have a method of that name that takes
    ''' this form as its only argument.
    ''' </summary>
    Public Sub New(Optional pMetodo_Elimina_Form_Lista As String = "", Optional pId As Double = 0, Optional pCriterio As String = "")

        ' Chamada obrigatória pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        istrMetodo_Elimina_Form_Lista = pMetodo_Elimina_Form_Lista
        istr_Criterio_Owner = pCriterio
        '----------------------------
        If pId > 0 Then
        End If

    End Sub

    ''' <summary>
    ''' Localizar runs before the date is set, so the configured pairs grid is filled even if
    ''' reading the date fails afterwards.
    ''' </summary>
    Private Sub frmCnf_Dados_DDA_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '----------------------------
        '-->> Verifica se existe Owner para trocar o Icone usado
        If Owner IsNot Nothing Then
            ' The icon is inherited only when the form was shown with an owner; otherwise the form
            ' keeps its own icon.
            Me.Icon = Owner.Icon
        End If
        '----------------------------
        '-->> Verifica se existe critério de pesquisa
        If istr_Criterio_Owner.Trim = "" Then
        End If
        '------------------------------------------------------------------------------
        Call Localizar()
        ' This date becomes the `vigencia` value written by every link that Salvar inserts, unless
        ' the user changes the picker first.
        Me.dtp_Dt_Vigência.Value = Clas_MySQL.Get_Date_Hour_MySQL
    End Sub

    ''' <summary>
    ''' FormClosed fires after FormClosing, so the owner callback has already run when the owner is
    ''' brought forward.
    ''' </summary>
    Private Sub frmCnf_Dados_DDA_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Owner IsNot Nothing Then
            Owner.BringToFront()
        End If
        ' After Dispose the instance cannot be shown again; a new form has to be created each
        ' time.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs before FormClosed, so the owner's method receives this form while it is still
    ''' undisposed.
    ''' </summary>
    Private Sub frmCnf_Dados_DDA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Owner IsNot Nothing Then
            '-->> Verificar se não iniciou pelo XML
            If istrMetodo_Elimina_Form_Lista.Trim <> "" Then
                ' The call is late-bound: the method is looked up on Owner by name at run time.
                CallByName(Owner, istrMetodo_Elimina_Form_Lista, CallType.Method, Me)
            End If
            '------------------------------------------------------------------------------
        End If
    End Sub

#End Region

#Region "Barra de Opções do Form"

    Private Sub tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves three buttons; the sender's Name without the "tsb_" prefix picks the
    ''' branch in Salvar, e.g. tsb_Ativar gives "Ativar". A button whose name yields another word
    ''' matches no branch, so nothing is written, though the link grid is still reloaded.
    ''' </summary>
    Private Sub tsb_Salvar_Click(sender As Object, e As System.EventArgs) Handles tsb_Salvar.Click, tsb_Ativar.Click, tsb_Desativar.Click
        Call Salvar(sender.Name.ToString.Replace("tsb_", ""))
    End Sub

    Private Sub tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles tsb_Excluir.Click
        Call Excluir()
    End Sub

    Private Sub ss_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles ss_Barra_Situacao.DoubleClick
        '-->> Tratamento para a chamada do form de controle de auditoria
        Dim larAuditoria As New Falcon_Sup.Frm_Visualiza_Auditoria(Clas_Main.Integracao.BD_Falcon, Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda, 0)
        larAuditoria.ShowDialog(Me)
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        larAuditoria.Dispose()
    End Sub

    Private Sub frmCnf_Dados_DDA_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '-->> Teclas Aceleradoras Ctrl
        If e.Control Then
            ' Each Ctrl shortcut calls PerformClick on a toolbar button, so shortcuts take exactly
            ' the same path as mouse clicks, including the name-based dispatch into Salvar.
            Select Case e.KeyCode
                Case Keys.A
                    ' SuppressKeyPress keeps the key from reaching the focused control, so, for
                    ' example, Ctrl+A does not also select text in a text box.
                    e.SuppressKeyPress = True
                    tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    tsb_Excluir.PerformClick()

                Case Keys.V
                    e.SuppressKeyPress = True
                    tsb_Ativar.PerformClick()

                Case Keys.D
                    e.SuppressKeyPress = True
                    tsb_Desativar.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True
                    tsb_Fechar.PerformClick()

                Case Keys.B

                Case Keys.C

            End Select
        Else
            '-->> Tratamento das Teclas de Funções solicitadas
            Select Case e.KeyCode
                ' Escape closes through the Fechar button, so FormClosing and FormClosed run as
                ' they do for a normal close.
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    tsb_Fechar.PerformClick()

                ' Moves forward among tab stops, including nested controls, without wrapping, so
                ' on the last control the focus stays where it is; Enter is not suppressed.
                Case Keys.Enter
                    '-->> Mudar o Foco para o próximo controle na sequência do tabIndex
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select
        End If
    End Sub

#End Region

#Region "Operações"
    ''' <summary>
    ''' Função para Salvar, Ativar ou Desativar o relacionamento dos dados Falcon e DDA
    ''' </summary>
    ''' <param name="astr_Tipo">Passar Salvar, Ativar ou Desativar</param>
    ''' <remarks></remarks>
    Private Sub Salvar(ByVal astr_Tipo As String)
        ' All locals start at 0 or "" and keep those values when a grid has no single selected
        ' row; the reload at the end of the Try then receives whatever table names were read,
        ' empty ones included.
        Dim ldbl_Id As Double = 0
        Dim lstr_Table_Falcon As String = ""
        Dim lstr_Table_Falcon_Ds As String = ""
        Dim lstr_Table_DDA As String = ""
        Dim lstr_Table_DDA_Ds As String = ""
        Dim ldbl_Id_Falcon As Double = 0
        Dim lstr_Desc_Falcon As String = ""
        Dim ldbl_Id_DDA As Double = 0
        Dim lstr_Desc_DDA As String = ""
        '
        Dim lstr_Cmd_Sql As String = ""
        '
        Try
            ' Any error is reported by the Catch at the end, including a failed Execute or
            ' a non-numeric Código. When that happens, the grid refresh inside the Try is skipped.
            If astr_Tipo = "Salvar" Then
                '
                With Me.dwg_Cf_Falcon_DDA
                    '-->> Carregar os dados da tabela do Falcon e DDA do Datagrid
                    If .Rows.Count > 0 Then
                        ' Exactly one selected row is required; with none or several, the message
                        ' is shown and execution carries on with the empty table names.
                        If .SelectedRows.Count = 1 Then
                            ' The pair is taken from the top grid by the column aliases set in
                            ' Carrega_Configuracoes_Tabelas, so those aliases and these cell names
                            ' must stay the same.
                            lstr_Table_Falcon = .SelectedRows(0).Cells("Falcon").Value.ToString
                            lstr_Table_Falcon_Ds = .SelectedRows(0).Cells("Descr. Falcon").Value.ToString
                            lstr_Table_DDA = .SelectedRows(0).Cells("DDA").Value.ToString
                            lstr_Table_DDA_Ds = .SelectedRows(0).Cells("Descr. DDA").Value.ToString
                        Else
                            MessageBox.Show("Você precisa selecionar uma tabela do Falcon para poder fazer o relacionamento!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End With
                '-->> Carregar os dados do registro das tabelas Falcon e DDA selecionados
                With Me.dwg_Tabela_Falcon_Dados
                    '-->> Carregar os dados da tabela do Falcon do Datagrid
                    If .Rows.Count > 0 Then
                        If .SelectedRows.Count = 1 Then
                            ' CDbl throws on a non-numeric Código, which sends control to the
                            ' Catch and skips the insert.
                            ldbl_Id_Falcon = CDbl(.SelectedRows(0).Cells("Código").Value.ToString)
                            lstr_Desc_Falcon = .SelectedRows(0).Cells("Descrição").Value.ToString
                        Else
                            ' After this message execution continues with ldbl_Id_Falcon at 0, so
                            ' the insert check below fails and its message is shown as well: two
                            ' messages for one missing selection.
                            MessageBox.Show("Você precisa selecionar um código do Falcon para poder salvar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End With
                '-->> Carregar os dados do registro das tabelas Falcon e DDA selecionados
                With Me.dwg_Tabela_DDA_Dados
                    '-->> Carregar os dados da tabela do DDA do Datagrid
                    If .Rows.Count > 0 Then
                        If .SelectedRows.Count = 1 Then
                            ldbl_Id_DDA = CDbl(.SelectedRows(0).Cells("Código").Value.ToString)
                            lstr_Desc_DDA = .SelectedRows(0).Cells("Descrição").Value.ToString
                        Else
                            MessageBox.Show("Você precisa selecionar um código da DDA para poder salvar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End With
                '-->> Verifica se selecionou um codigo falcon e o codigo DDA para elaborar o relacionamento
                If (ldbl_Id_Falcon > 0 And ldbl_Id_DDA > 0) Then
                    ' Uses MySQL's INSERT ... SET form; every text value goes through
                    ' Clas_Main.Set_String_MySql before being quoted, the numeric ids are
                    ' concatenated as numbers, and each new link starts with `ativo` = 1. E.g.
                    ' Falcon code 12 and DDA code 3 give "`id_falcon` = 12" and "`id_dda` = 3".
                    lstr_Cmd_Sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda & _
                                   " SET   `dt_cadastro` = CURRENT_TIMESTAMP(), `tb_falcon` = '" & Clas_Main.Set_String_MySql(lstr_Table_Falcon, False) & "', `td_falcon` = '" & Clas_Main.Set_String_MySql(lstr_Table_Falcon_Ds, False) & "', `id_falcon` = " & ldbl_Id_Falcon & _
                                   ", `ds_falcon` = '" & Clas_Main.Set_String_MySql(lstr_Desc_Falcon, False) & "', `tb_dda` = '" & Clas_Main.Set_String_MySql(lstr_Table_DDA, False) & "', `td_dda` = '" & Clas_Main.Set_String_MySql(lstr_Table_DDA_Ds, False) & "', `id_dda` = " & ldbl_Id_DDA & ", `ds_dda` = '" & Clas_Main.Set_String_MySql(lstr_Desc_DDA, False) & "', `vigencia` = '" & Clas_Main.Set_Date_MySql(Me.dtp_Dt_Vigência.Value, False) & "', `ativo` = 1"
                    ' Whatever Set_User_Table_Name returns is appended straight after the SET
                    ' list, so it has to continue that list.
                    lstr_Cmd_Sql = lstr_Cmd_Sql & Mod_Head.Set_User_Table_Name("", "")
                    '
                    Clas_MySQL.Adodb_Connection.Execute(lstr_Cmd_Sql)
                Else
                    ' Reached when either id is still 0, that is when one of the two record grids
                    ' had no single selected row or was empty.
                    MessageBox.Show("Você precisa selecionar um registro tabela do Falcon e da DDA para poder salvar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                '-->> Fim da opção Salvar
                '
            ElseIf astr_Tipo = "Ativar" Then

                ' Ativar and Desativar read from the link grid, not from the pairs grid; its
                ' hidden Código column holds the link id.
                With Me.dwg_Cf_Dados_Falcon_DDA
                    If .Rows.Count > 0 Then
                        If .SelectedRows.Count = 1 Then
                            ' A non-numeric id throws here and goes to the Catch.
                            ldbl_Id = CDbl(.SelectedRows(0).Cells("Código").Value.ToString)
                            ' Table names come from hidden columns so that the reload after the
                            ' update shows the same pair again.
                            lstr_Table_Falcon = .SelectedRows(0).Cells("Falcon").Value.ToString
                            lstr_Table_DDA = .SelectedRows(0).Cells("DDA").Value.ToString
                            ' The user suffix sits between SET and WHERE, as in the insert; for
                            ' link id 7 the statement ends in "WHERE `id` = 7" and sets `ativo` to
                            ' 1.
                            lstr_Cmd_Sql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda & _
                                           " SET `ativo` = 1" & Mod_Head.Set_User_Table_Name("", "") &
                                           " WHERE `id` = " & ldbl_Id
                            Clas_MySQL.Adodb_Connection.Execute(lstr_Cmd_Sql)
                        Else
                            MessageBox.Show("Você precisa selecionar um registro para poder ativar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End With
            ElseIf astr_Tipo = "Desativar" Then

                ' Same steps as Ativar, but `ativo` is set to 0.
                With Me.dwg_Cf_Dados_Falcon_DDA
                    If .Rows.Count > 0 Then
                        If .SelectedRows.Count = 1 Then
                            ldbl_Id = CDbl(.SelectedRows(0).Cells("Código").Value.ToString)
                            lstr_Table_Falcon = .SelectedRows(0).Cells("Falcon").Value.ToString
                            lstr_Table_DDA = .SelectedRows(0).Cells("DDA").Value.ToString
                            ' Only the selected link's row changes, matched by its id.
                            lstr_Cmd_Sql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda & _
                                           " SET `ativo` = 0" & Mod_Head.Set_User_Table_Name("", "") &
                                           " WHERE `id` = " & ldbl_Id
                            Clas_MySQL.Adodb_Connection.Execute(lstr_Cmd_Sql)
                        Else
                            MessageBox.Show("Você precisa selecionar um registro para poder desativar!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End With
            End If
            '-->> Atualizar o Datagrid de configuração
            Call Carrega_Configuracoes_Tabelas_Dados(lstr_Table_Falcon, lstr_Table_DDA)
        Catch ex As Exception
            ' Errors from any branch, including the grid reads, end up here, and the link grid
            ' keeps its previous contents.
            MessageBox.Show("Não foi possível concluir a operação: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Função para excluir o relacionamento selecionado
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Excluir()
        ' Unlike Salvar there is no Try, so a failure in CDbl or Execute goes up to the click
        ' handler.
        Dim ldbl_Id As Double = 0
        Dim lstr_Table_Falcon As String = ""
        Dim lstr_Table_DDA As String = ""
        Dim lstr_Cmd_Sql As String = ""

        ' Like Ativar, this works on the selected link in the link grid and reads the id and pair
        ' from its hidden columns.
        With Me.dwg_Cf_Dados_Falcon_DDA
            If .Rows.Count > 0 Then
                If .SelectedRows.Count = 1 Then
                    ldbl_Id = CDbl(.SelectedRows(0).Cells("Código").Value.ToString)
                    lstr_Table_Falcon = .SelectedRows(0).Cells("Falcon").Value.ToString
                    lstr_Table_DDA = .SelectedRows(0).Cells("DDA").Value.ToString
                    lstr_Cmd_Sql = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda & _
                                           " WHERE `id` = " & ldbl_Id
                    ' Deletes only the one row whose id matches the selected link.
                    Clas_MySQL.Adodb_Connection.Execute(lstr_Cmd_Sql)
                    '-->> Após excluir o registro da tabela realiza o reset do auto-increment da tabela
                    Clas_MySQL.Adodb_Connection.Execute("ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda & " AUTO_INCREMENT = 1")
                    '-->> Atualizar os dados do DataGrid
                    Call Carrega_Configuracoes_Tabelas_Dados(lstr_Table_Falcon, lstr_Table_DDA)
                Else
                    ' Shown when zero or several links are selected; nothing is deleted.
                    MessageBox.Show("Você precisa selecionar um registro para poder excluir!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Rotina que carrega as tabelas configuradas para o relacionamento
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Localizar()
        ' Public entry point that only refreshes the pairs grid; it is called once from Load.
        Call Carrega_Configuracoes_Tabelas()
    End Sub

    ''' <summary>
    ''' Fills the top grid with the configured table pairs, the starting point for every other grid.
    ''' </summary>
    Private Sub Carrega_Configuracoes_Tabelas()
        Dim lstr_Cmd_Sql As String = ""
        Dim ladoRecordset As New ADODB.Recordset
        '------------------------------------------------------------------------------
        '-->> Carrega as tabelas do sistema DDA configuradas para comparação
        '------------------------------------------------------------------------------
        Try
            ' Columns are cleared before filling so that columns left over from a previous query
            ' are not kept.
            Me.dwg_Cf_Falcon_DDA.Columns.Clear()
            ' The aliases become the grid's column headers, and Salvar and the double-click
            ' handler read cells by these names.
            lstr_Cmd_Sql = "SELECT `id` 'Código', `tb_falcon` 'Falcon', `ds_falcon` 'Descr. Falcon', `tb_dda` 'DDA', `ds_dda` 'Descr. DDA', `vigencia` 'Vigência', `ativo` 'Ativo' " & _
                           " FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Falcon_Dda
            Clas_MySQL.FillDataGrid(lstr_Cmd_Sql, Me.dwg_Cf_Falcon_DDA)
            With Me.dwg_Cf_Falcon_DDA
                ' Column 0 is the pair id, hidden from the user.
                .Columns(0).Visible = False
            End With
            '
        Catch Exc As Exception
            MessageBox.Show("Não foi possível carregar as tabelas configuradas: " & Exc.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Lists the stored links for one Falcon table and one DDA table, filtered on both names.
    ''' </summary>
    Private Sub Carrega_Configuracoes_Tabelas_Dados(ByVal astr_Table_Falcon As String, ByVal astr_Table_DDA As String)
        Dim lstr_Cmd_Sql As String = ""
        Dim ladoRecordset As New ADODB.Recordset
        '------------------------------------------------------------------------------
        '-->> Carrega os relacionamentos configurados entre as tabelas
        '------------------------------------------------------------------------------
        Try
            Me.dwg_Cf_Dados_Falcon_DDA.Columns.Clear()
            ' The eleven columns come back in this order, and the formatting below addresses them
            ' by index 0 to 10, so a change in the SELECT list has to be matched there.
            lstr_Cmd_Sql = "SELECT  `id` 'Código', `tb_falcon` 'Falcon', `td_falcon` 'Descr. Falcon',`id_falcon` 'Cód.Falcon', `ds_falcon` 'Ds.Falcon', `tb_dda` 'DDA', `td_dda` 'Descr. DDA', `id_dda` 'Cód.DDA',`ds_dda` 'Ds.DDA', `vigencia` 'Vigência', `ativo` 'Ativo' " & _
                           " FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Cf_Dados_Falcon_Dda & _
                           " WHERE `tb_falcon` = '" & Clas_Main.Set_String_MySql(astr_Table_Falcon, False) & "'   AND `tb_dda` = '" & Clas_Main.Set_String_MySql(astr_Table_DDA, False) & "'"
            ' FillDataGrid runs the query and rebuilds the grid from its result.
            Clas_MySQL.FillDataGrid(lstr_Cmd_Sql, Me.dwg_Cf_Dados_Falcon_DDA)
            Me.dwg_Cf_Dados_Falcon_DDA.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            With Me.dwg_Cf_Dados_Falcon_DDA
                ' Id and table names are hidden but kept in the grid, because Ativar, Desativar
                ' and Excluir read them from the selected row.
                .Columns(0).Visible = False         'Id -> Código
                .Columns(1).Visible = False         'Tabela Falcon
                .Columns(2).Visible = False         'Descrição Tabela Falcon -> Descr. Falcon
                '
                .Columns(5).Visible = False         'Tabela DDA
                .Columns(6).Visible = False         'Descrição Tabela DDA -> Descr. DDA
                '
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight   'Código Falcon
                ' Code, Vigência and Ativo columns size to their content; the rest share the
                ' remaining width under Fill.
                .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells   'Código Falcon
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft    'Descrição Falcon
                '
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight   'Código DDA
                .Columns(7).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells   'Código DDA
                .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft    'Descrição DDA
                '
                .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'Vigência
                .Columns(9).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells     'Vigência
                .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter   'Ativo
                .Columns(10).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells    'Ativo
                '
            End With
        Catch Exc As Exception
            MessageBox.Show("Não foi possível carregar os relacionamentos: " & Exc.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Builds its query from the columns the chosen Falcon table actually has, because these tables
    ''' differ in layout.
    ''' </summary>
    Private Sub Carrega_Dados_Tabela_Falcon(ByVal astr_Tabela As String, ByVal astr_Ds_Tabela As String)
        Dim llg_Sigla As Boolean = False
        Dim llg_Instalacao As Boolean = False
        Dim llg_Valor As Boolean = False
        Dim llg_Ativo As Boolean = False

        Dim lstr_Order As String = ""
        Dim lstr_Cd_Order As String = ""

        Dim lstr_Cmd_Sql As String = ""
        Dim ladoRecordset As New ADODB.Recordset
        '------------------------------------------------------------------------------
        '-->> Carrega os dados da tabela do sistema Falcon
        '------------------------------------------------------------------------------
        Try
            '-->> Limpar o conteudo dos campos de parametros da tabela
            Me.dwg_Tabela_Falcon_Dados.Columns.Clear()
            '
            '-->> Verificar se existe a coluna sigla na tabela recebida
            llg_Sigla = Mod_Hand.Valid_Exist_Column_Name(Clas_Main.Integracao.BD_Falcon, astr_Tabela, "sigla")
            ' Each check asks whether the named column exists in the table inside BD_Falcon.
            llg_Instalacao = Mod_Hand.Valid_Exist_Column_Name(Clas_Main.Integracao.BD_Falcon, astr_Tabela, "instalacao")
            llg_Valor = Mod_Hand.Valid_Exist_Column_Name(Clas_Main.Integracao.BD_Falcon, astr_Tabela, "valor")
            '-->> Verificar se existe a coluna ativo
            llg_Ativo = Mod_Hand.Valid_Exist_Column_Name(Clas_Main.Integracao.BD_Falcon, astr_Tabela, "ativo")
            '
            If llg_Sigla Then
                ' Priority is sigla, then instalacao, then valor: only the first one found becomes
                ' the second column. A table with both instalacao and valor shows only Instalação.
                lstr_Order = "sigla"
                lstr_Cd_Order = "Sigla"
            ElseIf llg_Instalacao Then
                lstr_Order = "instalacao"
                lstr_Cd_Order = "Instalação"
            ElseIf llg_Valor Then
                lstr_Order = "valor"
                lstr_Cd_Order = "Valor"
            End If
            '-->> Monta o SQL
            lstr_Cmd_Sql = "SELECT   `id` 'Código' " & IIf(lstr_Order.Trim <> "", ", `" & lstr_Order & "` '" & lstr_Cd_Order & "'", "") & _
                           ", `descricao` 'Descrição' " & IIf(llg_Ativo, ", `ativo` 'Ativo'", "") & _
                           "FROM " & Clas_Main.Integracao.BD_Falcon & "." & astr_Tabela
            '-->> Carregar os dados da Tabela Falcon
            Clas_MySQL.FillDataGrid(lstr_Cmd_Sql, Me.dwg_Tabela_Falcon_Dados)
            ' Fill spreads the columns over the grid width; the per-column AllCells settings below
            ' override it for the short columns.
            Me.dwg_Tabela_Falcon_Dados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            '
            With Me.dwg_Tabela_Falcon_Dados
                ' The Código column is column 0 in both layouts.
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight   'Código
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells    'Código
                '-->> Habilitar mostrar o código de identificação apenas se existir sigla ou instalação ou valor no cadastro
                If lstr_Order.Trim <> "" Then
                    ' With a code column present, Descrição moves to index 2 and Ativo to index 3.
                    .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter    'Sigla / Instalação / Valor
                    .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells    'Sigla / Instalação / Valor
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft    'Descrição
                    ' The Ativo column comes from the `ativo` check above.
                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'Ativo
                    .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells   'Ativo
                Else
                    ' Without a code column, Descrição is at index 1 and Ativo at index 2.
                    .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft    'Descrição
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'Ativo
                    .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells   'Ativo
                End If
            End With
            '
        Catch Exc As Exception
            ' Any failure, in the column checks, the query or the formatting, leaves the grid as
            ' far as it got and shows this message.
            MessageBox.Show("Não foi possível carregar os dados da tabela: " & Exc.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' DDA tables are read with a fixed set of four columns from the BD_Dda_Nss database, unlike
    ''' the Falcon tables, whose columns are checked first.
    ''' </summary>
    Private Sub Carrega_Dados_Tabela_DDA(ByVal astr_Tabela As String, ByVal astr_Ds_Tabela As String)
        Dim lstr_Cmd_Sql As String = ""
        Dim ladoRecordset As New ADODB.Recordset
        '------------------------------------------------------------------------------
        '-->> Carrega os dados da tabela do sistema DDA
        '------------------------------------------------------------------------------
        Try
            '-->> Limpar o conteudo dos campos de parametros da tabela
            Me.dwg_Tabela_DDA_Dados.Columns.Clear()
            '-->> Montagem do Select
            lstr_Cmd_Sql = "SELECT `id` 'Código', `id_aneel` 'ANEEL', `descricao` 'Descrição', `ativo` 'Ativo'" &
                           " FROM " & Clas_Main.Integracao.BD_Dda_Nss & "." & astr_Tabela
            '-->> Carregar os dados da Tabela DDA
            Clas_MySQL.FillDataGrid(lstr_Cmd_Sql, Me.dwg_Tabela_DDA_Dados)
            ' Same width rule as the Falcon grid: Fill overall, AllCells on the short columns.
            Me.dwg_Tabela_DDA_Dados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            '
            With Me.dwg_Tabela_DDA_Dados
                ' The indexes follow the fixed SELECT order: Código, ANEEL, Descrição, Ativo.
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight   'Código
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells    'Código
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter    'ANEEL
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells    'ANEEL
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft    'Descrição
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'Ativo
                .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells   'Ativo
            End With
        Catch Exc As Exception
            ' Uses the same message text as the Falcon loader, so the caption does not show which
            ' of the two grids failed.
            MessageBox.Show("Não foi possível carregar os dados da tabela: " & Exc.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' A double-click on a data row (RowIndex &gt;= 0 leaves out the header) loads both record
    ''' grids and the stored links for the chosen pair; the values come from the first selected row,
    ''' not from e.RowIndex.
    ''' </summary>
    Private Sub dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dwg_Cf_Falcon_DDA.CellDoubleClick
        Dim lstr_Table_Falcon As String = ""
        Dim lstr_Desc_Table_Falcon As String = ""
        Dim lstr_Table_DDA As String = ""
        Dim lstr_Desc_Table_DDA As String = ""
        '
        If e.RowIndex >= 0 Then
            ' sender is typed Object, so the member calls inside this With are late-bound.
            With sender
                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then
                        ' The same column aliases that Salvar reads are used here.
                        lstr_Table_Falcon = .SelectedRows(0).Cells("Falcon").Value.ToString
                        lstr_Desc_Table_Falcon = .SelectedRows(0).Cells("Descr. Falcon").Value.ToString
                        lstr_Table_DDA = .SelectedRows(0).Cells("DDA").Value.ToString
                        lstr_Desc_Table_DDA = .SelectedRows(0).Cells("Descr. DDA").Value.ToString
                        '-->> Carregar os dados das tabelas
                        Call Carrega_Dados_Tabela_Falcon(lstr_Table_Falcon, lstr_Desc_Table_Falcon)
                        ' The three loads are independent, each with its own Try, so one failing
                        ' does not stop the others; after all three, Salvar has everything it
                        ' needs.
                        Call Carrega_Dados_Tabela_DDA(lstr_Table_DDA, lstr_Desc_Table_DDA)
                        '
                        '-->> Carregar as configurações que já existem no Datagrid
                        Call Carrega_Configuracoes_Tabelas_Dados(lstr_Table_Falcon, lstr_Table_DDA)
                    End If
                End If
            End With
        End If
    End Sub
#End Region

End Class
