Imports Falcon_Sup

'// The tests connect as the program does at its start (Mod_Start.Connect_Database), on the main database.
Friend Module Test_Connection
    Friend Sub Connect()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Assert.Equal("", Falcon_Cad.Mod_Start.Connect_Database())
        Clas_MySQL.Adodb_Connection.Execute("USE `" & Clas_Main.Integracao.BD_Falcon & "`")
    End Sub

    '// Para as janelas de movimento: conecta, lê e escreve datas no formato do programa (dd/MM/yyyy), entra como o
    '// usuário de teste 9001 (com seu colaborador) e responde "Sim" às caixas de mensagem (o Mono as lista em Application.OpenForms).
    Friend Sub Start_User()
        If Clas_MySQL.Adodb_Connection Is Nothing OrElse Clas_MySQL.Adodb_Connection.State <> ADODB.ObjectStateEnum.adStateOpen Then Falcon_Cad.Mod_Start.Connect_Database()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Clas_Main.Usuario.Id = 9001 : Clas_Main.Usuario.Rule_Remove = "*"
        If CDbl(Db("SELECT COUNT(*) FROM `colaborador` WHERE `id_user` = ?", 9001)) = 0 Then Add("colaborador", "id_user", 9001, "descricao", "Teste")
        Dim ltmr As New Timer With {.Interval = 100}
        AddHandler ltmr.Tick, Sub()
                                  For Each lfrm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name.Contains("MessageBox")).ToList
                                      lfrm.DialogResult = DialogResult.Yes
                                  Next
                              End Sub
        ltmr.Start()
    End Sub

    '// Primeira coluna da primeira linha da consulta.
    Friend Function Db(pSql As String, ParamArray pValues() As Object) As Object
        Dim lrs As New ADODB.Recordset
        Clas_MySQL.Query_Consult_Parameters(pSql, lrs, pValues)
        Return lrs.ToDataTable().Rows(0)(0)
    End Function

    '// Insere a linha (pares coluna, valor) e devolve o seu id.
    Friend Function Add(pTable As String, ParamArray pPairs() As Object) As Double
        Dim lCols As New List(Of String), lVals As New List(Of Object)
        For lI As Integer = 0 To pPairs.Length - 1 Step 2
            lCols.Add("`" & CStr(pPairs(lI)) & "`") : lVals.Add(pPairs(lI + 1))
        Next
        Clas_MySQL.Execute_Parameters("INSERT INTO " & pTable & " (" & String.Join(",", lCols) & ") VALUES (" & String.Join(",", lCols.Select(Function(c) "?")) & ")", lVals.ToArray())
        Return CDbl(Db("SELECT LAST_INSERT_ID()"))
    End Function

    '// Como o usuário: entra na caixa, digita e sai dela.
    Friend Sub Type(pBox As Control, pText As Object)
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
        pBox.Text = CStr(pText)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pBox, {EventArgs.Empty})
    End Sub

    '// O controle da janela, achado pelo nome.
    Friend Function Fld(pForm As Form, pName As String) As Control
        Return pForm.Controls.Find(pName, True)(0)
    End Function

    '// Período do patrimônio de 2024 (mais as colunas dadas em pPairs) com a ordem pModel-1 do modelo pModel na região 1.
    Friend Function Pat(pModel As String, ParamArray pPairs() As Object) As Double
        Dim lPat As Double = Add("pat", New Object() {"descricao", "Período", "dt_inicio", #1/1/2024#, "dt_termino", #12/31/2024#, "ativo", 1}.Concat(pPairs).ToArray())
        Add("pat_det", "id_pat", lPat, "id_regiao", 1, "modelo_ordem_bd_vida", pModel, "cod_ordem_bd_vida", pModel & "-1")
        Return lPat
    End Function
End Module
