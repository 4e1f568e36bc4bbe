' A Windows Forms record editor that reads, saves, deletes, prints and navigates rows of one table
' whose name comes from the form's own name, and reads through a matching "vw_" view when one
' exists. The constructor fixes the table and view names, takes optional start-up parameters and
' collects the bound controls. Load then lays out the form and opens any preset record through
' Localizar. The toolbar buttons and keyboard shortcuts all go through the same toolbar handlers.
' The flag ibln_control_search is shared state that keeps the focus and text handlers quiet while
' fields are filled by code or a shortcut runs.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sys.Clas_Login
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Partial Public Class Frm_Cadastro_Tipo_Potencia_Rele
    ''' <summary>
    ''' When non-empty, this is passed to every search, the toolbar is set up for it, and Txt_Id
    ''' stays disabled so the user cannot switch records.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record on screen, or the preset id from the caller; Txt_Id_LostFocus compares
    ''' against it so it only searches when the typed id actually changed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0.0
    ''' <summary>
    ''' True lets the focus and text handlers react; Localizar and the key handlers set it False
    ''' while they work, then restore it to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked by late binding when this form closes; empty
    ''' means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, used for save, delete, print, audit and default-record
    ''' calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backticked view name, or empty when the view does not exist; Localizar and
    ''' Initialize_Controls fall back to the table then.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to columns of the view or table, filled once in Initialize_Controls and
    ''' handed to Search by Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        ' Defini o Nome da Tabela com o mesmo do formulário
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Defini o Nome da View com o mesmo do formulário
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Verifica se esta View foi criada
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        ' Verifica se foi informado um registro para edição
        If Not IsNothing(Parameters_Forms) Then
            ' IIf turns a missing value into an empty string, so the later Trim calls never run on
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is stored; Load then opens that record with a broad navigation
            ' search.
            If Parameters_Forms.Id > 0.0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' Irá buscar todos os controles presentes no formulários
        ' The field list used by Localizar is filled here on the UI thread, so
        ' ICtrl_Fields_Control_Search is ready before Load runs.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Reads the column list from the view when it exists, otherwise from the table with its
    ''' backticks stripped, and applies decimal formats based on the table's columns.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Rele_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The icon is inherited from the owner. When the owner's name holds the list-form prefix,
        ' the form is centred on it and moved 30 pixels down.
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion the toolbar gets its default state for the delete caption;
        ' with one, Txt_Id is locked to the record the caller chose.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If
        ' idbl_Ctrl_Ids is only positive here when the constructor received an id.
        If idbl_Ctrl_Ids > 0.0 Then
            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Rele_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' Runs after FormClosing, so the owner has already been notified.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Rele_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Owner Is Nothing Then
            ' The owner is called only when a method name was given; it receives this form as its
            ' single argument.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key moves to the first, previous, next or last record, and Ctrl+F3 opens
    ''' the search. Each one acts only when its button is enabled, and Alt or Shift held with Ctrl
    ''' cancels all of them.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Rele_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Defini os Atalhos de única utilização
        With e
            If .Control Then
                If Not .Alt AndAlso Not .Shift Then
                    Select Case .KeyCode
                        Case Keys.Up
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                                Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                            End If
                        Case Keys.Left
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                                Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                            End If
                        Case Keys.Right
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                                Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                            End If
                        Case Keys.Down
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                                Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                            End If
                        Case Keys.F3
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                    End Select
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Shortcuts are routed to toolbar buttons so they follow the same enabled and visible rules as
    ''' a click.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Rele_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Defini os Atalhos de única utilização
        With e
            If .Control Then
                ' Cleared while a shortcut runs, so focus moves caused by the button actions do
                ' not start an id search or rewrite fields.
                Me.ibln_control_search = False
                Select Case .KeyCode
                    Case Keys.A
                        .SuppressKeyPress = True
                    Case Keys.N
                        .SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.S
                        .SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.E
                        .SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.L
                        .SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.I
                        .SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    ' Ctrl+A and Ctrl+B are swallowed without an action; the keys listed below
                    ' with no body pass through unchanged.
                    Case Keys.B
                        .SuppressKeyPress = True
                    Case Keys.P
                        .SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F
                        .SuppressKeyPress = True
                        ' When Close is disabled, Ctrl+F presses New instead, if New is usable.
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.C
                    Case Keys.D
                    Case Keys.G
                    Case Keys.H
                    Case Keys.M
                    Case Keys.O
                End Select
                Me.ibln_control_search = True
            Else
                ' The function keys act only when neither Alt nor Shift is held.
                If Not .Alt AndAlso Not .Shift Then
                    Me.ibln_control_search = False
                    Select Case .KeyCode
                        Case Keys.F2
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Case Keys.F3
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        Case Keys.F5
                            .SuppressKeyPress = True
                        ' F5, F11 and F12 are swallowed with no action, as are Ctrl+A and Ctrl+B
                        ' above.
                        Case Keys.F6
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        Case Keys.F7
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        Case Keys.F8
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        Case Keys.F10
                            .SuppressKeyPress = True
                            If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        Case Keys.F11
                            .SuppressKeyPress = True
                        Case Keys.F12
                            .SuppressKeyPress = True
                        ' Escape behaves like Ctrl+F: it closes the form, or presses New when
                        ' Close is disabled.
                        Case Keys.Escape
                            .SuppressKeyPress = True
                            If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                                If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                    Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            Else
                                Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If
                        Case Keys.Enter
                            ' The flag is set back to True before focus moves, so leaving Txt_Id
                            ' with Enter does trigger the id lookup in Txt_Id_LostFocus.
                            ibln_control_search = True
                            .SuppressKeyPress = True
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        Case Keys.F4
                        Case Keys.F9
                    End Select
                    Me.ibln_control_search = True
                End If
            End If
        End With
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The caption is read after this call, so the test below sees whatever caption the call
        ' left on the button.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' A caption equal to the new-record rule, ignoring case and the "&" accelerator, puts the
        ' cursor on Txt_Id. Any other caption puts it on Txt_Valor.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If
        Else
            If Me.Txt_Valor.Enabled Then
                Me.Txt_Valor.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Resultado As Integer = -1
        ' A non-numeric id is sent as 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        int_Resultado = Save(Me, Me.istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A result of 1 resets the toolbar. A result of 2 asks whether to reactivate a deactivated
        ' record, with No as the default button. Any other result leaves the form unchanged.
        If int_Resultado = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Resultado = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {Me.istr_Table_Name}, dbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the search and the four navigation buttons. It tells them apart by the
    ''' lowercase button name, and the first constant found in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Nome_Botao As String = sender.Name.ToString.ToLower
        If str_Nome_Botao.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_Next) Then
            ' Navigation starts from the id in Txt_Id, or from a fixed fallback when the text is
            ' not numeric.
            Me.Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_Previous) Then
            Me.Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id, so 0.0 is passed.
            Me.Localizar(0.0, CO_Navigate_First)
        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_Last) Then
            Me.Localizar(0.0, CO_Navigate_Last)
        End If
        str_Nome_Botao = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The record is marked as the default only for a numeric id greater than zero; an id of 0
        ' or blank text does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0.0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    ''' <summary>
    ''' The lookup runs only if the id differs from the one recorded on focus. For example, focus
    ''' records 5; typing 7 and leaving calls Localizar(7), while leaving it at 5 does nothing.
    ''' Blank text becomes "0", and text that is zero or negative is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Remembers the id shown on entry, so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        With e
            ' F3 here clicks Localizar directly, without the enabled and visible checks the
            ' form-level shortcut uses.
            If .KeyCode = Keys.F3 Then
                .SuppressKeyPress = True
                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End If
        End With
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Leaving the description rewrites its text through Get_First_ToUpper, but only while
            ' the flag allows it.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Txt_Valor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Valor.KeyPress
        ' Keystrokes are limited by Decimal_Only with arguments 19 and 2, and the description is
        ' refreshed from the current text.
        Decimal_Only(sender, e, 19, 2)
        Self_Description()
    End Sub

    Private Sub Txt_Valor_LostFocus(sender As Object, e As EventArgs) Handles Txt_Valor.LostFocus
        If ibln_control_search Then
            ' Reformats the value through Format_Number_Tag on leaving, then rebuilds the
            ' description from the formatted text.
            Format_Number_Tag(sender)
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(sender As Object, e As EventArgs) Handles Txt_Valor.GotFocus
        If ibln_control_search Then
            ' Replaces the formatted text with a plain number for editing; non-numeric text
            ' becomes 0.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(sender As Object, e As EventArgs) Handles Txt_Valor.TextChanged
        If ibln_control_search Then
            Self_Description()
        End If
    End Sub

    ''' <summary>
    ''' Builds the description from the value: 1500 becomes "1,500.00 (W)", with separators from the
    ''' current culture. Non-numeric text leaves the description as it was.
    ''' </summary>
    Private Sub Self_Description()
        If IsNumeric(Txt_Valor.Text) Then
            ' Defini o Valor da Descrição
            Txt_Descricao.Text = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)), "#,##0.00") & " (W)"
        End If
        Txt_Descricao.Refresh()
    End Sub

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_Resultado As Integer = -1
        ' Cleared during Search so that filling the fields does not fire the id lookup or rewrite
        ' the description through the handlers above.
        ibln_control_search = False
        ' Reads from the view when it exists, otherwise from the table, limited by the owner
        ' criterion when one is set.
        int_Resultado = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative result leaves the toolbar and the stored id unchanged. A result of 1 stores
        ' the id now shown. A result of 0 resets Txt_Id to 0 and focuses it; the flag is still
        ' False then, so GotFocus does not record that 0.
        If int_Resultado > -1 Then
            If int_Resultado = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Resultado = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Re-applied after every search so an owner-restricted form keeps Txt_Id locked whatever
        ' Search changed.
        If Not istr_Criterion_Owner.Trim = "" Then
            Me.Txt_Id.Enabled = False
        End If
        ' Restored only at the end, after every field has been filled.
        ibln_control_search = True
    End Sub


End Class
