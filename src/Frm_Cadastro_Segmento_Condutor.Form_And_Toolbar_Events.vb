' Load, close, keyboard and toolbar handlers for the segment conductor registration form. Key
' presses are turned into toolbar clicks through PerformClick, and only when the target button is
' enabled and visible, so shortcuts obey the same button state as the mouse. Each toolbar handler
' calls a shared routine such as Save, Exclude, Localizar or Search_Table_Dinamic with
' istr_Table_Name and the record id read from Txt_Id, using 0 (or 1 for Previous) when the text is
' not numeric. On Load the owner-related state is handled and the automatic sigla/description
' flags are read before any record is located, and the New button reloads field defaults through
' Initialize_Value_Default.
Imports System.ComponentModel
Imports System.Windows
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_MySQL

Partial Public Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

#Region "Header"

#Region "Atributos"

#End Region

#Region "Properties"

#End Region


#Region "Methods - Open JSon"

    ''' <summary>
    ''' Resets the form to its default values: each lookup id field is passed to
    ''' Fill_Fields_Value_Default together with whatever Get_Control_Fields_Sub_Tables returns for
    ''' that control's name, then the numeric text boxes are passed to Format_Number_Tag; called
    ''' from the New button handler.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Fill_Fields_Value_Default(Txt_Id_Tipo_Resistencia_Regulatoria, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Resistencia_Regulatoria.Name))

        Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Tensao.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Geometria, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Geometria.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Formacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Formacao.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Material_Fase_1, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Material_Fase_1.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Material_Fase_2, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Material_Fase_2.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Material_Fase_3, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Material_Fase_3.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Material_Neutro, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Material_Neutro.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Isolacao_Fase_1, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Isolacao_Fase_1.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Isolacao_Fase_2, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Isolacao_Fase_2.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Isolacao_Fase_3, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Isolacao_Fase_3.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Isolacao_Neutro, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Isolacao_Neutro.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Bitola_Fase_1, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Bitola_Fase_1.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Bitola_Fase_2, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Bitola_Fase_2.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Bitola_Fase_3, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Bitola_Fase_3.Name))

        Fill_Fields_Value_Default(Txt_Id_Condutor_Bitola_Neutro, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Condutor_Bitola_Neutro.Name))

        Fill_Fields_Value_Default(Txt_Id_Tipo_Condutor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Condutor.Name))


        ' Numeric fields are handled after the lookup fields, each through Format_Number_Tag.
        Format_Number_Tag(Txt_Vl_R0)
        Format_Number_Tag(Txt_Vl_X0)

        Format_Number_Tag(Txt_Vl_R1)
        Format_Number_Tag(Txt_Vl_X1)

        Format_Number_Tag(Txt_Vl_RN)
        Format_Number_Tag(Txt_Vl_XN)

        Format_Number_Tag(Txt_Vl_Corrente_Nominal)
        Format_Number_Tag(Txt_Vl_Corrente_Maxima)
        Format_Number_Tag(Txt_Vl_Tracao_Projeto_Fase)
        Format_Number_Tag(Txt_Vl_Tracao_Projeto_Neutro)
        Format_Number_Tag(Txt_Vl_Fator_Conversao_Fase)
        Format_Number_Tag(Txt_Vl_Fator_Conversao_Neutro)

    End Sub

#End Region

#Region "Events - Open JSon"

#Region "General"

    Private Sub Frm_Cadastro_Segmento_Condutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without an owner, icon copying and centering are skipped; centering runs only when the
        ' owner's name contains CO_Form_List_Prefix, and the form then ends up 30 pixels below the
        ' centered position.
        If Not (Owner Is Nothing) Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' An empty (or blank) criterion sets the toolbar up through
        ' Rule_Button_Registration_Default with the Delete caption; a non-empty criterion instead
        ' disables Txt_Id so the id cannot be typed.
        If istr_Criterion_Owner.Trim.Length = 0 Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Three settings are read from the "configuracoes" source of BD_Falcon, with False, False
        ' and 1 passed as the second argument of Get_Config.
        ibln_Self_Description = Get_Config("automatico.descricao.segmento_condutor", False, Clas_Main.Integracao.BD_Falcon, "configuracoes")
        ibln_Self_Surname = Get_Config("automatico.sigla.segmento_condutor", False, Clas_Main.Integracao.BD_Falcon, "configuracoes")
        iint_Self_Surname_Mod = Get_Config("modelo.sigla.segmento_condutor", 1, Clas_Main.Integracao.BD_Falcon, "configuracoes")

        ' When automatic sigla or description is on, the matching text box becomes read-only so
        ' the user cannot type that value.
        Txt_Sigla.ReadOnly = ibln_Self_Surname
        Txt_Descricao.ReadOnly = ibln_Self_Description

        ' A preset id above zero is located right away, after the read-only flags are applied; 0
        ' or less leaves the form empty.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids)
    End Sub

    ''' <summary>
    ''' Brings the owner back to the front, then disposes the form.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Condutor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not (Owner Is Nothing) Then
            Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Segmento_Condutor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Late-bound call: the owner method named in istr_Method_Exclude_Form_List is resolved at
        ' run time and receives this form; a name that does not exist on the owner fails only when
        ' the form closes.
        If Not (Me.Owner Is Nothing) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then _
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl+arrow navigation, only when neither Alt nor Shift is held: Up goes to the first record,
    ''' Left to the previous, Right to the next, Down to the last; Ctrl+F3 opens the search, which
    ''' the KeyDown handler has no case for.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Condutor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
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

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' The Ctrl branch runs whether or not Alt or Shift is also held, unlike the plain-key branch
    ''' below; ibln_control_search is False while a shortcut is handled and True again afterwards.
    ''' </summary>
    Private Sub Frm_Cadastro_Segmento_Condutor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then

            'O controle está pressionado
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    'Select All
                    e.SuppressKeyPress = True

                Case Keys.N
                    'Novo registro
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.S
                    'Salvar registro
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.E
                    'Excluir registro
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.L
                    'Localizar registro
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.I
                    'Imprimir listagem
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P 'Valor Padrão
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then

                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                ' Ctrl+F behaves like Escape: if Close is disabled it triggers New instead (when
                ' available), otherwise it closes the form.
                Case Keys.F
                    'Sair do formulário de forma rápida
                    e.SuppressKeyPress = True

                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                ' C, D, G, H, M and O have no action and do not set SuppressKeyPress, so these
                ' keys reach the focused control normally.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        Else
            ' Plain function keys are handled only with no Alt and no Shift held.
            If Not e.Alt AndAlso Not e.Shift Then

                'O controle não está pressionado
                ibln_control_search = False


                Select Case e.KeyCode

                    Case Keys.F2
                        'Novo registro
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Case Keys.F3
                        'Localizar registro
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                    ' F5, F11 and F12 are swallowed with no action, while F4, F9 and F10 below are
                    ' left to pass through.
                    Case Keys.F5
                        e.SuppressKeyPress = True


                    Case Keys.F6
                        'Salvar registro
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                        End If

                    Case Keys.F7
                        'Imprimir listagem
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                        End If

                    Case Keys.F8
                        'Excluir registro
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                        End If

                    Case Keys.F11
                        e.SuppressKeyPress = True


                    Case Keys.F12
                        e.SuppressKeyPress = True


                    Case Keys.Escape
                        'Sair do formulário de forma rápida
                        e.SuppressKeyPress = True

                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                            End If

                        Else

                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    ' Enter moves focus forward to the next tab stop, descending into nested
                    ' controls without wrapping past the last one, instead of reaching the focused
                    ' control.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9


                    Case Keys.F10


                End Select

                ibln_control_search = True

            End If
        End If
    End Sub

#End Region

#Region "Toolbar / StatusStrip"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The toolbar state is updated first, so the caption compared below is the one present
        ' after Rule_Button_Registration_Default has run.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is lowercased with "&" removed (e.g. "&Novo" becomes "novo") before
        ' comparing with CO_Rule_New; a different caption loads the defaults and focuses the
        ' sigla, a match focuses the id box.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            Initialize_Value_Default()

            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns 1 for a normal save and 2 when the record is deactivated; any other value
        ' leaves the toolbar unchanged.
        Dim lint_Save As Integer = -1

        Dim ldbl_Id As Double
        ' IIf evaluates both branches but returns the text only when it is numeric, so "12" gives
        ' 12 and "abc" or "" gives 0.
        ldbl_Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' The conductor type fields are overwritten with 1, "CDT" and "Condutor" before every
        ' save, so any value typed there is replaced.
        Txt_Id_Tipo_Condutor.Text = 1

        Txt_Sg_Tipo_Condutor.Text = "CDT"
        Txt_Ds_Tipo_Condutor.Text = "Condutor"

        lint_Save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If lint_Save = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf lint_Save = 2 Then
            ' Button2 (No) is the default, so pressing Enter declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbNewLine _
                               & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation takes the table name in a one-element array; the toolbar is updated
                ' only when it returns True.
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then

                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is passed as 0; the toolbar is updated only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If
    End Sub

    ''' <summary>
    ''' One handler serves Search and the four navigation buttons and picks the action by the
    ''' lowercased button name containing one of the CO_Btn_Manager constants; the first matching
    ''' branch wins, so the order of tests matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles _
            Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click,
            Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim str_Name As String = sender.Name.ToString.ToLower

        If str_Name.Contains(CO_Btn_Manager_Search) Then

            Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Name.Contains(CO_Btn_Manager_Next) Then

            ' Next falls back to 0 when the id is not numeric, while Previous below falls back to
            ' 1; First and Last ignore the current id and pass 0 with their navigation constant.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf str_Name.Contains(CO_Btn_Manager_Previous) Then

            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf str_Name.Contains(CO_Btn_Manager_First) Then

            Localizar(0, CO_Navigate_First)

        ElseIf str_Name.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)

        End If

        str_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the registration listing for istr_Table_Name from BD_Falcon.
        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) AndAlso Convert.ToDouble(Txt_Id.Text) > 0 Then _
            Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
    End Sub

    ''' <summary>
    ''' Shared handler for the three sub-table buttons, which open a related list for the current
    ''' record.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles _
                    Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Click,
                    Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Click,
                    Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.Click

        Dim objCallSubTable As New Clas_Forms.Call_Forms

        ' The clicked button is disabled while the list opens and re-enabled afterwards, with
        ' DoEvents letting the UI repaint each change; this blocks a second click during the call.
        sender.Enabled = False
        Application.DoEvents()

        ' A non-numeric id is sent as 0.
        objCallSubTable.Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        Call_Form_List(Me, sender, objCallSubTable)

        sender.Enabled = True
        Application.DoEvents()
    End Sub

#Region "StatusStrip"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status strip shows the audit trail for the current record, with id 0
        ' when Txt_Id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub

#End Region

#End Region

#End Region

#End Region

End Class
