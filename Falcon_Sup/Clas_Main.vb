'// The program's databases, its user, and the helpers that turn values into MySQL SQL text.
Imports System.Globalization
Imports System.Windows.Forms

Public Module Clas_Main

#Region "Integracao"
    '// Names of the databases the program uses; the program's start copies them from its settings.
    Public Class Integracao
        Public Shared BD_Falcon As String = ""
        Public Shared BD_Cep_Nss As String = ""
        Public Shared BD_Almox As String = ""
        Public Shared BD_Vida As String = ""
        Public Shared BD_FatWin As String = ""
        Public Shared BD_LinkCenter As String = ""
        Public Shared BD_Dda_Nss As String = ""
    End Class
#End Region

#Region "User"
    Public Class Dados_Usuario
        Public Id As Double
        Public Nome As String = ""
        Public Rule_Remove As String = ""
    End Class

    '// The logged-in user (filled by Load_User at the program's start).
    Public Usuario As New Dados_Usuario

    '// Reads the user of login pLogin from table `usuario` (id, login, nome, rule_remove, ativo); with no
    '// login, the first active user. False when there is none.
    Public Function Load_User(Optional pLogin As String = "") As Boolean
        Dim lrs As New ADODB.Recordset
        If Not Clas_MySQL.Query_Consult_Parameters("SELECT `id`, `nome`, `rule_remove` FROM " & Clas_MySQL.Table_Path("usuario") & " WHERE `ativo` = 1 AND (? = '' OR `login` = ?) ORDER BY `id` LIMIT 1", lrs, pLogin, pLogin) OrElse lrs.EOF Then Return False
        Usuario = New Dados_Usuario With {.Id = CDbl(lrs.Fields("id").Value),
                                          .Nome = If(IsDBNull(lrs.Fields("nome").Value), "", CStr(lrs.Fields("nome").Value)),
                                          .Rule_Remove = If(IsDBNull(lrs.Fields("rule_remove").Value), "", CStr(lrs.Fields("rule_remove").Value))}
        Return True
    End Function
#End Region

#Region "Messages and forms"
    '// Caption of every message box of the program.
    Public Const Default_MessageBox_System As String = "Falcon"

    '// Centres the form over its owner (over the screen when it has none).
    Public Sub Center_Form_By_Owner(pForm As Form, pOwner As Form)
        Dim lobj_Area As Rectangle = If(pOwner IsNot Nothing, pOwner.Bounds, Screen.FromControl(pForm).WorkingArea)
        pForm.StartPosition = FormStartPosition.Manual
        pForm.Location = New Point(lobj_Area.Left + (lobj_Area.Width - pForm.Width) \ 2, lobj_Area.Top + (lobj_Area.Height - pForm.Height) \ 2)
    End Sub

    '// Value of the selected item of a combo filled by Load_Table_ComboBox_DDS (pDefault when none).
    Public Function Get_Value_Clas_ComboBox_DDS(pComboBox As ComboBox, pDefault As Long) As Long
        If pComboBox.SelectedIndex < 0 OrElse Not IsNumeric(pComboBox.SelectedValue) Then Return pDefault
        Return CLng(pComboBox.SelectedValue)
    End Function
#End Region

#Region "Values to SQL text"
    '// Escapes text for a MySQL string literal (callers add the quotes); pTrim also trims it.
    Public Function Set_String_MySql(pText As String, Optional pTrim As Boolean = False) As String
        If pText Is Nothing Then Return ""
        If pTrim Then pText = pText.Trim
        Return pText.Replace("\", "\\").Replace("'", "''")
    End Function

    '// Number with '.' as decimal separator, whatever the culture.
    Public Function Set_Double_MySql(pValue As Double) As String
        Return pValue.ToString(CultureInfo.InvariantCulture)
    End Function

    '// Date as MySQL text: 'yyyy-MM-dd', or with the time when pHour.
    Public Function Set_Date_MySql(pDate As Date, pHour As Boolean) As String
        Return pDate.ToString(IIf(pHour, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"), CultureInfo.InvariantCulture)
    End Function

    '// Quoted text of a value that belongs to a related id, or NULL when that id is not positive.
    Public Function Set_String_MySql_Id(pId As Double, pText As String, Optional pTrim As Boolean = False) As String
        Return IIf(pId > 0, "'" & Set_String_MySql(pText, pTrim) & "'", "NULL")
    End Function
#End Region

#Region "Lookups"
    '// One column of the first row matching the WHERE text (none when empty; table text as given, e.g. "db.`table`"); the
    '// default when there is no row, the value is NULL or the query failed (pShow_Message: the error is shown).
    Public Function GetValorCampoTabela(pField As String, pTable As String, pCriterion As String, pDefault As Object, Optional pShow_Message As Boolean = False) As Object
        Return Clas_MySQL.Get_Scalar("SELECT " & pField & " FROM " & pTable & If((pCriterion & "").Trim.Length = 0, "", " WHERE " & pCriterion) & " LIMIT 1", pDefault, pShow_Message)
    End Function

    '// True when a row matches the WHERE text.
    Public Function VerificaRegistroTabela(pField As String, pTable As String, pCriterion As String) As Boolean
        Return Clas_MySQL.Get_Scalar("SELECT 1 FROM " & pTable & " WHERE " & pCriterion & " LIMIT 1", 0, False) = 1
    End Function

    '// Distance in metres between two points of the (metric) map coordinates.
    Public Function Calc_Meters_XY(pX1 As Double, pY1 As Double, pX2 As Double, pY2 As Double) As String
        Return Math.Round(Math.Sqrt((pX2 - pX1) ^ 2 + (pY2 - pY1) ^ 2), 2).ToString
    End Function
#End Region

End Module
