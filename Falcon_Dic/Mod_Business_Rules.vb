Imports Falcon_Sup

'// Regras de negócio: validações (IsValid_* com os textos Message_*), critérios SQL (Get_Criterion_*) e ids das
'// situações, posições e tipos de movimento. Os ids seguem a numeração das tabelas de situação:
'// situacao_* 1 = instalado, 2 = em almoxarifado/reserva, 3 = desativado, 4 = retirado, 5 = em construção, 6 = projeto;
'// tipo_situacao_dmv 1 = incluído, 2 = estornado; tipo_pnt_movimento 1 = obra, 2 = emergência, 3 = projeto.
Public Module Mod_Business_Rules

#Region "Ids de situações, posições e tipos"

    ''' <summary>
    ''' Movement-situation and movement-type ids. Some are declared as String and some as Double.
    ''' The String ones are concatenated straight into SQL text, or turned into numbers with CDbl
    ''' where a numeric comparison or parameter is needed, as
    ''' Valid_Exists_Movto_Call_Extension_Dmv_Pat does with the include id.
    ''' </summary>
    Public Const Id_Type_Movement_Situation_Include As String = "1"
    Public Const Id_Type_Movement_Situation_Reverse As Double = 2
    Public Const Id_Type_Pnt_Moviment_Construction As String = "1"
    Public Const Id_Type_Pnt_Moviment_Emergency As String = "2"
    ''' <summary>
    ''' Kept as Double because Mv_Situation_Dmv and
    ''' Get_Criterion_Eq_Transformer_Situation_Position_In_Curse_Dmv compare it numerically with the
    ''' movement type they receive. Only type 3 selects the project branch in those functions.
    ''' </summary>
    Public Const Id_Type_Pnt_Moviment_Project As Double = 3
    Public Const Id_Type_Unc_Moviment_Default_Measuring As String = "1"
    ''' <summary>
    ''' The medium-voltage group (1) short-circuits several low-voltage checks below.
    ''' IsValid_Information_Transformer_Installation, IsValid_Type_Secondary_Voltage_Transformer and
    ''' IsValid_Meterage_Phase_Connection_Notable_Point all return True at once when the group
    ''' equals this value.
    ''' </summary>
    Public Const Id_Type_Group_Voltage_Medium As Double = 1
    Public Const Id_Type_Group_Voltage_Lower As Double = 2
    Public Const Id_Project_Situation_Include As Double = 1
    Friend Const Id_Situation_Retired As Double = 4

    ''' <summary>
    ''' Meter-equipment situations 1 to 3. The installed value 1 is also reused by the installed
    ''' criteria for equipment transformers and for transformer and disconnector units further down,
    ''' so changing it changes those filters too.
    ''' </summary>
    Public Const Id_Eq_Meterage_Situation_Installed As Double = 1
    Public Const Id_Eq_Meterage_Situation_In_Warehouse As Double = 2
    Public Const Id_Eq_Meterage_Situation_Deactive As Double = 3
    Public Const Id_Call_Extension_Situation_Installed As Double = 1
    Public Const Id_Call_Extension_Situation_No_Bong As Double = 2
    Public Const Id_Call_Extension_Situation_Retired As Double = 4
    Public Const Id_Call_Extension_Situation_Inexistent As Double = 7
    ''' <summary>
    ''' Reserve situation (2) and the two positions for disconnector and transformer equipment.
    ''' Get_Criterion_Eq_Transformer_Situation_Position_In_Curse_Dmv pairs the reserve situation
    ''' with either the installation-preview position (2) or the warehouse position (3).
    ''' </summary>
    Public Const Id_Eq_Disconnector_Situation_In_Reserve As String = "2"
    Public Const Id_Eq_Transformer_Situation_In_Reserve As String = "2"
    Public Const Id_Eq_Disconnector_Position_Installation_Preview As String = "2"
    Public Const Id_Eq_Disconnector_Position_Warehouse As String = "3"
    Public Const Id_Eq_Transformer_Position_Installation_Preview As String = "2"
    Public Const Id_Eq_Transformer_Position_Warehouse As String = "3"
    ''' <summary>
    ''' Installed (1), construction (5) and project (6) for notable points and both segment kinds.
    ''' Mv_Situation_Dmv uses only the notable-point construction and project values for all three
    ''' kinds of item, so the segment values must stay equal to them.
    ''' </summary>
    Public Const Id_Notable_Point_Situation_Installed As Double = 1
    Public Const Id_Notable_Point_Situation_Construction As String = "5"
    Public Const Id_Notable_Point_Situation_Project As String = "6"
    Public Const Id_Segment_Lower_Voltage_Situation_Installed As Double = 1
    Public Const Id_Segment_Lower_Voltage_Situation_Construction As String = "5"
    Public Const Id_Segment_Lower_Voltage_Situation_Project As String = "6"
    Public Const Id_Segment_Medium_Voltage_Situation_Installed As Double = 1
    Public Const Id_Segment_Medium_Voltage_Situation_Construction As String = "5"
    Public Const Id_Segment_Medium_Voltage_Situation_Project As String = "6"
    ''' <summary>
    ''' Consumer-unit situations and positions. IsValid_Unity_Consumer_Situation_Position_Turn_Off
    ''' requires situation 2 and position 2 at the same time, and the turn-on criterion uses
    ''' situation 1.
    ''' </summary>
    Public Const Id_Un_Consumer_Situation_Turn_On As Double = 1
    Public Const Id_Un_Consumer_Situation_Turn_Off As Double = 2
    Public Const Id_Un_Consumer_Situation_Temporarily_Off As Double = 3
    Public Const Id_Un_Consumer_Position_In_Turn_On As String = "1"
    Public Const Id_Un_Consumer_Position_In_Turn_Off As Double = 2
    Public Const Id_Un_Consumer_Position_Pending_Point As Double = 3

#End Region

#Region "Mensagens"

    Public Const Message_Dmv_Period_Date_Patrimony As String = "A data da movimentação está fora do período do patrimônio selecionado!"
    Public Const Message_Mov_Acess_Profile_Denied As String = "Seu perfil de acesso não permite realizar esta movimentação!"
    Public Const Message_Register_Collaborator As String = "O usuário não está cadastrado como colaborador, a movimentação não pode ser realizada!"
    Public Const Message_Feeder_Substation As String = "O alimentador informado não pertence à subestação informada!"
    Public Const Message_Region_Notable_Point As String = "A região informada é diferente da região do ponto notável!"
    Public Const Message_Transformer_Feeder As String = "A unidade transformadora informada não pertence ao alimentador informado!"
    Public Const Message_Disconnector_Feeder As String = "A unidade seccionadora informada não pertence ao alimentador informado!"
    Public Const Message_Eq_Meterage_In_Use As String = "O equipamento medidor já está em uso em outra unidade consumidora!"
    Public Const Message_Not_Eq_Meterage_Unity_Consumer As String = "O equipamento medidor não pertence a esta unidade consumidora!"
    Public Const Message_Eq_Meterage_Phase_Connection_Structure As String = "A fase de conexão do medidor não é compatível com a estrutura do ponto notável!"
    Public Const Message_Eq_Meterega_Quantity_Phase_Connecction_In_Type_Phase_Poles As String = "A quantidade de fases do medidor não é compatível com o tipo de fases/polos!"
    Public Const Message_Eq_Transformer_Nr_Serie_Exists As String = "Já existe um equipamento transformador com este número de série!"
    Public Const Message_Type_Connection_Phase_Primary_Line_Primary As String = "A fase de conexão primária não é compatível com as fases da linha primária!"
    Public Const Message_Type_Connection_Phase_Secondary As String = "A fase de conexão não é compatível com o secundário da unidade transformadora!"
    Public Const Message_Type_Connection_Phase_Secondary_Line_Secondary As String = "A fase de conexão não é compatível com as fases da linha secundária!"
    Public Const Message_Type_Connection_Phase_Connection_Extension As String = "A fase de conexão não é compatível com a do ramal de ligação!"
    Public Const Message_Phase_X_Phase_Connection As String = "As fases informadas não conferem com a fase de conexão!"
    Public Const Message_Rule_Phase_Primary_Type_Transformer As String = "A fase primária não é compatível com o tipo do transformador!"
    Public Const Message_Rule_Phase_Secondary_Type_Transformer As String = "A fase secundária não é compatível com o tipo do transformador!"
    Public Const Message_Rule_Phase_Tertiary_Type_Transformer As String = "A fase terciária não é compatível com o tipo do transformador!"
    Public Const Message_Type_Secondary_Votage As String = "A tensão informada não é compatível com a tensão secundária do transformador!"
    Public Const Message_Service_Orden_Not_Conclude As String = "A ordem de serviço ainda não foi concluída!"
    Public Const Message_IsValid_Id_Material_Report As String = "O material não consta no laudo do almoxarifado"
    Public Const Message_IsValid_Id_Material_Out As String = "O material não consta na saída do almoxarifado"
    Public Const Message_Not_Informed_Report As String = "Não foi informado o laudo do almoxarifado"
    Public Const Message_Not_Informed_Out As String = "Não foi informada a saída do almoxarifado"
    ''' <summary>
    ''' This message and the next one end in ": " so the caller can append the conflicting period or
    ''' the distance values after the text.
    ''' </summary>
    Public Const Message_Exists_Movto_Call_Extension_Dmv_Pat As String = "Já existe movimentação deste ramal de ligação no período do patrimônio: "
    Public Const Message_Information_Distance_Total_Length As String = "O comprimento total é menor que a distância entre os pontos: "
    Public Const Message_Not_Information_Notable_Point As String = "Não foi informado o ponto notável!"
    Public Const Message_Not_Information_Transformer_Installation As String = "Não foi informada a unidade transformadora!"
    Public Const Message_Not_Information_Disconnector_Installation As String = "Não foi informada a unidade seccionadora!"
    ''' <summary>
    ''' Goes with IsValid_Notable_Point_Not_Segment_Medium_Voltage_Previous_Next, which rejects the
    ''' same point on both ends and any pair already joined in either direction.
    ''' </summary>
    Public Const Message_Notable_Point_Not_Segment_Medium_Voltage_Previous_Next As String = "Os pontos notáveis anterior e posterior não podem ser iguais nem já ligados por outro segmento de média tensão!"
    Public Const Message_Notable_Point_XY As String = "As coordenadas da unidade consumidora não são válidas!"
    Public Const Message_Rule_Gru_Clas_Tar As String = "A classe e o grupo tarifário não são compatíveis com o grupo de tensão!"
    Public Const Message_Rule_Not_Exists_Structure_High_Voltage As String = "O ponto notável não possui segmento de média tensão!"
    Public Const Message_Rule_Not_Exists_Structure_Low_Voltage As String = "O ponto notável não possui segmento de baixa tensão nem unidade transformadora!"
    Public Const Message_Unity_Consumer_Call_Extension As String = "A unidade consumidora ainda está ligada a um ramal de ligação!"
    Public Const Message_Unity_Consumer_Eq_Meterage As String = "A unidade consumidora ainda possui equipamento medidor!"

    ''' <summary>
    ''' Appends the descricao of the given situation row. Example: pId 2 appends the description
    ''' stored for id 2 in situacao_un_consumidor. When no row matches, Mv_Description yields an
    ''' empty string, so the message ends at the colon.
    ''' </summary>
    Public Function Message_Rule_Unity_Consumer_Situation(ByVal pId As Double) As String
        Return "A unidade consumidora precisa estar na situação: " & Mv_Description("situacao_un_consumidor", pId)
    End Function

    ''' <summary>
    ''' Unlike the Double-typed variants, this takes an Object and passes it through Mv_Num before
    ''' the lookup. A text id is therefore accepted as well as a number.
    ''' </summary>
    Public Function Message_Rule_Unity_Consumer_Position(ByVal pId As Object) As String
        Return "A unidade consumidora precisa estar na posição: " & Mv_Description("posicao_un_consumidor", Mv_Num(pId))
    End Function

    Public Function get_Message_Rule_Notable_Point_Situation(ByVal pId As Object) As String
        Return "O ponto notável precisa estar na situação: " & Mv_Description("situacao_ponto_notavel", Mv_Num(pId))
    End Function

    Public Function get_Message_Rule_Segment_Lower_Voltage_Situation(ByVal pId As Double) As String
        Return "O segmento de baixa tensão precisa estar na situação: " & Mv_Description("situacao_segmento_baixa_tensao", pId)
    End Function

    Public Function get_Message_Rule_Segment_Medium_Voltage_Situation(ByVal pId As Double) As String
        Return "O segmento de média tensão precisa estar na situação: " & Mv_Description("situacao_segmento_media_tensao", pId)
    End Function

    ''' <summary>
    ''' The table name is concatenated into the SQL, so only the fixed literals used by the
    ''' functions above are passed. Appending "" turns a Nothing result into an empty string, so
    ''' callers can always concatenate the result.
    ''' </summary>
    Private Function Mv_Description(ByVal pTable As String, ByVal pId As Double) As String
        Return Mv_Value("SELECT `descricao` AS `v` FROM `" & pTable & "` WHERE `id` = ?", pId) & ""
    End Function

#End Region

#Region "Apoio"

    ''' <summary>
    ''' Lets every validator receive either a control or a raw value. For a control its Text is
    ''' read, so a TextBox holding "15" yields the same id as the value 15.
    ''' </summary>
    Private Function Mv_Id(ByVal pValue As Object) As Double
        If TypeOf pValue Is Control Then Return Mv_Num(CType(pValue, Control).Text)
        Return Mv_Num(pValue)
    End Function

    '// Valor de uma coluna do registro, procurando na tabela e nas extensões _dlo e _del.
    Private Function Mv_Field(ByVal pTable As String, ByVal pId As Double, ByVal pColumn As String) As Object
        ' The tables are tried in order: base, _dlo, _del. The first one whose column list
        ' contains pColumn is queried, and later tables are not tried, even if that first table
        ' has no row for pId.
        For Each lTable As String In {pTable, pTable & "_dlo", pTable & "_del"}
            If Mv_Columns(lTable).Contains(pColumn) Then Return Mv_Value("SELECT `" & pColumn & "` AS `v` FROM `" & lTable & "` WHERE `id` = ?", pId)
        Next
        ' Reached only when none of the three tables has the column. Callers wrap the result in
        ' Mv_Num or Mv_Phase_Rule, which treat it as blank.
        Return Nothing
    End Function

    '// O registro (pTable, pId) aponta para o pai esperado; vazio em qualquer lado não é checado.
    Private Function Mv_Belongs(ByVal pTable As String, ByVal pId As Double, ByVal pParent As String, ByVal pParentId As Double) As Boolean
        ' A blank child or parent id passes, so incomplete forms are not blocked here. Example:
        ' feeder 12 with substation 3 reads id_subestacao of alimentador 12 (or its _dlo/_del) and
        ' passes only if that value is 3.
        If pId <= 0 OrElse pParentId <= 0 Then Return True
        Return Mv_Num(Mv_Field(pTable, pId, "id_" & pParent)) = pParentId
    End Function

    '// Letras de fase (A, B, C) da sigla de tipo_fase_conexao.
    Private Function Mv_Phases(ByVal pId As Double) As String
        ' Uppercases the sigla, keeps only the letters A, B and C, and drops repeats while keeping
        ' first-seen order. Example: "abn" gives "AB" and "CAC" gives "CA". A missing row gives
        ' "".
        Dim lSigla As String = (Mv_Value("SELECT `sigla` AS `v` FROM `tipo_fase_conexao` WHERE `id` = ?", pId) & "").ToUpper
        Return New String(lSigla.Where(Function(c) "ABC".Contains(c)).Distinct().ToArray())
    End Function

    '// Todas as fases de pInner existem em pOuter.
    Private Function Mv_Phases_In(ByVal pInner As String, ByVal pOuter As String) As Boolean
        ' Subset test that ignores letter order and any letter outside A, B and C. "AB" in "ABC"
        ' is True; "AC" in "AB" is False because C is missing. An empty pInner is always True.
        Return pInner.ToUpper.Where(Function(c) "ABC".Contains(c)).All(Function(c) pOuter.ToUpper.Contains(c))
    End Function

    Private Function Mv_Phase_Rule(ByVal pInner As Object, ByVal pOuter As Object) As Boolean
        ' A blank id on either side passes. Otherwise both ids are resolved to phase letters, and
        ' the inner set must fit inside the outer one. An inner type whose sigla has no A, B or C
        ' letters resolves to "" and passes.
        If Mv_Id(pInner) <= 0 OrElse Mv_Id(pOuter) <= 0 Then Return True
        Return Mv_Phases_In(Mv_Phases(Mv_Id(pInner)), Mv_Phases(Mv_Id(pOuter)))
    End Function

    Private Function Mv_Sub_Table(ByVal pName As String) As String
        ' Only the first matching prefix is removed, and the match ignores case. "Txt_Id_" must
        ' come before "Txt_". Otherwise "Txt_Id_alimentador" would become "id_alimentador" instead
        ' of "alimentador". The result is lowercased for the Select Case below.
        Dim lName As String = pName
        For Each lPrefix As String In {"Btn_Localiza_", "Btn_Cadastro_", "Btn_Reg_Pri_", "Btn_Reg_Ant_", "Btn_Reg_Prox_", "Btn_Reg_Ult_", "Txt_Id_", "Txt_"}
            If lName.StartsWith(lPrefix, StringComparison.OrdinalIgnoreCase) Then lName = lName.Substring(lPrefix.Length) : Exit For
        Next
        Return lName.ToLower
    End Function

    '// Critério de busca das sub-tabelas: o item procurado é filtrado pelo pai já escolhido na janela.
    Private Function Mv_Criterion_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        ' The sender's Name is read late-bound with CallByName, so any object with a Name property
        ' works, not only controls.
        Dim lTable As String = Mv_Sub_Table(CStr(CallByName(pSender, "Name", CallType.Get)))
        Dim lParents As String() = Nothing
        ' The "_new" and "_old" suffixes are removed so paired fields share one rule. Any table
        ' not listed returns "", which means the search is not filtered.
        Select Case lTable.Replace("_new", "").Replace("_old", "")
            Case "alimentador", "barramento" : lParents = {"subestacao"}
            Case "un_transformador", "un_seccionador", "un_regulador", "un_compensador_reativo", "segmento_media_tensao" : lParents = {"alimentador"}
            Case "segmento_baixa_tensao", "ramal_ligacao" : lParents = {"un_transformador"}
            Case "tipo_classe_sub" : lParents = {"tipo_classe"}
            Case Else : Return ""
        End Select
        Dim lCriterion As New List(Of String)
        For Each lParent As String In lParents
            Dim lId As Double = 0
            ' Looks for Txt_Id_<parent> anywhere in the form. If several controls match, the last
            ' one's value wins. Only a positive id adds a term. Example: sender
            ' Btn_Localiza_un_transformador with Txt_Id_alimentador "8" gives "`id_alimentador` =
            ' 8". With no parent filled, the result is "".
            For Each lCtl As Control In pForm.Controls.Find("Txt_Id_" & lParent, True)
                lId = Mv_Num(lCtl.Text)
            Next
            If lId > 0 Then lCriterion.Add("`id_" & lParent & "` = " & lId)
        Next
        Return String.Join(" AND ", lCriterion)
    End Function

#End Region

#Region "Validações"

    Public Function IsValid_Dmv_Period_Date_Patrimony(ByVal pDate As Date, ByVal pStart As Date, ByVal pEnd As Date) As Boolean
        ' Compares dates only, so the time of day is ignored and both ends are inclusive. A
        ' movement late on the end day passes even if pEnd carries midnight.
        Return pDate.Date >= pStart.Date AndAlso pDate.Date <= pEnd.Date
    End Function

    '// O perfil do usuário (Usuario.Rule_Remove) lista as movimentações permitidas ("*" = todas, separadas por ";").
    Public Function IsValid_Acess_Profile_Mov(ByVal pRule As String) As Boolean
        ' A blank profile or a blank rule is always denied.
        Dim lProfile As String = (Clas_Main.Usuario.Rule_Remove & "").Trim
        If lProfile.Length = 0 OrElse (pRule & "").Trim.Length = 0 Then Return False
        ' "*" grants everything only when it is the whole profile. Otherwise the profile must
        ' equal the rule, or one of its entries split on ";" or "," must match after trimming.
        ' Example: profile "ligacao; troca" with rule "troca" is True.
        Return lProfile = "*" OrElse lProfile = pRule OrElse lProfile.Split(";"c, ","c).Any(Function(r) r.Trim = pRule.Trim)
    End Function

    Public Function IsValid_Feeder_Substation(ByVal pFeeder As TextBox, ByVal pSubstation As TextBox) As Boolean
        ' Each of these membership checks reads the child's id_<parent> column through Mv_Belongs.
        ' A blank box on either side passes.
        Return Mv_Belongs("alimentador", Mv_Id(pFeeder), "subestacao", Mv_Id(pSubstation))
    End Function

    Public Function IsValid_Region_Notable_Point(ByVal pRegion As TextBox, ByVal pNotable_Point As TextBox) As Boolean
        ' Here the child is the notable point and the parent column is id_regiao. The region box
        ' is compared with the region stored on the point.
        Return Mv_Belongs("ponto_notavel", Mv_Id(pNotable_Point), "regiao", Mv_Id(pRegion))
    End Function

    Public Function IsValid_Transformer_Feeder(ByVal pTransformer As TextBox, ByVal pFeeder As TextBox) As Boolean
        Return Mv_Belongs("un_transformador", Mv_Id(pTransformer), "alimentador", Mv_Id(pFeeder))
    End Function

    Public Function IsValid_Disconnector_Feeder(ByVal pDisconnector As TextBox, ByVal pFeeder As TextBox) As Boolean
        Return Mv_Belongs("un_seccionador", Mv_Id(pDisconnector), "alimentador", Mv_Id(pFeeder))
    End Function

    Public Function IsValid_Information_Notable_Point(ByVal pNotable_Point As TextBox) As Boolean
        ' Requires a positive id in the box. Blank or zero fails.
        Return Mv_Id(pNotable_Point) > 0
    End Function

    Public Function IsValid_Information_Transformer_Installation(ByVal pTransformer As TextBox, ByVal pGroup_Voltage As TextBox) As Boolean
        ' A medium-voltage group needs no transformer unit. Any other group, including a blank
        ' one, needs a positive transformer id.
        Return Mv_Id(pGroup_Voltage) = Id_Type_Group_Voltage_Medium OrElse Mv_Id(pTransformer) > 0
    End Function

    '// A instalação do seccionador é texto (in_un_seccionador).
    Public Function IsValid_Information_Disconnector_Installation(ByVal pDisconnector As TextBox) As Boolean
        ' Checked as non-blank text, not as a number, because the installation is a text code.
        Return pDisconnector.Text.Trim.Length > 0
    End Function

    Public Function IsValid_Information_Distance_Total_Length(ByVal pDistance As Double, ByVal pTotal_Length As Double) As Boolean
        ' Equal values pass. The total length only has to reach the straight distance between the
        ' points.
        Return pTotal_Length >= pDistance
    End Function

    Public Function IsValid_Notable_Point_XY(ByVal pX As Object, ByVal pY As Object) As Boolean
        ' Both coordinates must be strictly greater than zero. A zero on either axis fails.
        Return Mv_Num(pX) > 0 AndAlso Mv_Num(pY) > 0
    End Function

    '// Fases de conexão: a unidade só usa fases que existem na linha (e na terceira caixa, quando dada).
    Public Function IsValid_Type_Connection_Phase_Primary_Line_Primary(ByVal pUnit As TextBox, ByVal pLine As TextBox, Optional ByVal pOther As TextBox = Nothing) As Boolean
        ' The unit's phases must be a subset of the line's phases and, when a third box is passed,
        ' of its phases too. Blank ids pass each check.
        Return Mv_Phase_Rule(pUnit, pLine) AndAlso (pOther Is Nothing OrElse Mv_Phase_Rule(pUnit, pOther))
    End Function

    Public Function IsValid_Type_Connection_Phase_Secondary_Transformer(ByVal pConnection As TextBox, ByVal pTransformer As TextBox) As Boolean
        ' The transformer unit's secondary phase is read through Mv_Field, so it may come from
        ' un_transformador or its _dlo/_del table.
        Return Mv_Phase_Rule(pConnection, Mv_Field("un_transformador", Mv_Id(pTransformer), "id_tipo_fase_conexao_secundaria"))
    End Function

    Public Function IsValid_Type_Connection_Phase_Secondary_Line_Secondary(ByVal pConnection As TextBox, ByVal pLine As TextBox, ByVal pLine2 As TextBox, Optional ByVal pLine3 As TextBox = Nothing) As Boolean
        ' The connection must fit inside both secondary lines and, when given, the third one. Any
        ' single failure rejects it.
        Return Mv_Phase_Rule(pConnection, pLine) AndAlso Mv_Phase_Rule(pConnection, pLine2) AndAlso (pLine3 Is Nothing OrElse Mv_Phase_Rule(pConnection, pLine3))
    End Function

    Public Function IsValid_Type_Connection_Phase_Connection_Extension(ByVal pConnection As TextBox, ByVal pCall_Extension As TextBox) As Boolean
        ' Compares the connection with the phase stored on the call extension. A blank extension
        ' passes.
        Return Mv_Phase_Rule(pConnection, Mv_Field("ramal_ligacao", Mv_Id(pCall_Extension), "id_tipo_fase_conexao"))
    End Function

    '// As fases unidas ("A" & "" & "C" = "AC") são as mesmas da fase de conexão.
    Public Function IsValid_Connection_X_Phase_Connection(ByVal pPhases As String, ByVal pConnection As String) As Boolean
        ' pConnection may be an id, which is looked up in tipo_fase_conexao, or the phase letters
        ' themselves. The two subset checks together mean the same set of letters in any order:
        ' "AC" against sigla "CA" passes, and "AB" against "ABC" fails the second check.
        Dim lConnection As String = If(IsNumeric(pConnection), Mv_Phases(CDbl(pConnection)), pConnection & "")
        Return Mv_Phases_In(pPhases & "", lConnection) AndAlso Mv_Phases_In(lConnection, pPhases & "")
    End Function

    Public Function IsValid_Rule_Phase_Primary_Type_Transformer(ByVal pPhase As Object, ByVal pType As Object) As Boolean
        ' Checks the phase against the transformer type's default primary phase. A type without
        ' that value passes.
        Return Mv_Phase_Rule(pPhase, Mv_Field("tipo_eq_transformador", Mv_Id(pType), "id_tipo_fase_conexao_primaria"))
    End Function

    Public Function IsValid_Rule_Phase_Secondary_Type_Transformer(ByVal pPrimary As Object, ByVal pSecondary As Object, ByVal pType As Object) As Boolean
        ' Same rule against the type's default secondary phase.
        Return Mv_Phase_Rule(pSecondary, Mv_Field("tipo_eq_transformador", Mv_Id(pType), "id_tipo_fase_conexao_secundaria"))
    End Function

    Public Function IsValid_Rule_Phase_Tertiary_Type_Transformer(ByVal pPrimary As Object, ByVal pSecondary As Object, ByVal pTertiary As Object, ByVal pType As Object) As Boolean
        ' Same rule against the type's default tertiary phase.
        Return Mv_Phase_Rule(pTertiary, Mv_Field("tipo_eq_transformador", Mv_Id(pType), "id_tipo_fase_conexao_terciaria"))
    End Function

    Public Function IsValid_Type_Secondary_Voltage_Transformer(ByVal pVoltage As TextBox, ByVal pTransformer As TextBox, ByVal pGroup As Object, ByVal pOther As TextBox) As Boolean
        ' Passes early for the medium-voltage group, a blank voltage or a blank transformer.
        If Mv_Id(pGroup) = Id_Type_Group_Voltage_Medium OrElse Mv_Id(pVoltage) <= 0 OrElse Mv_Id(pTransformer) <= 0 Then Return True
        Dim lSecondary As Double = Mv_Num(Mv_Field("un_transformador", Mv_Id(pTransformer), "id_tipo_tensao_secundaria"))
        ' A transformer with no stored secondary voltage also passes. Example: stored 4 with box 4
        ' is True, and box 5 is False.
        Return lSecondary <= 0 OrElse lSecondary = Mv_Id(pVoltage)
    End Function

    Public Function IsValid_Rule_Gru_Clas_Tar(ByVal pGroup_Voltage As TextBox, ByVal pClass As TextBox, ByVal pGroup_Tariff As TextBox) As Boolean
        Dim lGroup As Double = Mv_Num(Mv_Field("tipo_grupo_tarifario", Mv_Id(pGroup_Tariff), "id_tipo_grupo_tensao"))
        ' Reads the voltage group of the tariff group. A blank on either side passes; otherwise
        ' the two groups must be equal.
        Return lGroup <= 0 OrElse Mv_Id(pGroup_Voltage) <= 0 OrElse lGroup = Mv_Id(pGroup_Voltage)
    End Function

    '// True quando o ponto notável não tem segmento de média tensão ligado (o chamador recusa o grupo A).
    Public Function IsValid_Notable_Point_Not_Segment_Medium_Voltage(ByVal pNotable_Point As Object, ByVal pGroup As String) As Boolean
        ' Counts medium-voltage segments with this point at either end. The result is True only
        ' when the count is zero.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `segmento_media_tensao` WHERE `id_ponto_notavel_1` = ? OR `id_ponto_notavel_2` = ?", Mv_Id(pNotable_Point), Mv_Id(pNotable_Point))) = 0
    End Function

    Public Function IsValid_Notable_Point_Not_Segment_Low_Voltage(ByVal pNotable_Point As Object, ByVal pGroup As String) As Boolean
        ' Same count over low-voltage segments. True means the point has none.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `segmento_baixa_tensao` WHERE `id_ponto_notavel_1` = ? OR `id_ponto_notavel_2` = ?", Mv_Id(pNotable_Point), Mv_Id(pNotable_Point))) = 0
    End Function

    Public Function IsValid_Notable_Point_Tranformer_Unit(ByVal pNotable_Point As Object, ByVal pGroup As String) As Boolean
        ' Passing zeros for position, substation and feeder turns those filters off in the
        ' transformer query. Any transformer unit at the point makes this True.
        Return Mv_Num(Get_Id_Un_Transformer_In_Notable_Point(Mv_Id(pNotable_Point), 0, 0, 0)) > 0
    End Function

    Public Function IsValid_Notable_Point_Not_Segment_Medium_Voltage_Previous_Next(ByVal pPrevious As Double, ByVal pNext As Double) As Boolean
        ' Blank ends pass, and the same point on both ends is rejected.
        If pPrevious <= 0 OrElse pNext <= 0 Then Return True
        If pPrevious = pNext Then Return False
        ' Both directions are checked. With points 10 and 20, an existing segment from 20 to 10
        ' also rejects the pair.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `segmento_media_tensao` WHERE (`id_ponto_notavel_1` = ? AND `id_ponto_notavel_2` = ?) OR (`id_ponto_notavel_1` = ? AND `id_ponto_notavel_2` = ?)",
                               pPrevious, pNext, pNext, pPrevious)) = 0
    End Function

    Public Function IsValid_Eq_Transformador_Nr_Serie_Exists(ByVal pId As Object, ByVal pNr_Serie As String, ByVal pManufacturer As Object) As Boolean
        ' True means a duplicate exists, which is the opposite sense of most IsValid_* functions.
        ' A duplicate needs the same serial and the same manufacturer. The record's own id is
        ' excluded so that saving an existing record does not clash with itself.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `eq_transformador_dlo` WHERE `nr_serie` = ? AND `id_fabricante` = ? AND `id` <> ?", pNr_Serie, Mv_Id(pManufacturer), Mv_Id(pId))) > 0
    End Function

    '// Medidor em uso por outra unidade consumidora (pela unidade ou por zona/livro/conta).
    Public Function IsValid_Meterage_In_Use(ByVal pId As Double, ByVal pUnit_Or_Zone As Object, Optional ByVal pBook As String = "", Optional ByVal pAccount As String = "") As Boolean
        ' True means the meter is used by another unit. A blank meter id is never in use.
        If pId <= 0 Then Return False
        If pBook.Length > 0 OrElse pAccount.Length > 0 Then
            ' When a book or account is given, the zlc key is built by plain concatenation of
            ' zone, book and account. Example: "001" & "02" & "000123" gives "00102000123". Any
            ' unit with a different key holding the meter counts.
            Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `un_consumidor` WHERE `id_eq_medidor` = ? AND `zlc` <> ?", pId, pUnit_Or_Zone & pBook & pAccount)) > 0
        End If
        ' Without book and account, pUnit_Or_Zone is read as the unit id, and any other unit with
        ' this meter counts.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `un_consumidor` WHERE `id_eq_medidor` = ? AND `id` <> ?", pId, Mv_Num(pUnit_Or_Zone))) > 0
    End Function

    Public Function IsValid_Meterage_Unity_Consumer(ByVal pId_Eq_Meterage As Long, ByVal pId_Un_Consumer As Long) As Boolean
        ' True when the meter stored on the consumer unit equals the given meter.
        Return Mv_Num(Mv_Value("SELECT `id_eq_medidor` AS `v` FROM `un_consumidor` WHERE `id` = ?", pId_Un_Consumer)) = pId_Eq_Meterage
    End Function

    Public Function IsValid_Meterage_Phase_Connection_Notable_Point(ByVal pId_Eq_Meterage As Long, ByVal pId_Notable_Point As Double, ByVal pGroup As Long) As Boolean
        ' Medium-voltage consumers skip the check.
        If pGroup = Id_Type_Group_Voltage_Medium Then Return True
        Dim lTransformer As Double = Mv_Num(Get_Id_Un_Transformer_In_Notable_Point(pId_Notable_Point, 0, 0, 0))
        ' The meter's phase must fit the secondary phase of the transformer unit at the point. If
        ' the point has no transformer unit, the lookup uses id 0.
        Return Mv_Phase_Rule(Mv_Field("eq_medidor", pId_Eq_Meterage, "id_tipo_fase_conexao"), Mv_Field("un_transformador", lTransformer, "id_tipo_fase_conexao_secundaria"))
    End Function

    '// Quantidade de fases do medidor igual à do tipo de fases/polos.
    Public Function IsValid_Meterage_Quantity_Phase_In_Type_Phase_Poles(ByVal pType_Phase_Poles As Object, ByVal pQuantity As Integer) As Object
        ' Reads qt_fases of the phase/pole type. A type without a quantity passes. Example: qt 3
        ' with meter quantity 3 is True, and 2 is False. The Boolean comes back boxed as Object.
        Dim lQuantity As Double = Mv_Num(Mv_Field("tipo_fases_polos", Mv_Id(pType_Phase_Poles), "qt_fases"))
        Return lQuantity <= 0 OrElse lQuantity = pQuantity
    End Function

    Public Function IsValid_Call_Extension_In_Use(ByVal pId As Long) As Boolean
        ' True means the extension is in use: at least one consumer unit points to it.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `un_consumidor` WHERE `id_ramal_ligacao` = ?", pId)) > 0
    End Function

    Public Function IsValid_Unity_Consumer_Call_Extension(ByVal pId As Double) As Boolean
        ' The unit must no longer reference a call extension. A blank column passes.
        Return Mv_Num(Mv_Field("un_consumidor", pId, "id_ramal_ligacao")) <= 0
    End Function

    Public Function IsValid_Unity_Consumer_Eq_Meterage(ByVal pId As Double) As Boolean
        ' The unit must no longer reference a meter. A blank column passes.
        Return Mv_Num(Mv_Field("un_consumidor", pId, "id_eq_medidor")) <= 0
    End Function

    '// Desligamento: a unidade precisa estar desligada e na posição de desligamento.
    Public Function IsValid_Unity_Consumer_Situation_Position_Turn_Off(ByVal pId As Double) As Boolean
        ' Both values are read separately through Mv_Field, and both must be 2.
        Return Mv_Num(Mv_Field("un_consumidor", pId, "id_situacao_un_consumidor")) = Id_Un_Consumer_Situation_Turn_Off AndAlso
               Mv_Num(Mv_Field("un_consumidor", pId, "id_posicao_un_consumidor")) = Id_Un_Consumer_Position_In_Turn_Off
    End Function

    '// Material consta no laudo / na saída do almoxarifado.
    Public Function IsValid_Id_Material_Report(ByVal pId_Report As String, ByVal pId_Material As String) As Boolean
        ' A blank material passes. Otherwise the pair must exist in report_details_warehouse of
        ' the warehouse database named by Integracao.BD_Almox, so this query crosses databases.
        If Mv_Num(pId_Material) <= 0 Then Return True
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `" & Clas_Main.Integracao.BD_Almox & "`.`report_details_warehouse` WHERE `id_laudo` = ? AND `id_material` = ?", Mv_Num(pId_Report), Mv_Num(pId_Material))) > 0
    End Function

    Public Function IsValid_Id_Material_Out(ByVal pId_Out As String, ByVal pId_Material As String) As Boolean
        If Mv_Num(pId_Material) <= 0 Then Return True
        ' Same rule against out_details_warehouse, keyed by the out id.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `" & Clas_Main.Integracao.BD_Almox & "`.`out_details_warehouse` WHERE `id_saida` = ? AND `id_material` = ?", Mv_Num(pId_Out), Mv_Num(pId_Material))) > 0
    End Function

    '// Ordem de serviço concluída (status "C" na ordem e na sub-ordem, quando informada).
    Public Function IsValid_Service_Ordem_Status_LinkCenter(ByVal pStatus As String, ByVal pSub_Status As String) As Boolean
        ' Only the first letter matters, compared after trimming and uppercasing. Example:
        ' "Concluída" with a blank sub status is True, and any status starting with another letter
        ' is False.
        Return (pStatus & "").Trim.ToUpper.StartsWith("C") AndAlso ((pSub_Status & "").Trim.Length = 0 OrElse pSub_Status.Trim.ToUpper.StartsWith("C"))
    End Function

    '// Já existe movimentação ativa do ramal no período do patrimônio.
    Public Function Valid_Exists_Movto_Call_Extension_Dmv_Pat(ByVal pId As String, ByVal pId_Pat As Object) As Boolean
        ' Only movements in the include situation count, so reversed movements do not block a new
        ' one. True means a movement already exists.
        Return Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `ramal_ligacao_dmv` WHERE `id_ramal_ligacao` = ? AND `id_pat` = ? AND `id_tipo_situacao_dmv` = ?",
                               Mv_Num(pId), Mv_Num(pId_Pat), CDbl(Id_Type_Movement_Situation_Include))) > 0
    End Function

#End Region

#Region "Critérios"

    Public Function Get_Criterion_Patrimony(ByVal pId As String) As Object
        ' The id goes through Mv_Num before concatenation, so the fragment carries a number rather
        ' than the raw text. The same pattern is used by the single-id criteria below.
        Return "`id_pat` = " & Mv_Num(pId)
    End Function

    Public Function Get_Criterion_Order_Of_Service(ByVal pSequence As String) As Object
        Return "`sequencia_os` = " & Mv_Num(pSequence)
    End Function

    Public Function Get_Criterion_Period_Dmv(ByVal pStart As Date, ByVal pEnd As Date) As Object
        ' Covers whole days, inclusive: from 00:00:00 on the start date to 23:59:59 on the end
        ' date. The fixed yyyy-MM-dd format keeps the literal independent of the culture.
        Return "`dt_movimento` BETWEEN '" & pStart.ToString("yyyy-MM-dd") & " 00:00:00' AND '" & pEnd.ToString("yyyy-MM-dd") & " 23:59:59'"
    End Function

    Public Function Get_Criterion_Id_Material_Warehouse(ByVal pId As String) As String
        Return "`id_material_almox` = " & Mv_Num(pId)
    End Function

    Public Function Get_Criterion_Id_Material_Warehouse_Phase(ByVal pId As String) As String
        Return "`id_material_almox_fase` = " & Mv_Num(pId)
    End Function

    Public Function Get_Criterion_Id_Material_Warehouse_Neutral(ByVal pId As String) As String
        Return "`id_material_almox_neutro` = " & Mv_Num(pId)
    End Function

    Public Function Get_Criterion_Report_Details_Warehouse(ByVal pId As Object) As String
        Return "`id_laudo` = " & Mv_Num(pId)
    End Function

    Public Function Get_Criterion_Out_Details_Warehouse(ByVal pId As Object) As String
        Return "`id_saida` = " & Mv_Num(pId)
    End Function

    Private Function Mv_In_List(ByVal pIds As String) As String
        ' Splits on commas and drops entries that read as zero or less. "5, ,7" gives "5,7". When
        ' nothing remains, "0" is returned so the IN list is still valid SQL.
        Dim lIds = (pIds & "").Split(","c).Select(Function(s) Mv_Num(s.Trim)).Where(Function(d) d > 0).ToList()
        Return If(lIds.Count = 0, "0", String.Join(",", lIds))
    End Function

    Public Function Get_Criterion_Report_Details_Id_Material_Warehouse(ByVal pIds As String) As String
        Return "`id_material` IN (" & Mv_In_List(pIds) & ")"
    End Function

    Public Function Get_Criterion_Out_Details_Id_Material_Warehouse(ByVal pIds As String) As String
        Return "`id_material` IN (" & Mv_In_List(pIds) & ")"
    End Function

    '// Tipo de patrimônio do tipo de movimento de rede (0 quando não há).
    Public Function Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(ByVal pId As Double) As Object
        ' A blank movement type returns 0 without a query. A type with no patrimony type also
        ' comes back as 0.
        If pId <= 0 Then Return 0
        Return Mv_Num(Mv_Value("SELECT `id_tipo_patrimonio` AS `v` FROM `tipo_pnt_movimento` WHERE `id` = ?", pId))
    End Function

    Public Function Get_Criterion_Id_Patrimony_In_Id_Type_Patrimony(ByVal pId_Type As Object) As Object
        ' Returns an empty criterion when there is no type, so the caller does not filter.
        Return If(Mv_Num(pId_Type) > 0, "`id_tipo_patrimonio` = " & Mv_Num(pId_Type), "")
    End Function

    '// Situação que o item de rede deve ter para o tipo de movimento: projeto para movimento de projeto, senão construção.
    Private Function Mv_Situation_Dmv(ByVal pType_Pnt As Object) As Double
        ' Movement type 3 (project) gives situation 6. Any other value, including blank, gives 5
        ' (construction). Notable points and both segment kinds share this result.
        Return If(Mv_Num(pType_Pnt) = Id_Type_Pnt_Moviment_Project, CDbl(Id_Notable_Point_Situation_Project), CDbl(Id_Notable_Point_Situation_Construction))
    End Function

    Public Function Get_Id_Situation_Notable_Point_Dmv(ByVal pType_Pnt As String) As Object
        ' These three getters only differ in parameter and return types; each returns the shared
        ' Mv_Situation_Dmv value.
        Return Mv_Situation_Dmv(pType_Pnt)
    End Function

    Public Function Get_Id_Situation_Segment_Lower_Voltage_Dmv(ByVal pType_Pnt As String) As Double
        Return Mv_Situation_Dmv(pType_Pnt)
    End Function

    Public Function Get_Id_Situation_Segment_Medium_Voltage_Dmv(ByVal pType_Pnt As Long) As Object
        Return Mv_Situation_Dmv(pType_Pnt)
    End Function

    Public Function Get_Criterion_Notable_Point_Situation_Dmv(ByVal pType_Pnt As Object) As Object
        ' The criteria below embed the same situation id in the column of each item kind.
        Return "`id_situacao_ponto_notavel` = " & Mv_Situation_Dmv(pType_Pnt)
    End Function

    Public Function Get_Criterion_Segment_Lower_Voltage_Situation_Dmv(ByVal pType_Pnt As String) As Object
        Return "`id_situacao_segmento_baixa_tensao` = " & Mv_Situation_Dmv(pType_Pnt)
    End Function

    Public Function Get_Criterion_Segment_Medium_Voltage_Situation_Dmv(ByVal pType_Pnt As Long) As Object
        Return "`id_situacao_segmento_media_tensao` = " & Mv_Situation_Dmv(pType_Pnt)
    End Function

    Public ReadOnly Property Get_Criterion_Plot_Notable_Point_Situation_Installed As String
        Get
            ' The installed criteria all embed the value 1 into the situation column of their own
            ' table.
            Return "`id_situacao_ponto_notavel` = " & Id_Notable_Point_Situation_Installed
        End Get
    End Property

    Public ReadOnly Property Get_Criterion_Plot_Segment_Lower_Voltage_Situation_Installed As String
        Get
            Return "`id_situacao_segmento_baixa_tensao` = " & Id_Segment_Lower_Voltage_Situation_Installed
        End Get
    End Property

    Public Function Get_Criterion_Plot_Segment_Medium_Voltage_Situation_Installed() As Object
        Return "`id_situacao_segmento_media_tensao` = " & Id_Segment_Medium_Voltage_Situation_Installed
    End Function

    Public ReadOnly Property Get_Criterion_Plot_Call_Extension_Situation_Installed As String
        Get
            Return "`id_situacao_ramal_ligacao` = " & Id_Call_Extension_Situation_Installed
        End Get
    End Property

    Public Function Get_Criterion_Plot_Call_Extesion_Situation_No_Bong() As Object
        Return "`id_situacao_ramal_ligacao` = " & Id_Call_Extension_Situation_No_Bong
    End Function

    Public ReadOnly Property Get_Criterion_Eq_Transformer_Situation_Position_Installed_Dmv As String
        Get
            ' Built from Id_Eq_Meterage_Situation_Installed (value 1) although the column is the
            ' transformer equipment's situation.
            Return "`id_situacao_eq_transformador` = " & Id_Eq_Meterage_Situation_Installed
        End Get
    End Property

    '// Transformador disponível para instalação: em reserva, no almoxarifado ou previsto para instalação no movimento de projeto.
    Public Function Get_Criterion_Eq_Transformer_Situation_Position_In_Curse_Dmv(ByVal pType_Pnt As Long) As Object
        ' The situation is always reserve (2). The position is installation preview (2) for
        ' movement type 3 and warehouse (3) for any other type.
        Return "`id_situacao_eq_transformador` = " & Id_Eq_Transformer_Situation_In_Reserve & " AND `id_posicao_eq_transformador` = " &
               If(pType_Pnt = Id_Type_Pnt_Moviment_Project, Id_Eq_Transformer_Position_Installation_Preview, Id_Eq_Transformer_Position_Warehouse)
    End Function

    Public Function Get_Criterion_Plot_Un_Consumer_Situation_Position_Turn_On() As String
        Return "`id_situacao_un_consumidor` = " & Id_Un_Consumer_Situation_Turn_On
    End Function

    Public Function Get_Criterion_Plot_Unity_Transformer_Turn_On() As String
        ' Transformer and disconnector units use the meter constant's value 1 as their installed
        ' situation.
        Return "`id_situacao_un_transformador` = " & Id_Eq_Meterage_Situation_Installed
    End Function

    Public Function Get_Criterion_Plot_Unity_Diconnector_Turn_On() As String
        Return "`id_situacao_un_seccionador` = " & Id_Eq_Meterage_Situation_Installed
    End Function

    '// Dependentes de uma chave: registros com a chave informada (pOwn) ou sem chave-pai.
    Public Function Get_Criterion_Flx_Uns_All(ByVal pId_Disconnector As Double, ByVal pOwn As Boolean) As String
        ' pOwn chooses the column. True filters on `id_un_seccionador` and False filters on
        ' `id_un_seccionador_pai`, both equal to the given key.
        Return If(pOwn, "`id_un_seccionador` = ", "`id_un_seccionador_pai` = ") & pId_Disconnector
    End Function

    Public Function Get_Criterion_Flx_Uns_All_Not_Father(ByVal pId_Disconnector As Double, ByVal pOwn As Boolean) As String
        ' Excludes the key's own record; pOwn does not change the result.
        Return "`id` <> " & pId_Disconnector
    End Function

    Public Function Get_Criterion_Notable_Point_Strucutre(ByVal pId As Double) As String
        Return "`id_ponto_notavel` = " & pId
    End Function

    Public Function Get_Criterion_Un_Consumidor_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        ' Every *_Search_Sub_Tables wrapper delegates to Mv_Criterion_Sub_Tables. The filter
        ' depends on the sender's name, not on which wrapper was called.
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object, ByVal pNeutral As Boolean) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Un_Regulador_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Un_Seccionador_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Un_Transformador_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Eq_Transformador_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Eq_Disconnector_Search_Sub_Tables(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

    Public Function Get_Criterion_Segmento_Condutor_Search_Sub_Table(ByVal pForm As Form, ByVal pSender As Object) As String
        Return Mv_Criterion_Sub_Tables(pForm, pSender)
    End Function

#End Region

#Region "Consultas"

    Public Sub Set_Value_Field_Value_String(ByVal pForm As Form, ByVal pName As String, ByVal pValue As String)
        ' Sets the Text of every control with that name at any depth of the form. If none is
        ' found, nothing happens.
        For Each lCtl As Control In pForm.Controls.Find(pName, True)
            lCtl.Text = pValue
        Next
    End Sub

    '// Zona (3), livro (2) e conta (6) com zeros à esquerda, a partir do texto de 11 dígitos.
    Public Function Format_Identifier_Unity_Consumer(ByVal pZlc As String) As String
        ' Keeps only digits and left-pads them to 11. "1234567" becomes "00001234567", formatted
        ' as "000.01.234567". More than 11 digits all go into the account part.
        Dim lDigits As String = New String((pZlc & "").Where(Function(c) Char.IsDigit(c)).ToArray()).PadLeft(11, "0"c)
        Return lDigits.Substring(0, 3) & "." & lDigits.Substring(3, 2) & "." & lDigits.Substring(5)
    End Function

    Public Function Get_Id_Region_Notable_Point(ByVal pId As Double) As String
        ' The region is read through Mv_Field and returned as text.
        Return Mv_Num(Mv_Field("ponto_notavel", pId, "id_regiao")).ToString
    End Function

    Public Function Get_Id_Un_Seccionador_In_Segment_Medium_Voltage_In_Notable_Point(ByVal pId As Double, ByVal pPosition As Integer, ByVal pSubstation As Long, ByVal pFeeder As Long) As String
        ' Takes the first medium-voltage segment found at either end of the point. No ORDER BY is
        ' given, so with several segments the one returned is not fixed.
        Return Mv_Num(Mv_Value("SELECT `id_un_seccionador` AS `v` FROM `segmento_media_tensao` WHERE `id_ponto_notavel_1` = ? OR `id_ponto_notavel_2` = ? LIMIT 1", pId, pId)).ToString
    End Function

    Public Function Get_Position_Low_Voltage_Segment(ByVal pId As Double, Optional ByVal pPosition As Object = Nothing) As Object
        ' Returns 1 when the point is the segment's first end and 2 when it is the second. A point
        ' with no low-voltage segment gives whatever Mv_Num makes of an empty result.
        Return Mv_Num(Mv_Value("SELECT IF(`id_ponto_notavel_1` = ?, 1, 2) AS `v` FROM `segmento_baixa_tensao` WHERE `id_ponto_notavel_1` = ? OR `id_ponto_notavel_2` = ? LIMIT 1", pId, pId, pId))
    End Function

    Public Function Get_Position_Transformer_Unit(ByVal pId As Double) As Object
        ' Position of the first transformer unit at the point. No ORDER BY is given.
        Return Mv_Num(Mv_Value("SELECT `posicao` AS `v` FROM `un_transformador_dlo` WHERE `id_ponto_notavel` = ? LIMIT 1", pId))
    End Function

    Private Function Mv_Id_By_Installation(ByVal pTable As String, ByVal pInstallation As Object) As Double
        ' The installation code is compared as text. Appending "" turns a Nothing argument into an
        ' empty string.
        Return Mv_Num(Mv_Value("SELECT `id` AS `v` FROM `" & pTable & "` WHERE `instalacao` = ? LIMIT 1", pInstallation & ""))
    End Function

    Public Function Get_Id_Un_Transformer_By_Installation(ByVal pInstallation As Object) As Double
        Return Mv_Id_By_Installation("un_transformador", pInstallation)
    End Function

    Public Function Get_Id_Un_Regulator_By_Installation(ByVal pInstallation As Object) As Double
        Return Mv_Id_By_Installation("un_regulador", pInstallation)
    End Function

    '// Fases padrão (primária, secundária, terciária) do tipo de transformador, escritas de volta nos parâmetros.
    Public Sub Get_Rule_Phase_Type_Transformer_Default(ByVal pType As Object, ByRef pPrimary As Double, ByRef pSecondary As Double, ByRef pTertiary As Double)
        Dim lTb As DataTable = Mv_Table("SELECT * FROM `tipo_eq_transformador` WHERE `id` = ?", Mv_Num(pType))
        ' An unknown type leaves all three ByRef values as the caller set them.
        If lTb.Rows.Count = 0 Then Exit Sub
        For Each lPair In {("primaria", 0), ("secundaria", 1), ("terciaria", 2)}
            ' A missing column is skipped, so only that output keeps its incoming value.
            If Not lTb.Columns.Contains("id_tipo_fase_conexao_" & lPair.Item1) Then Continue For
            Dim lValue As Double = Mv_Num(lTb.Rows(0)("id_tipo_fase_conexao_" & lPair.Item1))
            Select Case lPair.Item2
                Case 0 : pPrimary = lValue
                Case 1 : pSecondary = lValue
                Case Else : pTertiary = lValue
            End Select
        Next
    End Sub

    '// Outras ordens pendentes (ligação ou troca) que dependem do mesmo medidor depois da data; vazio quando nenhuma.
    Public Function Get_Clients_Pending_Eq_Medidor_Dependent(ByVal pId_Eq_Meterage As Long, ByVal pDate As Date) As String
        ' Counts unverified pending orders before pDate in which the meter appears as old or new.
        Dim lCount As Double = Mv_Num(Mv_Value("SELECT COUNT(*) AS `v` FROM `clientes_medidores_pendentes` WHERE (`id_eq_medidor_old` = ? OR `id_eq_medidor_new` = ?) AND `verifica` = 0 AND `dt_movimento` < ?",
                                               pId_Eq_Meterage, pId_Eq_Meterage, pDate))
        ' Example: a count of 2 for meter 55 gives "Existe(m) 2 ordem(ns) pendente(s) anterior(es)
        ' para o medidor 55!". An empty string means there is nothing pending.
        Return If(lCount > 0, "Existe(m) " & lCount & " ordem(ns) pendente(s) anterior(es) para o medidor " & pId_Eq_Meterage & "!", "")
    End Function

    '// Data da pendência de troca de medidor da unidade (a informada quando não há).
    Public Function Get_Clients_Meterage_Pending_Dt_Moviment(ByVal pId_Un_Consumer As Double, ByVal pId_Old As Double, ByVal pId_New As Double, ByVal pDate As Date) As Date
        ' Needs an exact match of unit, old meter and new meter.
        Dim lDate As Object = Mv_Value("SELECT `dt_movimento` AS `v` FROM `clientes_medidores_pendentes` WHERE `id_falcon` = ? AND `id_eq_medidor_old` = ? AND `id_eq_medidor_new` = ? LIMIT 1",
                                       pId_Un_Consumer, pId_Old, pId_New)
        ' Falls back to pDate when no row is found or the value is not a date.
        Return If(IsDate(lDate), CDate(lDate), pDate)
    End Function

#End Region

End Module
