' A record-editing form that reads and writes one database table through the Falcon_Dic query
' helpers. The constructor builds a backtick-quoted table name from the form's name, and a "vw_"
' view name that is kept only if that view exists. Localizar is the single read path: Load, the Id
' text box and the navigation buttons all reach it, and the rest of the toolbar passes the table
' name and the number in Txt_Id to save, delete, print, default and audit helpers. The shared flag
' ibln_control_search silences the focus handlers while code, not the user, moves focus or fills
' fields. Keyboard shortcuts only trigger toolbar buttons, and most of them first check that the
' button is enabled and visible.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Pnt_Mov_Clas

#Region "Variáveis. Declarações"

    ''' <summary>
    ''' Empty unless the caller supplies it. When set, it is passed to Search and
    ''' Search_Table_Dinamic, and Txt_Id is kept disabled by Load and Localizar.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record on screen. It is set from the caller's Id, from Txt_Id on focus and after a
    ''' successful search, and Txt_Id_LostFocus compares against it to skip a repeated search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the GotFocus and LostFocus handlers of the text boxes do nothing. KeyDown and
    ''' Localizar clear it for their duration and set it back to True at the end.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called by name on closing with this form as its
    ''' argument; an empty name skips the call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Always wrapped in backticks; the helpers that need a bare name get it with the backticks
    ''' stripped.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Empty means "no view", and every reader then falls back to istr_Table_Name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled once by Initialize_Controls and handed to each Search call so that it knows which
    ''' controls receive the record's columns.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Construtores. Métodos de Inicialização"

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        Call InitializeComponent()
        ' Example: if Normalize_Table_Name returns x, the table becomes "`x`" and the candidate
        ' view becomes "`vw_x`".
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf turns a missing value into "" so later .Trim calls never meet Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept; with 0 or a negative value idbl_Ctrl_Ids stays 0 and
            ' Load does not open a record.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list used by Localizar is filled here, on the UI thread, before Load can
        ' run a search.
        Call Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Uses the view's columns when the view exists, otherwise the table's, and passes the name
        ' without backticks.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Pnt_Mov_Clas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not MyBase.Owner Is Nothing Then
            MyBase.Icon = MyBase.Owner.Icon
            ' Forms opened from a list form are centred over it and then moved 30 pixels down.
            If MyBase.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, MyBase.Owner)
                MyBase.Top = MyBase.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar is reset to its default state; with one, Txt_Id
        ' is locked so the Id cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Opens the record given by the caller with the broad navigation mode, which no other
        ' caller of Localizar uses.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Pnt_Mov_Clas_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then MyBase.Owner.BringToFront()
        ' The form disposes itself after closing, so it cannot be shown again once closed.
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Pnt_Mov_Clas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            ' The method is resolved at run time by its name and runs before the form is closed
            ' and disposed.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

#End Region

#Region "Eventos. Teclas de Atalho"

    Private Sub Frm_Cadastro_Tipo_Pnt_Mov_Clas_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Only Ctrl with no Alt or Shift counts: Ctrl+arrows navigate through the records and
        ' Ctrl+F3 opens the search.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        'Localizar o Primeiro resgistro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        'Localizar o registro anterior
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        'Localizar o próximo registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        'Localizar o Último registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        'Chamar Pesquisa
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Pnt_Mov_Clas_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl combinations are handled here whether or not Alt or Shift is also held.
        If e.Control Then
            ' Cleared so that focus moved by PerformClick does not make Txt_Id_LostFocus start a
            ' search.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    'Combinação de Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    'Combinação de Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    'Combinação de Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    'Combinação de Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    'Combinação de Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    'Combinação de Padrão (Próximo Número)
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    'Combinação de Fechar
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F clicks Novo instead of closing; Escape below
                    ' follows the same rule.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        'Combinação de Novo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys fall through with no action and are not suppressed.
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
                    'Chamar Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3
                    'Chamar Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5
                    ' F5, F11 and F12 are swallowed without clicking any button.
                    e.SuppressKeyPress = True
                Case Keys.F6
                    'Chamar Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7
                    'Chamar Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8
                    'Chamar Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10
                    'Chamar Padrão (Próximo Número)
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11
                    'Chamar Anterior
                    e.SuppressKeyPress = True
                Case Keys.F12
                    'Chamar o Último
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    'Chamar a tecla Escape, que altera para a padrão os botões
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        'Combinação de Novo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    'Chamar o Próximo Controle
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    ' Moves forward among tab-stop controls, including nested ones, without
                    ' wrapping past the last control.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                Case Keys.F9
            End Select
            ibln_control_search = True
        End If
    End Sub

#End Region

#Region "Eventos. Barra Principal de Opções (Controles ToolStrip)"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The button text is lowercased and stripped of "&" before the comparison, so "&Novo"
        ' becomes "novo".
        If CO_Rule_New = sender.Text.ToString.ToLower.Replace("&", "") Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_Save As Integer = -1
        ' A blank or non-numeric Id is saved as 0.
        Dim idbl_Save_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        iint_Save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Save_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Save returns 1 for success, which resets the toolbar, and 2 for a deactivated record,
        ' which asks whether to reactivate it; any other result changes nothing.
        If iint_Save = 1 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_Save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, idbl_Save_Id, "", "") Then
                    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all five buttons and picks the action from the lowercased button name;
    ''' the first constant found in the name wins, so the order of the tests matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim ibtnName As String = sender.Name.ToString.ToLower

        If ibtnName.Contains(CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf ibtnName.Contains(CO_Btn_Manager_Next) Then
            ' When Txt_Id is not numeric, Next starts from 0 while Previous starts from 1.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf ibtnName.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf ibtnName.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0.
            Call Localizar(0, CO_Navigate_First)
        ElseIf ibtnName.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If
        ibtnName = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Runs only for a numeric Id above 0; the second If is evaluated only when the first
        ' holds.
        If IsNumeric(Txt_Id.Text) Then If Txt_Id.Text > 0 Then Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
    End Sub

#End Region

#Region "Eventos. Barra de Situação (Controles StatusBar)"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Chamar Janela de Auditoria.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "Eventos. Controles do tipo TextBox"

    ''' <summary>
    ''' Example: focus stores 12; leaving with 12 does nothing, leaving with 15 calls Localizar(15),
    ''' and leaving blank writes "0". Other non-numeric text is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Não aciona Localizar se o Id no controle for igual ao que já está sendo exibido.
                If idbl_Ctrl_Ids <> sender.text Then Call Localizar(sender.Text, "")
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            ' The stored Id is what LostFocus compares against to decide whether a search is
            ' needed.
            sender.SelectAll()
            'Preserva o Id de referencia
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Every typed character goes through Integer_Only.
        Call Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            'Chama o método do botão de Localizar por meio da tecla F3
            e.SuppressKeyPress = True
            ' F3 inside Txt_Id clicks Localizar without the enabled and visible checks used by the
            ' form-level shortcuts.
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    
    ''' <summary>
    ''' Sigla gets select-all on entry but, unlike Descricao, no case correction on exit.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        'Selecionar conteúdo ao entrar no campo
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        'Correção de Valores
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#End Region

#Region "Métodos Rotina"

    ''' <summary>
    ''' Public, so code outside the form can also load a record into it.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_Search As Integer = -1

        'Desativar base para que não chame a função enquanto estiver carregando o banco.
        ibln_control_search = False
        ' Prefers the view when it exists. The quoted name is passed here, unlike in
        ' Initialize_Controls. A negative result leaves the toolbar and idbl_Ctrl_Ids untouched.
        iint_Search = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If iint_Search > -1 Then
            If iint_Search = 1 Then
                ' On a hit, the reference Id is read back from Txt_Id as it stands after the
                ' search.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf iint_Search = 0 Then
                If Txt_Id.Enabled Then
                    ' With the flag still False, this Focus call does not trigger the GotFocus
                    ' handler's select-all and Id capture.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after every search, so the toolbar reset cannot leave the Id editable while an
        ' owner criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        'Ativar Novamente.
        ibln_control_search = True
    End Sub

#End Region

End Class
