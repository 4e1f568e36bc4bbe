' Binds this form's text boxes to one database table and lets the user create, save, delete, find,
' browse, print, mark as default and audit its records from a toolbar or the keyboard. The
' constructor works out the table name and, if one exists, a view named after it, and
' Initialize_Controls then builds the field list that Localizar uses to read records. The flag
' ibln_control_search is cleared while code moves focus or fills fields, so the focus and text
' handlers do not run lookups or rewrites in the middle of it. The field idbl_Ctrl_Ids holds the
' last id seen, so a lookup runs only when an id box really changed. The numeric fields feed a
' computed loss value and an automatic short title and description.
Option Explicit On

Partial Public Class Frm_Cadastro_Tipo_Potencia_Iluminacao
    ''' <summary>
    ''' Set only from the caller's parameters. When it is non-empty, Txt_Id stays disabled after
    ''' Load and after every Localizar, and it is passed to searches and to the toolbar rule.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Snapshot of an id box's value. It is written by the constructor, by Localizar on a hit and
    ''' by Txt_Id_GotFocus for both id boxes, and compared in the LostFocus handlers so an unchanged
    ''' id is not searched again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the focus, key and text handlers skip their work. KeyDown and Localizar clear it
    ''' while toolbar actions or record loading change focus and text, and set it back afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound in FormClosing with this form as the
    ''' argument. When it is empty, the owner is not notified.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls found for the table or view columns. It is filled once in Initialize_Controls and
    ''' passed to every Mod_Query.Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks, prefixes vw_ and quotes the name again. For example, a table name
        ' of `x` gives `vw_x`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' With no such view, the name is emptied, and Initialize_Controls and Localizar then fall
        ' back to the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, which is harmless here because both branches are plain
            ' property reads. A Nothing value becomes an empty string, so later .Trim calls do not
            ' fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A positive id is kept so that the Load handler can open that record straight away
            ' with broad navigation.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Runs on the form's own thread before Load, so the field list is ready for the first search.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Uses the view when it exists and the table otherwise, passing the name without
        ' backticks.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Resets the fields for a new record. The lamp-type sub-table box gets its default through the
    ''' sub-table field list. The six numeric boxes are reformatted, and the periodicity is set to
    ''' 1.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Lampada, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Lampada.Name, True, "", True, True, False, False, ""), Nothing, "")
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Potencia_Lampada)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Fator_Potencia)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Potencia_Reator)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Pd_Reator)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Pw_Reator)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Pw_Rele)
        Txt_Periodicidade.Text = "1"

    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Iluminacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With an owner, the form takes the owner's icon. When the owner's name carries the
        ' list-form prefix, the form is centred on the owner and shifted 30 pixels down.
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If
        End If

        ' A free-standing form gets the default button state. A form opened for a given id or
        ' owner criterion instead locks Txt_Id so the key of the loaded record cannot be retyped.
        If istr_Criterion_Owner.Trim.Length = 0 And idbl_Ctrl_Ids = 0 Then Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True) Else Txt_Id.Enabled = False
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Iluminacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' Disposes the form as soon as it has closed, after handing focus back to the owner.
        Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Iluminacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Both conditions must hold. CallByName resolves the method by name at run time, so the
        ' owner must expose a public method with that name that accepts this form.
        If Not Owner Is Nothing Then If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key, with no Alt or Shift, drives record navigation, and Ctrl+F3 opens
    ''' the search. Each action runs only if its button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Iluminacao_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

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
    Private Sub Frm_Cadastro_Tipo_Potencia_Iluminacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' The flag is cleared around every shortcut so that focus changes caused by PerformClick
        ' do not start id lookups or reformat fields. It is restored once the Select ends.
        If e.Control Then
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
                ' VB Select Case does not fall through. Ctrl with C, D, G, H, M or O matches these
                ' empty arms, does nothing, and leaves the keystroke unsuppressed, unlike Ctrl+A
                ' or Ctrl+B.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When the close button is disabled, Ctrl+F presses New instead. Escape
                    ' follows the same rule.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
            End Select
            ibln_control_search = True
        Else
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
                    Case Keys.Enter
                        ' The flag is set again before moving to the next control, so the focus
                        ' handlers of the field being left and the one being entered run normally.
                        ' Enter thus acts like Tab.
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

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The caption compared next is read after this rule call has run. When it no longer equals
        ' the New rule value, defaults are filled and focus goes to periodicity; otherwise focus
        ' goes to the id box.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            Initialize_Value_Default()
            If Txt_Periodicidade.Enabled Then Txt_Periodicidade.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_return As Integer = -1
        ' Text that is not numeric gives id 0. It is passed to Save unchanged and reused for a
        ' reactivation.
        Dim ldbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        lint_return = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar. A result of 2 leads to the question about the
        ' deactivated record, with No as the default answer. Any other result leaves the form as
        ' it is.
        If lint_return = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, ldbl_Id, "", "") Then Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click

        ' One handler serves search and all four navigation buttons. The lowercased button name is
        ' matched against each marker with Contains, and the first marker that matches wins.
        Dim lstr_name As String = sender.Name.ToString.ToLower
        If lstr_name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' With a non-numeric id, Next starts from 0 while Previous starts from 1.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        lstr_name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_Table_Name, "", False)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) Then
            ' The comparison with 0 converts the text implicitly. Only a positive numeric id is
            ' marked as default.
            If Txt_Id.Text > 0 Then Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Non-numeric id text sends 0 as the record id.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Lampada.Click
        Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender, "", "", "", False)
    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Lampada.Click

        Dim lfrm_Call_Form As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim ltxt_id As TextBox = Nothing
        ' The matching id box's name is found by replacing the button prefix in the sender's name
        ' with the id-box prefix, searching all nested controls. If several controls match, the
        ' last TextBox found is kept.
        Dim lctrls() As Control = Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_Button_Registration, Falcon_Dic.Clas_Objetos.CO_TextBox_Id), True)

        For li_count = 0 To lctrls.Length - 1
            Dim obj As TextBox = lctrls(li_count)
            If TypeOf obj Is TextBox Then ltxt_id = obj
        Next

        ' The sub-table id found here, or 0, is handed to Call_Form so the opened form can start
        ' at that record.
        lfrm_Call_Form.Id = IIf(IsNumeric(ltxt_id.Text), ltxt_id.Text, 0)

        Call_Form(Me, sender, lfrm_Call_Form)

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Tipo_Lampada.Click, Btn_Reg_Ult_Tipo_Lampada.Click, Btn_Reg_Prox_Tipo_Lampada.Click, Btn_Reg_Ant_Tipo_Lampada.Click
        ' One handler serves all four lamp-type navigation buttons. The sender's name selects both
        ' the direction and the related sub-table fields.
        Falcon_Dic.Clas_Objetos.Navigate_Sub_Tables(sender, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), "", "", Nothing)
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Lampada.LostFocus

        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' Compares with the value captured when the box got focus, so leaving the box
                ' without changing its content does not repeat the sub-table lookup.
                If idbl_Ctrl_Ids <> sender.Text Then
                    Falcon_Dic.Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), "", "")
                End If
            End If
        End If

    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then
            ' A positive id different from the focus snapshot loads that record. Any other
            ' non-empty text, for example "abc" or "-3", is replaced by "0", while empty text
            ' stays empty.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then Localizar(sender.Text)
            Else
                If sender.Text.ToString.Trim.Length > 0 Then sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Tipo_Lampada.GotFocus
        ' Both statements belong to the single-line If. When the flag is set, the text is selected
        ' and the snapshot is taken as the box's numeric value, or 0 if the text is not numeric.
        If ibln_control_search Then sender.SelectAll() : idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Tipo_Lampada.KeyPress
        ' Shared by both id boxes, so each accepts only integer keystrokes.
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Lampada.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Dim lbtn_Buscar As Button = Nothing
            ' F3 in the lamp-type id box finds the matching search button by swapping the id-box
            ' prefix for the search-button prefix in its name. The search method named by the
            ' constant is then called late-bound with that button as the sender.
            Dim lctrls() As Control = Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_TextBox_Id, Falcon_Dic.Clas_Objetos.CO_Button_Search), True)
            For li_count = 0 To lctrls.Length - 1
                Dim obj As Button = lctrls(li_count)
                If TypeOf obj Is Button Then lbtn_Buscar = obj
            Next
            CallByName(Me, Falcon_Dic.Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, lbtn_Buscar, e)
        End If

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Periodicidade.GotFocus, Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Applies Get_First_ToUpper to the description when the field is left by the user, and not
        ' while code is loading a record.
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Potencia_Lampada.KeyPress, Txt_Pw_Rele.KeyPress, Txt_Pw_Reator.KeyPress, Txt_Pd_Reator.KeyPress, Txt_Potencia_Reator.KeyPress, Txt_Fator_Potencia.KeyPress
        ' KeyPress fires before the character reaches the box, so this rebuild sees the text from
        ' before the keystroke. The later TextChanged event brings the description up to date.
        If ibln_control_search Then Falcon_Sup.Mod_Head.Decimal_Only(sender, e, 19, 2) : Self_Description()
    End Sub


    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Potencia_Lampada.LostFocus, Txt_Pw_Rele.LostFocus, Txt_Pw_Reator.LostFocus, Txt_Pd_Reator.LostFocus, Txt_Potencia_Reator.LostFocus, Txt_Fator_Potencia.LostFocus
        ' Order matters: the field is reformatted first, then the reactor loss is recomputed from
        ' the formatted values, and then the description is rebuilt including that loss.
        If ibln_control_search Then Falcon_Sup.Mod_Head.Format_Number_Tag(sender) : Calcula_Pw_Reator() : Self_Description()
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Potencia_Lampada.GotFocus, Txt_Pw_Rele.GotFocus, Txt_Pw_Reator.GotFocus, Txt_Pd_Reator.GotFocus, Txt_Potencia_Reator.GotFocus, Txt_Fator_Potencia.GotFocus
        ' Replaces the formatted text with the plain number, so editing starts from the raw value.
        ' For example, "1,234.50" becomes "1234.5" under an en-US culture. The assignment also
        ' raises TextChanged.
        If ibln_control_search Then sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) : sender.SelectAll() : Self_Description()
    End Sub

    Private Sub Other_Fields_Numeric_TextChanged(sender As Object, e As EventArgs) Handles Txt_Potencia_Lampada.TextChanged, Txt_Pw_Rele.TextChanged, Txt_Pw_Reator.TextChanged, Txt_Pd_Reator.TextChanged, Txt_Potencia_Reator.TextChanged, Txt_Fator_Potencia.TextChanged
        If ibln_control_search Then Self_Description()
    End Sub

    ''' <summary>
    ''' Computes the reactor loss as the reactor power multiplied by the percentage divided by 100,
    ''' but only when both inputs are positive; otherwise Txt_Pw_Reator keeps its current text. For
    ''' example, 40 and 10 give 40 × 0.10 = 4, shown as "4.00".
    ''' </summary>
    Private Sub Calcula_Pw_Reator()
        Dim ldbl_Potencia_Reator As Double = 0
        Dim ldbl_Porcentagem_Reator As Double = 0

        If CDbl(IIf(IsNumeric(Txt_Potencia_Reator.Text), Txt_Potencia_Reator.Text, 0)) > 0 And CDbl(IIf(IsNumeric(Txt_Pd_Reator.Text), Txt_Pd_Reator.Text, 0)) > 0 Then
            ldbl_Potencia_Reator = Txt_Potencia_Reator.Text
            ldbl_Porcentagem_Reator = Txt_Pd_Reator.Text
            ' The result is formatted with thousands separators and two decimals, following the
            ' current culture.
            Txt_Pw_Reator.Text = Format(ldbl_Potencia_Reator * (ldbl_Porcentagem_Reator / 100), "#,##0.00")
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds Txt_Sigla and Txt_Descricao from the lamp type's short name and description and the
    ''' six numeric fields. Non-numeric values are shown as 0.
    ''' </summary>
    Private Sub Self_Description()

        Dim lstr_Titulo As String = String.Empty
        Dim lstr_Descricao As String = String.Empty

        lstr_Titulo += Txt_Sg_Tipo_Lampada.Text.Trim
        lstr_Descricao += Txt_Ds_Tipo_Lampada.Text.Trim

        ' " /" is added only when a short name exists. For example, short name FL with power 40
        ' gives "FL / P.L.: 40", while an empty short name gives " P.L.: 40", with a leading
        ' space.
        lstr_Titulo = lstr_Titulo & IIf(lstr_Titulo.Trim <> "", " /", "") & " P.L.: " & Format(CDbl(IIf(IsNumeric(Txt_Potencia_Lampada.Text), Txt_Potencia_Lampada.Text, 0)), "#0")
        lstr_Descricao = lstr_Descricao & IIf(lstr_Descricao.Trim <> "", " /", "") & " Pot.Lâmp.: " & Format(CDbl(IIf(IsNumeric(Txt_Potencia_Lampada.Text), Txt_Potencia_Lampada.Text, 0)), "#,##0.00")
        ' From this line on, the description is never empty, so every later part is joined with "
        ' /". For example: " Pot.Lâmp.: 40.00 / Fat.Pot.: 0.92".
        lstr_Descricao = lstr_Descricao & IIf(lstr_Descricao.Trim <> "", " /", "") & " Fat.Pot.: " & Format(CDbl(IIf(IsNumeric(Txt_Fator_Potencia.Text), Txt_Fator_Potencia.Text, 0)), "#,##0.00")
        lstr_Descricao = lstr_Descricao & IIf(lstr_Descricao.Trim <> "", " /", "") & " Pot.Reat.: " & Format(CDbl(IIf(IsNumeric(Txt_Potencia_Reator.Text), Txt_Potencia_Reator.Text, 0)), "#,##0.00")
        lstr_Descricao = lstr_Descricao & IIf(lstr_Descricao.Trim <> "", " /", "") & " Perc.Reat.: " & Format(CDbl(IIf(IsNumeric(Txt_Pd_Reator.Text), Txt_Pd_Reator.Text, 0)), "#,##0.00")
        lstr_Descricao = lstr_Descricao & IIf(lstr_Descricao.Trim <> "", " /", "") & " Perd.Reator: " & Format(CDbl(IIf(IsNumeric(Txt_Pw_Reator.Text), Txt_Pw_Reator.Text, 0)), "#,##0.00")
        lstr_Descricao = lstr_Descricao & IIf(lstr_Descricao.Trim <> "", " /", "") & " Perd.Relé: " & Format(CDbl(IIf(IsNumeric(Txt_Pw_Rele.Text), Txt_Pw_Rele.Text, 0)), "#,##0.00")

        Txt_Sigla.Text = lstr_Titulo
        Txt_Descricao.Text = lstr_Descricao

    End Sub

    ''' <summary>
    ''' Loads a record by id, or moves from that id in the given direction, using the view when one
    ''' exists. The flag is cleared for the whole load so that filling the fields does not set off
    ''' the text and focus handlers.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        Dim li_return As Integer = -1

        ibln_control_search = False
        li_return = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves everything as it is. A result of 1 records the loaded id as the
        ' snapshot. A result of 0 sets an enabled id box to 0 and focuses it. For both 0 and 1,
        ' the toolbar takes the state for the search button.
        If li_return > -1 Then
            If li_return = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf li_return = 0 Then
                If Txt_Id.Enabled Then Txt_Id.Text = 0 : Txt_Id.Focus()
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Under an owner criterion, the id box is locked again after each search, whatever the
        ' result.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Localiza a sub table vinculada.
    ''' </summary>
    ''' <param name="Id">Id a ser procurado.</param>
    ''' <param name="Table_Name">Nome da tabela.</param>
    ''' <example>Ele instancia o método, fornecendo os parâmetros Id e Table_Name
    ''' <code>Localizar_Sub_Tabelas(1, "`tb_cad_mercado`")</code></example>
    ''' -----------------------------------------------------------------------------
    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        ' Backticks are stripped so the name matches the sub-table controls. Broad navigation is
        ' used, and the control list is rebuilt on every call.
        Falcon_Dic.Mod_Query.Search_Sub_Table_Default(Id, Table_Name, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", Falcon_Dic.Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)
    End Sub
End Class
