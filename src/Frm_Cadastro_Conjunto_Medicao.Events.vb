Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel

'// Eventos da janela: barra de ferramentas, blocos das sub-tabelas e campos.
Partial Public Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

#Region "Sub Tabelas"

    ''' <summary>
    ''' One handler serves all sixteen registration buttons. Each button must have a TextBox whose
    ''' name is the button name with CO_Button_Registration replaced by CO_TextBox_Id, because that
    ''' box supplies the Id passed to the registration form.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Fabricante.Click, Btn_Cadastro_Posicao_Conjunto_Medicao.Click, Btn_Cadastro_Proprietario.Click,
            Btn_Cadastro_Relacao_Corrente.Click, Btn_Cadastro_Relacao_Tensao.Click, Btn_Cadastro_Relacao_Transformacao.Click,
            Btn_Cadastro_Situacao_Conjunto_Medicao.Click, Btn_Cadastro_Tipo_Classe_Exatidao.Click, Btn_Cadastro_Tipo_Classe_Tensao.Click,
            Btn_Cadastro_Tipo_Conjunto_Medicao.Click, Btn_Cadastro_Tipo_Grupo_Tensao.Click, Btn_Cadastro_Tipo_Instalacao.Click,
            Btn_Cadastro_Tipo_Local_Instalacao.Click, Btn_Cadastro_Tipo_Meio_Isolante.Click, Btn_Cadastro_Tipo_Tensao.Click,
            Btn_Cadastro_Tipo_Unidade.Click
        '// Abre o cadastro da sub-tabela no id da caixa do bloco (Btn_Cadastro_X -> Txt_Id_X).
        Dim Txt_Id_Sub As TextBox = Nothing
        ' With searchAllChildren set to True, Controls.Find also looks inside nested panels and
        ' group boxes. That lets the id box sit in a different container from its button.
        For Each Ctrl As Control In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            ' Only a TextBox is kept, and if several controls share the name, the last TextBox
            ' found wins.
            If TypeOf Ctrl Is TextBox Then Txt_Id_Sub = Ctrl
        Next
        ' Blank or non-numeric text is passed as 0. For example, "17" opens the target on 17,
        ' while "" or "x" sends 0.
        Dim cfrm As New Call_Forms With {.Id = IIf(IsNumeric(Txt_Id_Sub.Text), Txt_Id_Sub.Text, 0)}
        ' cfrm carries only the Id, so the form to open has to be worked out by Call_Form from
        ' this form and the clicked sender.
        Call_Form(Me, sender, cfrm)
    End Sub
    ''' <summary>
    ''' The four record buttons of every block, including Material_Almox, share this handler. The
    ''' block and the direction are both carried by the button name.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Fabricante.Click, Btn_Reg_Ant_Material_Almox.Click, Btn_Reg_Ant_Posicao_Conjunto_Medicao.Click, Btn_Reg_Ant_Proprietario.Click,
            Btn_Reg_Ant_Relacao_Corrente.Click, Btn_Reg_Ant_Relacao_Tensao.Click, Btn_Reg_Ant_Relacao_Transformacao.Click,
            Btn_Reg_Ant_Situacao_Conjunto_Medicao.Click, Btn_Reg_Ant_Tipo_Classe_Exatidao.Click, Btn_Reg_Ant_Tipo_Classe_Tensao.Click,
            Btn_Reg_Ant_Tipo_Conjunto_Medicao.Click, Btn_Reg_Ant_Tipo_Grupo_Tensao.Click, Btn_Reg_Ant_Tipo_Instalacao.Click,
            Btn_Reg_Ant_Tipo_Local_Instalacao.Click, Btn_Reg_Ant_Tipo_Meio_Isolante.Click, Btn_Reg_Ant_Tipo_Tensao.Click,
            Btn_Reg_Ant_Tipo_Unidade.Click, Btn_Reg_Pri_Fabricante.Click, Btn_Reg_Pri_Material_Almox.Click, Btn_Reg_Pri_Posicao_Conjunto_Medicao.Click,
            Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Pri_Relacao_Corrente.Click, Btn_Reg_Pri_Relacao_Tensao.Click,
            Btn_Reg_Pri_Relacao_Transformacao.Click, Btn_Reg_Pri_Situacao_Conjunto_Medicao.Click, Btn_Reg_Pri_Tipo_Classe_Exatidao.Click,
            Btn_Reg_Pri_Tipo_Classe_Tensao.Click, Btn_Reg_Pri_Tipo_Conjunto_Medicao.Click, Btn_Reg_Pri_Tipo_Grupo_Tensao.Click,
            Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Local_Instalacao.Click, Btn_Reg_Pri_Tipo_Meio_Isolante.Click,
            Btn_Reg_Pri_Tipo_Tensao.Click, Btn_Reg_Pri_Tipo_Unidade.Click, Btn_Reg_Prox_Fabricante.Click, Btn_Reg_Prox_Material_Almox.Click,
            Btn_Reg_Prox_Posicao_Conjunto_Medicao.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Prox_Relacao_Corrente.Click,
            Btn_Reg_Prox_Relacao_Tensao.Click, Btn_Reg_Prox_Relacao_Transformacao.Click, Btn_Reg_Prox_Situacao_Conjunto_Medicao.Click,
            Btn_Reg_Prox_Tipo_Classe_Exatidao.Click, Btn_Reg_Prox_Tipo_Classe_Tensao.Click, Btn_Reg_Prox_Tipo_Conjunto_Medicao.Click,
            Btn_Reg_Prox_Tipo_Grupo_Tensao.Click, Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Local_Instalacao.Click,
            Btn_Reg_Prox_Tipo_Meio_Isolante.Click, Btn_Reg_Prox_Tipo_Tensao.Click, Btn_Reg_Prox_Tipo_Unidade.Click, Btn_Reg_Ult_Fabricante.Click,
            Btn_Reg_Ult_Material_Almox.Click, Btn_Reg_Ult_Posicao_Conjunto_Medicao.Click, Btn_Reg_Ult_Proprietario.Click,
            Btn_Reg_Ult_Relacao_Corrente.Click, Btn_Reg_Ult_Relacao_Tensao.Click, Btn_Reg_Ult_Relacao_Transformacao.Click,
            Btn_Reg_Ult_Situacao_Conjunto_Medicao.Click, Btn_Reg_Ult_Tipo_Classe_Exatidao.Click, Btn_Reg_Ult_Tipo_Classe_Tensao.Click,
            Btn_Reg_Ult_Tipo_Conjunto_Medicao.Click, Btn_Reg_Ult_Tipo_Grupo_Tensao.Click, Btn_Reg_Ult_Tipo_Instalacao.Click,
            Btn_Reg_Ult_Tipo_Local_Instalacao.Click, Btn_Reg_Ult_Tipo_Meio_Isolante.Click, Btn_Reg_Ult_Tipo_Tensao.Click,
            Btn_Reg_Ult_Tipo_Unidade.Click
        ' The control set is looked up by the button name with Locked set to True.
        ' Navigate_Sub_Tables then moves that block from the clicked button.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
    End Sub
    ''' <summary>
    ''' This pairs with the GotFocus handler, which stores the id on entry in idbl_Ctrl_Ids. That
    ''' single field is shared by every id box and by the main Txt_Id, so it always holds the value
    ''' of the last box entered.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Fabricante.LostFocus, Txt_Id_Material_Almox.LostFocus,
            Txt_Id_Ponto_Notavel.LostFocus, Txt_Id_Posicao_Conjunto_Medicao.LostFocus, Txt_Id_Proprietario.LostFocus,
            Txt_Id_Relacao_Corrente.LostFocus, Txt_Id_Relacao_Tensao.LostFocus, Txt_Id_Relacao_Transformacao.LostFocus,
            Txt_Id_Situacao_Conjunto_Medicao.LostFocus, Txt_Id_Subestacao.LostFocus, Txt_Id_Tipo_Classe_Exatidao.LostFocus,
            Txt_Id_Tipo_Classe_Tensao.LostFocus, Txt_Id_Tipo_Conjunto_Medicao.LostFocus, Txt_Id_Tipo_Grupo_Tensao.LostFocus,
            Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Tipo_Local_Instalacao.LostFocus, Txt_Id_Tipo_Meio_Isolante.LostFocus,
            Txt_Id_Tipo_Tensao.LostFocus, Txt_Id_Tipo_Unidade.LostFocus
        '// Procura o id digitado quando mudou desde o GotFocus; zero ou vazio limpa o bloco. Caixa travada não pesquisa.
        If ibln_control_search AndAlso Not sender.ReadOnly Then
            ' Non-numeric text counts as 0, so blank or lettered input goes to the clearing branch
            ' instead of a search.
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' CDbl cannot fail here because the text passed IsNumeric. For example, entering
                ' with 12 and leaving with 12 skips the search, while leaving with 15 searches.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
            Else
                ' Fields_Clear receives the id box itself, and it decides which block controls to
                ' empty.
                Fields_Clear(Me, sender)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The main Txt_Id has its own F3 handler, which opens the toolbar search instead of a block
    ''' search.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Alimentador.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Fabricante.KeyDown, Txt_Id_Material_Almox.KeyDown,
            Txt_Id_Ponto_Notavel.KeyDown, Txt_Id_Posicao_Conjunto_Medicao.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Relacao_Corrente.KeyDown,
            Txt_Id_Relacao_Tensao.KeyDown, Txt_Id_Relacao_Transformacao.KeyDown, Txt_Id_Situacao_Conjunto_Medicao.KeyDown, Txt_Id_Subestacao.KeyDown,
            Txt_Id_Tipo_Classe_Exatidao.KeyDown, Txt_Id_Tipo_Classe_Tensao.KeyDown, Txt_Id_Tipo_Conjunto_Medicao.KeyDown,
            Txt_Id_Tipo_Grupo_Tensao.KeyDown, Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Tipo_Local_Instalacao.KeyDown, Txt_Id_Tipo_Meio_Isolante.KeyDown,
            Txt_Id_Tipo_Tensao.KeyDown, Txt_Id_Tipo_Unidade.KeyDown
        '// F3 aciona o botão de pesquisa do bloco (Txt_Id_X -> Btn_Localiza_X).
        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress keeps F3 from producing a KeyPress on the id box.
            e.SuppressKeyPress = True
            Dim Btn_Search As Button = Nothing
            ' The button name is derived by swapping CO_TextBox_Id for CO_Button_Search, for
            ' example Txt_Id_X becomes Btn_Localiza_X. Boxes such as Txt_Id_Subestacao and
            ' Txt_Id_Alimentador have no lookup button among those handled in the other part, so
            ' nothing is found for them.
            For Each Ctrl As Control In Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf Ctrl Is Button Then Btn_Search = Ctrl
            Next
            ' The method named by CO_Method_Button_Search_Sub_Tables is resolved at run time and
            ' must be a public member of this form taking (sender, e). It receives the found
            ' button, so the call behaves like a click on that button.
            If Btn_Search IsNot Nothing Then CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search, e)
        End If
    End Sub

#End Region

#Region "Campos"

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' IIf returns Object, so the comparison with 0 is late-bound. Text that is not numeric
            ' and not blank, such as "ab", matches neither branch and is left unchanged.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' A record is reloaded only when the id changed since GotFocus. Tabbing through an
                ' unchanged id does not trigger a search.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' A blank id becomes "0", so later numeric reads see zero instead of empty text.
                sender.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Main and lookup id boxes share this handler. It feeds the change checks in both LostFocus
    ''' handlers.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Alimentador.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Fabricante.GotFocus,
            Txt_Id_Material_Almox.GotFocus, Txt_Id_Ponto_Notavel.GotFocus, Txt_Id_Posicao_Conjunto_Medicao.GotFocus, Txt_Id_Proprietario.GotFocus,
            Txt_Id_Relacao_Corrente.GotFocus, Txt_Id_Relacao_Tensao.GotFocus, Txt_Id_Relacao_Transformacao.GotFocus,
            Txt_Id_Situacao_Conjunto_Medicao.GotFocus, Txt_Id_Subestacao.GotFocus, Txt_Id_Tipo_Classe_Exatidao.GotFocus,
            Txt_Id_Tipo_Classe_Tensao.GotFocus, Txt_Id_Tipo_Conjunto_Medicao.GotFocus, Txt_Id_Tipo_Grupo_Tensao.GotFocus,
            Txt_Id_Tipo_Instalacao.GotFocus, Txt_Id_Tipo_Local_Instalacao.GotFocus, Txt_Id_Tipo_Meio_Isolante.GotFocus, Txt_Id_Tipo_Tensao.GotFocus,
            Txt_Id_Tipo_Unidade.GotFocus
        If ibln_control_search Then
            ' The whole text is selected so that typing replaces the old id instead of appending
            ' to it.
            sender.SelectAll()
            '// Guarda o id ao entrar; o LostFocus só pesquisa se mudou.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    ''' <summary>
    ''' Id boxes and the four angle and fix fields accept only integer keystrokes, and Integer_Only
    ''' decides which characters pass.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Alimentador.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Fabricante.KeyPress,
            Txt_Id_Material_Almox.KeyPress, Txt_Id_Ponto_Notavel.KeyPress, Txt_Id_Posicao_Conjunto_Medicao.KeyPress, Txt_Id_Proprietario.KeyPress,
            Txt_Id_Relacao_Corrente.KeyPress, Txt_Id_Relacao_Tensao.KeyPress, Txt_Id_Relacao_Transformacao.KeyPress,
            Txt_Id_Situacao_Conjunto_Medicao.KeyPress, Txt_Id_Subestacao.KeyPress, Txt_Id_Tipo_Classe_Exatidao.KeyPress,
            Txt_Id_Tipo_Classe_Tensao.KeyPress, Txt_Id_Tipo_Conjunto_Medicao.KeyPress, Txt_Id_Tipo_Grupo_Tensao.KeyPress,
            Txt_Id_Tipo_Instalacao.KeyPress, Txt_Id_Tipo_Local_Instalacao.KeyPress, Txt_Id_Tipo_Meio_Isolante.KeyPress, Txt_Id_Tipo_Tensao.KeyPress,
            Txt_Id_Tipo_Unidade.KeyPress, Txt_D_Angulo.KeyPress, Txt_D_Fixar.KeyPress, Txt_T_Angulo.KeyPress, Txt_T_Fixar.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 on the main id goes through the toolbar button, so it runs the same code path as
            ' clicking Localizar.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Modelo.GotFocus, Txt_Nr_Serie.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is recased on leave. The other text fields handled on GotFocus keep
        ' their text as typed.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_D_Nox.KeyPress, Txt_D_Noy.KeyPress, Txt_F_Nox.KeyPress, Txt_F_Noy.KeyPress, Txt_Massa.KeyPress, Txt_T_Nox.KeyPress, Txt_T_Noy.KeyPress
        ' All seven coordinate and mass fields share the same 19 and 2 limits in Decimal_Only.
        Decimal_Only(sender, e, 19, 2)
    End Sub
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_D_Nox.LostFocus, Txt_D_Noy.LostFocus, Txt_F_Nox.LostFocus, Txt_F_Noy.LostFocus, Txt_Massa.LostFocus, Txt_T_Nox.LostFocus,
            Txt_T_Noy.LostFocus
        If ibln_control_search Then Format_Number_Tag(sender)
    End Sub
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_D_Nox.GotFocus, Txt_D_Noy.GotFocus, Txt_F_Nox.GotFocus, Txt_F_Noy.GotFocus, Txt_Massa.GotFocus, Txt_T_Nox.GotFocus, Txt_T_Noy.GotFocus
        If ibln_control_search Then
            ' The text is replaced by the plain Double value, which drops any formatting that
            ' Format_Number_Tag applied on leave. A value that is not numeric becomes 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Txt_Massa is not wired here, so only the six coordinate boxes support these copy and paste
    ''' shortcuts.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_D_Nox.KeyDown, Txt_D_Noy.KeyDown, Txt_F_Nox.KeyDown, Txt_F_Noy.KeyDown, Txt_T_Nox.KeyDown, Txt_T_Noy.KeyDown
        '// Ctrl+C copia a coordenada; Ctrl+V cola só texto numérico.
        If e.Modifiers = Keys.Control Then
            ' Pasting happens only when the whole clipboard text is numeric, so a value like "12,5
            ' m" is ignored.
            If e.KeyCode = Keys.V AndAlso Clipboard.ContainsText AndAlso IsNumeric(Clipboard.GetText) Then
                ' The pasted value replaces the entire text instead of being inserted at the
                ' caret.
                sender.Text = Clipboard.GetText
            ElseIf e.KeyCode = Keys.C AndAlso sender.Text.ToString.Length > 0 Then
                ' The whole field is copied, whatever part of it is selected.
                Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' TextChanged also fires when code sets the region, for example through Fill_Block_Id. While
    ''' Localizar loads a record the flag is False, so the stored installation type is not
    ''' overwritten.
    ''' </summary>
    Private Sub Txt_Id_Regiao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.TextChanged
        '// A região define o tipo de instalação pela regra da tabela.
        If ibln_control_search AndAlso IsNumeric(sender.Text) AndAlso CDbl(sender.Text) > 0 Then
            ' The rule lookup takes the quoted table name and the region id. Its result replaces
            ' the installation type id.
            Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_Table_Name, CDbl(sender.Text))
            ' The installation type block is refreshed so its description matches the id just
            ' written.
            Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name))
        End If
    End Sub
    ''' <summary>
    ''' Only these four ids feed the generated description.
    ''' </summary>
    Private Sub Other_Fields_Description_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Fabricante.TextChanged, Txt_Id_Relacao_Corrente.TextChanged, Txt_Id_Relacao_Transformacao.TextChanged,
            Txt_Id_Tipo_Tensao.TextChanged
        '// A descrição é montada depois que o bloco recebe a sigla e a descrição do novo id.
        If ibln_control_search AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Self_Description))
    End Sub

#End Region

#Region "Captura de Pontos"

    ''' <summary>
    ''' F11 and F12 in the form KeyDown call Execute_Capture directly, without going through these
    ''' click events.
    ''' </summary>
    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Desenho.Click, Btn_No_Fonte.Click, Btn_No_Texto.Click
        Execute_Capture(sender)
    End Sub

#End Region

#Region "Rotinas"

    Public Overloads Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '// Os eventos dos campos ficam mudos enquanto o registro é carregado.
        ibln_control_search = False
        ' The view is used when it exists, otherwise the table. Results of 1, 0 and below 0 are
        ' handled differently below.
        Dim int_Return As Integer = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative result skips the toolbar update, but the id lock and the flag reset below
        ' still run.
        If int_Return > -1 Then
            If int_Return = 1 Then
                ' The loaded id is stored so that leaving Txt_Id without editing it does not
                ' search again.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                '// Carregado o registro, o ponto notável fica travado com as coordenadas da fonte.
                Txt_Id_Ponto_Notavel.ReadOnly = True
                Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace
            ElseIf int_Return = 0 AndAlso Txt_Id.Enabled Then
                Txt_Id.Text = 0
                Txt_Id.Focus()
            End If
            ' Toolbar rules are applied for both 0 and 1, using the Localizar button text.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' With an owner criterion the id box is disabled again after every search, matching the
        ' rule applied at Load.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' The flag is restored last. If Search raises an exception, this line is not reached.
        ibln_control_search = True
    End Sub
    '// Volta da pesquisa das sub-tabelas; o bloco qualificado (Tipo_Corrente_Nominal) vem com o nome da caixa do id.
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        ' Warehouse tables are loaded into the fixed pair of warehouse controls set in
        ' Initialize_Controls. All other tables go through the control group looked up by name.
        If Not Valid_Schema_Warehouse(Table_Name) Then
            ' A non-empty Column_Name chooses the control group, otherwise the unquoted table name
            ' does. For example, "`tipo_x`" with no column uses "tipo_x".
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name.Replace("`", ""))), "", CO_Navigate_Broad, "", "", Nothing)
        Else
            ' The warehouse database prefix and its dot are removed, and the database is passed
            ' separately as Integracao.BD_Almox.
            Search_Sub_Table_Default(Id, Table_Name.Replace(Integracao.BD_Almox & ".", ""), ICtrl_Warehouse_Fields_Control_Search, "", CO_Navigate_Broad, Integracao.BD_Almox, "", Nothing)
        End If
    End Sub
    '// Fabricante, relações de corrente e de transformação e tensão, quando todos estão preenchidos.
    Private Sub Self_Description()
        ' If any of the four descriptions is blank, the description keeps whatever the user typed.
        If Txt_Ds_Fabricante.Text.Trim.Length > 0 AndAlso Txt_Ds_Relacao_Corrente.Text.Trim.Length > 0 AndAlso
           Txt_Ds_Relacao_Transformacao.Text.Trim.Length > 0 AndAlso Txt_Ds_Tipo_Tensao.Text.Trim.Length > 0 Then
            ' For example, "ABC", "100-5", "20" and "13.8" produce "ABC - 100-5 - 20 - 13.8".
            Txt_Descricao.Text = Txt_Ds_Fabricante.Text.Trim & " - " & Txt_Ds_Relacao_Corrente.Text.Trim & " - " &
                                 Txt_Ds_Relacao_Transformacao.Text.Trim & " - " & Txt_Ds_Tipo_Tensao.Text.Trim
        End If
    End Sub
    '// Com o ponto notável digitado e a fonte sem coordenadas, as coordenadas vêm do ponto;
    '// senão pede ao dono (host do mapa) a captura do ponto do botão, que volta por Capture_NoX_NoY.
    Private Sub Execute_Capture(Btn_Action As Button)
        ' Val turns blank text into 0. This branch is taken for any of the three buttons, as long
        ' as both source coordinates are zero and a point id is typed.
        If Val(Txt_F_Nox.Text) = 0 AndAlso Val(Txt_F_Noy.Text) = 0 AndAlso Val(Txt_Id_Ponto_Notavel.Text) > 0 Then
            Set_Notable_Point(Val(Txt_Id_Ponto_Notavel.Text))
        Else
            ' The Captura_* values and Call_Method are state shared with the map host.
            ' Capture_NoX_NoY reads them back when the host calls in.
            Captura_Button_Owner = Btn_Action
            Captura_Camada = Layer_Index.Layer_Un_Consumidor
            ' The source button asks for a notable point, while drawing and text ask for a plain
            ' cartesian point.
            Call_Method = If(Btn_Action Is Btn_No_Fonte, CO_Method_Call_Search_Notable_Point, CO_Method_Call_Search_Ponto_Cartesiano)
            ' Any button that is neither source nor drawing maps to the text coordinates.
            Dim Txt_X As TextBox = If(Btn_Action Is Btn_No_Fonte, Txt_F_Nox, If(Btn_Action Is Btn_No_Desenho, Txt_D_Nox, Txt_T_Nox))
            Dim Txt_Y As TextBox = If(Btn_Action Is Btn_No_Fonte, Txt_F_Noy, If(Btn_Action Is Btn_No_Desenho, Txt_D_Noy, Txt_T_Noy))
            ' The current coordinates are passed as the starting point, and non-numeric values are
            ' sent as 0.
            Captura_NoX = IIf(IsNumeric(Txt_X.Text), Txt_X.Text, 0)
            Captura_NoY = IIf(IsNumeric(Txt_Y.Text), Txt_Y.Text, 0)
            ' Without an owner no capture is requested, but the state set above remains in place.
            If Owner IsNot Nothing Then CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
        End If
    End Sub
    '// Volta da captura: a fonte recebe o ponto notável escolhido; desenho e texto, o ponto capturado.
    Public Sub Capture_NoX_NoY()
        ' Captura_Button_Owner is not cleared afterwards, so a repeated call replays the last
        ' capture.
        If Captura_Button_Owner Is Nothing Then Exit Sub
        ' Buttons are matched by name, not by reference.
        If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
            ' A notable point id of 0 or less leaves the source fields untouched.
            If Captura_Id_Notable_Point > 0 Then Set_Notable_Point(Captura_Id_Notable_Point)
        ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
            Txt_D_Nox.Text = Captura_NoX : Txt_D_Noy.Text = Captura_NoY
            Format_Number_Tag(Txt_D_Nox) : Format_Number_Tag(Txt_D_Noy)
        ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
            Txt_T_Nox.Text = Captura_NoX : Txt_T_Noy.Text = Captura_NoY
            Format_Number_Tag(Txt_T_Nox) : Format_Number_Tag(Txt_T_Noy)
        End If
    End Sub
    '// Fonte no ponto notável: coordenadas, bloco do ponto e, ainda vazios, região, subestação e alimentador do ponto.
    Private Sub Set_Notable_Point(Id_Notable_Point As Double)
        ' The result is read as X at index 0 and Y at index 1, so it must hold at least two
        ' values.
        Dim Data_Point As Double() = Get_NoX_NoY_Notable_Point(Id_Notable_Point)
        Txt_Id_Ponto_Notavel.Text = Id_Notable_Point
        Txt_F_Nox.Text = Data_Point(0) : Txt_F_Noy.Text = Data_Point(1)
        Format_Number_Tag(Txt_F_Nox) : Format_Number_Tag(Txt_F_Noy)
        ' Once the id box is read-only, its LostFocus handler stops searching. That is why the
        ' block is searched explicitly on the next line.
        Txt_Id_Ponto_Notavel.ReadOnly = True
        Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace
        Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name))
        ' The position value from Txt_Posicao narrows the substation and feeder lookups.
        Dim Position As Integer = Val(Txt_Posicao.Text)
        ' Only empty blocks are filled, so existing choices are kept. Writing a region also fires
        ' its TextChanged handler, which resets the installation type.
        If Val(Txt_Id_Regiao.Text) = 0 Then Fill_Block_Id(Txt_Id_Regiao, Get_Id_Region_Notable_Point(Id_Notable_Point))
        ' The substation is filled before the feeder, because the feeder lookup needs the
        ' substation id.
        If Val(Txt_Id_Subestacao.Text) = 0 Then Fill_Block_Id(Txt_Id_Subestacao, Get_Id_Substation_In_Notable_Point(Id_Notable_Point, Position))
        If Val(Txt_Id_Alimentador.Text) = 0 AndAlso Val(Txt_Id_Subestacao.Text) > 0 Then Fill_Block_Id(Txt_Id_Alimentador, Get_Id_Feeder_In_Notable_Point(Id_Notable_Point, Position, Val(Txt_Id_Subestacao.Text)))
    End Sub
    Private Sub Fill_Block_Id(Txt As TextBox, Id As Object)
        ' A zero result writes "0" but does not clear the block's other controls, because only ids
        ' above zero are searched.
        Txt.Text = Val(Id)
        If Val(Id) > 0 Then Search_Sub_Table_LostFocus(Me, Txt, Get_Control_Fields_Sub_Tables(Me, Txt.Name))
    End Sub

#End Region

End Class
