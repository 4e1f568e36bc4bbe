' Handles the text boxes of a reactive compensator equipment registration form and keeps related
' fields in step as the user types and moves between boxes. Each sub-table ID box runs a lookup
' when focus leaves it holding a changed positive number, clears its related fields when it holds
' zero or text that is not a number, and on F3 opens a search through its matching button; the
' main Txt_Id reloads the whole record through Localizar. Most handlers do nothing while
' ibln_control_search is False, and Localizar keeps it False while it loads, so text set by the
' load does not start further lookups. idbl_Ctrl_Ids is shared by the ID boxes: GotFocus records a
' box's value on entry and LostFocus compares against it to skip repeating a search for an
' unchanged ID. The description and the phase count are derived from other fields whenever those
' fields change outside a load.
Imports Falcon_Sup
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Patrimony

Partial Public Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

#Region "Events Slave"

#Region "Corporate Controls"

#Region "Show Me Search"

#Region "Events Clicks"

    ''' <summary>
    ''' IMPORTANTE!: Qdo Alterar este rotina, é altera também as
    ''' demais com a mesma finalidade, nos outros forms
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Un_Compensador_Reativo.LostFocus,
                                                                                                          Txt_Id_Tipo_Compensador_Reativo.LostFocus,
                                                                                                          Txt_Id_Posicao_Eq_Compensador_Reativo.LostFocus,
                                                                                                          Txt_Id_Situacao_Eq_Compensador_Reativo.LostFocus,
                                                                                                          Txt_Id_Tipo_Classe_Tensao.LostFocus,
                                                                                                          Txt_Id_Tipo_Capacidade_Elo_Fusivel.LostFocus,
                                                                                                          Txt_Id_Tipo_Potencia_Reativa.LostFocus,
                                                                                                          Txt_Id_Tipo_Tensao.LostFocus,
                                                                                                          Txt_Id_Tipo_Fase_Conexao.LostFocus,
                                                                                                          Txt_Id_Conjunto_Eletrico.LostFocus,
                                                                                                          Txt_Id_Fabricante.LostFocus,
                                                                                                          Txt_Id_Alimentador.LostFocus,
                                                                                                          Txt_Id_Proprietario.LostFocus,
                                                                                                          Txt_Id_Subestacao.LostFocus,
                                                                                                          Txt_Id_Distribuidora.LostFocus,
                                                                                                          Txt_Id_Tipo_Eq_Compensador_Reativo.LostFocus,
                                                                                                          Txt_Id_Tipo_Instalacao.LostFocus,
                                                                                                          Txt_Id_Tipo_Controle.LostFocus,
                                                                                                          Txt_Id_Material_Almox.LostFocus,
                                                                                                          Txt_Id_Regiao.LostFocus
        ' Skipped while Localizar is filling the form, so IDs written by the load do not start a
        ' second lookup.
        If (ibln_control_search) Then
            ' Text that is not a number counts as 0, so a blank box or letters take the Else
            ' branch; "12" gives 12 and goes on to the lookup.
            If (Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0) Then
                ' idbl_Ctrl_Ids holds the value this box had when it got focus; entering a box
                ' with 12 and leaving it with 12 runs no query.
                If (idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text)) Then
                    ' The box's own name picks the set of control fields that
                    ' Get_Control_Fields_Sub_Tables builds for the lookup, so one handler serves
                    ' every sub-table box.
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, True, False, sender.Name), "", "")
                End If
            Else
                ' A zero, negative or non-numeric ID means no related record, so the fields tied
                ' to this box are cleared through Fields_Clear.
                Fields_Clear(Me, sender)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Quando faz a pesquisa por um número o foco vai pra este Txt_Id vai,
    ''' tem que renovar os parametros padroes dele p/ nao perder funcionalidades
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Same guard as the sub-table boxes: a programmatic write to Txt_Id during a load must not
        ' call Localizar again.
        If (ibln_control_search) Then
            ' Non-numeric text counts as 0 here as well, so only a positive ID reloads the record.
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                ' Compared with the value captured on entry; after a single-row load Localizar
                ' stores the loaded ID in idbl_Ctrl_Ids, so leaving the box again without editing
                ' does not reload.
                If (Not (idbl_Ctrl_Ids = Convert.ToDouble(sender.text))) Then
                    Localizar(Convert.ToDouble(sender.Text))
                End If
            ElseIf (sender.Text.ToString.Trim.Length = 0) Then
                ' A blank box is reset to "0" so it holds a number; zero, negative or non-numeric
                ' text that is not blank is left as typed.
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' nos campos inteiros tem que has trocar o AND qdo for Txt_Id por OR nele
    ''' nestes temos que colcoar a variavel sender, ao inves do valor.text
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus,
                                                                                            Txt_Id_Un_Compensador_Reativo.GotFocus,
                                                                                            Txt_Id_Tipo_Compensador_Reativo.GotFocus,
                                                                                            Txt_Id_Posicao_Eq_Compensador_Reativo.GotFocus,
                                                                                            Txt_Id_Situacao_Eq_Compensador_Reativo.GotFocus,
                                                                                            Txt_Id_Tipo_Classe_Tensao.GotFocus,
                                                                                            Txt_Id_Tipo_Capacidade_Elo_Fusivel.GotFocus,
                                                                                            Txt_Id_Tipo_Potencia_Reativa.GotFocus,
                                                                                            Txt_Id_Tipo_Tensao.GotFocus,
                                                                                            Txt_Id_Tipo_Fase_Conexao.GotFocus,
                                                                                            Txt_Id_Conjunto_Eletrico.GotFocus,
                                                                                            Txt_Id_Fabricante.GotFocus,
                                                                                            Txt_Id_Alimentador.GotFocus,
                                                                                            Txt_Id_Proprietario.GotFocus,
                                                                                            Txt_Id_Subestacao.GotFocus,
                                                                                            Txt_Id_Distribuidora.GotFocus,
                                                                                            Txt_Id_Tipo_Eq_Compensador_Reativo.GotFocus,
                                                                                            Txt_Id_Tipo_Instalacao.GotFocus,
                                                                                            Txt_Id_Tipo_Controle.GotFocus,
                                                                                            Txt_Id_Material_Almox.GotFocus,
                                                                                            Txt_Id_Regiao.GotFocus
        ' Runs for the main ID box and every sub-table ID box; only one box has focus at a time,
        ' so the single idbl_Ctrl_Ids field is enough for all of them.
        If (ibln_control_search) Then
            ' Selecting the whole text lets a new ID typed by the user replace the old one.
            sender.SelectAll()

            ' Stores the entry value for the LostFocus comparison; non-numeric text is stored as
            ' 0, so leaving such a box with a positive number always counts as a change.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If
    End Sub

#End Region

#Region "Events KeyPress"

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress,
                                                                                                                   Txt_Id_Un_Compensador_Reativo.KeyPress,
                                                                                                                   Txt_Id_Tipo_Compensador_Reativo.KeyPress,
                                                                                                                   Txt_Id_Posicao_Eq_Compensador_Reativo.KeyPress,
                                                                                                                   Txt_Id_Situacao_Eq_Compensador_Reativo.KeyPress,
                                                                                                                   Txt_Qt_Fases.KeyPress,
                                                                                                                   Txt_Id_Tipo_Classe_Tensao.KeyPress,
                                                                                                                   Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyPress,
                                                                                                                   Txt_Id_Tipo_Potencia_Reativa.KeyPress,
                                                                                                                   Txt_Id_Tipo_Tensao.KeyPress,
                                                                                                                   Txt_Id_Tipo_Fase_Conexao.KeyPress,
                                                                                                                   Txt_Id_Conjunto_Eletrico.KeyPress,
                                                                                                                   Txt_Id_Fabricante.KeyPress,
                                                                                                                   Txt_Id_Alimentador.KeyPress,
                                                                                                                   Txt_Id_Proprietario.KeyPress,
                                                                                                                   Txt_Id_Subestacao.KeyPress,
                                                                                                                   Txt_Id_Distribuidora.KeyPress,
                                                                                                                   Txt_Id_Tipo_Eq_Compensador_Reativo.KeyPress,
                                                                                                                   Txt_Id_Tipo_Instalacao.KeyPress,
                                                                                                                   Txt_Id_Tipo_Controle.KeyPress,
                                                                                                                   Txt_Id_Material_Almox.KeyPress,
                                                                                                                   Txt_Id_Regiao.KeyPress
        ' Integer_Only decides from the key character alone; Txt_Qt_Fases shares this filter with
        ' the ID boxes, and no ibln_control_search check is made.
        Integer_Only(e.KeyChar)

    End Sub

#End Region

#Region "Events KeyDown"

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Un_Compensador_Reativo.KeyDown,
                                                                                                                        Txt_Id_Tipo_Compensador_Reativo.KeyDown,
                                                                                                                        Txt_Id_Posicao_Eq_Compensador_Reativo.KeyDown,
                                                                                                                        Txt_Id_Situacao_Eq_Compensador_Reativo.KeyDown,
                                                                                                                        Txt_Id_Tipo_Classe_Tensao.KeyDown,
                                                                                                                        Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyDown,
                                                                                                                        Txt_Id_Tipo_Potencia_Reativa.KeyDown,
                                                                                                                        Txt_Id_Tipo_Tensao.KeyDown,
                                                                                                                        Txt_Id_Tipo_Fase_Conexao.KeyDown,
                                                                                                                        Txt_Id_Conjunto_Eletrico.KeyDown,
                                                                                                                        Txt_Id_Fabricante.KeyDown,
                                                                                                                        Txt_Id_Alimentador.KeyDown,
                                                                                                                        Txt_Id_Proprietario.KeyDown,
                                                                                                                        Txt_Id_Subestacao.KeyDown,
                                                                                                                        Txt_Id_Distribuidora.KeyDown,
                                                                                                                        Txt_Id_Tipo_Eq_Compensador_Reativo.KeyDown,
                                                                                                                        Txt_Id_Tipo_Instalacao.KeyDown,
                                                                                                                        Txt_Id_Tipo_Controle.KeyDown,
                                                                                                                        Txt_Id_Material_Almox.KeyDown,
                                                                                                                        Txt_Id_Regiao.KeyDown
        ' Stays Nothing if no matching button is found, and is passed on in that state.
        Dim Botao As Button = Nothing

        Select Case e.KeyCode
            Case Keys.F3
                ' Stops the F3 key from going on to the KeyPress filters.
                e.SuppressKeyPress = True
                ' The button's name comes from the box's name with CO_TextBox_Id replaced by
                ' CO_Button_Search; the True argument also searches nested containers, and if
                ' several controls match, the last one found is used.
                For Each Btn_Encontrado As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                    If (TypeOf (Btn_Encontrado) Is Button) Then
                        Botao = Btn_Encontrado
                    End If

                Next

                ' Calls the method named by CO_Method_Button_Search_Sub_Tables by late binding,
                ' with the found button as sender, so F3 acts like clicking that box's search
                ' button.
                CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Botao, e)

        End Select

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        Select Case e.KeyCode
            Case Keys.F3
                e.SuppressKeyPress = True
                ' PerformClick raises the toolbar Localizar button's Click, so F3 in the main ID
                ' box runs the same code as a toolbar search.
                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            Case Else
        End Select

    End Sub

#End Region

#Region "Events TextChanged"

    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        If (ibln_control_search) Then
            ' Fills the phase count from the connection phase type; during a load this handler is
            ' skipped, so Localizar calls Self_Number_Phases itself after a single-row result.
            Call Self_Number_Phases()
        End If
    End Sub

    Private Sub Other_Fields_Description_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Compensador_Reativo.TextChanged,
                                                                                                                  Txt_Id_Tipo_Capacidade_Elo_Fusivel.TextChanged,
                                                                                                                  Txt_Id_Tipo_Potencia_Reativa.TextChanged,
                                                                                                                  Txt_Nr_Serie.TextChanged
        If (ibln_control_search) Then
            ' Self_Description reads the Ds description boxes and the serial number, not the ID
            ' boxes that raise this event, and changes the description only when all four sources
            ' are filled.
            Self_Description()
        End If
    End Sub


#End Region

#Region "Events GotFocus"

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus,
                                                                                                   Txt_Qt_Fases.GotFocus,
                                                                                                   Txt_Nr_Serie.GotFocus,
                                                                                                   Txt_Modelo.GotFocus
        If (ibln_control_search) Then
            ' Selecting the whole text lets typing replace the field's contents.
            sender.SelectAll()
        End If
    End Sub


#End Region

#Region "Events LostFocus"

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If (ibln_control_search) Then
            ' Get_First_ToUpper reshapes the description's letter case when focus leaves; skipped
            ' during a load so loaded text is kept as stored.
            sender.Text = Get_First_ToUpper(sender.text.ToString(), False)
        End If
    End Sub

#End Region

#Region "Events Numerics"

    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vl_Tipo_Potencia_Reativa.KeyPress,
                                                                                                                                 Txt_Vl_Tipo_Tensao.KeyPress,
                                                                                                                                 Txt_Tempo_Religamento.KeyPress,
                                                                                                                                 Txt_Vl_Tipo_Classe_Tensao.KeyPress
        ' Filtering depends on the box itself as well as the key, with the limits 19 and 2 passed
        ' as given; no ibln_control_search check is made.
        Decimal_Only(sender, e, 19, 2)
    End Sub

    ''' <summary>
    ''' coloca o separador e casos decimais na perda de foco da um dos campos acima..
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Tipo_Potencia_Reativa.LostFocus,
                                                                                                                 Txt_Vl_Tipo_Tensao.LostFocus,
                                                                                                                 Txt_Tempo_Religamento.LostFocus,
                                                                                                                 Txt_Vl_Tipo_Classe_Tensao.LostFocus
        If (ibln_control_search) Then
            ' Formats the value for display on leave; Other_Fields_Numeric_GotFocus undoes this on
            ' entry, so editing always starts from a plain number.
            Call Format_Number_Tag(sender)
        End If
    End Sub

    ''' <summary>
    ''' Retira o separador e casos decimais no gotfocus, tem que trocar o sender.text por .tag, caso haja
    ''' separador no numérico...
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Tipo_Potencia_Reativa.GotFocus,
                                                                                                            Txt_Vl_Tipo_Tensao.GotFocus,
                                                                                                            Txt_Tempo_Religamento.GotFocus,
                                                                                                            Txt_Vl_Tipo_Classe_Tensao.GotFocus
        If (ibln_control_search) Then
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.text), sender.text, 0))
            ' Selecting after the rewrite covers the plain number that was just written.
            sender.SelectAll()
        End If
    End Sub

#End Region

#End Region

#End Region

#Region "Events Comboboxs"

#End Region

#Region "Events Others"

    Private Sub Txt_Id_Regiao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Regiao.TextChanged
        If (ibln_control_search) Then
            With sender
                If (IsNumeric(.Text)) Then
                    ' Runs on every text change, not on leave, so typing "12" fires for "1" and
                    ' again for "12", each setting the install type for that region.
                    If (CDbl(.Text) > 0) Then
                        ' The region's rule sets the install type ID for this table; the region ID
                        ' is converted with CDbl only after IsNumeric has passed.
                        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_Table_Name, CDbl(.Text))
                        ' Writing Txt_Id_Tipo_Instalacao.Text does not fire its LostFocus lookup,
                        ' so its related fields are filled here by Fill_Fields_Value_Default with
                        ' the same field set the box's own lookup would use.
                        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name), Nothing, "")
                    End If
                End If
            End With
        End If
    End Sub

#End Region

#End Region

#Region "Methods Slave"

#Region "Corporate Controls"

#Region "Methods Tools Bar"

    ''' <summary>
    ''' ESTE MÉTODO DEVE SER CHAMADO DO FORM MAE, COLOCANDO PRIMEIRO ESTE FORM A ABRIR!!!!
    ''' </summary>
    ''' <remarks></remarks>

    Public Overloads Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' -1 marks "no result"; any negative value from Search skips every post-load step below.
        Dim RowsAffected As Integer = -1

        ' Turns off the handlers guarded by this flag while Search writes into the form's boxes;
        ' reset to True at the end.
        ibln_control_search = False

        ' Searches the view when istr_View_Name is not blank, otherwise the table;
        ' istr_Criterion_Owner and Navigate_Type go along to Search unchanged.
        RowsAffected = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If (RowsAffected > -1) Then
            ' One row loaded: store the loaded ID so the next Txt_Id leave does not reload it, and
            ' derive the phase count that the suppressed TextChanged handler would have set.
            If (RowsAffected = 1) Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                Self_Number_Phases()
            ElseIf (RowsAffected = 0) Then
                If (Txt_Id.Enabled) Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' Toolbar buttons are reset for any non-negative result, whether zero, one or more
            ' rows.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' When an owner criterion is set, the ID box is locked so the user cannot move to another
        ' record.
        If (istr_Criterion_Owner.Trim.Length > 0) Then
            Txt_Id.Enabled = False
        End If

        ' Turns the handlers back on.
        ibln_control_search = True

    End Sub

    ''' <summary>
    ''' FAZ A PESQUISA PELO id DO SUB_TABELE
    ''' </summary>
    ''' <param name="Id"></param>
    ''' <remarks></remarks>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' For a table outside the warehouse schema, backticks are stripped to build the control
        ' name; "`Tipo_Tensao`" becomes "Txt_Id_Tipo_Tensao", the name of that sub-table's ID box.
        If Not (Valid_Schema_Warehouse(Table_Name)) Then
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), False, "", True, True, True, False, "Txt_Id_" & Table_Name.Replace("`", "")), "", CO_Navigate_Broad, "", "", Me)
        Else
            ' Warehouse tables drop their BD_Almox database prefix and use the warehouse field
            ' set, with the database name passed separately and Nothing in place of the form.
            Table_Name = Table_Name.Replace(Clas_Main.Integracao.BD_Almox & ".", "")
            Search_Sub_Table_Default(Id, Table_Name, ICtrl_Warehouse_Fields_Control_Search, "", CO_Navigate_Broad, Clas_Main.Integracao.BD_Almox, "", Nothing)
        End If

    End Sub

#End Region

#Region "Methods Others"

    Private Sub Self_Description()
        ' All four sources must be non-blank; if any is blank, the current description is left
        ' unchanged.
        If (Txt_Ds_Tipo_Compensador_Reativo.Text.Trim.Length > 0 AndAlso
            Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Text.Trim.Length > 0 AndAlso
            Txt_Ds_Tipo_Potencia_Reativa.Text.Trim.Length > 0 AndAlso
            Txt_Nr_Serie.Text.Trim.Length > 0) Then

            ' Output order differs from the check order: type, power, fuse capacity, then serial,
            ' so "A", "B", "C" and serial "123" give "A - B - C - Nr.:123" with type A, power B,
            ' fuse C.
            Txt_Descricao.Text = (Txt_Ds_Tipo_Compensador_Reativo.Text & " - " &
                                  Txt_Ds_Tipo_Potencia_Reativa.Text & " - " &
                                  Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Text & " - " & "Nr.:" &
                                  Txt_Nr_Serie.Text)
        End If
    End Sub

    Private Sub Self_Number_Phases()
        ' Runs only when the connection phase type is a positive number; non-numeric text counts
        ' as 0.
        If (IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0) Then
            ' A count that is already numeric, typed or loaded, is kept; only a blank or
            ' non-numeric count is filled from Get_Number_Phases.
            If (Not (IsNumeric(Txt_Qt_Fases.Text))) Then
                Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
            End If
        End If
    End Sub

    ''' <summary>
    '''SETA O CAMPO COMO PADRÃO DO MCPSE
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Btn_Refresh_Mcpse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' Uses the view when istr_View_Name is not blank, otherwise the table, the same choice
        ' Localizar makes; this runs whatever the ibln_control_search flag is.
        Set_Field_Mcpse(Me, IIf(istr_View_Name.Trim.Length > 0, istr_View_Name, istr_Table_Name))
    End Sub

#End Region

#End Region

#End Region

End Class
