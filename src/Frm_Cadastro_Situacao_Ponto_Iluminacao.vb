' Runs a record-editing form for a single table whose name comes from the form's own name, reading
' through a "vw_" view when one exists and writing to the table itself. The constructor resolves
' the table and view names, takes optional call parameters (an owner callback method, an owner
' criterion and a starting Id) and builds the field-to-control map before Load runs. Load places
' the form, sets the toolbar and loads any starting record. Toolbar buttons and keyboard shortcuts
' call the shared Save, Exclude, Search and navigation helpers. The ibln_control_search flag mutes
' the focus and draw handlers while Localizar fills the fields or a shortcut is being handled.
Imports System.Windows.Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sys.Clas_Modulos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Rel.Clas_Parameters_Reports

Partial Public Class Frm_Cadastro_Situacao_Ponto_Iluminacao
    ''' <summary>
    ''' Owner criterion passed to Search and to the toolbar rules; when it is not empty, Txt_Id is
    ''' kept disabled so the user cannot move to another record.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last located, or the starting Id passed in; Txt_Id_LostFocus compares
    ''' against it so leaving the box without changing the Id does not search again.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus, lost-focus and DrawItem handlers; it is False while Localizar runs and
    ''' while a keyboard shortcut is handled, so events raised by filling fields or clicking buttons
    ''' do not start nested searches.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as argument when the
    ''' form is closing; empty means no call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty

    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls paired with the table or view fields, built once in Initialize_Controls and reused
    ''' by every Search call.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing

    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with "vw_" added inside the backquotes, so a table `t`
        ' gives a view `vw_t`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' If the view is missing, the name is cleared, and Initialize_Controls and Localizar then
        ' read from the table instead.
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Null parameters become empty strings, so later code can call Trim on these fields
            ' without checking for Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept, and only then is the toolbar set up for the owner
            ' criterion; Load then locates this Id.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The field-to-control map for Search is built before the constructor returns, so Load
        ' finds it ready.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Picks the view when one exists, else the table, with backquotes removed, so the map
        ' matches the same source that Localizar reads.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Situacao_Ponto_Iluminacao_Load(ByVal sender As Object,
                                                            ByVal e As System.EventArgs) _
                                                            Handles MyBase.Load

        ' When the owner is a list form, identified by the prefix in its name, this form is
        ' centred on it and moved 30 pixels down.
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If

        ' Without an owner criterion, the toolbar is set using the delete button's caption as the
        ' rule key; with a criterion, the Id box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Fills Cbx_Imagem_Key through the Igl_Sinaleira image list, using resources whose names
        ' start with "sinal_".
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        ' A starting Id from the constructor is loaded at once, with the broad navigation type.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Situacao_Ponto_Iluminacao_FormClosed(ByVal sender As Object,
                                                                  ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                                                                  Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        ' Releases the form once it has closed, after the owner has been brought to the front.
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Situacao_Ponto_Iluminacao_FormClosing(ByVal sender As Object,
                                                                   ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                                                   Handles Me.FormClosing
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName binds late, so if the owner has no method of this name the call fails
                ' at run time.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Situacao_Ponto_Iluminacao_KeyUp(ByVal sender As Object,
                                                             ByVal e As System.Windows.Forms.KeyEventArgs) _
                                                             Handles MyBase.KeyUp
        ' Ctrl plus an arrow key steps through records, and Ctrl+F3 opens the search; these fire
        ' only when neither Alt nor Shift is also held.
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        ' The key is swallowed even when the button is disabled, so it never
                        ' reaches the focused control.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Situacao_Ponto_Iluminacao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' The flag is turned off while the shortcut runs, so focus events raised by PerformClick
        ' do not trigger searches, and it is restored after the Select.
        If e.Control Then
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Here the plain And evaluates both properties, which gives the same result as
                    ' AndAlso because both are simple Boolean reads.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True

                    ' Ctrl+F, like Escape below, closes the form when the close button is enabled
                    ' and otherwise acts as New.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys are listed without suppression, so Ctrl+C and the others still reach
                ' the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            ' Function-key shortcuts apply only when Ctrl, Alt and Shift are all released.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F5, F11 and F12 are swallowed with no action, while F4 and F9 below pass
                    ' through.
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter moves focus forward like Tab; the flag is set True before the move so
                    ' that the resulting LostFocus on Txt_Id can run its search.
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

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object,
                                                  ByVal e As System.EventArgs) _
                                                  Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object,
                                                ByVal e As System.EventArgs) _
                                                Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The toolbar is reset using the New button's caption as the rule key.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is lowercased and its "&" mnemonic removed before the comparison, so "&Novo"
        ' becomes "novo"; a match sends focus to the Id box, and anything else sends it to Sigla.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If

        ' Reloads the image choices so the combobox is filled again for the new record.
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object,
                                                  ByVal e As System.EventArgs) _
                                                  Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lng_Id_Retorno_Atualizacao As Integer = -1
        ' Non-numeric Id text becomes 0, so "12" gives 12 and "" gives 0.
        Dim Id_recovery As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Dim lvw_Lists() As ListView = Nothing

        ' The save sends the Igl_Sinaleira image list under the situation image key. A result of 1
        ' moves the toolbar to its post-save state, 2 offers reactivation, and any other value
        ' leaves the form as it is.
        lng_Id_Retorno_Atualizacao = Save(Me, istr_Table_Name,
                                          Id_recovery, False, {Igl_Sinaleira},
                                          {CO_ImageList_Image_Situation}, Nothing, lvw_Lists, "", "", True)

        If lng_Id_Retorno_Atualizacao = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lng_Id_Retorno_Atualizacao = 2 Then
            ' No is the default button, so pressing Enter on this prompt does not reactivate.
            If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & "Deseja reativar este registro?",
                               Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation uses the same Id sent to Save, and the toolbar is updated only when
                ' it succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, Id_recovery, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object,
                                                   ByVal e As System.EventArgs) _
                                                   Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is sent as 0, and the toolbar changes only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object,
                                                     ByVal e As System.EventArgs) _
                                                     Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                     Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                     Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                     Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                     Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and chooses by matching substrings in the lowercased
        ' button name; the first branch that matches wins, so the order of the tests matters.
        Dim str_Name_Button As String = sender.Name.ToString.ToLower

        If str_Name_Button.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default,
                                 istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Name_Button.Contains(CO_Btn_Manager_Next) Then
            ' Next falls back to Id 0 and Previous to Id 1 when the box is not numeric; First and
            ' Last pass 0 because the navigation type alone picks the record.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Name_Button.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Name_Button.Contains(CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf str_Name_Button.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        str_Name_Button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object,
                                                    ByVal e As System.EventArgs) _
                                                    Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current table's registration report, passing a fixed argument of 1.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object,
                                                  ByVal e As System.EventArgs) _
                                                  Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric, positive Id can be marked as default; the text is compared with 0 by
        ' implicit conversion, so "0" or "abc" is skipped.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object,
                                               ByVal e As System.EventArgs) _
                                               Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current Id, or for 0 when the box
        ' is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object,
                                 ByVal e As System.EventArgs) _
                                 Handles Txt_Id.LostFocus

        ' For example, focus enters with "5", the user types 7 and leaves, so 7 differs from 5 and
        ' Localizar(7) runs; leaving with 5 unchanged does nothing.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then
                    Localizar(sender.Text, "")
                End If
            Else
                ' An empty box is reset to "0"; non-numeric text that is not empty is left as it
                ' is.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the Id on entry, which Txt_Id_LostFocus then compares against.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each keystroke in the Id box is passed to Integer_Only before it is accepted.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box clicks the search button without the Enabled and Visible checks used by
        ' the form-level shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sigla and Descricao select their text on entry, but only Descricao is reformatted when it
    ''' loses focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Reformats the description with Get_First_ToUpper when the user leaves the box; this
            ' is skipped while Localizar is filling fields.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If ibln_control_search Then
            ' The combobox items are painted from Igl_Sinaleira; while the flag is False, this
            ' handler draws nothing.
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub

    ''' <summary>
    ''' Public so that other forms can load a record here. Search fills the mapped controls; a
    ''' result of 1 stores the shown Id, 0 resets the Id box to 0 and focuses it if it is enabled,
    ''' and any result above -1 also updates the toolbar.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lng_retorno_localizar As Integer = -1

        ' Cleared before Search so that focus and text events raised while the fields are filled
        ' do not call Localizar again.
        ibln_control_search = False
        ' Reads through the view when one exists, the same source used to build the control map.
        lng_retorno_localizar = Search(Me, ICtrl_Fields_Control_Search, _
                                       IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                                       Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If lng_retorno_localizar > -1 Then

            If lng_retorno_localizar = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lng_retorno_localizar = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' The Id lock under an owner criterion is applied again after every search, whatever
        ' Search returned.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' The flag is restored even when Search returns -1; if Search throws, this line is not
        ' reached and the flag stays False.
        ibln_control_search = True

    End Sub

End Class
