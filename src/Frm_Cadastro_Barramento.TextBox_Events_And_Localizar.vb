' Manages keyboard and focus behaviour for the form's text boxes and runs record searches for the
' form. Id boxes accept integer keystrokes only, select their text on focus and store their
' numeric value in idbl_Ctrl_Ids. F3 in a lookup box finds the matching search button by name and
' calls the sub-table search method through CallByName, while F3 in Txt_Id clicks the Localizar
' toolbar button. Impedance boxes take decimal keystrokes and are formatted when focus leaves. The
' shared flag ibln_control_search gates the focus handlers, and Localizar clears it while a search
' fills the fields.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports ADODB
Imports System.Math

Partial Public Class Frm_Cadastro_Barramento
    Inherits System.Windows.Forms.Form

#Region "Declarações"

#End Region

#Region "Eventos"
    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus, _
                Txt_Id_Tipo_Barramento.GotFocus, _
                Txt_Id_Tipo_Tensao.GotFocus, _
                Txt_Id_Tipo_Material_Barramento.GotFocus, _
                Txt_Id_Tipo_Isolacao_Barramento.GotFocus, _
                Txt_Id_Distribuidora.GotFocus, _
                Txt_Id_Subestacao.GotFocus, _
                Txt_Id_Proprietario.GotFocus, _
                Txt_Id_Situacao_Barramento.GotFocus, _
                Txt_Id_Regiao.GotFocus, _
                Txt_Id_Tipo_Classe_Tensao.GotFocus, _
                Txt_Id_Tipo_Instalacao.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
            ' Non-numeric text is stored as 0, so "abc" gives 0 and "15" gives 15.
            Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress, _
                Txt_Id_Tipo_Barramento.KeyPress, _
                Txt_Id_Tipo_Tensao.KeyPress, _
                Txt_Id_Tipo_Material_Barramento.KeyPress, _
                Txt_Id_Tipo_Isolacao_Barramento.KeyPress, _
                Txt_Id_Distribuidora.KeyPress, _
                Txt_Id_Subestacao.KeyPress, _
                Txt_Id_Proprietario.KeyPress, _
                Txt_Id_Situacao_Barramento.KeyPress, _
                Txt_Id_Regiao.KeyPress, _
                Txt_Id_Tipo_Classe_Tensao.KeyPress, _
                Txt_Id_Tipo_Instalacao.KeyPress

        Integer_Only(e.KeyChar)

    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Barramento.KeyDown, _
                Txt_Id_Tipo_Tensao.KeyDown, _
                Txt_Id_Tipo_Material_Barramento.KeyDown, _
                Txt_Id_Tipo_Isolacao_Barramento.KeyDown, _
                Txt_Id_Distribuidora.KeyDown, _
                Txt_Id_Subestacao.KeyDown, _
                Txt_Id_Proprietario.KeyDown, _
                Txt_Id_Situacao_Barramento.KeyDown, _
                Txt_Id_Regiao.KeyDown, _
                Txt_Id_Tipo_Classe_Tensao.KeyDown, _
                Txt_Id_Tipo_Instalacao.KeyDown

        Dim Btn_Search As Button = Nothing

        ' Suppressing the key stops F3 from reaching the text box itself.
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True
            For Each _Each_Control As Button In _
                Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf _Each_Control Is Button Then

                    Btn_Search = _Each_Control

                End If
            Next
            ' The method name comes from a constant and is resolved at run time. If no control
            ' matched, Btn_Search is passed as Nothing.
            CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search, e)
        End If


    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True
            ' Clicking the toolbar button reuses that button's own search handler instead of
            ' calling Localizar directly.
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles _
                Txt_Descricao.GotFocus, _
                Txt_Sigla.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles _
                Txt_Descricao.LostFocus

        If Me.ibln_control_search Then
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub
    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vl_Z_R1.KeyPress, _
                Txt_Vl_Z_X1.KeyPress, _
                Txt_Vl_Z_R0.KeyPress, _
                Txt_Vl_Z_X0.KeyPress

        Decimal_Only(sender, e)

    End Sub
    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Z_R1.LostFocus, _
                Txt_Vl_Z_X1.LostFocus, _
                Txt_Vl_Z_R0.LostFocus, _
                Txt_Vl_Z_X0.LostFocus

        If ibln_control_search Then

            Mod_Head.Format_Number_Tag(sender)

        End If

    End Sub
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As System.EventArgs) Handles _
                Txt_Vl_Z_R1.GotFocus, _
                Txt_Vl_Z_X1.GotFocus, _
                Txt_Vl_Z_R0.GotFocus, _
                Txt_Vl_Z_X0.GotFocus

        If ibln_control_search Then
            ' Text that IsNumeric accepts is converted to a Double and written back, so the box
            ' holds a plain number while it is edited. Anything else becomes 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If

    End Sub
#End Region

#Region "Rotinas"
    ''' <summary>
    ''' Searches the view when istr_View_Name is non-blank and the table otherwise, passing the
    ''' owner criterion and navigation type. A result of 1 stores the loaded id. A result of 0
    ''' resets Txt_Id to 0 and refocuses it. A result of -1 skips the toolbar refresh.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Retorno As Integer = -1

        ' Focus changes and field updates made by the search run while the flag is off, so the
        ' focus handlers ignore them. This includes the Txt_Id.Focus call below.
        Me.ibln_control_search = False

        Retorno = Mod_Query.Search(Me, _
                                    ICtrl_Fields_Control_Search, _
                                    IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), _
                                    Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        If Retorno > -1 Then
            If Retorno = 1 Then
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf Retorno = 0 Then
                If Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' When an owner criterion is set, Txt_Id is disabled after every search, whatever the
        ' result.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If
        ' The flag is restored last, so user-driven focus handling resumes only after all
        ' programmatic changes are done.
        Me.ibln_control_search = True

    End Sub
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        Dim _Id As Double = Id
        Dim _Table_Name As String = Table_Name
        Dim Ctrl_Fields_Control_Search_Sub_Tables() As Control

        ' Backticks are stripped from the name only when looking up the sub-table's controls. The
        ' search below still receives the original name.
        Ctrl_Fields_Control_Search_Sub_Tables = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, "")

        Mod_Query.Search_Sub_Table_Default(_Id, _Table_Name, Ctrl_Fields_Control_Search_Sub_Tables, "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)

    End Sub
#End Region

End Class
