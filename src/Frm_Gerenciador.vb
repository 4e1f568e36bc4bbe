Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos

'// The program's main window: its menu opens every window through the program's own routes
'// (Mod_Forms.Call_Form, Call_Form_List, Call_Form_Mov), and it answers the callbacks that the
'// windows make on their owner by name.
Public Class Frm_Gerenciador
    Inherits Form

    Private ReadOnly iMns_Menu As New MenuStrip
    Private ReadOnly iTsmi_Janelas As New ToolStripMenuItem("&Janelas")
    Private iFrm_Aberta As Form
    '// Windows that edit rows of their owner's record or take their items from it: they open from the owner
    '// (Frm_Cadastro_Ponto_Notavel's toolbar; the unit window's button and the pending clients' rows give the movement
    '// windows their unit, drop and meter). Trecho_Segmento_Media_Tensao has only its layout: Segmento_Media_Tensao does that job.
    Private ReadOnly iarr_Janelas_Do_Dono() As String = {"Frm_Cadastro_Ponto_Notavel_Estruturas", "Frm_Cadastro_Ponto_Notavel_Protecoes", "Frm_Cadastro_Ponto_Notavel_Usuo_Mutuo",
                                                         "Frm_Movimento_Ramal_Ligacao_Dmv", "Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv", "Frm_Movimento_Un_Consumidor_Dmv", "Frm_Movimento_Trecho_Segmento_Media_Tensao_Dmv"}

    Public Sub New()
        Me.Name = CO_Form_Manager
        Me.Text = "Falcon Cad - " & Integracao.BD_Falcon
        Me.Size = New Size(1024, 700)
        Dim lTypes = GetType(Frm_Gerenciador).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Form)) AndAlso t IsNot GetType(Frm_Gerenciador)).OrderBy(Function(t) t.Name).ToList
        Add_Menu("&Cadastros", lTypes.Where(Function(t) t.Name.StartsWith("Frm_Cadastro_", StringComparison.OrdinalIgnoreCase)), "Frm_Cadastro_", "Btn_Cadastro_", Sub(o, s, p) Mod_Forms.Call_Form(o, s, p))
        Add_Menu("&Listas", lTypes.Where(Function(t) t.Name.StartsWith("Frm_Lista_")), "Frm_Lista_", "Tsp_Barra_Opcoes_Tsb_", Sub(o, s, p) Mod_Forms.Call_Form_List(o, s, p), False)
        Add_Menu("&Movimentos", lTypes.Where(Function(t) t.Name.StartsWith("Frm_Movimento_")), "Frm_Movimento_", "Tsp_Barra_Opcoes_Tsb_", Sub(o, s, p) Mod_Forms.Call_Form_Mov(o, s, p))
        Add_Menu("&Ferramentas", lTypes.Where(Function(t) Not t.Name.StartsWith("Frm_Cadastro_", StringComparison.OrdinalIgnoreCase) AndAlso Not t.Name.StartsWith("Frm_Lista_") AndAlso Not t.Name.StartsWith("Frm_Movimento_")), "", "", Nothing)
        iMns_Menu.Items.Add(iTsmi_Janelas)
        Me.MainMenuStrip = iMns_Menu
        Me.Controls.Add(iMns_Menu)
    End Sub

    '// One menu item per window; its Name is what Normalize_Table_Name turns into the window's table.
    Private Sub Add_Menu(pTexto As String, pTypes As IEnumerable(Of Type), pPrefixo As String, pNome As String, pRota As Action(Of Form, Object, Call_Forms), Optional pDireto As Boolean = True)
        Dim lTsmi_Menu As New ToolStripMenuItem(pTexto)
        For Each lType As Type In pTypes
            If lType.GetConstructor({GetType(Call_Forms)}) Is Nothing AndAlso Constructor_Without_Arguments(lType) Is Nothing OrElse iarr_Janelas_Do_Dono.Contains(lType.Name) Then Continue For
            Dim lstr_Janela As String = lType.Name.Substring(pPrefixo.Length)
            Dim lTsmi_Item As New ToolStripMenuItem(lstr_Janela.Replace("_", " ")) With {.Name = pNome & lstr_Janela, .Tag = lType}
            '// A movement window does the movement that its Rule_Mov names: one sub-item per rule.
            Dim larr_Regras() As String = If(pPrefixo <> "Frm_Movimento_" OrElse lType Is GetType(Frm_Movimento_Controle_Dmv), {""}, {CO_Rule_Mov_Eq_Install, CO_Rule_Mov_Eq_Remove, CO_Rule_Mov_Eq_Replace})
            For Each lstr_Regra As String In larr_Regras
                Dim lTsmi_Regra As ToolStripMenuItem = If(lstr_Regra.Length = 0, lTsmi_Item, New ToolStripMenuItem(Get_First_ToUpper(lstr_Regra)) With {.Name = lTsmi_Item.Name & "_" & lstr_Regra})
                AddHandler lTsmi_Regra.Click, Sub(sender As Object, e As EventArgs) Open_Form(lTsmi_Item, pRota, pDireto, lstr_Regra)
                If lTsmi_Regra IsNot lTsmi_Item Then lTsmi_Item.DropDownItems.Add(lTsmi_Regra)
            Next
            lTsmi_Menu.DropDownItems.Add(lTsmi_Item)
        Next
        iMns_Menu.Items.Add(lTsmi_Menu)
    End Sub

    '// Opens the window through its route; a window that the route does not list is created directly
    '// (the list route makes no callback, and Define_Form lists every list window).
    Public Sub Open_Form(sender As ToolStripMenuItem, pRota As Action(Of Form, Object, Call_Forms), pDireto As Boolean, Optional pRegra As String = "")
        Dim lCall_Forms As New Call_Forms With {.Method_Add_Form_List = "Method_Add_Form_List", .Method_Exclude_Form_List = "Method_Exclude_Form_List", .Rule_Mov = pRegra, .Dt_Movimento = Date.Today, .Dt_Conection = Date.Today}
        iFrm_Aberta = Nothing
        If pRota IsNot Nothing Then pRota(Me, sender, lCall_Forms)
        If iFrm_Aberta Is Nothing AndAlso pDireto Then
            Dim lType As Type = sender.Tag
            Dim lCtor As Reflection.ConstructorInfo = If(lType.GetConstructor({GetType(Call_Forms)}), Constructor_Without_Arguments(lType))
            Dim lFrm As Form = lCtor.Invoke(If(lCtor.GetParameters.Length = 1 AndAlso lCtor.GetParameters(0).ParameterType Is GetType(Call_Forms), {lCall_Forms}, lCtor.GetParameters.Select(Function(p) If(p.Name = "Method_Exclude_Form_List", lCall_Forms.Method_Exclude_Form_List, p.DefaultValue)).ToArray))
            lFrm.Show(Me)
            Method_Add_Form_List(lFrm)
        End If
    End Sub

    '// A constructor that every parameter of is optional (or none).
    Private Shared Function Constructor_Without_Arguments(pType As Type) As Reflection.ConstructorInfo
        Return pType.GetConstructors.FirstOrDefault(Function(c) c.GetParameters.All(Function(p) p.IsOptional))
    End Function

#Region "Owner callbacks"

    Public Sub Method_Add_Form_List(frm As Form)
        iFrm_Aberta = frm
        Dim lTsmi_Janela As New ToolStripMenuItem(frm.Text) With {.Tag = frm}
        AddHandler lTsmi_Janela.Click, Sub() frm.Activate()
        iTsmi_Janelas.DropDownItems.Add(lTsmi_Janela)
    End Sub

    Public Sub Method_Exclude_Form_List(frm As Form)
        For Each lTsmi_Janela As ToolStripItem In iTsmi_Janelas.DropDownItems
            If lTsmi_Janela.Tag Is frm Then iTsmi_Janelas.DropDownItems.Remove(lTsmi_Janela) : Exit For
        Next
    End Sub

    '// Stand-in for the CAD host's point capture: instead of picking a point on the network drawing, the
    '// user types X and Y (filled from Captura_NoX/NoY); the point picked is the active notable point
    '// nearest to them (Captura_Id_Notable_Point, 0 when there is none); the window is then called back.
    Public Sub Plotting(frm As Form)
        Dim lstr_X As String = InputBox("X:", Default_MessageBox_System, Captura_NoX)
        If lstr_X.Length = 0 OrElse Not IsNumeric(lstr_X) Then Exit Sub
        Dim lstr_Y As String = InputBox("Y:", Default_MessageBox_System, Captura_NoY)
        If lstr_Y.Length = 0 OrElse Not IsNumeric(lstr_Y) Then Exit Sub
        Captura_NoX = CDbl(lstr_X)
        Captura_NoY = CDbl(lstr_Y)
        Dim lrs As New ADODB.Recordset
        Falcon_Sup.Clas_MySQL.Query_Consult_Parameters("SELECT `id` FROM `" & Integracao.BD_Falcon & "`.`ponto_notavel` WHERE `ativo` = 1 AND `r_nox` IS NOT NULL AND `r_noy` IS NOT NULL " &
                                                       "ORDER BY POW(`r_nox` - ?, 2) + POW(`r_noy` - ?, 2) LIMIT 1", lrs, Captura_NoX, Captura_NoY)
        Captura_Id_Notable_Point = If(lrs.EOF, 0, CDbl(lrs.Fields("id").Value))
        CallByName(frm, "Capture_NoX_NoY", CallType.Method)
    End Sub

#End Region

End Class
