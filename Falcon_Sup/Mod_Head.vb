'// Helpers of the program's windows: table names from control names, key filters, number formats,
'// progress bars, audit and user columns.
Imports System.Globalization
Imports System.Resources
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Public Module Mod_Head

#Region "Table names"
    '// Prefixes of window and control names that come before the table name.
    Private Const istr_Prefixes As String = "^(Frm_[A-Za-z]+_|Tsp_Barra_Opcoes_Tsb_|Btn_Cadastro_|Btn_Localiza_|Txt_Id_|Dwg_|Tcl_Dados_Tpg_)"

    '// Table of a window or control: "Frm_Cadastro_Tipo_Lampada" -> "tipo_lampada", "Txt_Id_Regiao" -> "regiao",
    '// "Dwg_Eq_Medidor" -> "eq_medidor", "Tsp_Eq_Seccionador_Tsddb_Opcao_Tsmi_Retirar" -> "eq_seccionador".
    '// Qualifier suffixes (_Old, _New, _Primaria, ...) stay. Callers wrap it in backticks.
    Public Function Normalize_Table_Name(pName As String) As String
        Return Normalize(pName, istr_Prefixes)
    End Function

    '// Same, also for the navigation buttons Btn_Reg_{Pri|Ant|Prox|Ult}_<Table>.
    Public Function Normalize_Table_Name_Special(pName As String) As String
        Return Normalize(pName, istr_Prefixes.Replace("^(", "^(Btn_Reg_(Pri|Ant|Prox|Ult)_|"))
    End Function

    '// Table of a tab page "Tcl_Dados_Tpg_<Table>", in its own case unless pLower.
    Public Function Normalize_Table_Name_Tcl(pName As String, pLower As Boolean) As String
        Dim lstr_Name = Regex.Replace(pName.Replace("`", "").Trim, "^Tcl_Dados_Tpg_", "", RegexOptions.IgnoreCase)
        Return IIf(pLower, lstr_Name.ToLower, lstr_Name)
    End Function

    Private Function Normalize(pName As String, pPrefixes As String) As String
        Dim lstr_Name = Regex.Replace(pName.Replace("`", "").Trim, "^Tsp_(\w+?)_Tsddb_Opcao_Tsmi_\w+$", "$1", RegexOptions.IgnoreCase)
        '// Item menus: Tsp_Barra_Opcoes_Itens_Tsddb_<Table>_Tsmi_<Action>
        lstr_Name = Regex.Replace(lstr_Name, "^Tsp_Barra_Opcoes_Itens_Tsddb_(\w+?)_Tsmi_\w+$", "$1", RegexOptions.IgnoreCase)
        Return Regex.Replace(lstr_Name, pPrefixes, "", RegexOptions.IgnoreCase).ToLower
    End Function

    '// Text with the first letter of each word (words split by spaces or '_') in upper case and the rest in
    '// lower case; with pEach_Word = False only the text's first letter is upper case.
    Public Function Get_First_ToUpper(pText As String, Optional pEach_Word As Boolean = True) As String
        If String.IsNullOrEmpty(pText) Then Return ""
        If Not pEach_Word Then Return pText.Substring(0, 1).ToUpper & pText.Substring(1).ToLower
        Return Regex.Replace(pText.ToLower, "(^|[ _])(\w)", Function(m) m.Value.ToUpper)
    End Function
#End Region

#Region "Key filters and number formats"
    '// KeyPress filter: only digits and control keys; any other key becomes pReplace (the null char: no key).
    Public Sub Integer_Only(ByRef pKeyChar As Char, Optional pReplace As Char = ControlChars.NullChar)
        If Not Char.IsDigit(pKeyChar) AndAlso Not Char.IsControl(pKeyChar) Then pKeyChar = pReplace
    End Sub

    '// KeyPress filter of a decimal box: digits, one decimal separator and a leading minus, with at most
    '// pPrecision - pScale integer digits and pScale decimals ('.' and ',' both give the culture's separator).
    Public Sub Decimal_Only(sender As Object, e As KeyPressEventArgs, Optional pPrecision As Integer = 19, Optional pScale As Integer = 2)
        If Char.IsControl(e.KeyChar) Then Exit Sub
        Dim lstr_Separator = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If e.KeyChar = "."c OrElse e.KeyChar = ","c Then e.KeyChar = CChar(lstr_Separator)
        Dim lobj_Box As TextBox = sender
        Dim lstr_Text = lobj_Box.Text.Remove(lobj_Box.SelectionStart, lobj_Box.SelectionLength).Insert(lobj_Box.SelectionStart, e.KeyChar)
        Dim lobj_Match = Regex.Match(lstr_Text, "^-?(\d*)(" & Regex.Escape(lstr_Separator) & "(\d*))?$")
        e.Handled = Not lobj_Match.Success OrElse lobj_Match.Groups(1).Length > pPrecision - pScale OrElse lobj_Match.Groups(3).Length > pScale OrElse (pScale = 0 AndAlso lobj_Match.Groups(2).Success)
    End Sub

    '// Re-formats a numeric box with the format kept in its Tag (a number of decimals or a format text);
    '// without one, with digit grouping and the decimals it has.
    Public Sub Format_Number_Tag(pTextBox As TextBox)
        If Not IsNumeric(pTextBox.Text) Then Exit Sub
        Dim lstr_Tag = If(pTextBox.Tag, "").ToString
        Dim lstr_Format = If(IsNumeric(lstr_Tag), "N" & lstr_Tag, If(lstr_Tag <> "", lstr_Tag, "#,##0.##########"))
        pTextBox.Text = CDbl(pTextBox.Text).ToString(lstr_Format)
    End Sub

    '// Only the digits of the text, as text ("0" when there are none).
    Public Function Numeric_Only(pText As String) As String
        Dim lstr_Digits = Regex.Replace(If(pText, ""), "\D", "")
        Return If(lstr_Digits = "", "0", lstr_Digits)
    End Function
#End Region

#Region "Form helpers"
    '// Progress of a long job: mode 0, or a positive value, restarts the bar with that maximum; otherwise
    '// it advances one step. The labels show the percentage and "step / total".
    Public Sub Progress_Bars(pProgress_Bar As ToolStripProgressBar, pPercent As ToolStripStatusLabel, pInformation As ToolStripStatusLabel, Optional pMode As Integer = 1, Optional pValue As Double = 0)
        With pProgress_Bar
            If pMode = 0 OrElse pValue > 0 Then
                .Maximum = CInt(pValue)
                .Value = 0
            ElseIf .Value < .Maximum Then
                .Value += 1
            End If
            If pPercent IsNot Nothing Then pPercent.Text = IIf(.Maximum > 0, Math.Round(.Value * 100 / .Maximum), 0) & "%"
            If pInformation IsNot Nothing Then pInformation.Text = .Value & " / " & .Maximum
        End With
        Application.DoEvents()
    End Sub

    '// End picker from the start picker: pMonths months later (the same day with 0).
    Public Sub Get_Period_Between_DateTimePicker(pStart As DateTimePicker, pFinish As DateTimePicker, Optional pMonths As Integer = 0)
        pFinish.Value = pStart.Value.AddMonths(pMonths)
    End Sub

    '// Clears the boxes tied to the id box pSender (Txt_Sg_<Table>, Txt_Ds_<Table>, ...) in the form.
    Public Sub Fields_Clear(pForm As Form, pSender As Object)
        Dim lstr_Table = Normalize_Table_Name_Special(pSender.Name)
        For Each lobj_Control In All_Controls(pForm)
            If TypeOf lobj_Control Is TextBox AndAlso lobj_Control IsNot pSender AndAlso Regex.IsMatch(lobj_Control.Name, "^Txt_[A-Za-z]+_" & lstr_Table & "$", RegexOptions.IgnoreCase) Then lobj_Control.Text = ""
        Next
    End Sub

    '// Clears the input controls of the group.
    Public Sub Form_Clear(pGroupBox As GroupBox)
        For Each lobj_Control In All_Controls(pGroupBox)
            If TypeOf lobj_Control Is TextBox Then lobj_Control.Text = ""
            If TypeOf lobj_Control Is CheckBox Then CType(lobj_Control, CheckBox).Checked = False
            If TypeOf lobj_Control Is ComboBox Then CType(lobj_Control, ComboBox).SelectedIndex = -1
        Next
    End Sub

    Private Iterator Function All_Controls(pParent As Control) As IEnumerable(Of Control)
        For Each lobj_Control As Control In pParent.Controls
            Yield lobj_Control
            For Each lobj_Child In All_Controls(lobj_Control)
                Yield lobj_Child
            Next
        Next
    End Function

    '// Fills the image list and the combo with the resource images whose names start with pPrefix.
    Public Sub Load_Image_In_ComboBox(pComboBox As ComboBox, pImageList As ImageList, pResources As ResourceManager, pPrefix As String)
        pComboBox.Items.Clear()
        Dim lcol_Entries = pResources.GetResourceSet(CultureInfo.CurrentUICulture, True, True).Cast(Of DictionaryEntry)
        For Each lobj_Entry In lcol_Entries.Where(Function(x) TypeOf x.Value Is Image AndAlso CStr(x.Key).StartsWith(pPrefix, StringComparison.OrdinalIgnoreCase)).OrderBy(Function(x) CStr(x.Key))
            If Not pImageList.Images.ContainsKey(lobj_Entry.Key) Then pImageList.Images.Add(lobj_Entry.Key, lobj_Entry.Value)
            pComboBox.Items.Add(lobj_Entry.Key)
        Next
    End Sub

    '// DrawItem of an image combo: the item's image (by its key) and its text.
    Public Sub ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs, pImageList As ImageList)
        e.DrawBackground()
        If e.Index >= 0 Then
            Dim lstr_Key As String = sender.Items(e.Index).ToString
            If pImageList.Images.ContainsKey(lstr_Key) Then e.Graphics.DrawImage(pImageList.Images(lstr_Key), e.Bounds.Left, e.Bounds.Top, e.Bounds.Height, e.Bounds.Height)
            TextRenderer.DrawText(e.Graphics, lstr_Key, e.Font, New Point(e.Bounds.Left + e.Bounds.Height + 2, e.Bounds.Top), e.ForeColor)
        End If
        e.DrawFocusRectangle()
    End Sub

    '// Shows the audit history of the record (all records of the table when pId is 0).
    Public Sub Visualize_Audit(pForm As Form, pTable As String, pId As Double, Optional pDataBase As String = "")
        Using lfrm As New Frm_Visualiza_Auditoria(IIf(pDataBase.Trim = "", Clas_Main.Integracao.BD_Falcon, pDataBase), pTable, pId)
            lfrm.ShowDialog(pForm)
        End Using
    End Sub
#End Region

#Region "User columns"
    '// Mode of Set_User_Table_Name for an INSERT's VALUES list.
    Public Const User_Table_Insert As String = "INSERT"

    '// The user columns of a write, comma first: for User_Table_Insert the values of id_usuario, ds_usuario and
    '// data_hora_usuario; otherwise the SET assignments (columns of table alias pAlias when given).
    Public Function Set_User_Table_Name(pMode As String, Optional pAlias As String = "") As String
        Dim lstr_User = "'" & Clas_Main.Set_String_MySql(Clas_Main.Usuario.Nome) & "'"
        If pMode = User_Table_Insert Then Return ", " & Clas_Main.Usuario.Id & ", " & lstr_User & ", CURRENT_TIMESTAMP()"
        Dim lstr_Alias = IIf(pAlias.Trim <> "", "`" & pAlias.Replace("`", "").Trim & "`.", "")
        Return ", " & lstr_Alias & "`id_usuario` = " & Clas_Main.Usuario.Id & ", " & lstr_Alias & "`ds_usuario` = " & lstr_User & ", " & lstr_Alias & "`data_hora_usuario` = CURRENT_TIMESTAMP()"
    End Function
#End Region

#Region "Lookups"
    '// Situation of the consumer unit.
    Public Function Get_Un_Consumer_Situation(pId As Double) As Long
        Return CLng(Clas_MySQL.Get_Scalar("SELECT `id_situacao_un_consumidor` FROM " & Clas_MySQL.Table_Path("un_consumidor") & " WHERE `id` = ?", 0, False, pId))
    End Function

    '// True for a control table of the 'Vida' database: its name ends in "_bd_<BD_Vida>" (Btn_Localiza_Ordem_Bd_Vida).
    Public Function Valid_Table_Life(pTable As String) As Boolean
        Return pTable.Replace("`", "").Trim.ToLower.EndsWith("_bd_" & Clas_Main.Integracao.BD_Vida.ToLower)
    End Function

    '// True when the table name is qualified with the 'Vida' database ("<BD_Vida>.table").
    Public Function Valida_Schema_Life(pTable As String) As Boolean
        Return pTable.Replace("`", "").Trim.ToLower.StartsWith(Clas_Main.Integracao.BD_Vida.ToLower & ".")
    End Function
#End Region

End Module
