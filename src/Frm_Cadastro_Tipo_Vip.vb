' A record-maintenance screen for a single table, which it names from the form's own name. It
' reads records from a "vw_" view of that table when the view exists and from the table otherwise,
' and it loads, saves, deletes, prints and navigates records through shared Falcon_Dic helpers.
' The constructor fixes the table and view names, the owner criterion and an optional starting id,
' then collects the field controls that Localizar hands to Search. Load sets up the toolbar and
' loads the starting record, if one was given. Most keyboard shortcuts work by clicking toolbar
' buttons, so a button's Enabled and Visible state decides what its shortcut does. The flag
' ibln_control_search is cleared while a search or shortcut runs, so the text-box focus handlers
' do not trigger a second search while values change.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Partial Public Class Frm_Cadastro_Tipo_Vip

#Region "Variavies Globais"

#Region "Variavies Globais não Publicas"
    ''' <summary>
    ''' Owner filter passed to Search and Search_Table_Dinamic. When it is not empty, Load skips the
    ''' default toolbar rule and Txt_Id stays disabled after every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or entered. Txt_Id_LostFocus compares against it so that
    ''' leaving the box with an unchanged id does not reload. A caller's positive Id is stored here
    ''' first, and Load searches for it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Guard flag, True at rest. Localizar and the form key handlers set it to False while they
    ''' work, and the focus and DrawItem handlers do nothing during that time.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as its argument when
    ''' the form is closing. Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls matched to the columns of the view or table, filled once in the constructor and
    ''' reused by every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing
#End Region

#End Region

#Region "Construtores"

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo Designer.
        InitializeComponent()

        'Caso a view exista ela será usada para carrega a tela pricipal. visando não enviar filtro excluidos na view.
        'Conveção o Nome da view:'vw_'+ Nome da tabela.

        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added. For example, "`abc`" becomes
        ' "`vw_abc`" instead of putting a backtick inside the name.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name is the marker the IIf checks in Initialize_Controls and Localizar use
        ' to fall back to the table.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name) = False Then
            istr_View_Name = String.Empty
        End If


        ' Without parameters the form opens with no owner criterion, no close callback and no
        ' starting record.
        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing value becomes "", so the later .Trim calls on these fields always have a
            ' string to work on.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Tratamento para as telas filhas
            If Parameters_Forms.Id > 0 Then
                ' Only a positive Id is kept, and Load calls Localizar with CO_Navigate_Broad for
                ' it. Zero or negative leaves the form empty.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                'Atualiza a barra de ferramentas caso critertiol_owner exista
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' ICtrl_Fields_Control_Search is filled before the constructor returns, and Localizar passes
        ' it to Search as is.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' The source name is passed without backticks. It picks the view when present, the same
        ' source Localizar searches, so the controls match the columns Search returns.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

#End Region

#Region "Carregar, Clonar e Liberar Form"

    Private Sub Frm_Cadastro_Tipo_Vip_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Icone da aplicação parametrização do form
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Centering and the 30-pixel downward shift apply only when the owner's name contains
            ' the list-form prefix. Other owners pass just their icon.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then Center_Form_By_Owner(Me, Me.Owner) : Me.Top += 30
        End If

        ' With no owner criterion, the toolbar rule is applied using the delete button's text as
        ' its key. With a criterion, the id box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text) 'Registro Ativo
        Else
            Txt_Id.Enabled = False
        End If
        'Carrega as imagens da ComboBox
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, CO_ImageList_Prefix_Flag)
        'Caso o código de rotina seja positivo realiza a localização
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Vip_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The owner is raised before this form is disposed. FormClosing has already run the
        ' owner's callback by this point.
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Vip_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName resolves the method at run time. If the owner has no method with this
                ' name, the call fails while the form is closing.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

#End Region

#Region "Captura de KeyPress e KeyUp Form"

    Private Sub Frm_Cadastro_Tipo_Vip_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow key moves to the first, previous, next or last record, but only with
        ' no Alt or Shift held. A disabled button makes its key a no-op.
        If e.Control = True Then ' Control
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up    '<-- Registro Primeiro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        Exit Select
                    Case Keys.Left  '<-- Registro Anterior
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        Exit Select
                    Case Keys.Right  '<-- Registro Proximo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        Exit Select
                    Case Keys.Down  '<-- Registro Ultimo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        Exit Select
                    Case Keys.F3    'localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        Exit Select
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Vip_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then ' Control
            ' The flag stays False for the whole switch. Focus moves caused by PerformClick
            ' therefore do not run the Txt_Id search or the text rewrites, and the flag is
            ' restored after the switch.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'Selecionar todos
                    ' Ctrl+A and Ctrl+B are swallowed without action. Ctrl+C, D, G, H, M and O
                    ' fall through unsuppressed, so controls still see them.
                    e.SuppressKeyPress = True
                    Exit Select
                Case Keys.N ' novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Exit Select

                Case Keys.S ' Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Exit Select

                Case Keys.E    'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Exit Select

                Case Keys.L   'localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Exit Select

                Case Keys.I   'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Exit Select
                Case Keys.B 'vincular
                    e.SuppressKeyPress = True
                    Exit Select

                Case Keys.P 'padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Exit Select

                Case Keys.F   'Fechar
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F acts as Novo, if Novo is enabled and
                    ' visible. Escape, handled lower down, follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                    Exit Select

                Case Keys.C 'copiar (ctrl+c) Default control 
                    Exit Select

                Case Keys.D 'Gerar debito
                    Exit Select

                Case Keys.G 'Gerar Receita
                    Exit Select

                Case Keys.H 'home

                    Exit Select

                Case Keys.M 'mostra opções de macros

                    Exit Select
                Case Keys.O 'Abrir
                    Exit Select
            End Select
            ibln_control_search = True
        Else
            ' Unmodified function keys map to toolbar buttons. F5, F11 and F12 are swallowed
            ' without action, and F4 and F9 pass through.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2    '<-- Novo Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Exit Select
                    Case Keys.F3    '<-- Localizar Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        Exit Select
                    Case Keys.F5
                        e.SuppressKeyPress = True
                        Exit Select
                    Case Keys.F6    '<-- Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        Exit Select
                    Case Keys.F7    '<-- Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        Exit Select
                    Case Keys.F8    '<-- Excluir Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        Exit Select
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        Exit Select
                    Case Keys.F11
                        e.SuppressKeyPress = True
                        Exit Select
                    Case Keys.F12
                        e.SuppressKeyPress = True
                        Exit Select
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                        Exit Select
                    Case Keys.Enter '<-- enter TabStop True
                        ' The flag is set back to True before the focus moves. The field being
                        ' left and the one being entered therefore run their handlers; for
                        ' example, pressing Enter in Txt_Id with a new id triggers Localizar.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        Exit Select
                    Case Keys.F4
                        Exit Select
                    Case Keys.F9
                        Exit Select

                End Select
                ibln_control_search = True
            End If
        End If
    End Sub

#End Region

#Region "Barra de Ferramentas"

    'Fecha o Form
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    'Limpar dados locais
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button text is read after the rule runs, lowercased and with "&" removed. When it
        ' equals CO_Rule_New, focus goes to Txt_Id; otherwise it goes to Txt_Sigla. Each control
        ' gets focus only if it is enabled.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
        'Atualização das imagens da ComboBox
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, CO_ImageList_Prefix_Flag)
    End Sub

    'Salvar os daddos
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Value_Id As Integer = -1
        ' Non-numeric text becomes 0. For example, "" gives 0 and "12" gives 12.
        Dim Value_Daddos_Gerais As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' The image list and the VIP image key are passed with the form. The result code drives
        ' the branches below.
        Value_Id = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, Value_Daddos_Gerais, False, {Igl_Sinaleira}, {CO_ImageList_Image_Vip})

        ' Code 1 applies the post-save toolbar state, and code 2 offers to reactivate a disabled
        ' record. Any other result leaves the toolbar unchanged.
        If Value_Id = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf Value_Id = 2 Then
            ' The default button is No (Button2), so pressing Enter at the prompt does not
            ' reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, Value_Daddos_Gerais) = True Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If
        End If
    End Sub

    'Excluir
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The id is 0 when the box is not numeric. The toolbar is updated only when Exclude
        ' returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = True Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It dispatches on substrings of the lowercased button name,
    ''' so the first constant found in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click
        Dim Button_Name As String = sender.Name.ToString.ToLower
        ' Search opens the table search with the owner criterion, not the view, unlike Localizar.
        If Button_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf Button_Name.Contains(CO_Btn_Manager_Next) Then
            ' When the box is not numeric, Next starts from 0 and Previous starts from 1. First
            ' and Last ignore the box and always pass 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Button_Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Button_Name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf Button_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        Button_Name = Nothing
    End Sub

    'Imprimir
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current form's record set for the table, passing 1 as the final argument.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    'Tornar registro Padrão
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The nested If makes the "> 0" comparison run only on numeric text. A late-bound
        ' comparison of a non-numeric string with 0 would fail.
        If IsNumeric(Txt_Id.Text) Then If Txt_Id.Text > 0 Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
    End Sub

#End Region

#Region "Barra de Situação"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit trail for the current id, or for 0 when
        ' the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

#End Region

#Region "TextBox"

#Region "Txt_Id"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' If the text is positive and differs from the id stored on entry, the record is
            ' searched without a navigation type. For example, entering with 5 and leaving with 7
            ' loads 7, while leaving with 5 does nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CType(sender.text, Double) Then Localizar(CType(sender.Text, Double))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' A blank box is normalized to "0". Other non-positive text is left as it is.
                sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' The id present on entry is saved, and the LostFocus handler compares against it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the id box opens the search directly, without the Enabled and Visible checks that
        ' the form-level F3 applies.
        If e.KeyCode = Keys.F3 Then e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
    End Sub

#End Region

    ''' <summary>
    ''' Text is selected on entry only when no search or shortcut is running, so text that Localizar
    ''' fills in is not highlighted.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is wired here, so Txt_Sigla keeps its text as typed while Descricao is
    ''' rewritten by Get_First_ToUpper on exit.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub
#End Region

#Region "Cbx_Imagem_Key"

    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' While the flag is False, items are not drawn with their images. This includes the time
        ' when Localizar is filling the combo.
        If ibln_control_search = True Then
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub


#End Region

#Region "Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")"

    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")

        Dim Result_Integer As Integer = -1

        ' Cleared so that Search filling the controls does not trigger the Txt_Id focus handlers
        ' or combo drawing.
        ibln_control_search = False

        ' The view is used when it exists, matching the controls gathered in Initialize_Controls.
        ' Id and Navigate_Type tell Search which record to find, and an empty type is used for a
        ' direct id lookup.
        Result_Integer = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)

        ' A result of -1 changes nothing on the form. Any non-negative result applies the toolbar
        ' state that uses the Localizar button's text.
        If Result_Integer > -1 Then
            If Result_Integer = 1 Then
                ' The found id becomes the new baseline, so Txt_Id_LostFocus will not reload it.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf Result_Integer = 0 Then
                If Txt_Id.Enabled = True Then
                    ' When nothing is found, the box is reset to 0 and focused, but only when the
                    ' id box is editable.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' Locking is reapplied after every search, so the id stays fixed on owner-filtered screens
        ' whatever state the toolbar rule set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True

    End Sub

#End Region

End Class
