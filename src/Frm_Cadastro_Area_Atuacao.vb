' Entry form for one record that is keyed by Txt_Id and has Sigla and Descricao fields. Lookups go
' through Mod_Query.Search against the "vw_" view when it exists, and against the base table
' otherwise. Save, delete, reactivate, default, print and audit always use the base table. Every
' action starts from a toolbar button, and keyboard shortcuts reach those actions only by clicking
' the same buttons through PerformClick. The shared flag ibln_control_search is cleared while
' shortcuts and lookups run, so focus events raised by the code itself do not start a second
' lookup.
Imports Falcon_Dic.Clas_Forms.Call_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel.mod_Impressao

''' <summary>
''' Area of operation entry form. Its table name comes from the form name, and searches use a "vw_" view of
''' that table when one exists.
''' </summary>
Partial Public Class Frm_Cadastro_Area_Atuacao
    ''' <summary>
    ''' Filter passed by the caller. When it is not empty, Txt_Id stays disabled, and the same
    ''' filter goes to every lookup and to the search window.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record on screen, or the value Txt_Id held when it got focus. Txt_Id_LostFocus
    ''' compares against it so it does not reload the record already shown.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the GotFocus and LostFocus handlers do nothing. It starts True and is restored
    ''' to True after each shortcut and each lookup.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called with this form as its argument when the form
    ''' closes. Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls found for the view or table in the constructor. They are handed to
    ''' Mod_Query.Search so it can fill them.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As System.Windows.Forms.Control() = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().

        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before "vw_" is prefixed, so a table named `abc` gives the
        ' view name `vw_abc`. The name is kept only if that view exists.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        ' Without parameters the form starts with no criterion, no owner callback and no record to
        ' load.
        If Not IsNothing(Parameters_Forms) Then
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' The toolbar is set up for the criterion only when a starting id is also given. That
            ' id is loaded later, in Load.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Field lookup runs before the constructor returns, so Load finds the field list ready.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' The lookup uses names without backticks, the view when it exists and the table
        ' otherwise, so the controls match the columns that Localizar reads.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Area_Atuacao_Load(sender As Object, e As EventArgs) Handles Me.Load

        If Not Owner Is Nothing Then

            Me.Icon = Owner.Icon

            ' Only owners whose name contains CO_Form_List_Prefix get the centred placement, 30
            ' pixels lower than the owner's centre.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        ' With no criterion, the toolbar gets the same default state used after a delete. With a
        ' criterion, the Id field is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' The record id passed in the parameters is loaded only after the form exists, using the
        ' broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub
    Private Sub Frm_Cadastro_Area_Atuacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Brings the owner back to front once this window is gone. The form then disposes itself,
        ' so a closed instance cannot be shown again.
        If Not Owner Is Nothing Then Owner.BringToFront()
        Dispose()
    End Sub
    Private Sub Frm_Cadastro_Area_Atuacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Runs during FormClosing, while the form is still whole, and passes Me so the
                ' owner knows which instance is closing.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
    Private Sub Frm_Cadastro_Area_Atuacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Ctrl+arrows map to first, previous, next and last, and Ctrl+F3 maps to search. Shift or
        ' Alt held with them cancels the shortcut. Each button is clicked only when it is enabled.
        If e.Control Then

            If e.Alt = False Then

                If e.Shift = False Then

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

        End If

    End Sub
    Private Sub Frm_Cadastro_Area_Atuacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            ' Cleared before any shortcut runs, so the Id field's focus handlers do nothing while
            ' a button click moves focus. It is set back below.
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
                    ' Ctrl+F behaves like Escape: it closes when Fechar is enabled, and otherwise
                    ' clicks Novo instead.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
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

            If e.Alt = False Then

                If e.Shift = False Then

                    ' The same guard applies to the function keys: F2 new, F3 search, F6 save, F7
                    ' print and F8 delete. F5, F11 and F12 are only swallowed.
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

                        Case Keys.F11
                            e.SuppressKeyPress = True

                        Case Keys.F12
                            e.SuppressKeyPress = True

                        Case Keys.Escape

                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            Else
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If

                        Case Keys.Enter
                            ' Set back to True before SelectNextControl on purpose. Leaving Txt_Id
                            ' with Enter therefore runs its LostFocus lookup, as a mouse click
                            ' away would.
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            SelectNextControl(ActiveControl, True, True, True, False)

                        Case Keys.F4

                        Case Keys.F9

                        Case Keys.F10

                    End Select

                    ibln_control_search = True

                End If

            End If

        End If
    End Sub

    ' - Botões da Barra de Ferramentas Principal

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button caption is read after the rule call has run. Its '&' accelerator marker is
        ' removed and the result is lowercased before it is compared with CO_Rule_New, and the
        ' result of that comparison picks whether Txt_Sigla or Txt_Id gets focus.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim L_int_Result As Integer = -1
        ' A non-numeric Id is saved as 0. The IIf result is late-bound and converted to Double.
        Dim L_dbl_Ids As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        L_int_Result = Mod_Query.Save(Me, istr_Table_Name, L_dbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Save results other than 1 and 2 leave the toolbar as it is.
        Select Case L_int_Result

            Case 1 'Case Registro Salvo com sucesso

                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

            Case 2 'case registro salvo, mas que estava inativo

                ' No is the default button, so pressing Enter does not reactivate the record.
                ' Declining leaves the record inactive and the toolbar unchanged.
                If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, L_dbl_Ids, "", "") = True Then
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If

        End Select

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        Dim L_dbl_Ids As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' The toolbar is reset only when Exclude reports success.
        If Mod_Query.Exclude(Me, istr_Table_Name, L_dbl_Ids, "", "", True) = True Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub
    ''' <summary>
    ''' A single handler serves five buttons. It tells them apart by checking, in order, whether the
    ''' lowercased button name contains each CO_Btn_Manager_* constant, so the first constant that
    ''' matches wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click
        Dim L_str_Name_Button As String = sender.Name.ToString.ToLower
        If L_str_Name_Button.Contains(CO_Btn_Manager_Search) Then
            ' The search window always lists the base table rather than the view, and it is
            ' limited by the same owner criterion.
            Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        Else
            If L_str_Name_Button.Contains(CO_Btn_Manager_Next) Then
                ' A non-numeric Id starts Next from 0 but Previous from 1. First and Last ignore
                ' the id and pass 0.
                Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
            Else
                If L_str_Name_Button.Contains(CO_Btn_Manager_Previous) Then
                    Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
                Else
                    If L_str_Name_Button.Contains(CO_Btn_Manager_First) Then
                        Localizar(0, CO_Navigate_First)
                    Else
                        If L_str_Name_Button.Contains(CO_Btn_Manager_Last) Then
                            Localizar(0, CO_Navigate_Last)
                        End If
                    End If
                End If
            End If
        End If
        L_str_Name_Button = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints from the base table, not the view.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric Id is marked as default. Blank, text and 0 do nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the configuration window modally over this form with empty or zero arguments. The
        ' current record is not passed to it.
        Dim L_frm_Config_DDA As New Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        L_frm_Config_DDA.ShowDialog(Me)
    End Sub

    ' Barra de Status

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit trail for the current Id, or for 0 when the field is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    ' - Eventos individuais de cada campo do formulário

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            ' Example: the field held 12 when it got focus, so idbl_Ctrl_Ids is 12. Typing 15 and
            ' leaving loads 15. Leaving with 12 loads nothing. Zero or text does not load anything
            ' either.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> CDbl(sender.text) Then

                    Localizar(sender.Text, "")

                End If

            Else

                ' A blank field is set to "0". Non-numeric text and negative values are left as
                ' they are.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"

            End If

        End If

    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            sender.SelectAll()
            ' Remembers the Id at focus time, 0 when not numeric, so LostFocus can tell whether
            ' the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Keystrokes are filtered through Integer_Only.
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the Id field clicks search without checking whether the button is enabled
            ' or visible, unlike the form-level shortcut.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Both fields select their text on focus, but only Txt_Descricao is reformatted by
    ''' Get_First_ToUpper on leaving.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Public so that other code can load a record by id. Navigate_Type picks the direction, and an
    ''' empty value means the exact id.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim L_int_Result As Integer = -1
        ' Turned off because filling the fields, and the Txt_Id.Focus call below, raise focus
        ' events that would otherwise start another lookup.
        ibln_control_search = False

        ' Reads from the view when one exists, otherwise from the table, limited by the owner
        ' criterion.
        L_int_Result = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 skips both the Id updates and the toolbar reset.
        If L_int_Result > -1 Then

            If L_int_Result = 1 Then
                ' The id is read back from Txt_Id after the fill, so navigation such as Next
                ' stores the id actually shown and not the one requested.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            Else
                If L_int_Result = 0 Then
                    ' When the result is 0 and Id is editable, the field is reset to 0 and gets
                    ' focus while the flag is still off, so this Focus call does not trigger a
                    ' lookup.
                    If Txt_Id.Enabled Then
                        Txt_Id.Text = 0
                        Txt_Id.Focus()
                    End If
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Relocks the Id field whenever a criterion is set, in case the toolbar rule above enabled
        ' it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Restored only at the end, after the toolbar has been updated.
        ibln_control_search = True

    End Sub
End Class
