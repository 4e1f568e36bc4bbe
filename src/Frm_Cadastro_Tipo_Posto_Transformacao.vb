' Maintains records of one table through a record-editing form: it loads records by id or by
' navigation, saves, deletes, prints and marks a default record, with every data operation handed
' to the Falcon_Dic, Falcon_Sup and Falcon_Rel helpers. The constructor derives the table and
' optional view names, reads the caller's parameters and builds the searchable-field list that
' Localizar later passes to the search. Load then positions the form, applies the toolbar rules
' and, when an id was passed, loads that record. Keyboard shortcuts and toolbar clicks converge on
' the same button handlers through PerformClick. The shared flag ibln_control_search keeps the id
' box's focus handlers from starting their own searches while a shortcut or search is running.
Partial Public Class Frm_Cadastro_Tipo_Posto_Transformacao

#Region "Variaveis"
    Private istr_Criterion_Owner As String = String.Empty 'Definir Criterio Externo 
    ''' <summary>
    ''' Id of the last record loaded, or the value Txt_Id held when it gained focus;
    ''' Txt_Id_LostFocus compares against it so that leaving the box with an unchanged id does not
    ''' search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the focus handlers do nothing; KeyDown and Localizar clear it during their work
    ''' and set it back afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked by name with this form as argument when this
    ''' form closes.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty '---> View
    ''' <summary>
    ''' Filled once by Initialize_Controls and handed to every Localizar search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é obrigatória pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`" '--> Tabela
        ' The view name is the table name without backticks, prefixed with vw_ and re-quoted; for
        ' a table name `abc` the view is `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`" '--> View
        ' A blank view name makes Initialize_Controls and Localizar use the table instead.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' IIf evaluates both branches, which is harmless here because each branch is only a
            ' property read; a Nothing value becomes an empty string so later Trim calls don't
            ' fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept; Load uses it to open that record, and the toolbar rule
            ' for the external criterion is applied only in this case.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' The field list for searches is built here on the UI thread, so
        ' ICtrl_Fields_Control_Search is ready before a Localizar call from Load reads it.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Posto_Transformacao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A form without an owner keeps its own icon and default position.
        If Not Me.Owner Is Nothing Then

            Me.Icon = Owner.Icon
            ' Under a list form, this form is centred on it and then moved 30 pixels lower.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then

                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30

            End If

        End If

        ' Without an external criterion the toolbar starts in its default state, using the Excluir
        ' button's caption as the rule name; with one, the id box is locked so the user cannot
        ' switch records by typing.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            Txt_Id.Enabled = False

        End If

        ' Broad navigation is used for the id given to the constructor; a zero id opens the form
        ' empty.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Posto_Transformacao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Posto_Transformacao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' CallByName binds late, so the owner must expose a public method with this name that
        ' accepts one argument, or the call fails at run time.
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Posto_Transformacao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Only Ctrl without Alt or Shift is handled here; each shortcut clicks its toolbar button,
        ' and only when the button is enabled.
        If e.Control Then

            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                    Case Keys.Left

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Keys.Right

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If

                    Case Keys.Down

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If

                    Case Keys.F3

                        e.SuppressKeyPress = True
                        ' F3 with Ctrl also requires the Localizar button to be visible, matching
                        ' the plain F3 handling in KeyDown.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Posto_Transformacao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Control Then

            ' Clearing the flag stops the clicked buttons, and any focus changes they cause, from
            ' triggering the id box's LostFocus search; it is restored once the key is handled.
            ibln_control_search = False
            Select Case e.KeyCode

                ' Ctrl+A is swallowed without any action.
                Case Keys.A

                    e.SuppressKeyPress = True

                Case Keys.N

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If

                Case Keys.P

                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                ' Ctrl+F closes the form when Fechar is enabled; otherwise it acts as Novo, so the
                ' same key either closes or starts a new record depending on the toolbar state.
                Case Keys.F

                    e.SuppressKeyPress = True
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These Ctrl keys are not suppressed and fall through to the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select


            ibln_control_search = True
        Else

            ' Plain function keys, Escape and Enter are handled only when neither Alt nor Shift is
            ' held.
            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False
                Select Case e.KeyCode

                    Case Keys.F2

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    ' F5, F11 and F12 are swallowed so the focused control never receives them.
                    Case Keys.F5

                        e.SuppressKeyPress = True

                    Case Keys.F6

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F10

                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    Case Keys.F11

                        e.SuppressKeyPress = True

                    Case Keys.F12

                        e.SuppressKeyPress = True

                    ' Escape behaves like Ctrl+F: close when Fechar is enabled, otherwise start a
                    ' new record.
                    Case Keys.Escape

                        e.SuppressKeyPress = True
                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter

                        ' The flag is turned back on before focus moves, so leaving Txt_Id with
                        ' Enter runs its LostFocus search just as a mouse click away would.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 are neither suppressed nor acted on.
                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The default rule is applied first, and then the button's caption is read; the ampersand
        ' mnemonic is removed and the text lowercased before comparing, so a caption of &Novo is
        ' compared as novo.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then

            ' A caption matching CO_Rule_New sends focus to the id box if it is editable; any
            ' other caption sends it to Txt_Sigla.
            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If

        Else

            If Me.Txt_Sigla.Enabled Then
                Me.Txt_Sigla.Focus()
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim bln_Result As Integer = -1
        ' A non-numeric id is saved as 0.
        Dim dbl_Cod As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        bln_Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Cod, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Result 1 refreshes the toolbar; result 2 means the record is deactivated and the user is
        ' asked whether to reactivate it, with No as the default button; any other result leaves
        ' the toolbar unchanged.
        If bln_Result = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf bln_Result = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then

                ' Reactivation receives the table as a one-element array together with the same
                ' id, and the toolbar is refreshed only if it reports success.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Cod, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric id is passed as 0, and the toolbar is reset only when the deletion reports
        ' success.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons, telling them apart by whether the lowercased button name
    ''' contains each manager constant; the first match wins, so the search check comes first.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim str_Bnt_Name As String = sender.Name.ToString.ToLower
        If str_Bnt_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then

            ' Opens the dynamic search on the table, not the view, limited by the external
            ' criterion when one is set.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Bnt_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the box is not numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Bnt_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous starts from the current id, but from 1 when the box is not numeric, so
            ' blank text asks for the record before id 1 rather than before 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Bnt_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and always pass 0.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf str_Bnt_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        str_Bnt_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' The table name and the constant 1 are passed to the report routine.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' A default record is set only for a numeric id above zero; text such as 0 or abc does
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' The configuration form is shown modally with this form as its owner, so it must be
        ' closed before this form responds again.
        Dim frm_obj As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        frm_obj.ShowDialog(Me)

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar opens the audit for the current id, or for id 0 when the
        ' box is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, (IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")

    End Sub


#Region "Eventos Controls"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        ' Skipped while a shortcut or Localizar is running, so focus moves made by those code
        ' paths cause no nested search.
        If ibln_control_search Then

            ' A positive id is loaded only if it differs from the value captured on GotFocus:
            ' entering on 5 and leaving on 5 does nothing, while changing it to 7 calls
            ' Localizar(7).
            If (IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then

                If Not idbl_Ctrl_Ids = sender.text Then
                    Localizar(sender.Text, "")
                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then

                ' Blank text is normalised to 0; non-blank text that is not numeric is left as
                ' typed.
                sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            sender.SelectAll()
            ' Records the id on entry so LostFocus can tell whether the user changed it;
            ' non-numeric text is recorded as 0.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 in the id box always clicks Localizar, without the enabled and visible checks used by
        ' the form-level shortcut.
        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub


    ''' <summary>
    ''' Txt_Descricao and Txt_Sigla have their text selected on entry, but only Txt_Descricao gets
    ''' reformatted on exit.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If Me.ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If Me.ibln_control_search Then

            sender.text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

#End Region

#Region " Declare Methods For Control "

    ''' <summary>
    ''' Loads a record by id and navigation type into this form's fields, searching the view when it
    ''' exists and the table otherwise, and updates the toolbar and the remembered id to match.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim ln_Method_Result As Integer = -1
        ' The flag is cleared so that Txt_Id.Focus below does not run the GotFocus or LostFocus
        ' logic or overwrite idbl_Ctrl_Ids in the middle of the search.
        ibln_control_search = False
        ln_Method_Result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 skips the toolbar update entirely; 1 remembers the loaded id; 0 clears
        ' the id box to 0 and focuses it when it is editable.
        If ln_Method_Result > -1 Then

            If ln_Method_Result = 1 Then

                idbl_Ctrl_Ids = (IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

            Else

                If ln_Method_Result = 0 Then
                    If Me.Txt_Id.Enabled Then
                        Me.Txt_Id.Text = 0
                        Txt_Id.Focus()
                    End If
                End If

            End If

            ' The toolbar rule runs for every result except -1, using the Localizar button's
            ' caption.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Reapplied after the search and the toolbar update so that, under an external criterion,
        ' the id box stays locked whatever those steps changed.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' The flag is restored on every path, including a -1 result.
        ibln_control_search = True

    End Sub

#End Region

End Class
