' Handles the lifecycle, keyboard shortcuts, toolbar buttons and lookup-field controls of a
' record-maintenance form, passing the real work to shared helper routines that save, delete,
' search and navigate against istr_Table_Name. Most shortcuts call PerformClick on the matching
' toolbar button, so each action runs through that button's Click handler and only when the button
' is enabled, and usually also visible. After a successful action the handlers call
' Rule_Button_Registration_Default with the clicked button's caption. The key handlers share the
' ibln_control_search flag with the LostFocus handlers: they clear it while a shortcut runs and
' set it again afterwards, so a focus change caused by a shortcut does not also start a lookup. Id
' text boxes are read as numbers, and non-numeric text usually becomes 0.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Barramento
    Inherits Form

    Private Sub Initialize_Controls()
        ' When a view name is set, the field map comes from the view; otherwise it comes from the
        ' table. Backticks are stripped first, so a quoted name such as `x` is looked up as x.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0,
                                                                 istr_Table_Name.Replace("`", ""),
                                                                 istr_View_Name.Replace("`", "")))
        ' Decimal formatting always follows the table, even when the field map above came from the
        ' view.
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub
    ''' <summary>
    ''' Fills each lookup id box with its default value. Get_Control_Fields_Sub_Tables is called
    ''' with Value_Default:=True and finds the related fields from the id box's name. The New
    ''' handler calls this, so any new lookup box that should get a default must be added here.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Situacao_Barramento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Barramento.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tensao.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Barramento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Barramento.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Material_Barramento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Material_Barramento.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Isolacao_Barramento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Isolacao_Barramento.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Tensao.Name, Value_Default:=True))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, Value_Default:=True))

        ' Applies tag-based number formatting to the four numeric value boxes after the lookup
        ' defaults are filled.
        Format_Number_Tag(Txt_Vl_Z_R0)
        Format_Number_Tag(Txt_Vl_Z_R1)
        Format_Number_Tag(Txt_Vl_Z_X0)
        Format_Number_Tag(Txt_Vl_Z_X1)
    End Sub
    Private Sub Frm_Cadastro_Barramento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Icon and placement are changed only when the form has an owner. Centring happens only
        ' when the owner's name contains the list-form prefix, and the form is then moved 30
        ' pixels down so it does not fully cover the list.
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If
        ' When there is no owner criterion, the toolbar gets the same state as after a delete.
        ' When there is one, the id box is locked so the user cannot type in a record outside that
        ' criterion.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' A positive idbl_Ctrl_Ids means a record was chosen before the form opened, so it is
        ' loaded at once using broad navigation. Zero or less leaves the form empty.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub
    Private Sub Frm_Cadastro_Barramento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Brings the owner back to the front and then disposes this form. Any cleanup that needs
        ' the form's data has to happen in FormClosing, which runs first.
        If Not Owner Is Nothing Then Owner.BringToFront()
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Barramento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            ' Late-bound call to an owner method named by istr_Method_Exclude_Form_List, passing
            ' this form. An empty name skips the call. The owner must have a public method with
            ' that name that takes one argument, or the call fails when the form closes.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub
    Private Sub Frm_Cadastro_Barramento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow key, with no Alt or Shift, moves through the records: Up goes to the
        ' first record, Left to the previous, Right to the next and Down to the last. Ctrl+F3
        ' opens search. These run on key release, and each one does nothing while its button is
        ' disabled.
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
    Private Sub Frm_Cadastro_Barramento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The Ctrl branch does not check Alt or Shift, so Ctrl+Shift+S saves just as Ctrl+S does.
        If e.Control Then
            ' The flag is cleared for the whole dispatch. Without this, a PerformClick that moves
            ' focus out of an id box would also fire that box's LostFocus lookup.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B only swallow the key, so no control sees it. The letters
                ' listed below with no action are caught but not suppressed, so they still reach
                ' the focused control.
                Case Keys.A : e.SuppressKeyPress = True
                Case Keys.N : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B : e.SuppressKeyPress = True
                Case Keys.P : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F works like Escape. When the Close button is disabled, it clicks New (used
                ' as a cancel), and only if New is available. Otherwise it closes the form.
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
            ' The flag is set again only after the shortcut's click handler has finished, so later
            ' ordinary focus changes start lookups again.
            ibln_control_search = True
        Else
            ' Alt or Shift without Ctrl leaves the flag unchanged and runs no action.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    ' The function keys copy the Ctrl letters: F2 New, F3 Search, F6 Save, F7
                    ' Print, F8 Delete and F10 Default. F5, F11 and F12 are swallowed with no
                    ' action.
                    Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 : e.SuppressKeyPress = True
                    Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 : e.SuppressKeyPress = True
                    Case Keys.F12 : e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter sets the flag before moving focus, so the LostFocus of the control
                    ' being left runs its lookup. This lets typing an id and pressing Enter load
                    ' the record.
                    Case Keys.Enter : ibln_control_search = True : e.SuppressKeyPress = True : Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        ' The caption is read after Rule_Button_Registration_Default has run, so the test sees the
        ' caption that rule left. If it no longer equals CO_Rule_New, the defaults are filled and
        ' focus goes to Txt_Sigla. Otherwise focus returns to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Return As Integer = -1
        ' IIf returns Object, so the id text is converted to Double only on assignment. For
        ' example, "12" becomes 12 and "abc" becomes 0, and an id of 0 is passed to Save.
        Dim dbl_id As Double = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
        int_Return = Save(Me, istr_Table_Name, dbl_id)
        ' Save's result decides what follows. 1 applies the post-save toolbar rule. 2 asks whether
        ' to reactivate the record, and the prompt defaults to No. Any other value changes nothing
        ' on the form.
        If int_Return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_Return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                               Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Save_Reactivate takes an array of table names; only this form's table is passed.
                ' The toolbar is updated only if reactivation succeeds.
                If Save_Reactivate({istr_Table_Name}, dbl_id) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is updated only when Exclude reports success. A non-numeric id is sent as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and chooses by the lowercased control name. The tests
        ' run in order and the first match wins, so a button whose name contains more than one
        ' marker takes the earliest branch.
        Dim ibln_Search_Default As String = sender.Name.ToString.ToLower

        If ibln_Search_Default.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf ibln_Search_Default.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the box is not numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0),
                      CO_Navigate_Next)
        ElseIf ibln_Search_Default.Contains(CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1, not 0, when the id box is not numeric. First and Last
            ' below ignore the current id and pass 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1),
                      CO_Navigate_Previous)
        ElseIf ibln_Search_Default.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf ibln_Search_Default.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        ibln_Search_Default = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the current record as the table's default only when the id is numeric and greater
        ' than zero. The comparison with 0 relies on late-bound string-to-number conversion.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Alimentador.Click
        Dim cfrm As New Call_Forms
        ' The button stays disabled while Call_Form_List runs, and DoEvents repaints it at once,
        ' so repeated clicks cannot open the list twice. It is enabled again after the call
        ' returns.
        sender.Enabled = False : Application.DoEvents()

        ' The child list gets the current record's id, or 0 when none is loaded.
        cfrm.Id = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
        Call_Form_List(Me, sender, cfrm)

        sender.Enabled = True : Application.DoEvents()
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The Nothing check comes before IsNumeric. When the id is not numeric, audit details are
        ' requested for id 0.
        Visualize_Audit(Me, istr_Table_Name, IIf(Not Txt_Id.Text Is Nothing AndAlso
                                                    IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
    End Sub
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Barramento.Click,
                                                                                       Btn_Localiza_Tipo_Tensao.Click,
                                                                                       Btn_Localiza_Tipo_Material_Barramento.Click,
                                                                                       Btn_Localiza_Tipo_Isolacao_Barramento.Click,
                                                                                       Btn_Localiza_Distribuidora.Click,
                                                                                       Btn_Localiza_Subestacao.Click,
                                                                                       Btn_Localiza_Proprietario.Click,
                                                                                       Btn_Localiza_Situacao_Barramento.Click,
                                                                                       Btn_Localiza_Regiao.Click,
                                                                                       Btn_Localiza_Tipo_Classe_Tensao.Click,
                                                                                       Btn_Localiza_Tipo_Instalacao.Click
        ' Every lookup search button shares one handler. Search_Sub_Table_Click works out which
        ' lookup to open from the sender.
        Search_Sub_Table_Click(Me, sender)
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Barramento.Click,
                                                                                         Btn_Cadastro_Tipo_Tensao.Click,
                                                                                         Btn_Cadastro_Tipo_Material_Barramento.Click,
                                                                                         Btn_Cadastro_Tipo_Isolacao_Barramento.Click,
                                                                                         Btn_Cadastro_Distribuidora.Click,
                                                                                         Btn_Cadastro_Subestacao.Click,
                                                                                         Btn_Cadastro_Proprietario.Click,
                                                                                         Btn_Cadastro_Situacao_Barramento.Click,
                                                                                         Btn_Cadastro_Regiao.Click,
                                                                                         Btn_Cadastro_Tipo_Classe_Tensao.Click,
                                                                                         Btn_Cadastro_Tipo_Instalacao.Click
        Dim cfrm As New Call_Forms

        Dim ctrl_Id As TextBox = Nothing

        ' Finds the id box linked to the clicked button. CO_Button_Registration in the button's
        ' name is replaced with CO_TextBox_Id, and the form's controls are searched recursively by
        ' that name. Each button's name must map to its id box in this way.
        Dim Ctrls() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration,
                                                                               CO_TextBox_Id),
                                                  True)
        ' When several controls match, the last one found is used.
        For i As Integer = 0 To Ctrls.Length - 1
            Dim ctrl As TextBox = CType(Ctrls(i), TextBox)
            If TypeOf ctrl Is TextBox Then ctrl_Id = ctrl
        Next
        ' The called form opens on the id in the linked lookup box, or 0 when that box is empty or
        ' not numeric.
        cfrm.Id = IIf(IsNumeric(ctrl_Id.Text) = True, ctrl_Id.Text, 0)
        Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Tipo_Barramento.Click, Btn_Reg_Ant_Tipo_Barramento.Click, Btn_Reg_Prox_Tipo_Barramento.Click, Btn_Reg_Ult_Tipo_Barramento.Click,
                                                                                           Btn_Reg_Pri_Tipo_Tensao.Click, Btn_Reg_Ant_Tipo_Tensao.Click, Btn_Reg_Prox_Tipo_Tensao.Click, Btn_Reg_Ult_Tipo_Tensao.Click,
                                                                                           Btn_Reg_Pri_Tipo_Material_Barramento.Click, Btn_Reg_Ant_Tipo_Material_Barramento.Click, Btn_Reg_Prox_Tipo_Material_Barramento.Click, Btn_Reg_Ult_Tipo_Material_Barramento.Click,
                                                                                           Btn_Reg_Pri_Tipo_Isolacao_Barramento.Click, Btn_Reg_Ant_Tipo_Isolacao_Barramento.Click, Btn_Reg_Prox_Tipo_Isolacao_Barramento.Click, Btn_Reg_Ult_Tipo_Isolacao_Barramento.Click,
                                                                                           Btn_Reg_Pri_Distribuidora.Click, Btn_Reg_Ant_Distribuidora.Click, Btn_Reg_Prox_Distribuidora.Click, Btn_Reg_Ult_Distribuidora.Click,
                                                                                           Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click, Btn_Reg_Ult_Subestacao.Click,
                                                                                           Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ult_Proprietario.Click,
                                                                                           Btn_Reg_Pri_Situacao_Barramento.Click, Btn_Reg_Ant_Situacao_Barramento.Click, Btn_Reg_Prox_Situacao_Barramento.Click, Btn_Reg_Ult_Situacao_Barramento.Click,
                                                                                           Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ult_Regiao.Click,
                                                                                           Btn_Reg_Ult_Tipo_Classe_Tensao.Click, Btn_Reg_Pri_Tipo_Classe_Tensao.Click, Btn_Reg_Prox_Tipo_Classe_Tensao.Click, Btn_Reg_Ant_Tipo_Classe_Tensao.Click,
                                                                                           Btn_Reg_Ult_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Instalacao.Click
        ' First, previous, next and last for each lookup box share this handler. The related
        ' fields are found from the button's name with Locked:=True and passed to
        ' Navigate_Sub_Tables along with the button.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, Locked:=True))
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Barramento.LostFocus,
                                                                                       Txt_Id_Tipo_Tensao.LostFocus,
                                                                                       Txt_Id_Tipo_Material_Barramento.LostFocus,
                                                                                       Txt_Id_Tipo_Isolacao_Barramento.LostFocus,
                                                                                       Txt_Id_Distribuidora.LostFocus,
                                                                                       Txt_Id_Subestacao.LostFocus,
                                                                                       Txt_Id_Proprietario.LostFocus,
                                                                                       Txt_Id_Situacao_Barramento.LostFocus,
                                                                                       Txt_Id_Regiao.LostFocus,
                                                                                       Txt_Id_Tipo_Classe_Tensao.LostFocus,
                                                                                       Txt_Id_Tipo_Instalacao.LostFocus
        ' Looks up the related record only after a user-driven focus change, a positive numeric
        ' id, and an id different from idbl_Ctrl_Ids. For example, with idbl_Ctrl_Ids = 5, leaving
        ' a box that holds "5" does nothing, "7" starts a lookup, and "x" counts as 0 and is
        ' skipped.
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.Text) Then Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name))
            End If
        End If
    End Sub
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' A positive id different from idbl_Ctrl_Ids loads that record. This stops the same record
        ' being reloaded each time focus leaves the box.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
End Class
