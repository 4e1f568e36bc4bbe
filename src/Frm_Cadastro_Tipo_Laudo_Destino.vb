' Maintains records of one table through a form: the constructor derives a backtick-quoted table
' name from the form's Name, checks whether a matching "vw_" view exists, captures optional launch
' parameters and builds the list of bound field controls. Load positions the form and, when an id
' was passed, calls Localizar, which reads a record into the controls through Mod_Query.Search.
' Keyboard shortcuts and toolbar buttons both go through PerformClick to the click handlers; those
' call the Mod_Query routines and then reset the toolbar with Rule_Button_Registration_Default.
' The handlers share two fields: ibln_control_search mutes the text-box focus handlers while code
' moves focus, and idbl_Ctrl_Ids holds the last id loaded, so Txt_Id only searches when its value
' changes.
Imports Falcon_Dic
Imports ADODB
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Laudo_Destino

#Region " Private Declarations "

    ''' <summary>
    ''' Owner criterion from the launch parameters. When it is non-empty, Txt_Id is disabled on Load
    ''' and again after every Localizar, and the value is passed to both Search and
    ''' Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Baseline id. It starts as the id passed in, is refreshed on Txt_Id GotFocus and after each
    ''' successful Localizar, and is compared in Txt_Id LostFocus to skip reloading the same record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True by default. Key handlers and Localizar set it to False while they run, so focus changes
    ''' they cause do not fire a nested search, a select-all or a text rewrite in the field
    ''' handlers.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner, called late-bound with this form as its one argument when the
    ''' form is closing. An empty value skips the call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Built in the constructor and always stored wrapped in backticks; Save, Exclude, print, audit
    ''' and default-registry calls all use this quoted form.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Stays empty when no view exists; Initialize_Controls and Localizar then fall back to the
    ''' table name.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the table's or view's fields, filled once by Initialize_Controls and
    ''' reused on every Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region

    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()
        ' Example: if the normalized name is abc, the table becomes "`abc`" and the view candidate
        ' below becomes "`vw_abc`".
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' When the view is missing, the name is cleared so that reads go to the base table
        ' instead.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing property falls back to "", so the Trim calls made later on these fields
            ' never see Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept for loading at Load, and only then is the toolbar set up
            ' for the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' The field list is built here on the UI thread, before Load runs. Localizar passes
        ' ICtrl_Fields_Control_Search to Mod_Query.Search.
        Call Initialize_Controls()
    End Sub

#Region " Thred "

    Private Sub Initialize_Controls()
        ' Passes the bare name without backticks, preferring the view when one exists, so the
        ' field list matches the columns that Localizar will read.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

#Region " Code Form "

    Private Sub Frm_Cadastro_Tipo_Laudo_Destino_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form inherits the owner's icon. Owners whose Name contains the list prefix also
        ' center this form, then shift it 30 pixels down.
        If Not IsNothing(Owner) Then
            Icon = Owner.Icon
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Call Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If
        End If
        ' Without an owner criterion, the toolbar goes to its default state, keyed by the Excluir
        ' caption. With a criterion, the id field is locked so the user cannot type another id.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' Loads the record passed to the constructor, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_Destino_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If
        ' The form is disposed as soon as it has closed.
        Call Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_Destino_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName resolves the method at run time, so the owner must expose a public
                ' method with that name that takes one argument.
                Call CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

#End Region

#Region " Eventos do Formulário "

    Private Sub Frm_Cadastro_Tipo_Laudo_Destino_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl+arrow navigation and Ctrl+F3 fire only when Ctrl is the sole modifier; each one
        ' presses its toolbar button only if that button is enabled.
        If e.Control Then
            If Not e.Alt And Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Laudo_Destino_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' The flag stays off while the shortcut's button runs and is restored at the end of
            ' the Select, including for keys the Select ignores.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed and do nothing further.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    ' When Fechar is disabled, Ctrl+F presses Novo instead of closing, provided
                    ' Novo is enabled and visible.
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C
                Case Keys.D
                    'SemUso
                Case Keys.G
                Case Keys.H
                Case Keys.M
                    'SemUso
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Function keys apply only without Alt or Shift: F2 Novo, F3 Localizar, F6 Salvar, F7
            ' Imprimir, F8 Excluir, F10 Padrão. F5, F11 and F12 are swallowed without any action.
            If Not e.Alt And Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3  'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        ' Escape follows the same Fechar-or-Novo rule as Ctrl+F.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is turned back on before focus moves, so leaving Txt_Id by
                        ' Enter still searches. Example: the stored id is 5, the user types 8 and
                        ' presses Enter; LostFocus sees 8 <> 5 and calls Localizar(8).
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

#Region " Eventos Botões ToolBar "

#Region " _Sair "

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Call Me.Close()
    End Sub

#End Region

#Region " _Novo "

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is lowercased and stripped of the "&" accelerator before the comparison, so
        ' "&Novo" is compared as "novo". A match focuses Txt_Id; any other caption focuses
        ' Txt_Sigla. The caption is read after the toolbar call.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then
                Call Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled Then
                Call Txt_Sigla.Focus()
            End If
        End If
    End Sub

#End Region

#Region " _Salvar "

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' A non-numeric id is saved as 0.
        Dim IInt_Save_ As Int32 = -1 : Dim IDbl_Ids As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        IInt_Save_ = Mod_Query.Save(Me, istr_Table_Name, IDbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Save result 1 resets the toolbar. Result 2 means the record exists but is deactivated,
        ' and the user is offered reactivation with No as the default button. Any other result
        ' leaves the form as it is.
        If IInt_Save_ = 1 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf IInt_Save_ = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation takes the table names as an array; here it holds only this table.
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, IDbl_Ids, "", "") Then
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

#End Region

#Region " _Excluir "

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is sent as 0, and the toolbar is reset only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

#End Region

#Region " _Localizar "

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and tells them apart by a lowercased substring of the
        ' button's Name. The first matching branch wins, so the order of the tests decides which
        ' action runs.
        Dim IStr_Name_Button As String = sender.Name.ToString.ToLower
        If IStr_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the dynamic search over the table, passing the owner criterion and SS_All.
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf IStr_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' With a non-numeric id, Next starts from 0 while Previous starts from 1; First and
            ' Last always pass 0 and depend only on the navigation type.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf IStr_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf IStr_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf IStr_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        ' Clearing the local string at the end does not change how the handler behaves.
        IStr_Name_Button = Nothing
    End Sub

#End Region

#Region " _Imprimir "

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the quoted table name and the fixed argument 1.
        Call mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

#End Region

#Region " _Padrão "

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' A default record is set only for a numeric id above zero. The comparison relies on
            ' implicit conversion of the text.
            If Txt_Id.Text > 0 Then
                Call Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

#End Region

#End Region

#Region " Eventos Secundários do Cadastro "

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or 0 when the id is
        ' not numeric.
        Call Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' The handler acts only when the flag is on, so the focus changes done by Localizar and by
        ' shortcuts are ignored here.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Example: GotFocus stored 5. Retyping 5 causes no search, while 8 calls
                ' Localizar(8). Blank text becomes "0"; zero or non-numeric text is left
                ' unchanged.
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            Call sender.SelectAll()
            ' Records the id present on entry as the baseline for the LostFocus comparison.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box opens Localizar even when the form's own key handlers are not
        ' reached.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sigla and Descrição both select all their text on entry, but only Descrição is rewritten on
    ''' exit, through Get_First_ToUpper with False.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            Call sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#Region " Rotinas Internas do Sistema "

    ''' <summary>
    ''' Public, and the load and navigation handlers on this form call it. Id is the starting
    ''' record, and Navigate_Type picks the direction; empty means a direct lookup.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        Dim IInt_Localizar As Int32 = -1
        ' The flag stays off during the whole read, so focus and text changes made while filling
        ' the controls do not start another search.
        ibln_control_search = False
        IInt_Localizar = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' The Search result is -1, 1 or 0. With -1 neither the fields nor the toolbar are touched.
        ' With 1 the baseline becomes the id now shown, for example 6 after Next from 5. With 0,
        ' an enabled id box is reset to 0 and focused.
        If IInt_Localizar > -1 Then
            If IInt_Localizar = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf IInt_Localizar = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Call Txt_Id.Focus()
                End If
            End If
            ' The toolbar is reset after any non-negative result, found or not.
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Relocks the id field, since Search may leave it enabled when an owner criterion is
        ' present.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

#End Region

End Class
