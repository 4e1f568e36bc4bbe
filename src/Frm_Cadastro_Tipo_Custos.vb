' Runs a Windows Forms record editor on a database table whose name comes from the form's own
' name, and reads through a vw_ view of that table when one exists. The constructor resolves the
' table and view names, stores the caller's parameters and builds the list of bound controls. Load
' then places the form and, if a positive Id was passed in, loads that record through Localizar.
' Toolbar buttons and keyboard shortcuts go through the shared helpers Save, Exclude, Search and
' Rule_Button_Registration_Default. The flag ibln_control_search is cleared while code fills
' fields or runs a shortcut, so the focus and text-change handlers skip their own lookups and
' reformatting during those steps.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Msg
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sys.Mod_Export_Import
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Cadastro_Tipo_Custos

#Region "Declaração de Variáveis"
    ''' <summary>
    ''' Owner criterion from the caller. When it is non-empty it is passed to Search and
    ''' Search_Table_Dinamic, it skips the default toolbar setup in Load, and it keeps Txt_Id
    ''' disabled after each Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or given by the caller. Txt_Id_LostFocus compares the typed Id
    ''' against it so the same record is not fetched twice, and Txt_Id_GotFocus resets it to the
    ''' box's current value.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True while the user is editing. The focus and text-change handlers do nothing while it is
    ''' False, which is the case during Localizar and while a keyboard shortcut runs.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the Owner form, called by name in FormClosing with this form as its
    ''' argument; an empty string means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to columns, built once in Initialize_Controls and handed to Search so it
    ''' knows which fields to fill.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtor"
    ''' <summary>
    ''' Parameters_Forms is optional; without it the form opens with no owner criterion, no close
    ''' callback and no record preloaded.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Inclua qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before adding the prefix, so a table name of `abc` gives
        ' `vw_abc` rather than backticks nested inside the view name.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name is the signal Initialize_Controls and Localizar use to fall back to
        ' the table itself.
        If Valid_Table_Exists(istr_View_Name) = False Then
            istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then
            ' Nothing is turned into an empty string so the later .Trim calls in Load, FormClosing
            ' and Localizar never run on a null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is stored for Load to open and triggers the owner-criterion
            ' toolbar setup; an Id of 0 or below leaves idbl_Ctrl_Ids at 0, so Load fetches
            ' nothing.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list and decimal formats are built here on the form's own thread, before Load
        ' runs, so Localizar always finds ICtrl_Fields_Control_Search filled.
        '-----------------------------------------------
        'Executa o codigo no thread do formulario
        '-----------------------------------------------
        Initialize_Controls()
    End Sub
#End Region

#Region "Inicialização de Controles"
    ''' <summary>
    ''' Must run after the constructor has set the table and view names, since both calls below
    ''' depend on them.
    ''' </summary>
    Private Sub Initialize_Controls()
        ' The control list is read against the view when one was found and against the table
        ' otherwise, with backticks stripped in both cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))

        ' Decimal formats always come from the table, even when reads go through the view.
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub
#End Region

#Region "Load e Fechamento de Formulário"
    Private Sub Frm_Cadastro_Tipo_Custos_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' When the owner is a list form (its name contains CO_Form_List_Prefix), the form is
        ' centred on it and then moved 30 pixels down from that centre.
        If IsNothing(Owner) = False Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar is set to its default state using the Excluir
        ' caption and True; with a criterion the Id box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A caller-supplied Id is loaded here, after the icon, position and toolbar are set, using
        ' the CO_Navigate_Broad mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Custos_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Brings the owner form back to the front once this form has closed.
        If IsNothing(Owner) = False Then Owner.BringToFront()

        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Custos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If IsNothing(Owner) = False Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName finds the method at run time by its string name, so an owner without
                ' a matching public method throws here while the form is closing.
                CallByName(Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If
    End Sub
#End Region

#Region "Key Up e Key Down de Formulário"
    Private Sub Frm_Cadastro_Situacao_Un_Seccionador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl with an arrow key moves to the first, previous, next or last record, and Ctrl+F3
        ' opens the search. Each acts only when its button is enabled and neither Alt nor Shift is
        ' held.
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Custos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Cleared while a shortcut runs so that focus changes caused by PerformClick, such as
            ' Txt_Id losing focus, do not start their own searches. It is restored after the
            ' Select.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B only suppress the key press, and the Ctrl cases C through O
                ' further down do nothing at all.
                Case Keys.A 'Selecionar Tudo
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B 'Reabrir 
                    e.SuppressKeyPress = True
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True

                    ' When Fechar is disabled, Ctrl+F clicks Novo instead of closing the form;
                    ' Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Cancelar
                Case Keys.D 'Desfazer
                Case Keys.G 'Ir Para
                Case Keys.H 'Recortar
                Case Keys.M
                Case Keys.O 'Abrir
            End Select

            ibln_control_search = True
        Else
            ' Plain keys are mapped only when neither Alt nor Shift is held; in that case
            ' ibln_control_search is left unchanged.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3  'Pesquisar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 'Atualizar
                        e.SuppressKeyPress = True
                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 'Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 'Ajuda
                        e.SuppressKeyPress = True
                    Case Keys.F12 'Sair
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Enter restores the flag before moving focus, so the LostFocus and
                        ' GotFocus handlers run their normal logic, for example looking up a typed
                        ' Id. The key press is suppressed so the control never receives the Enter
                        ' character.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select

                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Barra de Opções"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' After the default button rule runs, focus goes to Txt_Id when the clicked caption
        ' (lower-cased, with & removed) equals CO_Rule_New, and to Txt_Valor otherwise, each only
        ' if that box is enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Valor.Enabled = True Then Txt_Valor.Focus()
        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim inte_Return As Integer = -1
        ' A non-numeric Id box is passed to Save as 0.
        Dim Ids As Double = CType(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Double)

        inte_Return = Save(Me, istr_Table_Name, Ids)
        ' A result of 1 resets the toolbar. A result of 2 asks whether to reactivate a deactivated
        ' record, with No as the default button, and resets the toolbar only if Save_Reactivate
        ' returns True. Any other result changes nothing.
        If inte_Return = 1 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf inte_Return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, Ids) = True Then
                    Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True; a non-numeric Id is passed as 0.
        If Exclude(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Double)) = True Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and tells them apart by whether the lower-cased control
        ' name contains each CO_Btn_Manager_ constant. The tests run in the order shown and the
        ' first match wins.
        Dim Name_Button As String = sender.Name.ToString.ToLower

        If Name_Button.Contains(CO_Btn_Manager_Search) = True Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf Name_Button.Contains(CO_Btn_Manager_Next) = True Then
            Localizar(CType(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Double), CO_Navigate_Next)
        ElseIf Name_Button.Contains(CO_Btn_Manager_Previous) = True Then
            ' Previous falls back to Id 1 when the box is not numeric, while Next falls back to 0;
            ' First and Last ignore the box and pass 0.
            Localizar(CType(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Double), CO_Navigate_Previous)
        ElseIf Name_Button.Contains(CO_Btn_Manager_First) = True Then
            Localizar(0, CO_Navigate_First)
        ElseIf Name_Button.Contains(CO_Btn_Manager_Last) = True Then
            Localizar(0, CO_Navigate_Last)
        End If

        Name_Button = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current form against the table name, not the view.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as the default only when the Id box holds a number above 0.
        If IsNumeric(Txt_Id.Text) = True Then
            If CType(Txt_Id.Text, Double) > 0 Then
                Set_Default_Registry(istr_Table_Name, CType(Txt_Id.Text, Double))
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current Id, or for 0 when
        ' the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Double))
    End Sub
#End Region

#Region "Campos Controles"
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' Skipped while Localizar or a shortcut is filling fields. A positive Id that differs from
        ' the last one loaded triggers a lookup: with 5 loaded, typing 5 does nothing and typing 7
        ' calls Localizar(7). A blank box becomes "0", and other non-positive or non-numeric text
        ' is left as it is.
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CType(sender.text, Double) Then
                    Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()

            ' Storing the Id on entry lets LostFocus skip the search when the user leaves it
            ' unchanged.
            idbl_Ctrl_Ids = CType(IIf(IsNumeric(sender.Text) = True, sender.Text, 0), Double)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box opens the search directly, without the Enabled and Visible checks the
        ' form-level shortcuts make.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub
#End Region

#Region "Preços e Valores"
    Private Sub Txt_Valor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Valor.KeyPress, _
        Txt_Qt_hh.KeyPress, Txt_Vl_Total.KeyPress
        Decimal_Only(sender, e)
    End Sub

    Private Sub Txt_Valor_LostFocus(sender As Object, e As EventArgs) Handles Txt_Valor.LostFocus, _
        Txt_Qt_hh.LostFocus, Txt_Vl_Total.LostFocus
        If ibln_control_search = True Then
            ' The value is reformatted when the field loses focus, but not while Localizar is
            ' filling it.
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(sender As Object, e As EventArgs) Handles Txt_Valor.GotFocus, _
        Txt_Qt_hh.GotFocus, Txt_Vl_Total.GotFocus
        If ibln_control_search = True Then
            ' On entry the formatted text is replaced by its plain Double value, with non-numeric
            ' text becoming 0, and then fully selected.
            sender.Text = CType(IIf(IsNumeric(sender.Text) = True, sender.Text, 0), Double)
            sender.SelectAll()
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(sender As Object, e As EventArgs) Handles Txt_Valor.TextChanged, Txt_Qt_hh.TextChanged
        If ibln_control_search = True Then
            ' The total is recomputed as Valor times Qt_hh whenever either one changes during user
            ' edits, with non-numeric input counting as 0: 15 and 4 give 60, and 15 with a blank
            ' quantity gives 0. Txt_Vl_Total is not a trigger, so setting it here does not call
            ' this handler again.
            Txt_Vl_Total.Text = IIf(IsNumeric(Txt_Valor.Text) = True, Txt_Valor.Text, 0) * IIf(IsNumeric(Txt_Qt_hh.Text) = True, Txt_Qt_hh.Text, 0)
            Format_Number_Tag(Txt_Vl_Total)
        End If
    End Sub
#End Region

#Region "Localizar"
    ''' <summary>
    ''' Loads a record into the bound controls, either by Id or by a navigation step, and brings
    ''' idbl_Ctrl_Ids and the toolbar in line with the result.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Returns As Integer = -1

        ' Cleared so that text changes made while Search fills the fields neither recompute
        ' Vl_Total nor reformat them; the flag is set back at the end.
        ibln_control_search = False
        ' Reads from the view when one exists and from the table otherwise, filtered by the owner
        ' criterion and moved by Navigate_Type, which is empty for a direct Id lookup.
        Returns = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        ' A result of -1 leaves the form and toolbar untouched. A result of 1 stores the loaded Id
        ' so a later LostFocus on the same Id does not search again. A result of 0 sets the Id box
        ' to 0 and focuses it if it is editable. Both 0 and 1 reset the toolbar.
        If Returns > -1 Then
            If Returns = 1 Then
                idbl_Ctrl_Ids = CType(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Double)
            ElseIf Returns = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        ' Applied again after every lookup so the Id stays locked whenever an owner criterion is
        ' set, whatever the toolbar rule enabled.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True
    End Sub
#End Region
End Class
