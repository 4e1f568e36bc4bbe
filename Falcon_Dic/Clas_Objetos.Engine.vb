Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

'// Rotinas do motor dos cadastros: estado da barra de ferramentas, controles ligados às colunas pelo nome e os
'// blocos de consulta das sub-tabelas (Txt_Id_X, Txt_Sg_X, Txt_Ds_X, Txt_Vl_X, Btn_Localiza_X, Btn_Reg_*_X).
Partial Public Module Clas_Objetos

#Region "Declarações"
    Private ReadOnly iarr_Block_Prefix() As String = {"Txt_Id_", "Txt_Sg_", "Txt_Ds_", "Txt_Vl_", "Txt_In_", "Btn_Localiza_", "Btn_Cadastro_",
                                                      "Btn_Reg_Pri_", "Btn_Reg_Ant_", "Btn_Reg_Prox_", "Btn_Reg_Ult_"}
#End Region

#Region "Barra de ferramentas"
    ''' <summary>
    ''' Estado padrão da barra do cadastro depois de uma ação, pela legenda do botão pressionado: Novo entra na
    ''' inclusão (o botão passa a Cancelar); Cancelar e Excluir limpam a janela; as demais deixam o registro atual.
    ''' </summary>
    Public Sub Rule_Button_Registration_Default(ByVal Form_Owner As Control, ByVal Tool_Bar As ToolStrip, Optional ByVal Caption As String = "", Optional ByVal Clear As Boolean = True)
        Dim lstr_Rule As String = If(Caption, "").Replace("&", "").Trim.ToLower
        Dim lbln_New As Boolean = (lstr_Rule = CO_Rule_New)
        Dim lctrl_Id As Control = Find_Control(Form_Owner, "Txt_Id")

        If lbln_New OrElse lstr_Rule = "cancelar" OrElse lstr_Rule = "excluir" Then
            If Clear Then Clear_Fields(Form_Owner, Get_All_Controls(Form_Owner).ToArray)
        End If
        Dim lbln_Record As Boolean = Not lbln_New AndAlso Not IsNothing(lctrl_Id) AndAlso Val(lctrl_Id.Text) > 0

        For Each litem As ToolStripItem In Tool_Bar.Items
            If TypeOf litem Is ToolStripSeparator Then Continue For
            Dim lstr_Name As String = litem.Name.ToLower
            Dim lstr_Key As String = lstr_Name.Substring(lstr_Name.LastIndexOf("_") + 1)
            Select Case lstr_Key
                Case "novo"
                    litem.Text = If(lbln_New, "&Cancelar", "&Novo")
                    litem.Enabled = True
                Case "salvar" : litem.Enabled = lbln_New OrElse lbln_Record
                Case "localizar", "primeiro", "anterior", "proximo", "ultimo", "imprimir" : litem.Enabled = Not lbln_New
                Case "fechar" : litem.Enabled = Not lbln_New
                Case Else : litem.Enabled = lbln_Record
            End Select
        Next
        '//Na inclusão o código é gerado pelo banco
        If Not IsNothing(lctrl_Id) Then
            If lbln_New Then lctrl_Id.Text = "0"
            lctrl_Id.Enabled = Not lbln_New
        End If
    End Sub

    ''' <summary>Janela aberta com critério do dono: só pesquisa, navegação e gravação do registro do dono ficam na barra.</summary>
    Public Sub Rule_Inicialize_Tools_Bars_Criterion_Onwer(ByVal Tool_Bar As ToolStrip, ByVal Criterion As String)
        If If(Criterion, "").Trim.Length = 0 Then Exit Sub
        For Each litem As ToolStripItem In Tool_Bar.Items
            Select Case litem.Name.ToLower.Substring(litem.Name.LastIndexOf("_") + 1)
                Case "novo", "excluir", "padrao" : litem.Visible = False
            End Select
        Next
    End Sub

    ''' <summary>Barra na inclusão de um registro (como o botão Novo).</summary>
    Public Sub Rule_Inicialize_Tools_Bars_Set_New(ByVal Tool_Bar As ToolStrip)
        Rule_Button_Registration_Default(Tool_Bar.FindForm, Tool_Bar, CO_Rule_New, False)
    End Sub
#End Region

#Region "Controles e colunas"
    '// Todos os controles descendentes.
    Friend Function Get_All_Controls(ByVal pOwner As Control) As List(Of Control)
        Dim lcol As New List(Of Control)
        For Each lctrl As Control In pOwner.Controls
            lcol.Add(lctrl)
            lcol.AddRange(Get_All_Controls(lctrl))
        Next
        Return lcol
    End Function

    Friend Function Find_Control(ByVal pOwner As Control, ByVal pName As String) As Control
        Dim lctrl() As Control = pOwner.Controls.Find(pName, True)
        Return If(lctrl.Length = 0, Nothing, lctrl(0))
    End Function

    ''' <summary>Controles do contêiner ligados às colunas da tabela ou visão (nome sem crases) do banco dado.</summary>
    Public Function Get_Fields_Control(ByVal Ctrl_Owner As Control, ByVal Table_Name As String, Optional ByVal Search_Setting As Integer = 0,
                                       Optional ByVal DataBase As String = "", Optional ByVal Only_Enabled As Boolean = False) As Control()
        Dim lcol_Columns As New HashSet(Of String)(Get_Columns(Table_Name, DataBase).Rows.Cast(Of DataRow).Select(Function(r) r("column_name").ToString))
        Return Get_All_Controls(Ctrl_Owner).Where(Function(c) lcol_Columns.Contains(Get_Column_Name(c)) AndAlso (Not Only_Enabled OrElse c.Enabled)).ToArray
    End Function

    ''' <summary>Formato decimal das colunas numéricas (na Tag, que Format_Number_Tag usa) nas caixas da janela ou numa caixa.</summary>
    Public Sub Set_Format_Field_Decimal(ByVal Ctrl_Owner As Control, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        Dim lcol_Boxes As List(Of Control) = If(TypeOf Ctrl_Owner Is TextBox, New List(Of Control) From {Ctrl_Owner}, Get_All_Controls(Ctrl_Owner))
        For Each lctrl As Control In lcol_Boxes.OfType(Of TextBox)()
            Dim lrow As DataRow = Get_Column(Table_Name, If(If(Column_Name, "").Length > 0, Column_Name, Get_Column_Name(lctrl)))
            If IsNothing(lrow) Then Continue For
            Select Case lrow("data_type").ToString.ToLower
                Case "decimal", "double", "float"
                    Dim lint_Scale As Integer = If(IsDBNull(lrow("numeric_scale")), 2, CInt(lrow("numeric_scale")))
                    lctrl.Tag = "#,##0" & If(lint_Scale > 0, "." & New String("0"c, lint_Scale), "")
            End Select
        Next
    End Sub

    '// Valor do controle para a coluna (Nothing = NULL).
    Friend Function Get_Control_Value(ByVal pCtrl As Control, ByVal pData_Type As String) As Object
        If TypeOf pCtrl Is CheckBox Then Return If(CType(pCtrl, CheckBox).Checked, 1, 0)
        If TypeOf pCtrl Is RadioButton Then Return If(CType(pCtrl, RadioButton).Checked, 1, 0)
        If TypeOf pCtrl Is NumericUpDown Then Return CType(pCtrl, NumericUpDown).Value
        If TypeOf pCtrl Is DateTimePicker Then
            Dim ldtp As DateTimePicker = CType(pCtrl, DateTimePicker)
            Return If(ldtp.ShowCheckBox AndAlso Not ldtp.Checked, Nothing, CObj(ldtp.Value))
        End If
        If TypeOf pCtrl Is ComboBox AndAlso CType(pCtrl, ComboBox).ValueMember.Length > 0 Then Return CType(pCtrl, ComboBox).SelectedValue
        Dim lstr_Text As String = pCtrl.Text.Trim
        Select Case pData_Type.ToLower
            Case "int", "bigint", "smallint", "tinyint", "mediumint", "decimal", "double", "float"
                Dim ldbl As Double
                If Double.TryParse(lstr_Text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, ldbl) Then Return ldbl
                Return If(lstr_Text.Length = 0 AndAlso Not pCtrl.Name.ToLower.StartsWith("txt_id"), Nothing, CObj(0))
            Case "date", "datetime", "timestamp"
                Return If(IsDate(lstr_Text), CObj(CDate(lstr_Text)), Nothing)
        End Select
        Return If(lstr_Text.Length = 0, Nothing, lstr_Text)
    End Function

    '// Texto numérico do desenho de cada caixa ("0", "3"), guardado da primeira vez que o motor a limpa: a caixa
    '// limpa ou com a coluna NULL volta a ele, como esperam as rotinas que leem essas caixas.
    Private ReadOnly icol_Design_Text As New Runtime.CompilerServices.ConditionalWeakTable(Of Control, String)

    Private Function Get_Design_Text(ByVal pCtrl As Control) As String
        Return icol_Design_Text.GetValue(pCtrl, Function(c) If(IsNumeric(c.Text), c.Text, ""))
    End Function

    '// Mostra o valor da coluna no controle.
    Friend Sub Set_Control_Value(ByVal pCtrl As Control, ByVal pValue As Object)
        Dim lbln_Null As Boolean = IsDBNull(pValue) OrElse IsNothing(pValue)
        If TypeOf pCtrl Is CheckBox Then
            CType(pCtrl, CheckBox).Checked = Not lbln_Null AndAlso CBool(pValue)
        ElseIf TypeOf pCtrl Is RadioButton Then
            CType(pCtrl, RadioButton).Checked = Not lbln_Null AndAlso CBool(pValue)
        ElseIf TypeOf pCtrl Is NumericUpDown Then
            CType(pCtrl, NumericUpDown).Value = If(lbln_Null, 0, CDec(pValue))
        ElseIf TypeOf pCtrl Is DateTimePicker Then
            Dim ldtp As DateTimePicker = CType(pCtrl, DateTimePicker)
            If ldtp.ShowCheckBox Then ldtp.Checked = Not lbln_Null
            If Not lbln_Null Then ldtp.Value = CDate(pValue)
        ElseIf TypeOf pCtrl Is ComboBox AndAlso CType(pCtrl, ComboBox).ValueMember.Length > 0 Then
            CType(pCtrl, ComboBox).SelectedValue = If(lbln_Null, Nothing, pValue)
        ElseIf lbln_Null Then
            Clear_Control(pCtrl)
        ElseIf TypeOf pValue Is Date Then
            pCtrl.Text = CDate(pValue).ToString(If(CDate(pValue).TimeOfDay.Ticks = 0, "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss"))
        ElseIf TypeOf pCtrl.Tag Is String AndAlso IsNumeric(pValue) Then
            pCtrl.Text = Format(CDbl(pValue), pCtrl.Tag.ToString)
        Else
            pCtrl.Text = pValue.ToString
        End If
    End Sub

    Friend Sub Clear_Control(ByVal pCtrl As Control)
        If TypeOf pCtrl Is CheckBox Then
            CType(pCtrl, CheckBox).Checked = (pCtrl.Name.ToLower = "chk_ativo")
        ElseIf TypeOf pCtrl Is DateTimePicker Then
            CType(pCtrl, DateTimePicker).Value = Today
        ElseIf TypeOf pCtrl Is ComboBox Then
            CType(pCtrl, ComboBox).SelectedIndex = -1
        ElseIf TypeOf pCtrl Is TextBoxBase Then
            pCtrl.Text = If(pCtrl.Name.ToLower.StartsWith("txt_id"), "0", If(TypeOf pCtrl.Tag Is String, Format(0, pCtrl.Tag.ToString), Get_Design_Text(pCtrl)))
        End If
    End Sub

    '// Limpa os controles ligados a colunas e o rodapé da janela.
    Friend Sub Clear_Fields(ByVal pOwner As Control, ByVal pFields() As Control)
        For Each lctrl As Control In If(pFields, {})
            If Get_Column_Name(lctrl).Length > 0 Then Clear_Control(lctrl)
        Next
        For Each lsts As StatusStrip In Get_All_Controls(pOwner).OfType(Of StatusStrip)()
            For Each litem As ToolStripItem In lsts.Items
                Dim lstr_Name As String = litem.Name.ToLower
                If lstr_Name.EndsWith("tssl_data_cadastro") Then litem.Text = "Cadastrado em:__/__/____"
                If lstr_Name.EndsWith("tssl_ultima_movimentacao") Then litem.Text = "Última Movimentação:"
                If lstr_Name.EndsWith("tssl_usuario_data") Then litem.Text = ""
            Next
        Next
    End Sub
#End Region

#Region "Blocos das sub-tabelas"
    '// Sufixo do bloco: Btn_Reg_Pri_Tipo_Tensao_Primaria -> Tipo_Tensao_Primaria; um nome de tabela fica como está.
    Friend Function Get_Block_Suffix(ByVal pName As String) As String
        Dim lstr_Name As String = If(pName, "").Replace("`", "")
        For Each lstr_Prefix As String In iarr_Block_Prefix
            If lstr_Name.StartsWith(lstr_Prefix, StringComparison.OrdinalIgnoreCase) Then Return lstr_Name.Substring(lstr_Prefix.Length)
        Next
        If lstr_Name.StartsWith("Txt_", StringComparison.OrdinalIgnoreCase) Then lstr_Name = lstr_Name.Substring(4)
        If lstr_Name.StartsWith("Id_", StringComparison.OrdinalIgnoreCase) Then lstr_Name = lstr_Name.Substring(3)
        Return lstr_Name
    End Function

    '// Tabela do bloco: o sufixo, ou sem os qualificadores finais (_Primaria, _Fase_1, ...) até existir a tabela.
    Friend Function Get_Block_Table(ByVal pSuffix As String, Optional ByVal pDataBase As String = "") As String
        Dim lstr_Table As String = pSuffix.ToLower
        '//Material do almoxarifado (Material_Almox, Material_Almox_Fase, ...): a tabela de material do banco do almoxarifado
        If lstr_Table.StartsWith("material_almox") Then Return Integracao.BD_Almox & "." & Integration_Config_Other_Database.DB_Almox_Table_Material
        Do While lstr_Table.Contains("_") AndAlso Not Valid_Table_Exists(lstr_Table, pDataBase)
            lstr_Table = lstr_Table.Substring(0, lstr_Table.LastIndexOf("_"))
        Loop
        Return lstr_Table
    End Function

    '// Controle do bloco pelo prefixo (Txt_Id_, Txt_Sg_, ...).
    Friend Function Get_Block_Control(ByVal pFields() As Control, ByVal pPrefix As String) As Control
        Return If(pFields, {}).FirstOrDefault(Function(c) c.Name.StartsWith(pPrefix, StringComparison.OrdinalIgnoreCase))
    End Function

    Friend Function Get_Block_Table(ByVal pFields() As Control) As String
        Dim lctrl As Control = Get_Block_Control(pFields, "Txt_Id_")
        Return If(IsNothing(lctrl), "", Get_Block_Table(Get_Block_Suffix(lctrl.Name)))
    End Function

    '// Sigla, descrição, valor, instalação e, por último, o id do registro da sub-tabela nas caixas do bloco (quem
    '// acompanha a troca do id já acha o bloco preenchido).
    Friend Sub Fill_Block(ByVal pFields() As Control, ByVal pRow As DataRow)
        For Each lpair In {({"Txt_Sg_", "sigla"}), ({"Txt_Ds_", "descricao"}), ({"Txt_Vl_", "valor"}), ({"Txt_In_", "instalacao"}), ({"Txt_Id_", "id"})}
            Dim lctrl As Control = Get_Block_Control(pFields, lpair(0))
            If Not IsNothing(lctrl) AndAlso pRow.Table.Columns.Contains(lpair(1)) Then Set_Control_Value(lctrl, pRow(lpair(1)))
        Next
    End Sub

    Friend Sub Clear_Block(ByVal pFields() As Control)
        For Each lctrl As Control In If(pFields, {})
            If TypeOf lctrl Is TextBoxBase Then Clear_Control(lctrl)
        Next
    End Sub

    ''' <summary>Controles (id, sigla, descrição, valor e botões) do bloco de uma sub-tabela, achado pelo nome de um controle ou da tabela.</summary>
    Public Function Get_Control_Fields_Sub_Tables(ByVal Ctrl_Owner As Control, ByVal Name As String, Optional ByVal Value_Default As Boolean = True,
                                                  Optional ByVal Criterion As String = "", Optional ByVal Search_Id As Boolean = True,
                                                  Optional ByVal Search_Description As Boolean = True, Optional ByVal Qualified As Boolean = False,
                                                  Optional ByVal Locked As Boolean = False, Optional ByVal Field_Name As String = "") As Control()
        Dim lstr_Suffix As String = Get_Block_Suffix(If(If(Field_Name, "").Trim.Length > 0, Field_Name, Name))
        Dim lcol As New List(Of Control)
        For Each lstr_Prefix As String In iarr_Block_Prefix
            Dim lctrl As Control = Find_Control(Ctrl_Owner, lstr_Prefix & lstr_Suffix)
            If Not IsNothing(lctrl) Then lcol.Add(lctrl)
        Next
        Return lcol.ToArray
    End Function

    ''' <summary>Preenche o bloco com o registro do id já posto na caixa (pelo código) ou, sem id, com o registro padrão (padrao = 1) ativo da sub-tabela.</summary>
    Public Sub Fill_Fields_Value_Default(ByVal Txt_Id As TextBox, ByVal Fields() As Control, Optional ByVal Form_Owner As Object = Nothing, Optional ByVal Criterion As String = "")
        Dim lstr_Table As String = Get_Block_Table(If(Fields, {}).Concat({Txt_Id}).ToArray)
        Dim lrow As DataRow = Nothing
        If Val(Txt_Id.Text) > 0 Then
            lrow = Mod_Query.Find_Row(lstr_Table, "", Val(Txt_Id.Text), "", Criterion, True)
        ElseIf Valid_Column_Exists(lstr_Table, "padrao") Then
            lrow = Mod_Query.Find_Row(lstr_Table, "", 0, CO_Navigate_First, Mod_Query.Join_Criterion("`padrao` = 1", Criterion), True)
        Else
            Exit Sub
        End If
        If IsNothing(lrow) Then Clear_Block(Fields) Else Fill_Block(Fields, lrow)
    End Sub

    ''' <summary>
    ''' Ao sair da caixa do id: procura o id digitado na sub-tabela (ativos, critério opcional) e preenche o bloco; sem registro o bloco é limpo.
    ''' Bloco do banco de ordens (Ordem_Bd_Vida): a tabela vem desse banco e as caixas recebem as colunas de mesmo nome.
    ''' </summary>
    Public Sub Search_Sub_Table_LostFocus(ByVal Form_Owner As Form, ByVal Txt_Id As TextBox, ByVal Fields() As Control,
                                          Optional ByVal Criterion As String = "", Optional ByVal Criterion_Obligatory As String = "")
        Dim lflds() As Control = If(Fields, {}).Concat({Txt_Id}).Distinct.ToArray
        Dim ldbl_Id As Double = Val(Txt_Id.Text)
        Dim lstr_DataBase As String = If(Valid_Table_Life(Get_Block_Suffix(Txt_Id.Name)), Integracao.BD_Vida, "")
        Dim lrow As DataRow = If(ldbl_Id > 0, Mod_Query.Find_Row(Get_Block_Table(Get_Block_Suffix(Txt_Id.Name), lstr_DataBase), lstr_DataBase, ldbl_Id, "", Mod_Query.Join_Criterion(Criterion, Criterion_Obligatory), True), Nothing)
        If IsNothing(lrow) Then
            Clear_Block(lflds)
        ElseIf lstr_DataBase.Length > 0 Then
            Mod_Query.Fill_Fields(lflds, lrow)
        Else
            Fill_Block(lflds, lrow)
        End If
    End Sub

    ''' <summary>Botões Btn_Reg_Pri/Ant/Prox/Ult_X: leva o bloco ao primeiro/anterior/próximo/último registro ativo da sub-tabela.</summary>
    Public Sub Navigate_Sub_Tables(ByVal sender As Object, ByVal Fields() As Control, Optional ByVal Criterion As String = "",
                                   Optional ByVal Criterion_Obligatory As String = "", Optional ByVal Form_Owner As Form = Nothing)
        Dim lctrl_Id As Control = Get_Block_Control(Fields, "Txt_Id_")
        If IsNothing(lctrl_Id) OrElse Not lctrl_Id.Enabled Then Exit Sub
        Dim lstr_Name As String = sender.Name.ToString.ToLower
        Dim lstr_Navigate As String = If(lstr_Name.StartsWith("btn_reg_pri_"), CO_Navigate_First, If(lstr_Name.StartsWith("btn_reg_ant_"), CO_Navigate_Previous,
                                      If(lstr_Name.StartsWith("btn_reg_prox_"), CO_Navigate_Next, CO_Navigate_Last)))
        Mod_Query.Search_Sub_Table_Default(Val(lctrl_Id.Text), Get_Block_Table(Fields), Fields, Criterion, lstr_Navigate, "", Criterion_Obligatory, Form_Owner)
    End Sub

    ''' <summary>Botão Btn_Localiza_X: abre a pesquisa da sub-tabela; o escolhido volta pelo método CO_Method_Search_Default_Sub_Tables da janela.</summary>
    Public Sub Search_Sub_Table_Click(ByVal Form_Owner As Form, ByVal sender As Object, Optional ByVal Criterion As String = "",
                                      Optional ByVal DataBase As String = "", Optional ByVal Field_Name As String = "", Optional ByVal Show_All As Boolean = False)
        '//O bloco vem do nome dado (o do botão sem _Old/_New) ou do botão
        Dim lstr_Suffix As String = Get_Block_Suffix(If(If(Field_Name, "").Trim.Length > 0, Field_Name, sender.Name.ToString))
        Dim lstr_Table As String = Get_Block_Table(lstr_Suffix, DataBase)
        Dim lstr_Where As String = Mod_Query.Join_Criterion(Criterion, If(Valid_Column_Exists(lstr_Table, "ativo", DataBase), "`ativo` = 1", ""))
        '//Bloco qualificado (Tipo_Tensao_Primaria): a janela recebe também o nome da caixa do id, quando o seu método o recebe;
        '//quando não, recebe o nome do bloco no lugar da tabela (Search_Sub_Table_Default acha a tabela do bloco)
        '//Bloco de endereço (Cep_Cidade): a janela recebe a tabela do CEP sem o prefixo; do almoxarifado: BD_Almox.<bloco>; do banco de ordens: BD_Vida.<tabela>
        Dim lobj_Table As Object = If(Valid_Schema_Warehouse(lstr_Table), Integracao.BD_Almox & "." & lstr_Suffix.ToLower, If(Is_Cep_Table(lstr_Table), Split_Name(lstr_Table)(1),
                                      If(Valid_Table_Life(lstr_Suffix), Integracao.BD_Vida & "." & lstr_Table, lstr_Table)))
        Dim lbln_Column As Boolean = Form_Owner.GetType.GetMethods.Any(Function(m) m.Name = CO_Method_Search_Default_Sub_Tables AndAlso m.GetParameters.Length > 2)
        Dim larr_Args() As Object = If(lstr_Suffix.ToLower = lstr_Table OrElse Valid_Schema_Warehouse(lstr_Table), {lobj_Table}, If(lbln_Column, {lobj_Table, "Txt_Id_" & lstr_Suffix}, {If(lobj_Table.ToString = lstr_Table, lstr_Suffix.ToLower, lobj_Table)}))
        '//O id escolhido vai para a caixa do id do bloco antes da chamada de volta (há janelas que o leem de lá)
        Clas_Pesquisa.Show_Search(Form_Owner, CO_Method_Search_Default_Sub_Tables, lstr_Table, lstr_Where, DataBase, larr_Args, pId_Box:=Find_Control(Form_Owner, "Txt_Id_" & lstr_Suffix))
    End Sub

    ''' <summary>Carrega nos controles dados o registro da tabela que atende ao critério.</summary>
    Public Sub Search_Sub_Table(ByVal Form_Owner As Form, ByVal Fields() As Control, ByVal Table_Name As String, ByVal Criterion As String, Optional ByVal DataBase As String = "")
        Dim ldt As DataTable = Get_Data("SELECT * FROM " & Sql_Name(Table_Name, DataBase) & " WHERE " & If(If(Criterion, "").Trim.Length = 0, "1 = 1", Criterion) & " LIMIT 1")
        If ldt.Rows.Count = 0 Then Clear_Fields(Form_Owner, Fields) Else Mod_Query.Fill_Fields(Fields, ldt.Rows(0))
    End Sub
#End Region

#Region "Valores em outras janelas"
    ''' <summary>Valor do controle nomeado (em geral a caixa de um id) de outra janela.</summary>
    Public Function Get_Value_Field_Id(ByVal Form_Owner As Form, Optional ByVal Field_Name As String = "Txt_Id") As Object
        Return Get_Value_Field(Form_Owner, Field_Name)
    End Function

    Public Function Get_Value_Field(ByVal Form_Owner As Form, ByVal Field_Name As String) As Object
        If IsNothing(Form_Owner) Then Return ""
        Dim lctrl As Control = Find_Control(Form_Owner, Field_Name)
        If IsNothing(lctrl) Then Return ""
        If TypeOf lctrl Is DateTimePicker Then Return CType(lctrl, DateTimePicker).Value
        If TypeOf lctrl Is CheckBox Then Return CType(lctrl, CheckBox).Checked
        Return lctrl.Text
    End Function

    Public Function Get_Value_Field_Date(ByVal Form_Owner As Form, ByVal Field_Name As String) As Date
        Dim lobj As Object = Get_Value_Field(Form_Owner, Field_Name)
        Return If(IsDate(lobj), CDate(lobj), Today)
    End Function

    ''' <summary>Escreve o valor no controle nomeado de outra janela.</summary>
    Public Sub Set_Value_Field_Id(ByVal Form_Owner As Form, ByVal Field_Name As String, ByVal Value As Object)
        If IsNothing(Form_Owner) Then Exit Sub
        Dim lctrl As Control = Find_Control(Form_Owner, Field_Name)
        If Not IsNothing(lctrl) Then Set_Control_Value(lctrl, Value)
    End Sub

    ''' <summary>Valor X/Y (caixa numérica) de outra janela; "0" quando vazio ou não numérico.</summary>
    Public Function Get_Value_Field_XY(ByVal Form_Owner As Form, ByVal Field_Name As String) As String
        Dim lobj As Object = Get_Value_Field(Form_Owner, Field_Name)
        Return If(IsNumeric(lobj), lobj.ToString, "0")
    End Function

    ''' <summary>Grade da janela pelo nome.</summary>
    Public Function Get_DataGridView(ByVal Form_Owner As Form, ByVal Name As String) As DataGridView
        Return TryCast(Find_Control(Form_Owner, Name), DataGridView)
    End Function

    ''' <summary>Copia para os controles da unidade consumidora a linha do cliente pendente (tabela dada), coluna a coluna pelo nome.</summary>
    Public Sub Set_Fields_Controls_Clients_Pending_To_Un_Consumidor(ByVal Form_Owner As Form, ByVal Fields() As Control, ByVal Table_Name As Object, ByVal Id As Double)
        Dim lrow As DataRow = Mod_Query.Find_Row(Table_Name.ToString, "", Id, "", "", False)
        If IsNothing(lrow) OrElse IsNothing(Fields) Then Exit Sub
        Mod_Query.Fill_Fields(Fields.Where(Function(c) Get_Column_Name(c) <> "id").ToArray, lrow)
    End Sub

    ''' <summary>Traz da unidade transformadora para a janela do equipamento os dados que seguem a unidade (tipo, tensões, local).</summary>
    Public Sub Set_Fields_Unity_Transformer(ByVal Form_Owner As Form, ByVal Id As Double)
        Set_Fields_Unity(Form_Owner, CO_Table_Un_Transformador, Id)
    End Sub

    '// Colunas de sub-tabela (id_/sg_/ds_/vl_/in_) da unidade (ou da sua visão) que a janela também tem.
    Friend Sub Set_Fields_Unity(ByVal pForm As Form, ByVal pTable As String, ByVal pId As Double)
        Dim lstr_Source As String = If(Valid_Table_Exists("vw_" & pTable), "vw_" & pTable, pTable)
        Dim lrow As DataRow = Mod_Query.Find_Row(lstr_Source, "", pId, "", "", False)
        If IsNothing(lrow) Then Exit Sub
        For Each lctrl As Control In Get_All_Controls(pForm)
            Dim lstr_Column As String = Get_Column_Name(lctrl)
            If Not Text.RegularExpressions.Regex.IsMatch(lstr_Column, "^(id|sg|ds|vl|in)_") OrElse lstr_Column.EndsWith("_" & pTable) Then Continue For
            If lrow.Table.Columns.Contains(lstr_Column) AndAlso Not IsDBNull(lrow(lstr_Column)) Then Set_Control_Value(lctrl, lrow(lstr_Column))
        Next
    End Sub
#End Region

#Region "Captura de coordenadas"
    '// Estado da captura de um ponto no desenho: o botão que a pediu, a camada, o método de retorno e as
    '// coordenadas (iniciais, depois as capturadas pelo hospedeiro, que chama de volta Capture_NoX_NoY).
    Public Captura_Button_Owner As Button
    Public Captura_Camada As Layer_Index
    Public Call_Method As String = ""
    Public Captura_NoX As Double
    Public Captura_NoY As Double
    '// Ponto notável apanhado pelo hospedeiro na captura (0 = nenhum).
    Public Captura_Id_Notable_Point As Double

    ''' <summary>Desfaz o estado de captura deixado pela janela que fecha.</summary>
    Public Sub MethodRevertAll()
        Captura_Button_Owner = Nothing
        Call_Method = ""
        Captura_NoX = 0
        Captura_NoY = 0
        Captura_Id_Notable_Point = 0
    End Sub

    ''' <summary>Coordenadas reais {X, Y} do ponto notável ({0, 0} quando não existe).</summary>
    Public Function Get_NoX_NoY_Notable_Point(ByVal Id As Double) As Double()
        Dim lrow As DataRow = Mod_Query.Find_Row(CO_Table_Ponto_Notavel, "", Id, "", "", False)
        If IsNothing(lrow) Then Return {0, 0}
        Return {If(IsDBNull(lrow("r_nox")), 0, CDbl(lrow("r_nox"))), If(IsDBNull(lrow("r_noy")), 0, CDbl(lrow("r_noy")))}
    End Function

    ''' <summary>Coordenadas {X, Y} do endereço: o centro das unidades consumidoras já plotadas no logradouro.</summary>
    Public Function Get_NoX_NoY_Andress_Un_Consumidor(ByVal Id_Logradouro As Object) As Double()
        Dim ldt As DataTable = Get_Data("SELECT IFNULL(AVG(`f_nox`), 0), IFNULL(AVG(`f_noy`), 0) FROM " & Sql_Name(CO_Table_Un_Consumidor) &
                                        " WHERE `id_cep_logradouro` = ? AND `f_nox` > 0 AND `f_noy` > 0", Val(Id_Logradouro))
        If ldt.Rows.Count = 0 Then Return {0, 0}
        Return {CDbl(ldt.Rows(0)(0)), CDbl(ldt.Rows(0)(1))}
    End Function

    ''' <summary>Subestação do segmento de média tensão ligado ao ponto notável na posição (0 = qualquer posição).</summary>
    Public Function Get_Id_Substation_In_Notable_Point(ByVal Id_Notable_Point As Double, ByVal Position As Integer) As String
        Return Val(If(Segment_In_Notable_Point("id_subestacao", Id_Notable_Point, Position, 0), 0)).ToString
    End Function

    ''' <summary>Alimentador do segmento de média tensão ligado ao ponto notável na posição, dentro da subestação.</summary>
    Public Function Get_Id_Feeder_In_Notable_Point(ByVal Id_Notable_Point As Double, ByVal Position As Integer, ByVal Id_Substation As Long) As String
        Return Val(If(Segment_In_Notable_Point("id_alimentador", Id_Notable_Point, Position, Id_Substation), 0)).ToString
    End Function

    '// Coluna do segmento de média tensão (ativo primeiro) com uma ponta no ponto/posição.
    Private Function Segment_In_Notable_Point(ByVal pColumn As String, ByVal pId As Double, ByVal pPosition As Integer, ByVal pSubstation As Long) As Object
        Return Get_Scalar("SELECT `" & pColumn & "` FROM " & Sql_Name(CO_Table_Segmento_Media_Tensao) &
                          " WHERE ((`id_ponto_notavel_1` = ? AND (? = 0 OR `posicao_1` = ?)) OR (`id_ponto_notavel_2` = ? AND (? = 0 OR `posicao_2` = ?)))" &
                          " AND (? = 0 OR `id_subestacao` = ?) AND `" & pColumn & "` > 0 ORDER BY `ativo` DESC, `id` LIMIT 1",
                          pId, pPosition, pPosition, pId, pPosition, pPosition, pSubstation, pSubstation)
    End Function

    ''' <summary>Tipo de simbologia da situação do ponto notável (chave da imagem da situação).</summary>
    Public Function Get_Type_Simbology_Notable_Point(ByVal Id_Situation As Object) As Object
        Return If(Get_Scalar("SELECT `imagem_key` FROM " & Sql_Name(CO_Table_Situacao_Ponto_Notavel) & " WHERE `id` = ?", Val(Id_Situation)), "").ToString
    End Function
#End Region

#Region "Endereço (CEP)"
    '// Níveis do endereço, do mais geral ao mais específico.
    Private ReadOnly iarr_Address() As String = {"cep_uf", "cep_cidade", "cep_distrito", "cep_bairro", "cep_logradouro"}

    ''' <summary>True quando o nome (tabela, cep_tabela ou controle normalizado) é uma tabela de endereço do banco do CEP.</summary>
    Public Function Valid_Table_Cep(ByVal Table_Name As String) As Boolean
        Return Is_Cep_Table(Table_Name) AndAlso Valid_Table_Exists(Table_Name)
    End Function

    '// Nível do endereço citado no nome (Btn_Localiza_Cep_Cidade, Txt_Id_Cep_Bairro, cep_distrito, ...); -1 quando nenhum.
    Private Function Address_Level(ByVal pName As String) As Integer
        Dim lstr_Name As String = If(pName, "").ToLower
        For i As Integer = iarr_Address.Length - 1 To 0 Step -1
            If lstr_Name.Contains(iarr_Address(i)) Then Return i
        Next
        Return -1
    End Function

    Private Function Address_Id(ByVal pForm As Form, ByVal pLevel As Integer) As Double
        Return Val(Get_Value_Field(pForm, "Txt_Id_" & iarr_Address(pLevel)).ToString)
    End Function

    ''' <summary>Critério do nível de endereço pelo nível acima já escolhido: cidades da UF, distritos e bairros da cidade, logradouros do bairro (ou da cidade).</summary>
    Public Function Get_Criterion_Query_Address(ByVal Form_Owner As Form, ByVal Name As String) As Object
        Dim lint_Level As Integer = Address_Level(Name)
        Dim ldbl_Uf As Double = Address_Id(Form_Owner, 0), ldbl_Cidade As Double = Address_Id(Form_Owner, 1), ldbl_Bairro As Double = Address_Id(Form_Owner, 3)
        Select Case lint_Level
            Case 1 : If ldbl_Uf > 0 Then Return "`id_uf` = " & ldbl_Uf
            Case 2, 3 : If ldbl_Cidade > 0 Then Return "`id_cidade` = " & ldbl_Cidade
            Case 4
                If ldbl_Bairro > 0 Then Return "`id_bairro` = " & ldbl_Bairro
                If ldbl_Cidade > 0 Then Return "`id_cidade` = " & ldbl_Cidade
        End Select
        Return ""
    End Function

    ''' <summary>Depois de mudar o nível citado, limpa os níveis abaixo cujo registro não pertence mais ao escolhido.</summary>
    Public Sub Set_Clear_Fields_Address(ByVal Form_Owner As Form, ByVal Name As String)
        For i As Integer = Math.Max(Address_Level(Name), 0) + 1 To iarr_Address.Length - 1
            Dim ldbl_Id As Double = Address_Id(Form_Owner, i)
            If ldbl_Id = 0 Then Continue For
            Dim lstr_Criterion As String = Get_Criterion_Query_Address(Form_Owner, iarr_Address(i)).ToString
            If IsNothing(Mod_Query.Find_Row(iarr_Address(i), "", ldbl_Id, "", lstr_Criterion, False)) Then
                Clear_Block(Get_Control_Fields_Sub_Tables(Form_Owner, iarr_Address(i)))
            End If
        Next
    End Sub

    ''' <summary>Habilita cada nível de endereço vazio só quando o nível de que depende está preenchido (um nível já preenchido fica editável).</summary>
    Public Sub Set_Enable_Clear_Address(ByVal Form_Owner As Form)
        For i As Integer = 1 To iarr_Address.Length - 1
            Dim lbln_Enabled As Boolean = Address_Id(Form_Owner, If(i = 1, 0, 1)) > 0 OrElse Address_Id(Form_Owner, i) > 0
            For Each lc As Control In Get_Control_Fields_Sub_Tables(Form_Owner, iarr_Address(i))
                If lc.Name.StartsWith("Txt_Id_") OrElse TypeOf lc Is ButtonBase Then lc.Enabled = lbln_Enabled
            Next
        Next
    End Sub

    ''' <summary>Depois de trocar a cidade, põe no bloco do distrito o distrito da cidade (o padrão, senão o de mesmo nome da cidade, senão o primeiro).</summary>
    Public Sub Set_Fields_Distrito(ByVal Form_Owner As Form, ByVal Fields() As Control)
        Dim ldbl_Cidade As Double = Address_Id(Form_Owner, 1)
        Dim ldt As DataTable = Get_Data("SELECT * FROM " & Sql_Name(CO_Table_Cep_Distrito, Integracao.BD_Cep_Nss) & " WHERE `id_cidade` = ? AND `ativo` = 1 " &
                                        "ORDER BY `padrao` DESC, (`descricao` = `ds_cidade`) DESC, `id` LIMIT 1", ldbl_Cidade)
        If ldt.Rows.Count = 0 Then Clear_Block(Fields) Else Fill_Block(Fields, ldt.Rows(0))
    End Sub
#End Region

#Region "Regras diversas"
    ''' <summary>Tipo de instalação da regra (rule_region_type_install) da tabela e região; "0" sem regra (vale então o padrão).</summary>
    Public Function Get_Id_Rule_Region_Type_Install(ByVal Table_Name As String, ByVal Id_Region As Double) As String
        Return Val(If(Get_Scalar("SELECT `id_type_install` FROM " & Sql_Name("rule_region_type_install") & " WHERE `table_name_owner` = ? AND `id_region` = ? AND `ativo` = 1 ORDER BY `id` LIMIT 1",
                                 Split_Name(Table_Name)(1), Id_Region), 0)).ToString
    End Function

    ''' <summary>Complemento do título da janela aberta para um projeto.</summary>
    Public Function Get_Title_Project_In_Form(ByVal Parameters As Clas_Forms.Call_Forms) As String
        If IsNothing(Parameters) OrElse Parameters.Id_Project <= 0 Then Return ""
        Return " - Projeto " & If(Parameters.Sg_Project.Trim.Length > 0, Parameters.Sg_Project.Trim, Parameters.Id_Project.ToString) &
               If(Parameters.Ds_Project.Trim.Length > 0, ": " & Parameters.Ds_Project.Trim, "")
    End Function

    ''' <summary>True quando o nome é uma tabela do banco do almoxarifado (BD_Almox.tabela).</summary>
    Public Function Valid_Schema_Warehouse(ByVal Table_Name As String) As Boolean
        Return If(Table_Name, "").Replace("`", "").Trim.StartsWith(Integracao.BD_Almox & ".", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>Caixas de fase (X1..X3): aceita só as fases A, B e C (em maiúscula) e as teclas de edição.</summary>
    Public Sub Character_Phase_Only_Valid_KeyPress(ByVal e As KeyPressEventArgs)
        If Char.IsControl(e.KeyChar) Then Exit Sub
        e.KeyChar = Char.ToUpper(e.KeyChar)
        e.Handled = Not "ABC".Contains(e.KeyChar)
    End Sub

    ''' <summary>Valor truncado (sem arredondar) nas casas decimais dadas.</summary>
    Public Function Truncate_Decimal(ByVal Value As Double, ByVal Decimals As Integer) As Double
        Return Math.Truncate(Value * 10 ^ Decimals) / 10 ^ Decimals
    End Function
#End Region

End Module
