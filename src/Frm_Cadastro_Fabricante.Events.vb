Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head

'// Eventos da janela (o construtor está em Frm_Cadastro_Fabricante.Code.vb): abertura, barra, rodapé, blocos
'// das sub-tabelas (os do endereço com o critério do endereço) e campos; Localizar e Localizar_Sub_Tabelas.
Partial Public Class Frm_Cadastro_Fabricante
    Inherits System.Windows.Forms.Form

#Region "Janela e barra"
    ''' <summary>
    ''' Closing runs in a set order: centre on a list-form owner, set the toolbar or lock the code,
    ''' load any id passed in, and only then update the address-clear state. The last step also
    ''' covers a form opened with no id, since Localizar does the same update at its end.
    ''' </summary>
    Private Sub Frm_Cadastro_Fabricante_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' idbl_Ctrl_Ids is positive here only when New received a positive id from the caller, so
        ' that record is loaded with broad navigation.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        Set_Enable_Clear_Address(Me)
    End Sub
    Private Sub Frm_Cadastro_Fabricante_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Late-bound call to the owner by method name, passing this form. It runs only with an
        ' owner and a non-blank name. The owner must expose a public method with that name taking
        ' the form, or the call fails at run time.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
    Private Sub Frm_Cadastro_Fabricante_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        Dispose()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button text is read after Rule_Button_Registration_Default has run, so the
        ' comparison below sees the text the button has just been given, not the text that was
        ' clicked.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        '// Entrando na inclusão (o botão virou Cancelar) os blocos recebem os registros padrão.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        ElseIf Txt_Id.Enabled Then
            Txt_Id.Focus()
        End If
        Set_Enable_Clear_Address(Me)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' A non-numeric code is saved with id 0. The same id is reused if the record has to be
        ' reactivated.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ' Result 1 resets the toolbar, and 2 means the record is deactivated. Any other result
        ' leaves the toolbar as it is.
        Select Case Save(Me, istr_Table_Name, dbl_Id)
            Case 1 : Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            Case 2
                ' AndAlso makes Save_Reactivate run only after a Yes answer. No is the default
                ' button, so pressing Enter does not reactivate the record.
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes AndAlso
                   Save_Reactivate({istr_Table_Name}, dbl_Id) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        End Select
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric code is passed as 0. The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' The button is identified by a substring of its lowercased control name, so renaming a
        ' navigation button changes which branch runs.
        Dim lstr_Name As String = sender.Name.ToString.ToLower
        If lstr_Name.Contains(CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Next) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Previous) Then
            ' A non-numeric code steps back from 1 here, while Next steps forward from 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' AndAlso keeps CDbl from running on non-numeric text. Only a positive code can be marked
        ' as the default record.
        If IsNumeric(Txt_Id.Text) AndAlso CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
#End Region

#Region "Sub-tabelas"
    ''' <summary>
    ''' Blocks whose normalized button name Valid_Table_Cep accepts are searched with a criterion
    ''' built from the address already on the form. The others are searched without one.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Cep_Bairro.Click, Btn_Localiza_Cep_Cidade.Click, Btn_Localiza_Cep_Distrito.Click, Btn_Localiza_Cep_Uf.Click,
        Btn_Localiza_Tipo_Pessoa.Click
        '// Os blocos do endereço pesquisam dentro do endereço já informado (cidade da UF, ...).
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Query_Address(Me, sender.Name.ToString))
        Else
            Search_Sub_Table_Click(Me, sender)
        End If
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Cep_Bairro.Click, Btn_Cadastro_Cep_Cidade.Click, Btn_Cadastro_Cep_Distrito.Click, Btn_Cadastro_Cep_Uf.Click,
        Btn_Cadastro_Tipo_Pessoa.Click
        Dim cfrm As New Call_Forms
        ' The block's id box is found by swapping the registration-button prefix for the
        ' id-textbox prefix in the sender's name. Last throws when nothing matches, so every
        ' registration button needs an id box with the matching name.
        Dim ctrl_Id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).Last
        ' A blank or non-numeric id is passed to the called form as 0.
        cfrm.Id = IIf(IsNumeric(ctrl_Id.Text), ctrl_Id.Text, 0)
        Mod_Forms.Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Cep_Bairro.Click, Btn_Reg_Ant_Cep_Cidade.Click, Btn_Reg_Ant_Cep_Distrito.Click, Btn_Reg_Ant_Cep_Uf.Click,
        Btn_Reg_Ant_Tipo_Pessoa.Click, Btn_Reg_Pri_Cep_Bairro.Click, Btn_Reg_Pri_Cep_Cidade.Click, Btn_Reg_Pri_Cep_Distrito.Click,
        Btn_Reg_Pri_Cep_Uf.Click, Btn_Reg_Pri_Tipo_Pessoa.Click, Btn_Reg_Prox_Cep_Bairro.Click, Btn_Reg_Prox_Cep_Cidade.Click,
        Btn_Reg_Prox_Cep_Distrito.Click, Btn_Reg_Prox_Cep_Uf.Click, Btn_Reg_Prox_Tipo_Pessoa.Click, Btn_Reg_Ult_Cep_Bairro.Click,
        Btn_Reg_Ult_Cep_Cidade.Click, Btn_Reg_Ult_Cep_Distrito.Click, Btn_Reg_Ult_Cep_Uf.Click, Btn_Reg_Ult_Tipo_Pessoa.Click
        ' Address blocks navigate within the address criterion and then clear the blocks that
        ' depend on them. Tipo_Pessoa navigates unrestricted and clears nothing.
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True), Get_Criterion_Query_Address(Me, sender.Name.ToString))
            Refresh_Address(sender.Name.ToString)
        Else
            Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Cep_Bairro.LostFocus, Txt_Id_Cep_Cidade.LostFocus, Txt_Id_Cep_Distrito.LostFocus, Txt_Id_Cep_Uf.LostFocus,
        Txt_Id_Tipo_Pessoa.LostFocus
        '// Pesquisa só um id positivo diferente do que o campo tinha ao receber o foco.
        If ibln_control_search AndAlso CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_Ctrl_Ids <> CDbl(sender.Text) Then
            If Valid_Table_Cep(Normalize_Table_Name(sender.Name.ToString)) Then
                Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name), Get_Criterion_Query_Address(Me, sender.Name.ToString))
                Refresh_Address(sender.Name.ToString)
            Else
                Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
            End If
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Bairro.KeyDown, Txt_Id_Cep_Cidade.KeyDown, Txt_Id_Cep_Distrito.KeyDown, Txt_Id_Cep_Uf.KeyDown, Txt_Id_Tipo_Pessoa.KeyDown
        '// F3: o botão de pesquisa do bloco, chamado pelo nome como nas janelas irmãs.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The block's search button is found by swapping the id-textbox prefix for the
            ' search-button prefix. LostOrDefault yields Nothing when none matches, and that
            ' Nothing is passed on as the sender.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True).LastOrDefault, e)
        End If
    End Sub
    ''' <summary>
    ''' Only the four address id boxes are wired here, so typing in Txt_Id_Tipo_Pessoa does not
    ''' update the address-clear state.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Bairro.KeyUp, Txt_Id_Cep_Cidade.KeyUp, Txt_Id_Cep_Distrito.KeyUp, Txt_Id_Cep_Uf.KeyUp
        Set_Enable_Clear_Address(Me)
    End Sub
    '// Depois de mudar um bloco do endereço: limpa os blocos abaixo dele; a cidade recarrega o distrito.
    Private Sub Refresh_Address(ByVal Name As String)
        Set_Clear_Fields_Address(Me, Name)
        ' The name is lowercased before matching, so both a control name such as Txt_Id_Cep_Cidade
        ' and the "cep_Cidade" built in Localizar_Sub_Tabelas take this branch.
        If Name.ToLower.Contains("cep_cidade") Then
            Set_Fields_Distrito(Me, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name))
            Set_Clear_Fields_Address(Me, "cep_distrito")
        End If
        Set_Enable_Clear_Address(Me)
    End Sub
#End Region

#Region "Campos"
    ''' <summary>
    ''' A blank code is reset to "0". A positive code equal to the one held at focus entry or last
    ''' loaded is not searched again.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' The main code box and every sub-table id box share this handler and idbl_Ctrl_Ids. The field
    ''' therefore holds the entry value of whichever id box was focused last, and each LostFocus
    ''' handler compares against it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus,
        Txt_Id_Cep_Bairro.GotFocus, Txt_Id_Cep_Cidade.GotFocus, Txt_Id_Cep_Distrito.GotFocus, Txt_Id_Cep_Uf.GotFocus, Txt_Id_Tipo_Pessoa.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress,
        Txt_Id_Cep_Bairro.KeyPress, Txt_Id_Cep_Cidade.KeyPress, Txt_Id_Cep_Distrito.KeyPress, Txt_Id_Cep_Uf.KeyPress, Txt_Id_Tipo_Pessoa.KeyPress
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
    '// CPF/CNPJ e telefone: só os dígitos.
    Private Sub Other_Fields_Digits_GotFocus(sender As Object, e As EventArgs) Handles Txt_Cpf_Cnpj.GotFocus, Txt_Fone.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_Digits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cpf_Cnpj.KeyPress, Txt_Fone.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Other_Fields_Digits_LostFocus(sender As Object, e As EventArgs) Handles Txt_Cpf_Cnpj.LostFocus, Txt_Fone.LostFocus
        ' Removes every non-digit character, so "12.345-678" becomes "12345678".
        If ibln_control_search Then sender.Text = New String(sender.Text.ToString.Where(Function(c As Char) Char.IsDigit(c)).ToArray)
    End Sub
#End Region

#Region "Rotinas"
    Private Sub Initialize_Value_Default()
        ' Only the Tipo_Pessoa and UF blocks receive default records. This runs from Novo on
        ' entering inclusion.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Pessoa, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pessoa.Name))
        Fill_Fields_Value_Default(Txt_Id_Cep_Uf, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Uf.Name))
    End Sub
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Retorno As Integer
        '// Os eventos dos campos ficam calados enquanto Search preenche a janela.
        ibln_control_search = False
        ' Searches the view when it exists, otherwise the table.
        Retorno = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        ' A result of -1 skips both the id bookkeeping and the toolbar update.
        If Retorno > -1 Then
            If Retorno = 1 Then
                ' Storing the loaded id stops Txt_Id_LostFocus from searching the same record
                ' again.
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf Txt_Id.Enabled Then
                ' When nothing is found, the code is reset to 0 and refocused, but only if the
                ' field is editable.
                Txt_Id.Text = 0
                Txt_Id.Focus()
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' The code field is locked again after every search while an owner criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
        ' Runs after the flag is restored and for every search result, -1 included.
        Set_Enable_Clear_Address(Me)
    End Sub
    '// Volta da pesquisa de um bloco: as tabelas do endereço chegam sem o prefixo cep_ dos seus controles.
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' Plain tables map to controls by their name without backquotes. Address tables get the
        ' cep_ prefix and are lowercased, so `Cidade` maps to cep_cidade and then refreshes the
        ' address blocks below it.
        If Not Valid_Table_Cep(Table_Name) Then
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")))
        Else
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, "cep_" & Table_Name.Replace("`", "").ToLower), Get_Criterion_Query_Address(Me, "cep_" & Table_Name.Replace("`", "")))
            Refresh_Address("cep_" & Table_Name.Replace("`", ""))
        End If
    End Sub
#End Region

End Class
