'// Lookups by table, criterion and database, and the conductor quantities of the segment windows.
Imports System.IO
Imports System.Windows.Forms

Public Module Mod_Hand

#Region "Lookups"
    '// One column of the first row matching the criterion in table pTable of database pDataBase (BD_Falcon when
    '// empty); the default when there is no row, the value is NULL or the query failed. Names are taken bare or
    '// back-quoted alike, so pQuoted_Names needs nothing more; pShow_Message: a failure is shown.
    Public Function Get_Value_Field_Table(pField As String, pTable As String, pCriterion As String, Optional pDefault As Object = "", Optional pDataBase As String = "", Optional pQuoted_Names As Boolean = False, Optional pShow_Message As Boolean = False) As Object
        Return Clas_MySQL.Get_Scalar("SELECT " & pField & " FROM " & Clas_MySQL.Table_Path(pTable, pDataBase) & " WHERE " & pCriterion & " LIMIT 1", pDefault, pShow_Message)
    End Function

    '// True when a row matches the criterion.
    Public Function Valid_Registry_Table(pField As String, pTable As String, pCriterion As String, pDataBase As String) As Boolean
        Return Clas_MySQL.Get_Scalar("SELECT 1 FROM " & Clas_MySQL.Table_Path(pTable, pDataBase) & " WHERE " & pCriterion & " LIMIT 1", 0, False) = 1
    End Function

    '// Number of rows matching the criterion.
    Public Function Get_Count_Registry_Table(pTable As String, pCriterion As String, pDataBase As String) As String
        Return Clas_MySQL.Get_Scalar("SELECT COUNT(*) FROM " & Clas_MySQL.Table_Path(pTable, pDataBase) & " WHERE " & pCriterion, 0, False).ToString
    End Function

    '// Id of the row last inserted into the table (its highest id).
    Public Function Get_Last_Insert_ID(pTable As String, pDataBase As String) As Double
        Return CDbl(Clas_MySQL.Get_Scalar("SELECT MAX(`id`) FROM " & Clas_MySQL.Table_Path(pTable, pDataBase), 0, False))
    End Function

    '// True when the table has the column.
    Public Function Valid_Exist_Column_Name(pDataBase As String, pTable As String, pColumn As String) As Boolean
        Return Clas_MySQL.Get_Scalar("SELECT 1 FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = ? AND TABLE_NAME = ? AND COLUMN_NAME = ?", 0, False, pDataBase.Replace("`", ""), pTable.Replace("`", ""), pColumn.Replace("`", "")) = 1
    End Function

    '// Shows the image kept in column pColumn of the record pId of the table named by pName (a table or an
    '// id box such as Txt_Id_<Table>); none when the record has none.
    Public Sub Get_PictureBox(pId As Double, pName As String, pPictureBox As PictureBox, pColumn As String, Optional pDataBase As String = "", Optional pCriterion As String = "")
        Dim lobj_Bytes = TryCast(Clas_MySQL.Get_Scalar("SELECT `" & pColumn.Replace("`", "") & "` FROM " & Clas_MySQL.Table_Path(Mod_Head.Normalize_Table_Name_Special(pName), pDataBase) & " WHERE `id` = ?" & IIf(pCriterion.Trim <> "", " AND " & pCriterion, ""), Nothing, False, pId), Byte())
        pPictureBox.Image = If(lobj_Bytes Is Nothing, Nothing, Image.FromStream(New MemoryStream(lobj_Bytes)))
    End Sub
#End Region

#Region "Conductors"
    '// Wires of the phase connection type chosen in the box (tipo_fase_conexao.qt_fios).
    Public Function Get_Number_Strip(pTextBox As TextBox) As String
        Return Clas_MySQL.Get_Scalar("SELECT `qt_fios` FROM " & Clas_MySQL.Table_Path("tipo_fase_conexao") & " WHERE `id` = ?", 0, False, Val(pTextBox.Text)).ToString
    End Function

    '// Weight (kg) of the phase conductors: phases x factor (kg/m) x length (m); 0 without a conductor segment.
    Public Function Get_Kilo_Conductor_Phase(pId_Segmento_Condutor As Long, pPhases As Integer, pFactor As Double, pLength As Double) As String
        Return IIf(pId_Segmento_Condutor > 0, Math.Round(pPhases * pFactor * pLength, 5), 0).ToString
    End Function

    '// Weight (kg) of the neutral conductor: factor (kg/m) x length (m); 0 without a conductor segment.
    Public Function Get_Kilo_Conductor_Neutral(pId_Segmento_Condutor As Long, pFactor As Double, pLength As Double) As String
        Return IIf(pId_Segmento_Condutor > 0, Math.Round(pFactor * pLength, 5), 0).ToString
    End Function

    '// Total conductor length: length x wires (x phases when the wires are unknown); 0 without a conductor segment.
    Public Function Get_Total_Length(pId_Segmento_Condutor As Long, pWires As Integer, pPhases As Integer, pLength As Double) As String
        Return IIf(pId_Segmento_Condutor > 0, pLength * IIf(pWires > 0, pWires, pPhases), 0).ToString
    End Function
#End Region

End Module
