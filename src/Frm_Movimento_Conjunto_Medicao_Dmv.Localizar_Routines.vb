' Fills the measurement-set movement form after a lookup by chaining loads from sub-tables, the
' commercial service order, the asset, and warehouse report and requisition records. Each step
' reads and writes the form's text boxes and date pickers, so later lookups depend on IDs that
' earlier ones leave there. Numeric text is read through an IsNumeric guard that turns blank or
' non-numeric input into 0, and a zero ID skips the dependent load. Valida_Informacao runs only
' once a warehouse report or requisition ID is positive.
Imports System.Data.OleDb
Imports Falcon_Sys.Mdl_Falcon
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Invokes
Imports Falcon_Dic.Mod_Query
Imports CO = Falcon_Dic.Clas_Objetos
Imports DBF = Falcon_Dic.Mod_Invokes
Imports DGV = Falcon_Dic.Mod_DataGrid

Partial Public Class Frm_Movimento_Conjunto_Medicao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Routes a lookup by table name; backticks are stripped before each comparison so quoted and
    ''' unquoted names match.
    ''' </summary>
    Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        Dim Controls = Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True)

        Call Search_Sub_Table_Default(Id, Table_Name, Controls)

        '// A typed period also brings its dates and its ODI/ODD orders, as Localizar_Patrimonio does.
        If Table_Name.Replace("`", "") = CO_Table_Pat AndAlso Id > 0 Then
            Call Set_Pat_Period(Me, Id, True, False)
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then Call Set_Pat_Det_Movement(Me, Id, Txt_Id_Regiao.Text, Dtp_Dt_Instalacao.Value, "ODI", "Old")
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then Call Set_Pat_Det_Movement(Me, Id, Txt_Id_Regiao_Old.Text, Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If

        ' This check also trims and lowercases both sides, unlike the asset check above, so a name
        ' differing only in case or spacing still reaches the measurement-set load.
        If Table_Name.Trim.ToLower.Replace("`", "") = CO_Table_Conjunto_Medicao.Trim.ToLower.Replace("`", "") Then
            Call Localizar_Dados_Conjunto_Medicao()

            If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 OrElse
            CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
                Call Valida_Informacao()
            End If
        End If

        Call Set_Text_Laudo()
    End Sub

    Private Sub Localizar_Os_Comercial(Sequencia_Os As Long, Protocolo As Double, Sub_Protocolo As Long)
        '------------ // Código Principal (inicio) \\ -------------
        ibln_control_search = False

        ' ibln_control_search is cleared while the order fills the form and is set back
        ' afterwards; the returned movement date seeds both the installation and removal pickers.
        Dim Dt_Mov = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)

        ibln_control_search = True

        Dtp_Dt_Instalacao.Value = Dt_Mov
        Dtp_Dt_Retirada.Value = Dt_Mov

        ' The order of these calls matters: the asset lookup uses the dates just set, and the
        ' warehouse lookups read the sequence and order boxes as they stand after the order load.
        Call Localizar_Patrimonio()

        Localizar_Laudo_Almoxarifado()

        Localizar_Requisicao_Almoxarifado()

        If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 OrElse
            CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            Call Valida_Informacao()
        End If

    End Sub

    Private Sub Localizar_Patrimonio()
        ' The later of the two dates is passed, e.g. installation on day 10 and removal on day 12
        ' gives day 12.
        Call Set_Pat_Id(Me, CDate(IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value)), True)

        ' The ODI movement pairs the current region with the installation date, and ODD pairs the
        ' old region with the removal date; each needs a positive asset ID.
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then
            Call Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao.Text, Dtp_Dt_Instalacao.Value, "ODI", "Old")
        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then
            Call Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao_Old.Text, Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If

    End Sub

    Private Sub Localizar_Laudo_Almoxarifado(Optional ByVal Outro_Laudo As Boolean = False)
        ' Outro_Laudo is forwarded unchanged, and a blank report or sequence box sends 0.
        Call Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0),
                                        IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), Outro_Laudo)

        If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 Then
            ' The detail grid is reloaded from the warehouse database only when the report ID left
            ' after the call is positive; otherwise the grid keeps its previous rows.
            Call DGV.Load_Sub_Tables_DataGridView(CO.CO_Table_Report_Details_Warehouse,
                                                  {Dwg_Laudo_Det_Almox},
                                                  Get_Criterion_Report_Details_Warehouse(Txt_Id_Laudo_Almox.Text),
                                                  database:=Integracao.BD_Almox)

            Call Set_Text_Laudo()
        End If
    End Sub

    Private Sub Localizar_Requisicao_Almoxarifado()
        Call Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0),
                                             IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0),
                                             IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0),
                                             IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0))

        If CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
            ' The same rule applies here: requisition details load only for a positive exit ID.
            Call DGV.Load_Sub_Tables_DataGridView(CO.CO_Table_Out_Details_Warehouse,
                                                  {Dwg_Saida_Det_Almox},
                                                  Get_Criterion_Out_Details_Warehouse(Txt_Id_Saida_Almox.Text),
                                                  database:=Integracao.BD_Almox)

        End If
    End Sub

    Private Sub Localizar_Dados_Conjunto_Medicao()

        ' Old and new sets load independently under the "Old" and "New" tags, so either one may be
        ' missing.
        If CDbl(IIf(IsNumeric(Txt_Id_Conjunto_Medicao_Old.Text), Txt_Id_Conjunto_Medicao_Old.Text, 0)) > 0 Then
            Call Set_Dmv_Conjunct_Meterage(Me, Txt_Id_Conjunto_Medicao_Old.Text, "Old")
        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Conjunto_Medicao.Text), Txt_Id_Conjunto_Medicao.Text, 0)) > 0 Then
            Call Set_Dmv_Conjunct_Meterage(Me, Txt_Id_Conjunto_Medicao.Text, "New")
        End If

    End Sub


End Class
