' Handles input and lookup events on a registration form with one main ID box, two sub-table ID
' boxes, numeric value boxes and three coordinate pairs. The flag ibln_control_search is shared by
' almost every handler: Localizar clears it while loading a record, so the text changes that load
' makes trigger no further searches or formatting. idbl_Ctrl_Ids holds an ID's value from
' GotFocus, and LostFocus searches only when the typed ID differs from it. The capture buttons
' store a target and seed coordinates, then hand this form to a plotting method on an owner form.
' Capture_NoX_NoY later writes the captured pair back into the matching boxes.
Imports ADODB
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Ponto_Notavel_Protecoes
    Inherits System.Windows.Forms.Form

#Region "Events"


    ''' <summary>
    ''' Opens the sub-table registration form that belongs to the clicked button. It finds the
    ''' paired ID box by swapping the button prefix in the sender's name for the ID-box prefix, and
    ''' searches nested containers. If the box holds text that is not a number, Id is 0.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Btn_Cadastro_Pn_Estruturas.Click, _
        Btn_Cadastro_Pn_Estrutura_Protecao.Click

        Dim Call_Forms As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim Txt_Id As TextBox = Nothing
        Dim Ctrl() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

        ' If several controls match, the last one found wins.
        For Each item As TextBox In Ctrl
            If TypeOf (item) Is TextBox Then
                Txt_Id = item
            End If
        Next

        Call_Forms.Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        Call_Form(Me, sender, Call_Forms)
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Btn_Reg_Pri_Pn_Estruturas.Click, _
        Btn_Reg_Ant_Pn_Estruturas.Click, _
        Btn_Reg_Prox_Pn_Estruturas.Click, _
        Btn_Reg_Ult_Pn_Estruturas.Click, _
        Btn_Reg_Ult_Pn_Estrutura_Protecao.Click, _
        Btn_Reg_Pri_Pn_Estrutura_Protecao.Click, _
        Btn_Reg_Prox_Pn_Estrutura_Protecao.Click, _
        Btn_Reg_Ant_Pn_Estrutura_Protecao.Click

        ' Moves through sub-table records. When the button belongs to the protection-structure
        ' table, the symbology file box is then refreshed from the ID that navigation just loaded.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), _
                            Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "", Nothing)

        If Normalize_Table_Name_Special(sender.name.ToString).ToLower = CO_Table_Pn_Estrutura_Protecao Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Notable_Point_Protected(IIf(IsNumeric(Txt_Id_Pn_Estrutura_Protecao.Text), Txt_Id_Pn_Estrutura_Protecao.Text, 0))
        End If

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Txt_Id_Pn_Estruturas.LostFocus, _
        Txt_Id_Pn_Estrutura_Protecao.LostFocus


        ' This is skipped while Localizar is loading a record, so filling in the ID by code does
        ' not start a second search.
        If (ibln_control_search = True) Then
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' The value is compared with the one saved at GotFocus. For example, if the box
                ' gets focus showing 12 and loses it still showing 12, no search runs; if it loses
                ' focus showing 15, a search runs.
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.Text) Then
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), _
                                               Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "")

                End If

                ' The symbology file is refreshed for any positive ID, even when the ID did not
                ' change and no search ran.
                If Normalize_Table_Name(sender.name.ToString).ToLower = CO_Table_Pn_Estrutura_Protecao Then
                    Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Notable_Point_Protected(IIf(IsNumeric(Txt_Id_Pn_Estrutura_Protecao.Text), Txt_Id_Pn_Estrutura_Protecao.Text, 0))
                End If

            End If

        End If

    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then
            ' Non-numeric text counts as 0 and skips the search. Only a blank box is reset to "0";
            ' other non-numeric text is left as it is.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then

                   Localizar(Convert.ToDouble(sender.Text), "")

                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Txt_Id.GotFocus, _
        Txt_Id_pn_estruturas.GotFocus, _
        Txt_Id_pn_estrutura_protecao.GotFocus

        If ibln_control_search = True Then
            sender.SelectAll()
            ' Saves the ID shown on entry; the LostFocus handlers compare against this value.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        Txt_Id.KeyPress, _
        Txt_Id_pn_estruturas.KeyPress, _
        Txt_Id_pn_estrutura_protecao.KeyPress

        Integer_Only(e.KeyChar)

    End Sub


    ''' <summary>
    ''' Pressing F3 in a sub-table ID box finds the matching search button by name. It then calls
    ''' the search handler through late binding, with that button as the sender.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _
     Txt_Id_Pn_Estruturas.KeyDown, _
     Txt_Id_Pn_Estrutura_Protecao.KeyDown

        Dim Btn_Search As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            ' Stops the F3 keystroke from reaching the text box itself.
            e.SuppressKeyPress = True

            Dim CtrL() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            For Each item As Button In CtrL
                If TypeOf (item) Is Button Then
                    Btn_Search = item
                End If
            Next

            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search, e)

        End If

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' In the main ID box, F3 does the same as clicking the toolbar's search button.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        [Txt_Vl_R_Aterramento].GotFocus, _
        [Txt_Vl_R_Solo].GotFocus, _
        [Txt_T_Fixar].GotFocus, _
        [Txt_D_Fixar].GotFocus, _
        [Txt_T_Angulo].GotFocus, _
        [Txt_D_Angulo].GotFocus

        If ibln_control_search = True Then
            ' Replaces the displayed text with its plain numeric value before editing; text that
            ' is not a number becomes 0. Only these six boxes get this treatment on focus.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If

    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles _
        [Txt_Vl_R_Aterramento].KeyPress, _
        [Txt_Vl_R_Solo].KeyPress, _
        [Txt_T_Noy].KeyPress, _
        [Txt_T_Nox].KeyPress, _
        [Txt_D_Noy].KeyPress, _
        [Txt_D_Nox].KeyPress, _
        [Txt_R_Noy].KeyPress, _
        [Txt_R_Nox].KeyPress

        Decimal_Only(sender, e)

    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
        [Txt_Vl_R_Aterramento].LostFocus, _
        [Txt_Vl_R_Solo].LostFocus, _
        [Txt_T_Noy].LostFocus, _
        [Txt_T_Nox].LostFocus, _
        [Txt_D_Noy].LostFocus, _
        [Txt_D_Nox].LostFocus, _
        [Txt_R_Noy].LostFocus, _
        [Txt_R_Nox].LostFocus

        If ibln_control_search = True Then
            ' Formats the value again when leaving the box, but not during a record load.
            Format_Number_Tag(sender)
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V replaces the whole box with the clipboard text, but only when that text is numeric.
    ''' Ctrl+C copies the whole box if it is not empty. e.Modifiers must be exactly Control, so
    ''' Ctrl+Shift combinations are ignored.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _
        [Txt_T_Noy].KeyDown, _
        [Txt_T_Nox].KeyDown, _
        [Txt_D_Noy].KeyDown, _
        [Txt_D_Nox].KeyDown, _
        [Txt_R_Noy].KeyDown, _
        [Txt_R_Nox].KeyDown


        Dim Str_Nvlr As String = String.Empty

        If e.Modifiers = Keys.Control Then

            If e.KeyCode = Keys.V Then
                If Clipboard.ContainsText = True Then
                    Str_Nvlr = Clipboard.GetText()
                    If IsNumeric(Str_Nvlr) Then
                        sender.Text = Str_Nvlr
                    End If
                End If
            Else
                If e.KeyCode = Keys.C AndAlso sender.Text.ToString.Length > 0 Then
                    Clipboard.SetText(sender.Text)
                End If
            End If

        End If

    End Sub

    Private Sub Txt_Id_Pn_Estrutura_Protecao_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
            Txt_Id_Pn_Estrutura_Protecao.TextChanged

        If ibln_control_search Then
            ' Builds a label from the main ID and both sub-table abbreviations, trimmed. For
            ' example, ID 7 with "AB" and "CD" gives "ID: 7-AB-CD".
            Txt_Texto.Text = "ID: " & Txt_Id.Text & "-" & Txt_Sg_Pn_Estruturas.Text.Trim() & "-" & Txt_Sg_Pn_Estrutura_Protecao.Text.Trim()
        End If

        If ibln_control_search Then
            Txt_Texto.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Loads the main record with the given ID. It searches the view when istr_View_Name is set,
    ''' otherwise the table. Handlers are held off with ibln_control_search for the whole call.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Id_Ctrl As Integer = -1

        ibln_control_search = False

        Id_Ctrl = Search(Me, ICtrl_Fields_Control_Search, _
                         IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                         Id, _
                         istr_Criterion_Owner, _
                         Navigate_Type, _
                         "", _
                         False)

        ' Results below 0 skip the steps that follow. A result of 1 syncs idbl_Ctrl_Ids with the
        ' loaded ID. A result of 0 resets the ID box to 0 and returns focus to it, if the box is
        ' enabled.
        If Id_Ctrl > -1 Then

            If Id_Ctrl = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf Id_Ctrl = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Once an owner criterion is set, the main ID box stays locked, so the user cannot search
        ' outside it.
        If istr_Criterion_Owner.Trim.Length > 0 Then


            Txt_Id.Enabled = False
        End If

        ' Turns the event handlers back on after the load, including when the search result was
        ' below 0.
        ibln_control_search = True

    End Sub
    ''' <summary>
    ''' Loads a sub-table record by ID. Backticks are removed from the table name only when looking
    ''' up the form fields. The raw name is passed to the search and used in the symbology
    ''' comparison.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Dim Par_Id As Double = Id
        Dim Par_Table_Name As String = Table_Name
        Search_Sub_Table_Default(Par_Id, Par_Table_Name, Get_Control_Fields_Sub_Tables(Me, _
                                 Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), String.Empty, CO_Navigate_Broad, "", "", Nothing)

        If Table_Name.ToLower = CO_Table_Pn_Estrutura_Protecao Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Notable_Point_Protected(IIf(IsNumeric(Txt_Id_Pn_Estrutura_Protecao.Text), Txt_Id_Pn_Estrutura_Protecao.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Starts a coordinate capture for the real, drawing or text pair, depending on which button
    ''' was clicked.
    ''' </summary>
    Private Sub Btn_No_Capture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Btn_No_Real.Click, _
        Btn_No_Texto.Click, _
        Btn_No_Desenho.Click

        ' Remembers the clicked button so that Capture_NoX_NoY knows which pair of boxes to fill.
        Captura_Button_Owner = CType(sender, Button)
        Captura_Camada = Layer_Index.Layer_Ponto_Notavel
        Call_Method = CO_Method_Call_Search_Ponto_Cartesiano


        ' Seeds the capture with the current values of the chosen pair; any box that is not
        ' numeric gives 0.
        If Captura_Button_Owner.Name = Btn_No_Real.Name Then
            Captura_NoX = IIf(IsNumeric(Txt_R_Nox.Text), Txt_R_Nox.Text(), 0)
            Captura_NoY = IIf(IsNumeric(Txt_R_Noy.Text), Txt_R_Noy.Text(), 0)
        ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
            Captura_NoX = IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text(), 0)
            Captura_NoY = IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text(), 0)
        ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
            Captura_NoX = IIf(IsNumeric(Txt_T_Nox.Text), Txt_T_Nox.Text(), 0)
            Captura_NoY = IIf(IsNumeric(Txt_T_Noy.Text), Txt_T_Noy.Text(), 0)
        End If

        If Not IsNothing(Owner) Then
            ' Calls the plotting method on the owner when the owner is the manager form, otherwise
            ' on the owner's owner, and passes this form along. Without an owner, nothing is
            ' plotted.
            CallByName(If(Owner.Name = CO_Form_Manager, Owner, Owner.Owner), CO_Method_Call_Plotting, CallType.Method, Me)
        End If

    End Sub

    ''' <summary>
    ''' Copies Captura_NoX and Captura_NoY into the pair chosen by the last capture button, then
    ''' formats both boxes. It does nothing if no capture button has been clicked yet.
    ''' </summary>
    Public Sub Capture_NoX_NoY()

        If Not Captura_Button_Owner Is Nothing Then


            If Captura_Button_Owner.Name = Btn_No_Real.Name Then
                Txt_R_Nox.Text() = Captura_NoX
                Txt_R_Noy.Text() = Captura_NoY
                Format_Number_Tag(Txt_R_Nox)
                Format_Number_Tag(Txt_R_Noy)
            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                Txt_D_Nox.Text() = Captura_NoX
                Txt_D_Noy.Text() = Captura_NoY
                Format_Number_Tag(Txt_D_Nox)
                Format_Number_Tag(Txt_D_Noy)
            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
                Txt_T_Nox.Text() = Captura_NoX
                Txt_T_Noy.Text() = Captura_NoY
                Format_Number_Tag(Txt_T_Nox)
                Format_Number_Tag(Txt_T_Noy)
            End If

        End If

    End Sub

#End Region
End Class
