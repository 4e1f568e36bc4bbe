' Edits records of one database table whose name comes from the form's own name, reading through a
' "vw_" view of that table when one exists. The constructor resolves the table and view names,
' takes optional caller parameters and caches the search field controls. Load positions the form,
' sets the toolbar state, optionally locates a starting record, then copies the parent record's
' identification from the owner form. Toolbar buttons and keyboard shortcuts all lead into shared
' save, exclude, search, navigation and print helpers. The ibln_control_search flag switches off
' the focus-driven lookups while shortcuts or Localizar run, so focus moves made by code do not
' start nested searches.
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Mod_Business_Rules
Imports ADODB
Partial Public Class Frm_Cadastro_Ponto_Notavel_Estruturas
    ''' <summary>
    ''' Filled once in Initialize_Controls and passed to every Search call, which uses these
    ''' controls to place the located record's values on the form.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control                    ' Controle de pesquisa

    ''' <summary>
    ''' idbl_Ctrl_Ids is the baseline id, taken when an id box gains focus or after a successful
    ''' locate; the LostFocus handlers skip the lookup when the typed id still equals it.
    ''' ibln_control_search gates those focus handlers.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty, idbl_Ctrl_Ids As Double = 0, ibln_control_search As Boolean = True
    ''' <summary>
    ''' istr_Method_Exclude_Form_List is the name of an owner method invoked by late binding when
    ''' this form closes; empty means no call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty, istr_Table_Name As String = String.Empty, istr_View_Name As String = String.Empty, idbl_id_ponto_notavel As Double = 0
    ''' <summary>
    ''' Cached parent record values, written back after each New so a cleared form keeps its link to
    ''' the parent; idte_instalacao stays at the default Date when there is no owner.
    ''' </summary>
    Dim istr_sg_ponto_notavel As String = String.Empty, istr_ds_ponto_notavel As String = String.Empty, idte_instalacao As Date = Nothing

    ''' <summary>
    ''' Parameters_Forms may be Nothing, in which case the form starts with no owner criterion and
    ''' no starting record.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()
        ' The table name is wrapped in backticks as a quoted identifier; if Normalize_Table_Name
        ' returns x, the table becomes `x` and the view candidate becomes `vw_x`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name makes Initialize_Controls and Localizar fall back to the table.
        If Not Valid_Table_Exists(istr_View_Name) Then istr_View_Name = String.Empty
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into an empty string so the later Trim.Length checks on these
            ' fields cannot fail on a null.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id counts as a starting record; it is located during Load, and the
            ' toolbar is restricted by the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' Control metadata and decimal formats load before the constructor returns, so they are
        ' ready when Load runs.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Search fields are matched against the view's columns when a view exists, otherwise the
        ' table's; backticks are stripped for this lookup.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
        ' Decimal formats always come from the table, even when a view is used for searching.
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    Private Sub Initialize_Value_Default()
        ' Loads default values into the field group tied to the sub-table id box
        ' Txt_Id_Pn_Estruturas.
        Fill_Fields_Value_Default(Txt_Id_Pn_Estruturas, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Pn_Estruturas.Name))
    End Sub

    Private Sub Frm_Cadastro_Ponto_Notavel_Estruturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' When the owner is a list form, identified by the prefix in its name, the form is
            ' centred on it and then moved down 30 pixels.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion the toolbar gets its default state, selected by the Excluir
        ' button's caption; with one, the id box is locked so the user cannot leave the owner's
        ' scope.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' The record is located before the parent's values are copied below, so the parent's
        ' identification overwrites whatever the located record held in those
        ' fields.
        If idbl_Ctrl_Ids > 0 Then Me.Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        If Not Me.Owner Is Nothing Then
            ' The owner is read by control name, so it must contain Txt_Id, Txt_Sigla,
            ' Txt_Descricao and Dtp_Dt_Instalacao for these values to be found.
            idbl_id_ponto_notavel = Get_Value_Field_Id(Me.Owner, "Txt_Id")
            istr_sg_ponto_notavel = Get_Value_Field(Me.Owner, "Txt_Sigla")
            istr_ds_ponto_notavel = Get_Value_Field(Me.Owner, "Txt_Descricao")
            idte_instalacao = Get_Value_Field_Date(Me.Owner, "Dtp_Dt_Instalacao")
            Txt_Id_Ponto_Notavel.Text = idbl_id_ponto_notavel
            Txt_Sg_Ponto_Notavel.Text = istr_sg_ponto_notavel
            Txt_Ds_Ponto_Notavel.Text = istr_ds_ponto_notavel
            Dtp_Dt_Instalacao.Value = idte_instalacao
        End If
    End Sub

    Private Sub Frm_Cadastro_Ponto_Notavel_Estruturas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The owner is brought forward and the form is disposed explicitly once it has closed.
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Ponto_Notavel_Estruturas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Pending changes are reverted first; the owner's exclusion method then receives this form
        ' as its only argument.
        MethodRevertAll()
        If Not Me.Owner Is Nothing Then If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key maps to first, previous, next and last, and Ctrl+F3 maps to search,
    ''' only when Alt and Shift are up and the target button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Ponto_Notavel_Estruturas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt And Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shortcuts act by clicking toolbar buttons only when they are enabled and visible, so they
    ''' follow the same state rules as the mouse.
    ''' </summary>
    Private Sub Frm_Cadastro_Ponto_Notavel_Estruturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Focus lookups are off while a Ctrl shortcut runs, so focus moves caused by the
            ' clicked button do not start a search; the flag is restored after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A, Ctrl+B and Ctrl+P are swallowed with no action; the Ctrl+C, D, G, H, M
                ' and O cases further down do not suppress the key, so those keys still reach the
                ' focused control.
                Case Keys.A : e.SuppressKeyPress = True :
                Case Keys.N : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B : e.SuppressKeyPress = True :
                Case Keys.P : e.SuppressKeyPress = True :
                Case Keys.F : e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form when Fechar is enabled; otherwise
                    ' it acts as New, which resets the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else : Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C :
                Case Keys.D :
                Case Keys.G :
                Case Keys.H :
                Case Keys.M :
                Case Keys.O :
            End Select
            ibln_control_search = True
        ElseIf Not e.Alt And Not e.Shift Then
            ' Plain function keys use the same gating as the Ctrl shortcuts: the flag is off
            ' during the click and restored afterwards.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5 : e.SuppressKeyPress = True :
                Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10 : e.SuppressKeyPress = True :
                Case Keys.F11 : e.SuppressKeyPress = True
                Case Keys.F12 : e.SuppressKeyPress = True
                Case Keys.Escape : e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else : Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' The flag is set back on before focus moves, so Enter in an id box lets its
                ' LostFocus handler run the lookup.
                Case Keys.Enter : ibln_control_search = True : e.SuppressKeyPress = True : Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4 :
                Case Keys.F9 :
            End Select
            ibln_control_search = True
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The toolbar rule runs first; then the sender's caption, lowercased with the accelerator
    ''' ampersand removed (for example "&amp;Novo" becomes "novo"), is compared with CO_Rule_New to
    ''' choose between loading defaults and focusing Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()
            If Txt_Id_Pn_Estruturas.Enabled Then Txt_Id_Pn_Estruturas.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
        ' Parent values are written back because the reset above may clear these fields.
        Txt_Id_Ponto_Notavel.Text = idbl_id_ponto_notavel
        Txt_Sg_Ponto_Notavel.Text = istr_sg_ponto_notavel
        Txt_Ds_Ponto_Notavel.Text = istr_ds_ponto_notavel
        ' The guard covers a form with no owner, where idte_instalacao is the default Date, below
        ' the picker's MinDate; assigning it would throw ArgumentOutOfRangeException.
        If idte_instalacao >= Dtp_Dt_Instalacao.MinDate Then Dtp_Dt_Instalacao.Value = idte_instalacao
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns a code: 1 means saved and 2 means the record exists but is deactivated; any
        ' other value leaves the form unchanged. A non-numeric id box counts as 0.
        Dim ibln_save As Integer = -1, idbl_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), istr_msg_erro As String = String.Empty
        ibln_save = Save(Me, istr_Table_Name, idbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If ibln_save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            ' The owner is asked to reload its grid by method name, so any owner must expose
            ' Load_Dwg_Dwg_Ponto_Notavel_Estruturas.
            If Not Me.Owner Is Nothing Then CallByName(Me.Owner, "Load_Dwg_Dwg_Ponto_Notavel_Estruturas", CallType.Method)
        ElseIf ibln_save = 2 Then
            ' The default button is No, so pressing Enter on this prompt does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, idbl_id) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar switches to its post-exclusion state only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons, choosing by substring of the
    ''' lowercased sender name; the checks run in order and the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_name As String = sender.Name.ToString.ToLower
        If lstr_name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, True, False, "")
        ElseIf lstr_name.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric id box becomes 0 for next but 1 for previous.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf lstr_name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf lstr_name.Contains(CO_Btn_Manager_First) Then
            ' First and last ignore the current id and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        lstr_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows audit data for the current id, or 0 when the id box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    ''' <summary>
    ''' Public because the F3 handler on the sub-table id box invokes it by name through
    ''' CO_Method_Button_Search_Sub_Tables.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Pn_Estruturas.Click
        Search_Sub_Table_Click(Me, sender, Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender))
    End Sub


#Region "Events"


    ''' <summary>
    ''' The matching id box is found by swapping the button prefix for the id box prefix in the
    ''' sender's name; its value, or 0, is passed to the opened form.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Btn_Cadastro_Pn_Estruturas.Click

        Dim Call_Forms As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim Txt_Id As TextBox = Nothing
        Dim Ctrl() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

        For Each item As TextBox In Ctrl
            If TypeOf (item) Is TextBox Then
                Txt_Id = item
            End If
        Next

        Call_Forms.Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        Call_Form(Me, sender, Call_Forms)
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Btn_Reg_Pri_Pn_Estruturas.Click, _
        Btn_Reg_Ant_Pn_Estruturas.Click, _
        Btn_Reg_Prox_Pn_Estruturas.Click, _
        Btn_Reg_Ult_Pn_Estruturas.Click

        ' Navigation within the sub-table fills its field group, found from the button name and
        ' limited by the criterion built for that button.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), _
                            Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "", Nothing)


    End Sub

    ''' <summary>
    ''' A lookup runs only when the flag is on, the value is positive and it differs from the
    ''' baseline recorded in GotFocus; tabbing through without an edit does not search again.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Txt_Id_Pn_Estruturas.LostFocus


        If (ibln_control_search = True) Then
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.Text) Then
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), _
                                               Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "")

                End If


            End If

        End If

    End Sub

    ''' <summary>
    ''' A positive changed id locates that record; a blank box is set to "0"; any other non-numeric
    ''' text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then

                   Localizar(Convert.ToDouble(sender.Text), "")

                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Selecting all text makes typing replace the id, and the value is stored as the baseline that
    ''' the LostFocus handlers compare against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Txt_Id.GotFocus, _
        Txt_Id_pn_estruturas.GotFocus

        If ibln_control_search = True Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        Txt_Id.KeyPress, _
        Txt_Id_pn_estruturas.KeyPress, _
        Txt_Nivel.KeyPress

        ' Integer_Only receives each keystroke for both id boxes and Txt_Nivel, restricting them
        ' to integer input.
        Integer_Only(e.KeyChar)

    End Sub


    ''' <summary>
    ''' F3 finds the sub-table's search button by swapping the id box prefix for the search button
    ''' prefix in the name, then invokes the public search handler by name with that button.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _
     Txt_Id_Pn_Estruturas.KeyDown

        Dim Btn_Search As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True

            Dim CtrL() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            For Each item As Button In CtrL
                If TypeOf (item) Is Button Then
                    Btn_Search = item
                End If
            Next

            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search, e)

        End If

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 in the main id box opens the general search, the same as the toolbar's Localizar
        ' button.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Public so other code, such as a search dialog, can call it to load a record by id and
    ''' navigation type.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Id_Ctrl As Integer = -1

        ' Focus lookups are off for the whole search, so focus moves made while the result is
        ' shown cannot start another search.
        ibln_control_search = False

        Id_Ctrl = Search(Me, ICtrl_Fields_Control_Search, _
                         IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                         Id, _
                         istr_Criterion_Owner, _
                         Navigate_Type, _
                         "", _
                         False)

        ' Search returns 1 when a record was found, 0 when none matched and -1 otherwise; the
        ' toolbar is updated only for 0 and 1.
        If Id_Ctrl > -1 Then

            If Id_Ctrl = 1 Then
                ' After a hit the displayed id becomes the new baseline, so leaving Txt_Id does
                ' not search again for the same record.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf Id_Ctrl = 0 Then
                If Txt_Id.Enabled Then
                    ' On a miss the id is reset to 0 and focus returns to it; the flag is still
                    ' off, so this focus change starts no search.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' With an owner criterion set, Txt_Id is disabled again after every locate.
        If istr_Criterion_Owner.Trim.Length > 0 Then


            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub
    ''' <summary>
    ''' Backticks are stripped from Table_Name to name the sub-table's field group, while the id and
    ''' the name as given go to Search_Sub_Table_Default with broad navigation.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Dim Par_Id As Double = Id
        Dim Par_Table_Name As String = Table_Name
        Search_Sub_Table_Default(Par_Id, Par_Table_Name, Get_Control_Fields_Sub_Tables(Me, _
                                 Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), String.Empty, CO_Navigate_Broad, "", "", Nothing)
    End Sub

#End Region
End Class
