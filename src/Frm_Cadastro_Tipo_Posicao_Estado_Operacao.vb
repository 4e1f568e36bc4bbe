' A Windows Forms screen edits one record at a time from a single database table whose name comes
' from the form's own name. It can load, step through, save, delete, reactivate, mark as default,
' print and audit records. Reads go through a "vw_" view when one exists, and otherwise through
' the table. The constructor builds the list of bound controls before Load can call Localizar,
' which fills them through Search. A shared flag, ibln_control_search, is cleared whenever keys or
' code move focus or fill fields, so the focus handlers do not start extra lookups.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Tabelas
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sys.Modulo_Sistema
Imports Falcon_Sys.Clas_Sistema
Imports Falcon_Rel.mod_Impressao


Partial Public Class Frm_Cadastro_Tipo_Posicao_Estado_Operacao

#Region "DECLARAÇÕES DE VARIÁVEIS"

    ''' <summary>
    ''' Owner filter string. When it is non-empty, the Id box is locked and the string is passed to
    ''' Search and to the search dialog to limit which records can be reached.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the last record treated as current. It is set from the caller's Id, on Txt_Id focus,
    ''' and after a successful Search, so Txt_Id_LostFocus can skip reloading an unchanged id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Starts True. Key handlers and Localizar set it to False while they act, so select-all,
    ''' capitalizing and id lookup in the focus handlers are skipped during programmatic focus or
    ''' field changes.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that is called through CallByName with this form as its argument
    ''' when the form closes. Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, used for save, delete, reactivate, default and
    ''' search-dialog calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' View name wrapped in backticks, or empty when the view does not exist. An empty value makes
    ''' reads fall back to istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls matched to the read source's fields by Get_Fields_Control, which Search uses to
    ''' show a record.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "DECLARAÇÕES DE MÉTODOS CONSTRUTORES DA CLASSE"

    ''' <summary>
    ''' With no Parameters_Forms, the form opens with no owner filter, no close callback and no
    ''' initial record.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()

        ' If Normalize_Table_Name returns "abc", this yields "`abc`", and the next line then
        ' builds "`vw_abc`".
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The view is kept only if it exists in the database, so every read path can test for an
        ' empty name instead of checking again.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then

            ' Nothing is mapped to an empty string so the later Trim calls on these fields cannot
            ' fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List),
                                                "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id records a starting record. With 0 or a negative Id, idbl_Ctrl_Ids
            ' stays 0 and Load runs no search.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Localizar passes ICtrl_Fields_Control_Search to Search, so the field list is built here,
        ' on the UI thread, before Load can run a search.
        Call Initialize_Controls()


    End Sub

#End Region

#Region "DECLARAÇÃO DE THREADS"

    ''' <summary>
    ''' Backticks are removed before the lookup. For example, "`vw_abc`" is passed as "vw_abc", and
    ''' the table name is used only when there is no view.
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "DECLARAÇÃO DOS MÉTODOS DE EVENTOS DO PROPRIO FORMULÁRIO"

    ''' <summary>
    ''' The form takes its owner's icon. When the owner's name contains the list prefix, the form is
    ''' centred on the owner and then moved 30 pixels down.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Posicao_Estado_Operacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not Owner Is Nothing Then

            Icon = Owner.Icon

            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If

        End If

        ' Without an owner filter, the toolbar gets its default state for the Excluir action. With
        ' one, the Id box is locked so the user cannot type another id.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' Loads the starting record. This relies on ICtrl_Fields_Control_Search already being
        ' built by the constructor.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front and then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Posicao_Estado_Operacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()

        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' FormClosing runs before FormClosed, so the owner's callback receives the form while it still
    ''' exists. The call is made only when both an owner and a method name are present.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Posicao_Estado_Operacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        If Not Owner Is Nothing Then

            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+Up, Ctrl+Left, Ctrl+Right and Ctrl+Down go to the first, previous, next and last
    ''' record, and Ctrl+F3 opens search. All of these require that Alt and Shift are not held. Each
    ''' action clicks its button only when that button is enabled, so the toolbar state decides
    ''' which shortcuts work.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Posicao_Estado_Operacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control Then

            If Not e.Alt AndAlso Not e.Shift Then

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

        End If

    End Sub

    ''' <summary>
    ''' Ctrl shortcuts here do not check Alt or Shift, unlike KeyUp. Ctrl+A and Ctrl+B are
    ''' suppressed and do nothing. The listed empty cases let the key through unchanged.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Posicao_Estado_Operacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            ' Cleared while a toolbar click may move focus, so Txt_Id_LostFocus does not also
            ' start its own lookup. It is set True again at the end of the block.
            ibln_control_search = False

            Select Case e.KeyCode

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

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' When Close is disabled, Ctrl+F clicks New if New is enabled and visible.
                ' Otherwise it closes the form. Escape follows the same rule.
                Case Keys.F
                    e.SuppressKeyPress = True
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

        Else

            ' Function keys, Escape and Enter act only when no modifier is held.
            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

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

                    ' The flag is set True before focus moves, so the focus handlers of the
                    ' control being left and the one being entered run normally. For example,
                    ' leaving Txt_Id this way can load a record. Focus moves forward through tab
                    ' stops, including nested controls, without wrapping.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

#End Region

#Region "DECLARAÇÕES DOS MÉTODOS DE EVENTOS DE TOOL STRIP BUTTON"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The button text is compared after lowercasing it and removing the "&amp;" mnemonic. If it
    ''' equals CO_Rule_New, focus goes to Txt_Id; otherwise it goes to Txt_Sigla, and only if that
    ''' box is enabled. The text is read after Rule_Button_Registration_Default has run.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim Return_Execute_Query As Integer = -1
        ' A non-numeric or empty Id box gives 0.
        Dim Ctrl_Ids As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Result 1 means saved and refreshes the toolbar. Result 2 means the record exists but is
        ' deactivated. Any other value leaves the form as it is.
        Return_Execute_Query = Save(Me, istr_Table_Name, Ctrl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If Return_Execute_Query = 1 Then

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf Return_Execute_Query = 2 Then 'Se o registro existir, porém estiver desativado, o sistema pergunta se deve reativá-lo.

            ' The default button is No, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                If Save_Reactivate({istr_Table_Name}, Ctrl_Ids, "", "") Then
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' A non-numeric id is sent as 0. The toolbar is reset only when Exclude returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased button name. The
    ''' first constant found in the name wins, so the order of the tests matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim Button_Name As String = sender.Name.ToString.ToLower

        If Button_Name.Contains(CO_Btn_Manager_Search) Then
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf Button_Name.Contains(CO_Btn_Manager_Next) Then
            ' With non-numeric text, Next starts from 0 and Previous starts from 1. For example,
            ' an empty box makes Next search from id 0 and Previous search from id 1.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf Button_Name.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf Button_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the id and rely only on the navigation type.
            Call Localizar(0, CO_Navigate_First)

        ElseIf Button_Name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)

        End If

        Button_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Passes the table name without backticks and the value 1.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Mod_Head.Normalize_Table_Name(Me.Name), 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a positive numeric id is marked as the default record. Zero, blank or non-numeric
        ' text does nothing.
        If IsNumeric(Txt_Id.Text) Then If CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")

    End Sub

#End Region

#Region "DECLARAÇÕES DOS MÉTODOS DE EVENTOS DE STATUS STRIP"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Passes the id text, or 0 when it is not numeric, for the audit view of this table.
        Call Mod_Head.Visualize_Audit(Me, Mod_Head.Normalize_Table_Name(Me.Name), IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

    End Sub

#End Region

#Region "DECLARAÇÃO DOS MÉTODOS DE EVENTOS DE TEXTO BOX"

    ''' <summary>
    ''' This runs only when the user moves focus. If the last loaded id is 5, typing 7 searches id 7
    ''' with no navigation type, while typing 5 does nothing. Blank text becomes "0". Non-numeric
    ''' text that is not blank is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Localizar(CDbl(sender.Text), "")

            ElseIf sender.Text.ToString.Trim.Length = 0 Then

                sender.Text = "0"

            End If

        End If

    End Sub

    ''' <summary>
    ''' Records the id shown on entry, which becomes the baseline that LostFocus compares against to
    ''' decide whether to search.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Every keystroke in the Id box is passed through Integer_Only.
        Call Mod_Head.Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the Id box clicks Localizar without checking whether it is enabled or visible,
        ' unlike the form-level F3 shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

#End Region

#Region "DECLARAÇÃO DOS MÉTODOS DE EVENTOS DE OUTROS CONTROLES"

    ''' <summary>
    ''' Selects all the text on entry, unless focus was moved by code or a shortcut.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If ibln_control_search Then sender.SelectAll()

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is passed through Get_First_ToUpper when the user leaves it. Txt_Sigla
    ''' keeps its text exactly as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)

    End Sub

#End Region

#Region "DECLARAÇÃO DOS MÉTODOS FALCON"

    ''' <summary>
    ''' Reads from the view when it exists, otherwise from the table, and applies the owner filter.
    ''' The flag stays False during the search so filling controls does not trigger the focus
    ''' handlers. A result of 1 makes the shown id current. A result of 0 resets an enabled Id box
    ''' to 0 and focuses it. Any result of 0 or more refreshes the toolbar, while -1 leaves it
    ''' unchanged.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Return_Execute_Query As Integer = -1

        ibln_control_search = False

        Return_Execute_Query = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If Return_Execute_Query > -1 Then

            If Return_Execute_Query = 1 Then

                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

            ElseIf Return_Execute_Query = 0 Then

                If Txt_Id.Enabled Then

                    Txt_Id.Text = 0
                    Txt_Id.Focus()

                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Locks the Id box again after the toolbar update, so a form with an owner filter keeps it
        ' locked whatever that update set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Turns the user-driven focus handling back on once the search and the control updates are
        ' finished.
        ibln_control_search = True

    End Sub

#End Region

End Class
