' A Windows Forms maintenance screen for a single database table. The table name comes from the
' form's own name, and reads go through a matching "vw_" view when that view exists. The
' constructor fixes the table and view names, takes an optional caller context (an id to open, an
' owner criterion and a callback method name on the owner form), and builds the control list that
' Search fills. Load then applies the toolbar rules and, when an id was passed, loads that record.
' Toolbar buttons and keyboard shortcuts lead into the same click handlers, which call the shared
' Save, Exclude, Search and navigation helpers and then reset the toolbar through
' Rule_Button_Registration_Default. The ibln_control_search flag is cleared while shortcuts or
' Localizar run, so the Id box focus handlers don't start a second lookup in the middle.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor

#Region "Variables"
    ''' <summary>
    ''' Owner criterion supplied by the caller. When non-empty it is passed to Search and to the
    ''' search dialog, and it keeps Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the value Txt_Id held when it got focus. Txt_Id_LostFocus
    ''' compares against it so an unchanged id is not queried again. It starts at 0, because Nothing
    ''' for a Double is 0.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = Nothing
    ''' <summary>
    ''' Gate for the Txt_Id lookup and the field focus handlers. It is set False while shortcuts and
    ''' Localizar run, so focus changes they cause don't trigger a lookup, a select-all or
    ''' reformatting.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form. FormClosing invokes it through CallByName, passing this
    ''' form. An empty string means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name, used for Save, Exclude, print, audit and default-record calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name. It is left empty when the view does not exist, and
    ''' Initialize_Controls and Localizar treat empty as "use the table".
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the table or view columns. It is built once in the constructor and handed
    ''' to Search on every lookup.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As System.Windows.Forms.Control() = Nothing
#End Region

#Region "EventosForm"

    ''' <summary>
    ''' Parameters_Forms is optional. When it is Nothing, every field keeps its default and the form
    ''' opens with no record loaded.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        MyBase.New()


        'Chamada necessária ao Windows Form Designer.
        Me.InitializeComponent()

        ' For example, if Normalize_Table_Name returned "abc", the table becomes "`abc`" and the
        ' next line makes the view "`vw_abc`" by stripping and re-adding the backticks.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' A missing view empties the name, so every later read falls back to the table.
        If Valid_Table_Exists(Me.istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' Nothing values become empty strings, so the later Trim.Length checks never call Trim
            ' on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept. Load uses it to open that record, and the
            ' owner-criterion toolbar rule is applied only in this case.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs on the UI thread here, so ICtrl_Fields_Control_Search is set
        ' before Load runs. Localizar passes this field to Search.
        Call Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' Receives the bare name without backticks and prefers the view when it exists. This is
        ' the same choice Localizar makes when it passes the quoted name.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form takes the owner's icon. It is centered over the owner, then moved 30 pixels
        ' down, only when the owner's name contains the list-form prefix.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) = True Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        ' Without an owner criterion the toolbar gets its default state, keyed by the Excluir
        ' button text. With one, the id box is locked so another id cannot be typed.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' An id handed over by the caller is loaded with broad navigation once the form is
        ' showing.
        If Me.idbl_Ctrl_Ids > 0 Then
            Call Localizar(Me.idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Runs after FormClosing, so the owner callback has already fired before the owner is brought
    ''' forward and this form is disposed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When both an owner and a callback name are present, the named method on the owner runs
    ''' before the form closes and receives this form as its argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                Call CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key moves through records: Up goes to the first, Left to the previous,
    ''' Right to the next and Down to the last. Ctrl+F3 opens the search. Any combination that adds
    ''' Alt or Shift is ignored, and each action is skipped when its button is disabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control = True Then ' Se apenas a tecla Ctrl estiver pressionada 
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode

                    Case Keys.Up ' Seta para cima
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left ' Seta paraesquerda
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right ' seta para direita
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down ' seta para baixo
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3 ' Tecla de funcao F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps shortcuts to toolbar buttons. Most actions run only when their button is both enabled
    ''' and visible, so a hidden or disabled action cannot be reached by keyboard.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then ' Se apenas a tecla Ctrl estiver pressionada 

            ' Closing the gate here keeps focus changes caused by PerformClick from starting a
            ' Txt_Id lookup. The gate is reopened after the Select.
            Me.ibln_control_search = False

            Select Case e.KeyCode


                ' Ctrl+A is swallowed without any action.
                Case Keys.A ' Controle + A
                    e.SuppressKeyPress = True

                Case Keys.N ' Controle + N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If

                Case Keys.S ' Controle + S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    End If

                Case Keys.E ' Controle + E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    End If

                Case Keys.L  ' Controle + L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I ' Controle + I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    End If

                ' Ctrl+B is swallowed without any action.
                Case Keys.B ' Controle + B
                    e.SuppressKeyPress = True

                Case Keys.P ' Controle + P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    End If

                ' Close takes priority and is checked only for Enabled. When Close is disabled,
                ' New runs instead if it is enabled and visible.
                Case Keys.F ' Controle + F
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If
                    End If

                ' The cases from here to Ctrl+O have no body and do not set SuppressKeyPress, so
                ' these keys keep their normal handling, for example Ctrl+C still copies in a text
                ' box.
                Case Keys.C ' Controle + C

                Case Keys.D ' Controle + D

                Case Keys.G ' Controle + G

                Case Keys.H ' Controle + H

                Case Keys.M ' Controle + M

                Case Keys.O ' Controle + O
            End Select

            Me.ibln_control_search = True

        Else ' Se apenas a tecla Ctrl NÃP! estiver pressionada, testar se outras estao

            ' Se apenas a tecla Alt NÃO! estiver pressionada AND a tecla Shift NÃO! estiver pressionada
            If e.Alt = False AndAlso e.Shift = False Then

                ' The gate is closed for plain keys as well; Alt or Shift combinations skip this
                ' block and leave it open.
                Me.ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2 ' Tecla de funcao F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If

                    Case Keys.F3 ' Tecla de funcao F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If

                    ' F4 and F9 are neither suppressed nor handled. F5, F11 and F12 are suppressed
                    ' with no action.
                    Case Keys.F4 ' Tecla de funcao F4
                    ' Execute o codigo para esta tecla

                    Case Keys.F5 ' Tecla de funcao F5
                        e.SuppressKeyPress = True
                    ' Execute o codigo para esta tecla

                    Case Keys.F6 ' Tecla de funcao F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        End If

                    Case Keys.F7 ' Tecla de funcao F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        End If

                    Case Keys.F8 ' Tecla de funcao F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        End If

                    Case Keys.F9 ' Tecla de funcao F9
                    ' Execute o codigo para esta tecla

                    Case Keys.F10 ' Tecla de funcao F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        End If

                    Case Keys.F11 ' Tecla de funcao F11
                        e.SuppressKeyPress = True
                    ' Execute o codigo para esta tecla

                    Case Keys.F12 ' Tecla de funcao F12
                        e.SuppressKeyPress = True
                    ' Execute o codigo para esta tecla

                    Case Keys.Escape ' Tecla Escape
                        ' Escape behaves like Ctrl+F: Close if it is enabled, otherwise New.
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        Else
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True Then
                                If Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                    Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            End If
                        End If

                    Case Keys.Enter
                        ' The gate is reopened before focus moves, so leaving Txt_Id with Enter
                        ' still runs its lookup. Focus then goes to the next tab stop, wrapping at
                        ' the end.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select

                Me.ibln_control_search = True

            End If
        End If
    End Sub

#End Region

#Region "EventosBarraOpcoes"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The toolbar rule runs first, and the button text is read afterwards.
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The sender's text is lowercased and stripped of the "&" mnemonic before it is compared.
        ' When it equals the "new" constant, focus goes to the id box; otherwise it goes to
        ' Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled = True Then
                Me.Txt_Id.Focus()
            End If
        Else
            If Me.Txt_Sigla.Enabled = True Then
                Me.Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Operacao_Return As Integer = -1
        ' Non-numeric id text becomes 0, and IIf's Object result is converted to Double.
        Dim ldbl_Ids As Double = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)
        lint_Operacao_Return = Save(Me, Me.istr_Table_Name, ldbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A return of 1 resets the toolbar. A return of 2 asks whether to reactivate a disabled
        ' record, with No as the default button. Any other value leaves the toolbar unchanged.
        If lint_Operacao_Return = 1 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Operacao_Return = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, ldbl_Ids, "", "") = True Then
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True. Non-numeric id text is sent as 0.
        If Exclude(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0), "", "", True) = True Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons. The lowercased sender name is
    ''' matched against the button constants in order, and the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_sender_name As String = sender.Name.ToString.ToLower

        If lstr_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the text is not numeric. Previous
            ' uses 1 in that case, and First and Last ignore the id by passing 0.
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_sender_name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        lstr_sender_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' IsNumeric is checked first, so the following comparison only converts numeric text. Only
        ' ids above 0 are marked as default.
        If IsNumeric(Me.Txt_Id.Text) = True Then
            If Me.Txt_Id.Text > 0 Then
                Call Set_Default_Registry(Me.istr_Table_Name, Me.Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The status bar double-click opens the audit view for the current id, using 0 when the
        ' text is not numeric.
        Call Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "EventosComuns"

    ''' <summary>
    ''' Example: the box got focus holding 5. If the user types 7 and leaves, Localizar(7) runs;
    ''' leaving with 5 still in it does nothing. Blank text becomes "0". Non-numeric, non-blank text
    ''' is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then
                If Me.idbl_Ctrl_Ids <> sender.text Then
                    Call Localizar(sender.Text, "")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the id present on entry as the baseline that LostFocus compares against.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search = True Then
            sender.SelectAll()
            Me.idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' Inside the id box, F3 clicks search directly without the Enabled and Visible checks used
        ' by the form-level shortcuts.
        If e.KeyCode = Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Both Sigla and Descricao select all their text on focus, but only Descricao is reformatted
    ''' with Get_First_ToUpper when it loses focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search = True Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#Region "Metodos"

    ''' <summary>
    ''' Loads a record into the form's controls, reading from the view when one exists. It is called
    ''' from Load, from the navigation buttons and from Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_Search As Integer = -1
        ' The gate stays closed while Search runs, so text and focus changes it makes do not
        ' re-enter through the Txt_Id handlers.
        Me.ibln_control_search = False
        lint_Search = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 skips the toolbar reset, and so does any value other than 0 or 1 that is
        ' also above -1 only in the sense of resetting the toolbar without touching the id.
        If lint_Search > -1 Then
            If lint_Search = 1 Then
                'existe
                Me.idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)
            ElseIf lint_Search = 0 Then
                ' houve erro
                If Me.Txt_Id.Enabled = True Then
                    ' Setting the id to 0 and focusing it happens while the gate is closed, so
                    ' GotFocus does not overwrite the stored id.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If


        ' As in Load, an owner criterion keeps the id box disabled after every search.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        Me.ibln_control_search = True

    End Sub

#End Region

End Class
