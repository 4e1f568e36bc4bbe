Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head

'// Eventos da janela: listas da barra, rodapé, blocos das sub-tabelas (os do endereço com o critério do
'// endereço) e campos; Localizar e Localizar_Sub_Tabelas, chamados também pelas pesquisas.
Partial Public Class Frm_Cadastro_Subestacao
    Inherits System.Windows.Forms.Form

#Region "Barra e rodapé"
    ''' <summary>
    ''' Shared by the Alimentador and Barramento buttons, it opens a form list for the current
    ''' record. The button is disabled for the length of the call. DoEvents lets that state be
    ''' processed before the list opens and again after it is re-enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Alimentador.Click, Tsp_Barra_Opcoes_Tsb_Barramento.Click
        Dim cfrm As New Call_Forms
        sender.Enabled = False : Application.DoEvents()
        ' A non-numeric code is passed as Id 0.
        cfrm.Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ' The clicked button is passed along with the parameters, so one handler serves both
        ' buttons.
        Mod_Forms.Call_Form_List(Me, sender, cfrm)
        sender.Enabled = True : Application.DoEvents()
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current code, or for 0 when Txt_Id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
#End Region

#Region "Sub-tabelas"
    ''' <summary>
    ''' One handler serves the search button of every block. It is Public with the standard handler
    ''' signature because Txt_Id_Sub_Tabelas_KeyDown calls a method by name through CallByName, and
    ''' late binding reaches only public members.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Cep_Bairro.Click, Btn_Localiza_Cep_Cidade.Click, Btn_Localiza_Cep_Distrito.Click, Btn_Localiza_Cep_Logradouro.Click,
        Btn_Localiza_Cep_Uf.Click, Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Proprietario.Click, Btn_Localiza_Situacao_Subestacao.Click,
        Btn_Localiza_Tipo_Subestacao.Click
        '// Os blocos do endereço pesquisam dentro do endereço já informado (cidade da UF, ...).
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            ' For an address block, the criterion comes from the block's name, so the search is
            ' narrowed by the address parts already filled in.
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Query_Address(Me, sender.Name.ToString))
        Else
            Search_Sub_Table_Click(Me, sender)
        End If
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Cep_Bairro.Click, Btn_Cadastro_Cep_Cidade.Click, Btn_Cadastro_Cep_Distrito.Click, Btn_Cadastro_Cep_Logradouro.Click,
        Btn_Cadastro_Cep_Uf.Click, Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Proprietario.Click, Btn_Cadastro_Situacao_Subestacao.Click,
        Btn_Cadastro_Tipo_Subestacao.Click
        Dim cfrm As New Call_Forms
        ' Finds the block's Id box by swapping the button-registration prefix in the button's name
        ' for the Id-textbox prefix. The search covers nested containers. Last needs at least one
        ' match and takes the last one found.
        Dim ctrl_Id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).Last
        cfrm.Id = IIf(IsNumeric(ctrl_Id.Text), ctrl_Id.Text, 0)
        ' Opens the single registration form for the block's current code, not a list. Non-numeric
        ' text in the block becomes 0.
        Mod_Forms.Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Cep_Bairro.Click, Btn_Reg_Ant_Cep_Cidade.Click, Btn_Reg_Ant_Cep_Distrito.Click, Btn_Reg_Ant_Cep_Logradouro.Click,
        Btn_Reg_Ant_Cep_Uf.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Ant_Situacao_Subestacao.Click,
        Btn_Reg_Ant_Tipo_Subestacao.Click, Btn_Reg_Pri_Cep_Bairro.Click, Btn_Reg_Pri_Cep_Cidade.Click, Btn_Reg_Pri_Cep_Distrito.Click,
        Btn_Reg_Pri_Cep_Logradouro.Click, Btn_Reg_Pri_Cep_Uf.Click, Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Pri_Proprietario.Click,
        Btn_Reg_Pri_Situacao_Subestacao.Click, Btn_Reg_Pri_Tipo_Subestacao.Click, Btn_Reg_Prox_Cep_Bairro.Click, Btn_Reg_Prox_Cep_Cidade.Click,
        Btn_Reg_Prox_Cep_Distrito.Click, Btn_Reg_Prox_Cep_Logradouro.Click, Btn_Reg_Prox_Cep_Uf.Click, Btn_Reg_Prox_Conjunto_Eletrico.Click,
        Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Prox_Situacao_Subestacao.Click, Btn_Reg_Prox_Tipo_Subestacao.Click, Btn_Reg_Ult_Cep_Bairro.Click,
        Btn_Reg_Ult_Cep_Cidade.Click, Btn_Reg_Ult_Cep_Distrito.Click, Btn_Reg_Ult_Cep_Logradouro.Click, Btn_Reg_Ult_Cep_Uf.Click,
        Btn_Reg_Ult_Conjunto_Eletrico.Click, Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Ult_Situacao_Subestacao.Click,
        Btn_Reg_Ult_Tipo_Subestacao.Click
        ' One handler serves the first, previous, next and last buttons of every block. Both the
        ' block and the direction are read from the sender's name.
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            ' The block's fields are fetched with Locked:=True before navigating. Refresh_Address
            ' then clears the address blocks that depend on the one just changed.
            Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True), Get_Criterion_Query_Address(Me, sender.Name.ToString))
            Refresh_Address(sender.Name.ToString)
        Else
            Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Cep_Bairro.LostFocus, Txt_Id_Cep_Cidade.LostFocus, Txt_Id_Cep_Distrito.LostFocus, Txt_Id_Cep_Logradouro.LostFocus,
        Txt_Id_Cep_Uf.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Distribuidora.LostFocus, Txt_Id_Proprietario.LostFocus,
        Txt_Id_Situacao_Subestacao.LostFocus, Txt_Id_Tipo_Subestacao.LostFocus
        '// Pesquisa só um id positivo diferente do que o campo tinha ao receber o foco.
        If ibln_control_search AndAlso CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_Ctrl_Ids <> CDbl(sender.Text) Then
            ' Reached only for a positive numeric id that differs from the entry value. AndAlso
            ' short-circuits, so CDbl(sender.Text) runs only after the numeric test. idbl_Ctrl_Ids
            ' is one field shared by Txt_Id and every block's Id box, set in Txt_Id_GotFocus.
            If Valid_Table_Cep(Normalize_Table_Name(sender.Name.ToString)) Then
                Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name), Get_Criterion_Query_Address(Me, sender.Name.ToString))
                ' Runs after the search, so the dependent blocks are cleared against the newly
                ' loaded value.
                Refresh_Address(sender.Name.ToString)
            Else
                Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
            End If
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Bairro.KeyDown, Txt_Id_Cep_Cidade.KeyDown, Txt_Id_Cep_Distrito.KeyDown, Txt_Id_Cep_Logradouro.KeyDown, Txt_Id_Cep_Uf.KeyDown,
        Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Situacao_Subestacao.KeyDown,
        Txt_Id_Tipo_Subestacao.KeyDown
        '// F3: o botão de pesquisa do bloco, chamado pelo nome como nas janelas irmãs.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Passes the block's search button, found by swapping the textbox prefix for the
            ' search-button prefix. If none is found, LastOrDefault passes Nothing.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True).LastOrDefault, e)
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Bairro.KeyUp, Txt_Id_Cep_Cidade.KeyUp, Txt_Id_Cep_Distrito.KeyUp, Txt_Id_Cep_Logradouro.KeyUp, Txt_Id_Cep_Uf.KeyUp
        ' Only the five address Id boxes refresh the clear-address state on every key release.
        Set_Enable_Clear_Address(Me)
    End Sub
    '// Depois de mudar um bloco do endereço: limpa os blocos abaixo dele; a cidade recarrega o distrito.
    Private Sub Refresh_Address(ByVal Name As String)
        ' Clears the blocks below the changed one first. A name containing "cep_cidade" in any
        ' case, such as Btn_Reg_Prox_Cep_Cidade, also reloads the district fields and then clears
        ' what depends on the district. The enable state is set last, so it reflects the cleared
        ' fields.
        Set_Clear_Fields_Address(Me, Name)
        If Name.ToLower.Contains("cep_cidade") Then
            Set_Fields_Distrito(Me, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name))
            Set_Clear_Fields_Address(Me, "cep_distrito")
        End If
        Set_Enable_Clear_Address(Me)
    End Sub
#End Region

#Region "Campos"
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' A code unchanged since GotFocus does not reload the record, so tabbing through
                ' Txt_Id costs nothing.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' An empty box is reset to "0". Other non-numeric or non-positive text is left as
                ' typed.
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus,
        Txt_Id_Cep_Bairro.GotFocus, Txt_Id_Cep_Cidade.GotFocus, Txt_Id_Cep_Distrito.GotFocus, Txt_Id_Cep_Logradouro.GotFocus, Txt_Id_Cep_Uf.GotFocus,
        Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Distribuidora.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Situacao_Subestacao.GotFocus,
        Txt_Id_Tipo_Subestacao.GotFocus
        ' Only one box has focus at a time, so the shared idbl_Ctrl_Ids always holds the entry
        ' value of the box that later loses focus.
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress,
        Txt_Id_Cep_Bairro.KeyPress, Txt_Id_Cep_Cidade.KeyPress, Txt_Id_Cep_Distrito.KeyPress, Txt_Id_Cep_Logradouro.KeyPress, Txt_Id_Cep_Uf.KeyPress,
        Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Distribuidora.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Situacao_Subestacao.KeyPress,
        Txt_Id_Tipo_Subestacao.KeyPress
        ' Restricts input to integer characters in the main Id box and in every block's Id box.
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vl_R1.KeyPress
        ' Txt_Vl_R1 accepts decimal input.
        Decimal_Only(sender, e)
    End Sub
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Vl_R1.LostFocus
        ' The formatted display is applied on leaving the field, while the flag is set.
        If ibln_control_search Then Format_Number_Tag(sender)
    End Sub
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Vl_R1.GotFocus
        If ibln_control_search Then
            ' On entry, the shown text is replaced by the number it parses to, or 0 when it does
            ' not parse. Editing therefore starts from a plain value, and Format_Number_Tag
            ' reapplies the format on leave.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub
#End Region

#Region "Rotinas"
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Retorno As Integer
        '// Os eventos dos campos ficam calados enquanto Search preenche a janela.
        ibln_control_search = False
        ' The view is searched when it exists, and the table otherwise.
        Retorno = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If Retorno > -1 Then
            If Retorno = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf Txt_Id.Enabled Then
                Txt_Id.Text = 0
                Txt_Id.Focus()
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' While an owner criterion is set, Txt_Id is disabled again after every search.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
        ' Runs on every call, even when Search returned -1, so the clear-address state always
        ' matches the fields as left.
        Set_Enable_Clear_Address(Me)
    End Sub
    '// Volta da pesquisa de um bloco: as tabelas do endereço chegam sem o prefixo cep_ dos seus controles.
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' Table_Name arrives in backticks. For a table that is not an address table, stripping the
        ' backticks gives the control-field key directly.
        If Not Valid_Table_Cep(Table_Name) Then
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")))
        Else
            ' Address tables get the "cep_" prefix of their controls. For example, "`Cidade`"
            ' looks up fields under "cep_cidade" and builds the criterion from "cep_Cidade".
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, "cep_" & Table_Name.Replace("`", "").ToLower), Get_Criterion_Query_Address(Me, "cep_" & Table_Name.Replace("`", "")))
            ' Refresh_Address lowercases the name before testing it, so "cep_Cidade" still matches
            ' "cep_cidade" and reloads the district.
            Refresh_Address("cep_" & Table_Name.Replace("`", ""))
        End If
    End Sub
#End Region

End Class
