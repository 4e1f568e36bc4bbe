' Helpers for a conversion routine: they show progress messages in a text box, put phase-letter
' strings into one fixed order, and create the table that pairs id_falcon with id_useall values.
Imports Falcon_Sup

Partial Public Module ModConversao
    Private Sub Seta_Avisos(ByRef txt_avisos As System.Windows.Forms.TextBox, ByVal pMensagem As String)
        With txt_avisos
            ' The newest message goes on top, and a blank box gets no leading line break. Refresh
            ' repaints at once so messages appear during long work.
            .Text = pMensagem & IIf(.Text.Trim() <> "", Environment.NewLine & .Text, "")
            .Refresh()
        End With
    End Sub
    Public Function Ajusta_Fases_Padrao(ByVal fases As String) As String
        Dim retorno As String = ""
        ' Matching is case-sensitive. Pairs go to cyclic order (for example, "BAN" gives "ABN"),
        ' and three-phase permutations become "ABC", keeping a trailing N. Unlisted values return
        ' unchanged.
        Select Case fases
            Case "AC"
                retorno = "CA"
            Case "BA"
                retorno = "AB"
            Case "CB"
                retorno = "BC"
            Case "ACN"
                retorno = "CAN"
            Case "BAN"
                retorno = "ABN"
            Case "CBN"
                retorno = "BCN"
            Case "ACB", "CBA", "CAB", "BCA", "BAC"
                retorno = "ABC"
            Case "ACBN", "CBAN", "BCAN", "CABN", "BACN"
                retorno = "ABCN"
            Case Else
                retorno = fases
        End Select
        Return retorno
    End Function

    Public Sub Create_Table_Conversion_Material_Almox()
        Dim Create As String = ""
        ' IF NOT EXISTS lets this run again without error. The unique key allows each id_useall
        ' only once, while id_falcon may repeat.
        Create = Create & "CREATE TABLE IF NOT EXISTS `conversao_nss`.`cv_material_almox_u` ("
        Create = Create & "  `id` int(11) NOT NULL AUTO_INCREMENT,"
        Create = Create & "  `id_falcon` bigint(1) NOT NULL DEFAULT '0',"
        Create = Create & "  `id_useall` bigint(1) NOT NULL DEFAULT '0',"
        Create = Create & "  PRIMARY KEY (`id`),"
        Create = Create & "  UNIQUE KEY `iuk_id_useall` (`id_useall`),"
        Create = Create & "  KEY `idx_id_falcon` (`id_falcon`)"
        Create = Create & ") ENGINE=InnoDB DEFAULT CHARSET=latin1 ROW_FORMAT=COMPACT;"

        Clas_MySQL.Adodb_Connection.Execute(Create)
    End Sub

End Module
