Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Escutar teclado e abrir pesquisa
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles Txt_Id_Tipo_Instalacao_Eq_Transformador.KeyDown,
                Txt_Id_Tipo_Tensao_Primaria.KeyDown, Txt_Id_Tipo_Tensao_Secundaria.KeyDown, Txt_Id_Tipo_Tensao_Terciaria.KeyDown,
    Txt_Id_Posicao_Eq_Transformador.KeyDown, Txt_Id_Tipo_Classe_Tensao.KeyDown, Txt_Id_Tipo_Tap.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Subestacao.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Alimentador.KeyDown, Txt_Id_Fabricante.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Tipo_Fase_Conexao_Terciaria.KeyDown, Txt_Id_Tipo_Fase_Conexao_Secundaria.KeyDown, Txt_Id_Tipo_Fase_Conexao_Primaria.KeyDown, Txt_Id_Un_Transformador.KeyDown, Txt_Id_Tipo_Ligacao_Transformador.KeyDown, Txt_Id_Tipo_Ligacao_Nucleo.KeyDown, Txt_Id_Tipo_Ligacao_Interna_Transformador.KeyDown, Txt_Id_Tipo_Ligacao_Ventilacao.KeyDown, Txt_Id_Situacao_Eq_Transformador.KeyDown, Txt_Id_Tipo_Potencia_Aparente.KeyDown, Txt_Id_Regiao.KeyDown, Txt_Id_Tipo_Eq_Transformador.KeyDown, Txt_Id_Perdas_Trafo.KeyDown, Txt_Id_Tipo_Protecao.KeyDown, Txt_Id_Tipo_Fases_Polos.KeyDown, Txt_Id_Tipo_Transformador.KeyDown, Txt_Id_Material_Almox.KeyDown, Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Tipo_Comutacao.KeyDown
        ' F3 opens the search only for editable fields. SuppressKeyPress keeps the key from
        ' reaching the text box.
        If CBool(Not sender.ReadOnly) AndAlso e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Dim Btn_Seach As Button = Nothing
            ' The search button is found by name, so every text box here needs a matching button
            ' whose name differs only by these prefixes. The search covers nested containers. If
            ' several controls match, the last Button found is used.
            Dim Controles() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
            For Each ctr As Button In Controles
                If TypeOf ctr Is Button Then
                    Btn_Seach = ctr
                End If
            Next
            ' Calls the form's sub-table search method by name through late binding, passing the
            ' button as sender. If the method is renamed, this fails only at run time.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Seach, e)
        End If
    End Sub


    ''' <summary>
    ''' Escutar Entrada em campo Id
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 in the id field acts like clicking the toolbar's locate button.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Regra de Fases
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Tipo_Fase_Conexao_Primaria_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao_Primaria.TextChanged
        ' These TextChanged rules run only when the user edits a field. During Localizar the flag
        ' is False, so loading a record does not trigger them.
        If ibln_control_search Then
            Self_Number_Phases()
        End If
    End Sub

    ''' <summary>
    ''' Regra de Fases
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Tipo_Fase_Conexao_Secundaria_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao_Secundaria.TextChanged
        If ibln_control_search Then
            'Setar regra de Tensão para Transformadores Monofásicos
            Rule_Fileds_Type_Volage_Secundary(CLng(IIf(IsNumeric(sender.Text), sender.Text, 0)))
            'Atualizar a Quantidade de Polos
            Type_Phases_Poles()

        End If
    End Sub


    ''' <summary>
    ''' Regra de Fases
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Tipo_Fase_Conexao_Terciaria_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao_Terciaria.TextChanged
        If ibln_control_search Then
            'Setar regra de Tensão para Transformadores Monofásicos
            Rule_Fileds_Type_Volage_Tertiary(CLng(IIf(IsNumeric(sender.Text), sender.Text, 0)))
        End If
    End Sub


    ''' <summary>
    ''' Atualiza a esquema de Turbina do Equipamento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Tipo_Ligacao_Interna_Transformador_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Transformador.TextChanged
        If ibln_control_search Then
            ' Only a positive id loads a diagram. A blank or non-numeric id leaves the current
            ' image in place.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Dim Dbl_Id As Double = Convert.ToDouble(sender.Text)
                Dim STR_Name As String = sender.Name
                Mod_Hand.Get_PictureBox(Dbl_Id, STR_Name, Pbx_Esquema, CO_PictureBox_Image_Schema)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Atualiza a descrição do Equipamento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_Description_TextChanged(sender As Object, e As EventArgs) Handles Txt_Ds_Tipo_Transformador.TextChanged, Txt_Nr_Serie.TextChanged, Txt_Ds_Tipo_Tensao_Secundaria.TextChanged, Txt_Ds_Tipo_Potencia_Aparente.TextChanged
        If ibln_control_search Then
            Self_Description()
        End If
    End Sub


    ''' <summary>
    ''' Alterando o Tipo de Transformador aplica as seguintes regras
    ''' Monofásico - Altera para 1,1,1
    ''' Bifásico - Altera para 2,2,2
    ''' Trifásico - Altera para 3,3,3
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Tipo_Transformador_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Transformador.TextChanged
        ' This handler does not check ibln_control_search, so it also runs while a record is
        ' loading. Setting the three phase ids below raises their own TextChanged handlers. When
        ' the flag is on, those update the phase count, poles and voltage rules.
        Dim Dbl_Tipo_Fase_Conexao_Primaria As Double = 0.0
        Dim Dbl_Tipo_Fase_Conexao_Secundaria As Double = 0.0
        Dim Dbl_Tipo_Fase_Conexao_Terciaria As Double = 0.0
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0)) > 0 Then
            'Faz Regra de para id de Tipo de Fase
            Mod_Business_Rules.Get_Rule_Phase_Type_Transformer_Default(Txt_Id_Tipo_Transformador.Text, Dbl_Tipo_Fase_Conexao_Primaria, Dbl_Tipo_Fase_Conexao_Secundaria, Dbl_Tipo_Fase_Conexao_Terciaria)
            ' A zero returned for a winding means there is no default for it, and that field keeps
            ' its current value.
            If Dbl_Tipo_Fase_Conexao_Primaria > 0 Then
                Txt_Id_Tipo_Fase_Conexao_Primaria.Text = Dbl_Tipo_Fase_Conexao_Primaria
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao_Primaria, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao_Primaria.Name))
            End If
            If Dbl_Tipo_Fase_Conexao_Secundaria > 0 Then
                Txt_Id_Tipo_Fase_Conexao_Secundaria.Text = Dbl_Tipo_Fase_Conexao_Secundaria
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao_Secundaria, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao_Secundaria.Name))
            End If
            If Dbl_Tipo_Fase_Conexao_Terciaria > 0 Then
                Txt_Id_Tipo_Fase_Conexao_Terciaria.Text = Dbl_Tipo_Fase_Conexao_Terciaria
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao_Terciaria, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao_Terciaria.Name))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Selecting all on entry lets typing replace the value instead of appending to it.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Nr_Serie.GotFocus,
        Txt_Modelo.GotFocus, Txt_Qt_Fases.GotFocus, Txt_Enrolamento_Secundario.GotFocus, Txt_Enrolamento_Primario.GotFocus, Txt_X1.GotFocus, Txt_X2.GotFocus, Txt_X3.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vl_Impedancia.KeyPress,
        Txt_Vl_Xlt.KeyPress, Txt_Vl_Xht.KeyPress, Txt_Vl_Xhl.KeyPress, Txt_Vl_R.KeyPress, Txt_Pw_Cobre.KeyPress, Txt_Pw_Ferro.KeyPress, Txt_Massa.KeyPress
        Decimal_Only(sender, e, 19, 2)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Impedancia.LostFocus, Txt_Vl_Xlt.LostFocus,
        Txt_Vl_Xht.LostFocus, Txt_Vl_Xhl.LostFocus, Txt_Vl_R.LostFocus, Txt_Pw_Cobre.LostFocus, Txt_Pw_Ferro.LostFocus, Txt_Massa.LostFocus
        If ibln_control_search Then
            ' Formatting happens only on leaving the field, and only while user edits are active.
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Impedancia.GotFocus, Txt_Vl_Xlt.GotFocus,
         Txt_Vl_Xht.GotFocus, Txt_Vl_Xhl.GotFocus, Txt_Vl_R.GotFocus, Txt_Pw_Cobre.GotFocus, Txt_Pw_Ferro.GotFocus, Txt_Massa.GotFocus
        If ibln_control_search Then
            ' On entry the formatted value is turned back into a plain number for editing.
            ' Non-numeric text becomes 0, e.g. "abc" turns into "0".
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If

    End Sub

    Private Sub Txt_Rule_X_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_X1.KeyPress, Txt_X2.KeyPress, Txt_X3.KeyPress
        Character_Phase_Only_Valid_KeyPress(e)
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Fabricacao.ValueChanged,
                                                                Dtp_Dt_Instalacao.ValueChanged, Dtp_Dt_Manutencao.ValueChanged, Dtp_Dt_Desativacao.ValueChanged,
                                                                Dtp_Dt_Imobilizacao.ValueChanged, Dtp_Dt_Retirado.ValueChanged, Dtp_Dt_Inspencao.ValueChanged, Dtp_Dt_Movimentacao.ValueChanged, Dtp_Dt_Compra.ValueChanged
        If ibln_control_search Then
            ' Pressing Right moves the picker to the next date segment, so typing can continue.
            ' This runs only for user changes, so loading a record sends no keys.
            SendKeys.Send("{Right}")

        End If

    End Sub

    ''' <summary>
    ''' Atualiza o tipo de instalação conforme a região
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Regiao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.TextChanged
        If ibln_control_search Then

            If IsNumeric(sender.Text) Then
                If CDbl(sender.Text) > 0 Then
                    ' Changing the region replaces the installation type with the region's rule
                    ' value, then refills that type's linked fields.
                    Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, CDbl(sender.Text))
                    Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, , , , , True, , Txt_Id_Tipo_Instalacao.Name))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Faz a consulta Sql e retorna para a tela com os campos preenchidos caso encontrado
    ''' </summary>
    ''' <param name="Id">Id do equipamento</param>
    ''' <param name="Navigate_Type">Tipo de Navegação</param>
    ''' <remarks></remarks>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Int_Contador_Localiza As Integer = -1
        ' This flag must be off before Search fills the controls. Otherwise every TextChanged rule
        ' would fire while fields are only partly loaded. The rules are applied once, further
        ' down, after loading finishes.
        ibln_control_search = False 'Setar false para não ativar validação por textchanged
        Int_Contador_Localiza = Search(Me, ictrl_Fields_Control_Search, CStr(IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name)), Id, istr_criterion_owner, Navigate_Type)
        ' Only 0 or 1 reach the toolbar update. Any negative result skips it, but the flag below
        ' is still switched back on.
        If Int_Contador_Localiza > -1 Then 'Se maior que -1 foi localizado
            If Int_Contador_Localiza = 1 Then 'Localizou dado
                ' Navigation can land on a record other than the requested Id, so the id is
                ' re-read from the loaded text box.
                idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) 'Resgatar novo id nos casos de busca por navegação
                Self_Number_Phases() 'Faz Regra de Fases
                If Convert.ToDouble(IIf(IsNumeric(Txt_Id_Tipo_Ligacao_Interna_Transformador.Text), Txt_Id_Tipo_Ligacao_Interna_Transformador.Text, 0)) > 0 Then 'Atualiza a esquema de Turbina do Equipamento
                    Dim Dbl_Id As Double = Convert.ToDouble(Txt_Id_Tipo_Ligacao_Interna_Transformador.Text)
                    Dim STR_Name As String = Txt_Id_Tipo_Ligacao_Interna_Transformador.Name
                    Mod_Hand.Get_PictureBox(Dbl_Id, STR_Name, Pbx_Esquema, CO_PictureBox_Image_Schema)
                End If
            ElseIf Int_Contador_Localiza = 0 Then
                If Txt_Id.Enabled Then
                    ' Not found: the id is reset to 0 and focused, but only when the field is
                    ' enabled.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        'Habilitar ou desabilitar o campo id do equipamento de acordo com o tipo de tela
        If istr_criterion_owner.Trim.Length > 0 Then
            ' When an owner criterion is set, the id cannot be typed, so the screen stays tied to
            ' that owner.
            Txt_Id.Enabled = False
        End If
        'Ativar Eventos de Text Changed
        ibln_control_search = True
        ' Any locate, found or not, leaves new-record mode. The installation and immobilisation
        ' dates are locked every time.
        ibln_ctrl_new = False
        Dtp_Dt_Instalacao.Enabled = False
        Dtp_Dt_Imobilizacao.Enabled = False
    End Sub

    ''' <summary>
    ''' Faz consulta sql e traz os dados para o Textbox
    ''' </summary>
    ''' <param name="Id">Id do registro que se deseja pesquisar</param>
    ''' <param name="Table_Name">Nome da Tabela para o controle do campo</param>
    ''' <remarks></remarks>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        '----------------------------------------------------
        ' Pesquisa Sub Tabelas Integração
        '----------------------------------------------------
        If Not Valid_Schema_Warehouse(Table_Name) Then
            ' Backticks are stripped from quoted table names so they match control names. The
            ' column defaults to the table name, without the "Txt_" prefix.
            Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), , , , , True, , If((Column_Name.Trim.Length > 0), Column_Name, Table_Name).Replace("Txt_", "")), "", CO_Navigate_Broad, "", "", Me)
            ' Compared in lower case, so CO_Table_Un_Transformador must be lower case for the unit
            ' fields to load.
            If Table_Name.ToLower = CO_Table_Un_Transformador Then : Search_Fields_Un_Transformer() : End If
        Else
            ' The warehouse database prefix is removed, and that database is passed separately
            ' with its own control set.
            Table_Name = Table_Name.Replace(Clas_Main.Integracao.BD_Almox & ".", "")
            Search_Sub_Table_Default(Id, Table_Name, ictrl_Warehouse_Fields_Control_Search, "", CO_Navigate_Broad, Clas_Main.Integracao.BD_Almox)
        End If
        ' The description is rebuilt after every sub-table lookup, because a lookup can fill the
        ' type, voltage or power description.
        Self_Description()
    End Sub


    ''' <summary>
    ''' Faz a consulta Sql e retorna para a tela com os campos preenchidos caso encontrado
    ''' </summary>
    ''' <param name="Id">Id do equipamento</param>
    ''' <param name="Navigate_Type">Tipo de Navegação</param>
    ''' <remarks></remarks>
    Public Sub Search_Eq_Transformer_Old(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Int_Contador_Localiza As Integer = -1
        'Setar false para não ativar validação por textchanged
        ibln_control_search = False
        'Selecionar dados com base em Id recebido
        If Id > 0 Then : Int_Contador_Localiza = Search(Me, ictrl_Fields_Control_Search, CStr(IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name)), Id, Navigate_Type:=Navigate_Type) : End If
        'Se maior que -1 foi localizado
        If Int_Contador_Localiza > -1 Then
            'Localizou dado
            If Int_Contador_Localiza = 1 Then
                Self_Number_Phases() 'Faz Regra de Fases
                Self_Description() 'Faz Regra da Descrição
                If Convert.ToDouble(IIf(IsNumeric(Txt_Id_Tipo_Ligacao_Interna_Transformador.Text), Txt_Id_Tipo_Ligacao_Interna_Transformador.Text, 0)) > 0 Then 'Atualiza a esquema de Turbina do Equipamento
                    Dim Dbl_Id As Double = Convert.ToDouble(Txt_Id_Tipo_Ligacao_Interna_Transformador.Text)
                    Dim STR_Name As String = Txt_Id_Tipo_Ligacao_Interna_Transformador.Name
                    Mod_Hand.Get_PictureBox(Dbl_Id, STR_Name, Pbx_Esquema, CO_PictureBox_Image_Schema)
                End If
            End If
        End If
        'Ativando eventos de text changes
        ibln_control_search = True
    End Sub


    ''' <summary>
    ''' Buscar dados dos campos relacionados por unidade de transformador
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Search_Fields_Un_Transformer()
        'Se diferente de zero preencher campos
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0 Then
            Set_Fields_Unity_Transformer(Me, CDbl(Txt_Id_Un_Transformador.Text))
        End If
        'Habilitar e desabilitar botoões
        Txt_Id_Tipo_Transformador.ReadOnly = CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0
        Txt_Id_Tipo_Transformador.TabStop = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        Btn_Localiza_Tipo_Transformador.Enabled = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        Btn_Cadastro_Tipo_Transformador.Enabled = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        Btn_Reg_Pri_Tipo_Transformador.Enabled = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        Btn_Reg_Ant_Tipo_Transformador.Enabled = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        Btn_Reg_Prox_Tipo_Transformador.Enabled = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        Btn_Reg_Ult_Tipo_Transformador.Enabled = Not (CDbl(IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0)) > 0)
        ' A read-only voltage id is forced to 1 and its description fields refilled.
        If Txt_Id_Tipo_Tensao_Secundaria.ReadOnly Then
            'Tensão secundária zerada por padrão
            Txt_Id_Tipo_Tensao_Secundaria.Text = 1
            Fill_Fields_Value_Default(Txt_Id_Tipo_Tensao_Secundaria, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tensao_Secundaria.Name))
        End If
        If Txt_Id_Tipo_Tensao_Terciaria.ReadOnly Then
            'Tensão terciária zerada por padrão
            Txt_Id_Tipo_Tensao_Terciaria.Text = 1
            Fill_Fields_Value_Default(Txt_Id_Tipo_Tensao_Terciaria, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tensao_Terciaria.Name))
        End If
        'fazer a aplicação dos textbox box
        Update()
    End Sub

    ''' <summary>
    ''' Criar automaticamente a descrição do Equipamento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Self_Description()
        ' The description is written only when all four parts are non-blank. Otherwise the
        ' existing text is kept. The order is type - power - voltage - serial, e.g. "A - B - C -
        ' Nr.:D".
        If Txt_Ds_Tipo_Transformador.Text.Trim.Length > 0 AndAlso Txt_Ds_Tipo_Tensao_Secundaria.Text.Trim.Length > 0 AndAlso _
           Txt_Ds_Tipo_Potencia_Aparente.Text.Trim.Length > 0 AndAlso Txt_Nr_Serie.Text.Trim.Length > 0 Then : Txt_Descricao.Text = Txt_Ds_Tipo_Transformador.Text + " - " + Txt_Ds_Tipo_Potencia_Aparente.Text + " - " + Txt_Ds_Tipo_Tensao_Secundaria.Text + " - Nr.:" + Txt_Nr_Serie.Text : End If
    End Sub

    ''' <summary>
    ''' Criar Regra de quantidade de Fases
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Self_Number_Phases()
        ' Without a positive primary phase id, nothing here changes, and the voltage rules are not
        ' applied either.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0)) > 0 Then
            Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao_Primaria)
            With Txt_Qt_Fases
                ' Each X field opens at its own phase count. Example: Qt_Fases 2 leaves X1 and X2
                ' editable and X3 read-only. Blank or non-numeric counts as 0, which locks all
                ' three.
                Txt_X1.ReadOnly = CInt(IIf(IsNumeric(.Text), .Text, 0)) <= 0
                Txt_X2.ReadOnly = CInt(IIf(IsNumeric(.Text), .Text, 0)) <= 1
                Txt_X3.ReadOnly = CInt(IIf(IsNumeric(.Text), .Text, 0)) <= 2
            End With
            'Setar regra de Tensão para Transformadores Monofásicos
            Rule_Fileds_Type_Volage_Secundary(CLng(IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0)))
            Rule_Fileds_Type_Volage_Tertiary(CLng(IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Terciaria.Text), Txt_Id_Tipo_Fase_Conexao_Terciaria.Text, 0)))
        End If
    End Sub

    ''' <summary>
    ''' Atualizar a Quantidade de Polos
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Type_Phases_Poles()
        ' The pole count follows the secondary winding's phase count, not the primary's.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0)) > 0 Then
            Txt_Id_Tipo_Fases_Polos.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao_Secundaria)
            Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name))
        End If
    End Sub


End Class
