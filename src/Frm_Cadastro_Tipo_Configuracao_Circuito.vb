' A Windows Forms registration screen that loads, saves, deletes and browses rows of one database
' table by Id, using Txt_Id, Txt_Sigla and Txt_Descricao. The constructor derives the table name
' from the form's Name, prefers a matching "vw_" view for reads when one exists, and builds the
' control list that Search fills. Toolbar buttons and keyboard shortcuts converge on the same
' click handlers through PerformClick, and those handlers delegate to shared helpers for each
' action. Rule_Button_Registration_Default then resets the toolbar state. ibln_control_search is
' cleared while keys are handled or a record loads so focus handlers do not start a second lookup,
' and idbl_Ctrl_Ids lets leaving Txt_Id with an unchanged Id skip the query.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Configuracao_Circuito
    ''' <summary>
    ''' When non-empty, Txt_Id stays disabled (Load and Localizar) and the value is passed to Search
    ''' and Search_Table_Dinamic to restrict rows; an empty value makes Load apply the default
    ''' toolbar setup instead.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty 'Armazena o critério do owner
    ''' <summary>
    ''' Last Id loaded or about to be loaded: set from the caller's Id, from Txt_Id on GotFocus and
    ''' after a successful Localizar; Txt_Id LostFocus compares against it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 'Auxilià na performace para não pesquisar o mesmo Id
    ''' <summary>
    ''' While False, the GotFocus/LostFocus handlers of the text fields do nothing, so focus moves
    ''' caused by shortcuts or by filling the form neither search, select text nor recapitalize.
    ''' </summary>
    Private ibln_control_search As Boolean = True 'Auxilia no bloqueio de pesquisa na controles duplicados
    ''' <summary>
    ''' Name of a method on Owner that FormClosing invokes with this form as its argument; empty
    ''' means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty 'Armazena o procedimento de exclusão da lista
    ''' <summary>
    ''' Backtick-quoted table name used for save, delete, print, default, audit and, when no view
    ''' exists, for reads.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty 'Armazena o nome da tabela a qual a sub-Class está se referindo
    Private istr_View_Name As String = String.Empty 'Armazena o nome de uma possível view no banco relacionada com a tabela
    ''' <summary>
    ''' Built once in the constructor; Localizar hands it to Search, which writes the found row into
    ''' these controls.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing 'Armazena todos os controles que compoem o form que será utilizado para pesquisa core

    Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()

        'Identifica a tabela a qual este form está se referindo e seu nome de view se houver
        istr_Table_Name = "`" & Normalize_Table_Name(Name.ToString()) & "`"
        ' Backticks are stripped before prefixing, so a table name `abc` yields the view name
        ' `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Without a view the name is emptied, which makes Initialize_Controls and Localizar fall
        ' back to the table.
        If Not Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If

        'Popula os parametros do form com os valores enviados de alugum form que o chamou
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into an empty string here because later code calls .Trim on these
            ' fields, which would fail on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept; Load then loads it with broad navigation, and the
            ' toolbar is prepared for the owner criterion only in this case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The searchable control list is built here on the UI thread, so
        ' ICtrl_Fields_Control_Search is ready before Load runs.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Gets the searchable controls for the view when one exists, otherwise for the table, passing
    ''' the name without backticks.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Povoa a array dos controls que serão possíveis de terem seus dados procurados na tabela relacionada no banco de dados
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    ''' <summary>
    ''' Takes the owner's icon, centres on a list-type owner and shifts 30 pixels down, then sets
    ''' the toolbar or locks Txt_Id, and finally loads any Id received from the caller.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Configuracao_Circuito_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not IsNothing(Owner) Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If

        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' After closing, the owner is brought forward and this form is disposed so its resources are
    ''' released right away.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Configuracao_Circuito_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not IsNothing(Owner) Then Owner.BringToFront()
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Configuracao_Circuito_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Lets the owner run its configured method with this form, before the close completes.
        If Not IsNothing(Owner) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl with the arrow keys drives first/previous/next/last navigation and Ctrl+F3 opens the
    ''' search; the key is suppressed even when the matching button is disabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Configuracao_Circuito_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
                Case Keys.Up
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Ctrl combinations map to toolbar buttons, each clicked only when enabled and visible; the
    ''' search flag stays off during the action so focus changes it causes trigger no lookups.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Configuracao_Circuito_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F closes the form when Fechar is enabled; otherwise it acts as New, if
                    ' New is available.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F4
                Case Keys.F5
                    e.SuppressKeyPress = True
                Case Keys.F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F9
                Case Keys.F10
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    ' The flag is restored before moving focus so Txt_Id's LostFocus can run its
                    ' lookup; this is how Enter in Txt_Id loads the typed Id.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    SelectNextControl(ActiveControl, True, True, True, False)
            End Select
            ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button's text is read only after Rule_Button_Registration_Default has run, and the
        ' comparison drops "&" and lowercases it, so "&Xyz" is compared as "xyz".
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        If sender.text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Save returns 1 on success, which resets the toolbar; 2 leads to a reactivation prompt whose
    ''' default answer is No; any other result leaves the form unchanged.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Id As Integer = -1
        ' Non-numeric text such as "abc" becomes 0, while "12" becomes 12.
        Dim Ctrl_Ids As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Id = Save(Me, istr_Table_Name, Ctrl_Ids)
        If Id = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf Id = 2 Then   'Quer dizer que a tabela possui o campo flg_ativo e que esta cadastro está inativo
            If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                               "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then 'Pergunta se deseja reativar
                If Save_Reactivate(New String() {istr_Table_Name}, Ctrl_Ids) Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        Dim Ctrl_Ids As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ' The toolbar is reset only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, Ctrl_Ids) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and tells them apart by the lowercased sender name; the
    ''' first constant found in the name decides the action.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click
        Dim Name As String = sender.name.ToString.ToLower
        If Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf Name.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric Id becomes 0 for Next, but 1 for Previous.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0, leaving the direction to the
            ' navigation type.
            Localizar(0, CO_Navigate_First)
        ElseIf Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current record through the shared print routine for this table.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' AndAlso keeps the numeric comparison from running on non-numeric text, so only a
        ' positive Id is marked as default.
        If IsNumeric(Txt_Id.Text) AndAlso Txt_Id.Text > 0 Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the Frm_Cadastro_Cnf_DDA_Dados form modally, owned by this form.
        Dim Frm As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit history for the current Id, or 0 when the
        ' field is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    ''' <summary>
    ''' Example: GotFocus stored 5 and the user types 7, so leaving calls Localizar(7); leaving with
    ''' 5 still there skips the query; a blank field is reset to "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The value is captured on entry so LostFocus can tell whether the user changed the Id.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives each typed character before it reaches the field.
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' Unlike the form-level F3 handling, this clicks Localizar without checking whether it is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selecting all text on entry lets typing replace the whole value.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is passed through Get_First_ToUpper, and only while the flag is on,
        ' so text filled in by Localizar is never rewritten.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub

    ''' <summary>
    ''' Turns the flag off during Search so focus changes inside it start no nested lookups, and
    ''' reads from the view when one exists.
    ''' </summary>
    Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Result_Search As Integer = -1
        ibln_control_search = False
        Result_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        ' Results of -1 or lower leave the form and toolbar untouched; 1 records the loaded Id,
        ' and 0 resets an editable Txt_Id to 0 and focuses it.
        If Result_Search > -1 Then
            If Result_Search = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf Result_Search = 0 Then 'Inforado o campo id não foi encontrado nenhum registro no banco de dados
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' With an owner criterion the Id stays locked whatever Search did to the controls.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True
    End Sub
End Class
