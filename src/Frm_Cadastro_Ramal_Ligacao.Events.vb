Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Mod_Head

'// Eventos da janela (captura dos nós, grade das unidades consumidoras do ramal) e as rotinas que as outras
'// partes chamam: Localizar, Localizar_Sub_Tabelas, TurnOff, Execute_Capture, Localizar_Dados_Segmento_Condutor.
Partial Public Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

#Region "Eventos"
    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Fonte.Click, Btn_No_Carga.Click
        Execute_Capture(sender)
    End Sub
    Private Sub Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Click
        '// As unidades consumidoras ligadas a este ramal (nada sem um ramal gravado).
        Dim lstr_Criterion As String = Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me, CO_Table_Un_Consumidor, True, True)
        If lstr_Criterion.Length > 0 Then Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(CO_Table_Un_Consumidor, {Dwg_Vw_UnC_Rl}, lstr_Criterion)
    End Sub
    Private Sub Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Click
        Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_Vw_UnC_Rl)
    End Sub
    Private Sub Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Click
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, CO_Table_Un_Consumidor, Falcon_Dic.Mod_Criterios.Get_Criterion_Sub_Table_Dependecy(Me, CO_Table_Un_Consumidor, True, True))
    End Sub
    Private Sub Dwg_Vw_UnC_Rl_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Vw_UnC_Rl.CellDoubleClick
        '// Abre a unidade consumidora da linha, como o botão Un_Consumidor da barra (o cabeçalho não conta).
        If e.RowIndex >= 0 Then Tsp_Barra_Opcoes_Tsb_Un_Consumidor.PerformClick()
    End Sub
#End Region

#Region "Rotinas"
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_Return As Integer
        ibln_control_search = False
        lint_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If lint_Return > -1 Then
            If lint_Return = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                Self_Number_Phases_Strip()
                Self_Acronomy()
                Self_Description()
                Localizar_Dados_Segmento_Condutor()
            ElseIf Txt_Id.Enabled Then
                Txt_Id.Text = 0
                Txt_Id.Focus()
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
        '// Depois de qualquer pesquisa a janela sai da inclusão e as datas ficam travadas.
        ibln_ctrl_new = False
        Dtp_Dt_Instalacao.Enabled = False
        Dtp_Dt_Imobilizacao.Enabled = False
    End Sub
    '// Ramal anterior (movimentação): seus dados servem de base ao novo ramal, sem critério do dono.
    Public Sub Localizar_Ramal_Ligacao_Old(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ibln_control_search = False
        If Id > 0 AndAlso Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, "", Navigate_Type) = 1 Then
            Self_Number_Phases_Strip()
            Self_Acronomy()
            Self_Description()
            Localizar_Dados_Segmento_Condutor()
        End If
        ibln_control_search = True
    End Sub
    '// Volta da pesquisa de um bloco; o bloco qualificado (Condutor_Bitola_Fase_1) vem com o nome da caixa do id.
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, CO_TextBox_Id & "_" & Table_Name.Replace("`", ""))), "", CO_Navigate_Broad)
        If Table_Name.Replace("`", "") = CO_Table_Segmento_Condutor Then Localizar_Dados_Segmento_Condutor()
    End Sub
    '// Dados do segmento condutor (bitolas, isolação, material) na aba Condutor.
    Private Sub Localizar_Dados_Segmento_Condutor()
        If IsNumeric(Txt_Id_Segmento_Condutor.Text) Then
            Search_Sub_Table(Me, Get_Fields_Control(Tcl_Dados_Tpg_Condutor, CO_Table_Segmento_Condutor, SS_All, "", False), CO_Table_Segmento_Condutor, "`id` = " & CDbl(Txt_Id_Segmento_Condutor.Text))
        End If
    End Sub
    '// Os blocos da rede já informados (id positivo) ficam travados, com os seus botões.
    Private Sub TurnOff()
        For Each ltxt As TextBox In {Txt_Id_Conjunto_Eletrico, Txt_Id_Subestacao, Txt_Id_Alimentador, Txt_Id_Un_Transformador, Txt_Id_Regiao}
            Dim lbln_Free As Boolean = CLng(IIf(IsNumeric(ltxt.Text), ltxt.Text, 0)) = 0
            ltxt.ReadOnly = CLng(IIf(IsNumeric(ltxt.Text), ltxt.Text, 0)) > 0
            ltxt.TabStop = lbln_Free
            For Each lctrl As Control In Get_Control_Fields_Sub_Tables(Me, ltxt.Name)
                If TypeOf lctrl Is Button Then lctrl.Enabled = lbln_Free
            Next
        Next
    End Sub
    '// Aberta a partir da unidade consumidora: as coordenadas vazias vêm dela (a fonte e o desenho da unidade).
    Private Sub Set_Fields_Nox_Noy_Owner()
        If Val(Txt_F_Nox.Text) = 0 AndAlso Val(Txt_F_Noy.Text) = 0 Then
            Txt_F_Nox.Text = Get_Value_Field_XY(Owner, Txt_F_Nox.Name)
            Txt_F_Noy.Text = Get_Value_Field_XY(Owner, Txt_F_Noy.Name)
        End If
        If Val(Txt_S_Nox.Text) = 0 AndAlso Val(Txt_S_Noy.Text) = 0 Then
            Txt_S_Nox.Text = Get_Value_Field_XY(Owner, Txt_S_Nox.Name.Replace("_S", "_D"))
            Txt_S_Noy.Text = Get_Value_Field_XY(Owner, Txt_S_Noy.Name.Replace("_S", "_D"))
        End If
    End Sub
    '// Nó com ponto notável informado e sem coordenadas: as do ponto; senão o hospedeiro captura o ponto no
    '// desenho e chama de volta Capture_NoX_NoY.
    Private Sub Execute_Capture(ByVal Btn_Action As Button)
        If Val(Txt_F_Nox.Text) = 0 AndAlso Val(Txt_F_Noy.Text) = 0 AndAlso Val(Txt_Id_Ponto_Notavel_1.Text) > 0 Then
            Set_Node(Txt_Id_Ponto_Notavel_1, Txt_F_Nox, Txt_F_Noy, Val(Txt_Id_Ponto_Notavel_1.Text))
        ElseIf Val(Txt_S_Nox.Text) = 0 AndAlso Val(Txt_S_Noy.Text) = 0 AndAlso Val(Txt_Id_Ponto_Notavel_2.Text) > 0 Then
            Set_Node(Txt_Id_Ponto_Notavel_2, Txt_S_Nox, Txt_S_Noy, Val(Txt_Id_Ponto_Notavel_2.Text))
        Else
            Captura_Button_Owner = Btn_Action
            Captura_Camada = Layer_Index.Layer_Segmento_Baixa_Tensao
            Call_Method = CO_Method_Call_Search_Notable_Point
            Captura_NoX = Val(If(Btn_Action Is Btn_No_Fonte, Txt_F_Nox, Txt_S_Nox).Text)
            Captura_NoY = Val(If(Btn_Action Is Btn_No_Fonte, Txt_F_Noy, Txt_S_Noy).Text)
            If Owner IsNot Nothing Then CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
        End If
    End Sub
    '// Chamada pelo hospedeiro depois da captura: o ponto notável capturado vira o nó do botão que a pediu.
    Public Sub Capture_NoX_NoY()
        If Captura_Button_Owner Is Nothing OrElse Captura_Id_Notable_Point = 0 Then Exit Sub
        If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
            Set_Node(Txt_Id_Ponto_Notavel_1, Txt_F_Nox, Txt_F_Noy, Captura_Id_Notable_Point)
        ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then
            Set_Node(Txt_Id_Ponto_Notavel_2, Txt_S_Nox, Txt_S_Noy, Captura_Id_Notable_Point)
        End If
    End Sub
    Private Sub Set_Node(ByVal Txt_Point As TextBox, ByVal Txt_X As TextBox, ByVal Txt_Y As TextBox, ByVal Id_Point As Double)
        Dim NoX_NoY() As Double = Get_NoX_NoY_Notable_Point(Id_Point)
        Txt_Point.Text = Id_Point
        Txt_X.Text = NoX_NoY(0)
        Txt_Y.Text = NoX_NoY(1)
        Format_Number_Tag(Txt_X)
        Format_Number_Tag(Txt_Y)
        Txt_Point.ReadOnly = True
        Txt_Point.BackColor = SystemColors.ButtonFace
        Search_Sub_Table_LostFocus(Me, Txt_Point, Get_Control_Fields_Sub_Tables(Me, Txt_Point.Name), Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(Me, Txt_Point))
    End Sub
#End Region

End Class
