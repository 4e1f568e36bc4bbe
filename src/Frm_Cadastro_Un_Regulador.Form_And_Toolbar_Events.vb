' Drives one record-editing form for a database table whose name is held in istr_Table_Name, with
' the record key kept in Txt_Id. Load places the form beside its owner, sets the toolbar state
' and, when idbl_Ctrl_Ids is positive, loads that record. Each toolbar click hands the work to
' shared library routines such as Save, Exclude, Localizar and Search_Table_Dinamic, then calls
' Rule_Button_Registration_Default so the buttons match the new state. The key handlers only call
' PerformClick on toolbar buttons, and only when those are enabled (and usually visible), so a
' shortcut obeys the same rules as the mouse. Closing reverts pending changes and can notify the
' owner through a method named at run time.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao


Partial Public Class Frm_Cadastro_Un_Regulador
  Inherits Form

  ''' <summary>
  ''' Fills each lookup Id box with its default by asking Get_Control_Fields_Sub_Tables for the
  ''' sub-table field data tied to that control's name and passing the result to
  ''' Fill_Fields_Value_Default. Every call uses the same flag set, so a new lookup field needs one
  ''' more matching pair. It runs only from the New click, when the form enters new-record mode.
  ''' </summary>
  Private Sub Initialize_Value_Default()

    ''Id Tipo Grupo de Tensão
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Grupo_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Grupo_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Unidade
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Unidade, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Unidade.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Situação do Regulador
    Call Fill_Fields_Value_Default(Txt_Id_Situacao_Un_Regulador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Un_Regulador.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Operação do Regulador
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Operacao_Regulador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Operacao_Regulador.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Potência Aparente
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Potencia_Aparente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Potencia_Aparente.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Classe Tensão
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Tensão
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Corrente
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Corrente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Corrente.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Fase Conexão
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Ligação do Regulador
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Ligacao_Regulador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Regulador.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Relação de Corrente Primário
    Call Fill_Fields_Value_Default(Txt_Id_Relacao_Corrente_Primario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Corrente_Primario.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Relação de Corrente Secundário
    Call Fill_Fields_Value_Default(Txt_Id_Relacao_Corrente_Secundario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Corrente_Secundario.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Relação de Potência Primário
    Call Fill_Fields_Value_Default(Txt_Id_Relacao_Potencia_Primario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Potencia_Primario.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Relação de Potência Secundário
    Call Fill_Fields_Value_Default(Txt_Id_Relacao_Potencia_Secundario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Potencia_Secundario.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Tipo Temporizador
    Call Fill_Fields_Value_Default(Txt_Id_Tipo_Temporizador_Regulador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Temporizador_Regulador.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Distribuidora
    Call Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Conjunto Elétrico
    Call Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Subestação
    Call Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Alimentador
    Call Fill_Fields_Value_Default(Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Proprietário
    Call Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")

    ''Id Região
    Call Fill_Fields_Value_Default(Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Nothing, "")

    ' This is the last step, after every lookup box has its default; it applies the table's
    ' decimal field format to the form.
    Call Set_Format_Field_Decimal(Me, istr_Table_Name)

  End Sub

  Private Sub Frm_Cadastro_Un_Regulador_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    ' With no owner the form keeps its own icon and default position.
    If Not Me.Owner Is Nothing Then
      Me.Icon = Me.Owner.Icon
      ' Only an owner whose name contains the list-form prefix makes the form center on it, and
      ' the form then sits 30 pixels lower than the centered spot.
      If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
        Call Center_Form_By_Owner(Me, Me.Owner)
        Me.Top += 30
      End If
    End If

    ' An empty owner criterion puts the toolbar in the state the rule gives for the Delete
    ' button's text. Otherwise the toolbar is left as it is and the Id box is locked.
    If istr_Criterion_Owner.Trim.Length = 0 Then
      Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    Else
      Txt_Id.Enabled = False
    End If

    ' A positive Id set before Load opens that record at once with broad navigation; zero or less
    ' leaves the form empty.
    If idbl_Ctrl_Ids > 0 Then
      Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End If

  End Sub

  Private Sub Frm_Cadastro_Un_Regulador_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    ' Once the form is closed the owner, if any, is raised, and then the form disposes itself.
    If Not Me.Owner Is Nothing Then
      Me.Owner.BringToFront()
    End If

    MyBase.Dispose()

  End Sub

  Private Sub Frm_Cadastro_Un_Regulador_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    ' Pending changes are reverted before the owner is told anything.
    Call MethodRevertAll()

    If Not Me.Owner Is Nothing Then
      ' When a method name is stored, CallByName invokes it on the owner with this form as its one
      ' argument. The owner must have a public method of that name that takes one argument, or the
      ' late-bound call raises an exception while the form is closing.
      If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
        CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
      End If
    End If

  End Sub

  Private Sub Frm_Cadastro_Un_Regulador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

    ' Ctrl with the arrow keys moves through records (Up first, Left previous, Right next, Down
    ' last), and Ctrl+F3 opens the search; each works only if Alt and Shift are both released. For
    ' arrows only Enabled is checked, while search also needs Visible.
    If e.Control Then
      If Not e.Alt AndAlso Not e.Shift Then
        Select Case e.KeyCode
          Case Keys.Up
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
          Case Keys.Left
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
          Case Keys.Right
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
          Case Keys.Down
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
          Case Keys.F3
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End Select
      End If
    End If

  End Sub

  ''' <summary>
  ''' Ctrl combinations are handled whatever the state of Alt and Shift. ibln_control_search is
  ''' False while a shortcut runs and set back to True after any Ctrl key, handled or not.
  ''' </summary>
  Private Sub Frm_Cadastro_Un_Regulador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    If e.Control Then
      ibln_control_search = False
      Select Case e.KeyCode
        Case Keys.A
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
        Case Keys.N
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        Case Keys.S
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        Case Keys.E
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
        Case Keys.L
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        Case Keys.I
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
        ' Ctrl+B is swallowed and does nothing.
        Case Keys.B
          e.SuppressKeyPress = True
        Case Keys.P
          e.SuppressKeyPress = True
          If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
        ' While Close is disabled, Ctrl+F acts like New, and only if New is enabled and visible;
        ' otherwise it closes the form.
        Case Keys.F
          e.SuppressKeyPress = True
          If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
          Else
            Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
          End If
        ' These keys are listed with no action and are not suppressed, so Ctrl+C and the others
        ' still reach the focused control.
        Case Keys.C
        Case Keys.D
        Case Keys.G
        Case Keys.H
        Case Keys.M
        Case Keys.O
      End Select
      ibln_control_search = True
    Else
      ' Plain keys act only when neither Alt nor Shift is held; with either modifier the flag is
      ' not touched.
      If Not e.Alt AndAlso Not e.Shift Then
        ibln_control_search = False
        Select Case e.KeyCode
          Case Keys.F2
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
          Case Keys.F3
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
          ' F4 and F9, like F4 on its own line, do nothing and still reach the control.
          Case Keys.F4
          Case Keys.F5
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
          Case Keys.F6
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
          Case Keys.F7
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
          Case Keys.F8
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
          Case Keys.F9
          Case Keys.F10
            e.SuppressKeyPress = True
            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
          Case Keys.F11
            e.SuppressKeyPress = True
            ' F11 and F12 run Execute_Capture on their buttons only when those buttons are enabled
            ' and visible.
            If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then Call Execute_Capture(Btn_No_Fonte)
          Case Keys.F12
            e.SuppressKeyPress = True
            If Btn_No_Desenho.Enabled AndAlso Btn_No_Desenho.Visible Then Call Execute_Capture(Btn_No_Desenho)
          Case Keys.Escape
            e.SuppressKeyPress = True
            ' Escape follows the same rule as Ctrl+F: New while Close is disabled, Close
            ' otherwise.
            If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
              If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            Else
              Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End If
          Case Keys.Enter
            ibln_control_search = True
            e.SuppressKeyPress = True
            ' Enter moves focus to the next tab-stop control, searching nested containers and not
            ' wrapping, so on the last control focus stays put.
            Call SelectNextControl(Me.ActiveControl, True, True, True, False)
        End Select
        ibln_control_search = True
      End If
    End If

  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

    Call Me.Close()

  End Sub

  ''' <summary>
  ''' The toolbar rule runs first, with the New button's text, and only then is the sender's text
  ''' read, so the test sees any text change the rule made.
  ''' </summary>
  Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

    Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

    ' The text is lowercased and the mnemonic ampersand removed before the comparison, so "&Novo"
    ' becomes "novo". When the result differs from CO_Rule_New the form enters new-record mode:
    ' set the flag, fill defaults and focus the installation box. Otherwise focus goes to the Id
    ' box.
    If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
      ibln_ctrl_new = True
      Call Initialize_Value_Default()
      If Txt_Instalacao.Enabled Then Call Txt_Instalacao.Focus()
    Else
      If Txt_Id.Enabled Then Call Txt_Id.Focus()
    End If

  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

    Dim lint_Status As Integer = -1
    ' A non-numeric Id, empty text included, becomes 0, so "" gives 0 and "15" gives 15.0.
    Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

    ''É ponto notável de tipo regulador da região selecionada
    If Not IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel_1) Then
      Call MessageBox.Show(Message_Region_Notable_Point, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

      ''Se subestação pertence ao alimentador selecionado
    ElseIf Not IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
      Call MessageBox.Show(Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

      ''É restrição de tipo fase de conexão da linha primária
    ElseIf Not IsValid_Type_Connection_Phase_Primary_Line_Primary(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ponto_Notavel_1, Txt_Id_Tipo_Grupo_Tensao) Then
      Call MessageBox.Show(Message_Type_Connection_Phase_Primary_Line_Primary, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

    Else

      ' Save returns a status: 1 means saved, 2 means the record exists but is deactivated. Any
      ' other value leaves the toolbar and ibln_ctrl_new unchanged.
      lint_Status = Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

      If lint_Status = 1 Then

        ''Atualiza botões
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ' A successful save ends new-record mode, so the next New click starts over.
        ibln_ctrl_new = False

      ElseIf lint_Status = 2 Then

        ''Cadastro desativado, perguntar se quer reativar
        If MessageBox.Show("Este registro está desativado." & vbCrLf &
                           "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

          ' Reactivation takes an array of table names. On success the toolbar is refreshed, but
          ' ibln_ctrl_new keeps its value.
          If Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then

            ''Atualiza botões
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

          End If

        End If

      End If

    End If

  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

    ' A non-numeric Id is sent as 0. The toolbar is refreshed only when Exclude returns True.
    If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
      ''Atualiza botões
      Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End If

  End Sub

  ''' <summary>
  ''' One handler serves five buttons. It chooses the action by whether the lowercased button name
  ''' contains a constant fragment, and the first match wins, so the search fragment is tested
  ''' first.
  ''' </summary>
  Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) _
    Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
            Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click,
            Tsp_Barra_Opcoes_Tsb_Ultimo.Click

    Dim lstr_Name As String = sender.Name.ToString.ToLower

    If lstr_Name.Contains(CO_Btn_Manager_Search) Then
      Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
    ElseIf lstr_Name.Contains(CO_Btn_Manager_Next) Then
      ' Next starts from 0 when the Id is not numeric, and Previous starts from 1. With an empty
      ' box, Previous searches back from 1.
      Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
    ElseIf lstr_Name.Contains(CO_Btn_Manager_Previous) Then
      Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
    ElseIf lstr_Name.Contains(CO_Btn_Manager_First) Then
      ' First and Last ignore the current Id and pass 0.
      Call Localizar(0, CO_Navigate_First)
    ElseIf lstr_Name.Contains(CO_Btn_Manager_Last) Then
      Call Localizar(0, CO_Navigate_Last)
    End If

    lstr_Name = Nothing

  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
    ' Prints a listing of the table's records from the Falcon database binding.
    Call Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name, "", False)
  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click

    ' IIf evaluates both branches, but both are plain strings, so a non-numeric Id such as "abc"
    ' becomes 0 and shows the message. The CType below runs only when the text is numeric and
    ' positive.
    If CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double) > 0 Then

      Call Localizar(CType(Txt_Id.Text, Double), CO_Navigate_Broad)

    Else

      Call MessageBox.Show("Você precisa ter uma unidade reguladora informada!", Default_MessageBox_System,
                           MessageBoxButtons.OK, MessageBoxIcon.Information)

    End If

  End Sub

  Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

    ' The record is marked as the table's default only when the Id is numeric and above zero;
    ' otherwise the click does nothing.
    If IsNumeric(Txt_Id.Text) Then
      If Convert.ToDouble(Txt_Id.Text) > 0 Then Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
    End If

  End Sub

End Class
