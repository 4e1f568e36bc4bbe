' Loads regulator-unit records into the form by id and fills map-node coordinates, either from a
' registered notable point or by asking the owning window to capture a point. Localizar runs the
' main search and then derives the phase count and description, while Localizar_Sub_Tabelas loads
' one linked lookup table. The four node buttons share Execute_Capture, which stores the clicked
' button, layer and current coordinates in the shared Captura_ fields before calling Owner's
' plotting method. Capture_NoX_NoY reads those same fields back to decide which text boxes to
' fill, and does nothing while Captura_Button_Owner is Nothing.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Sys
Imports Falcon_Dic.Mod_Query

Partial Public Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the phase count only when a positive connection-phase type id is present and the count
    ''' box is not already numeric, so a count typed by the user is kept; non-numeric type text
    ''' counts as 0 and skips the lookup.
    ''' </summary>
    Private Sub Self_Number_Phases()
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then

            If Not IsNumeric(Txt_Qt_Fases.Text) Then
                Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
            End If

        End If
    End Sub

    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        Dim x As Integer = -1
        ' Held False for the whole Search call and set back to True at the end, whatever Search
        ' returns.
        ibln_control_search = False

        ' Searches the view when one is named, otherwise the base table; the result drives the
        ' branches below, and -1 also skips the toolbar button update.
        x = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), _
                       Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If x > -1 Then

            ' Result 1 caches the loaded id, with non-numeric text stored as 0, and derives the
            ' dependent fields; result 0 resets an editable id box to 0 and puts focus there.
            If x = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                Self_Number_Phases()
                Self_Description()
            ElseIf x = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' With an owner criterion the id box is locked after every search, including one that
        ' found nothing.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
        ibln_ctrl_new = False

    End Sub

    ''' <summary>
    ''' Backticks are removed only for the control-field lookup; the raw name goes to the search and
    ''' to the comparison below.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), _
                                 "", CO_Navigate_Broad, "", "", Nothing)

        ' Only Table_Name is lowercased, so the symbology refresh happens only if
        ' CO_Table_Tipo_Unidade is itself lowercase.
        If Table_Name.ToLower = CO_Table_Tipo_Unidade Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Regulator(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If

    End Sub

    Private Sub Execute_Capture(ByVal Btn_Action As Button)

        Dim darr_nox_noy As Double() = Nothing

        ' Runs whenever the source coordinates are both zero or non-numeric and notable point 1 is
        ' positive, whichever button was pressed. For example, clicking the text button with empty
        ' source coordinates and point 1 set to 12 fills the source node from point 12 and starts
        ' no capture.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) = 0 _
        AndAlso IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) = 0 _
        AndAlso IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0) > 0 Then

            darr_nox_noy = Get_NoX_NoY_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0))

            ' Element 0 of the returned array is X and element 1 is Y.
            Txt_F_Nox.Text = darr_nox_noy(0)
            Txt_F_Noy.Text = darr_nox_noy(1)

            Format_Number_Tag(Txt_F_Nox)
            Format_Number_Tag(Txt_F_Noy)

            ' Once its coordinates are filled, the point id is made read-only and greyed so it
            ' cannot drift from them.
            Txt_Id_Ponto_Notavel_1.ReadOnly = True
            Txt_Id_Ponto_Notavel_1.BackColor = Color.FromName("ButtonFace")

            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, _
                  Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), _
                  Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")

            ' The position text is converted implicitly to Integer when it is passed in.
            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_1.Text, Txt_Posicao_1.Text)

        ElseIf IIf(IsNumeric(Txt_C_Nox.Text), Txt_C_Nox.Text, 0) = 0 _
        AndAlso IIf(IsNumeric(Txt_C_Noy.Text), Txt_C_Noy.Text, 0) = 0 _
        AndAlso IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0) > 0 Then

            darr_nox_noy = Get_NoX_NoY_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0))

            Txt_C_Nox.Text = darr_nox_noy(0)
            Txt_C_Noy.Text = darr_nox_noy(1)

            Format_Number_Tag(Txt_C_Nox)
            Format_Number_Tag(Txt_C_Noy)

            Txt_Id_Ponto_Notavel_2.ReadOnly = True
            Txt_Id_Ponto_Notavel_2.BackColor = Color.FromName("ButtonFace")

            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2, _
                  Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, True, "", True, True, False, False, ""), _
                  Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2), "")

            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_2.Text, Txt_Posicao_2.Text)

        Else

            ' These shared fields carry the request to whoever calls Capture_NoX_NoY afterwards.
            Captura_Button_Owner = Btn_Action
            Captura_Camada = Layer_Index.Layer_Un_Regulador
            ' Defaults to a cartesian-point search; only the source and load buttons switch to a
            ' notable-point search.
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
                Call_Method = CO_Method_Call_Search_Notable_Point
                Captura_NoX = IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)
            ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then
                Call_Method = CO_Method_Call_Search_Notable_Point
                Captura_NoX = IIf(IsNumeric(Txt_C_Nox.Text), Txt_C_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_C_Noy.Text), Txt_C_Noy.Text, 0)
            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                Captura_NoX = IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)
            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
                Captura_NoX = IIf(IsNumeric(Txt_T_Nox.Text), Txt_T_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_T_Noy.Text), Txt_T_Noy.Text, 0)
            End If

            ' Without an Owner the capture state is still stored, but no plotting is started.
            If Not Owner Is Nothing Then
                CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
            End If

        End If

    End Sub

    Private Sub Btn_No_Capture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_No_Carga.Click, _
    Btn_No_Fonte.Click, Btn_No_Texto.Click, Btn_No_Desenho.Click

        ' All four handled controls are Buttons, so the implicit conversion of sender holds.
        Execute_Capture(sender)

    End Sub

    Public Sub Capture_NoX_NoY()

        ' The allocated array is replaced by each lookup result.
        Dim darr_nox_noy As Double() = New Double(1) {}

        If Not Captura_Button_Owner Is Nothing Then

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
                ' Source and load nodes take their coordinates from the captured point's record,
                ' not from Captura_NoX/NoY, and change nothing when no point was captured.
                If Captura_Id_Notable_Point > 0 Then
                    Txt_Id_Ponto_Notavel_1.Text = Captura_Id_Notable_Point
                    darr_nox_noy = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_F_Nox.Text = darr_nox_noy(0)
                    Txt_F_Noy.Text = darr_nox_noy(1)
                    Format_Number_Tag(Txt_F_Nox)
                    Format_Number_Tag(Txt_F_Noy)

                    Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, _
                                               Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), _
                                               Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")

                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then
                If Captura_Id_Notable_Point > 0 Then
                    Txt_Id_Ponto_Notavel_2.Text = Captura_Id_Notable_Point
                    darr_nox_noy = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_C_Nox.Text = darr_nox_noy(0)
                    Txt_C_Noy.Text = darr_nox_noy(1)
                    Format_Number_Tag(Txt_C_Nox)
                    Format_Number_Tag(Txt_C_Noy)

                    Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2, _
                                               Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, True, "", True, True, False, False, ""), _
                                               Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2), "")
                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                ' Drawing and text nodes copy the captured coordinates directly.
                Txt_D_Nox.Text = Captura_NoX
                Txt_D_Noy.Text = Captura_NoY
                Format_Number_Tag(Txt_D_Nox)
                Format_Number_Tag(Txt_D_Noy)
            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
                Txt_T_Nox.Text = Captura_NoX
                Txt_T_Noy.Text = Captura_NoY
                Format_Number_Tag(Txt_T_Nox)
                Format_Number_Tag(Txt_T_Noy)
            End If

        End If

    End Sub

    Private Sub Fill_Fields_In_Notable_Point(ByVal Id_Notabel_Point As Double, ByVal Position As Integer)

        ' Each of region, substation and feeder is looked up only while its box is zero or
        ' non-numeric, so values already entered are kept; a blank region box, for instance,
        ' counts as 0 and triggers the lookup.
        If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) = 0 Then
            Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(Id_Notabel_Point)

            ' Related fields are loaded only when the lookup returned a positive id.
            If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Regiao, _
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), _
                                           Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Regiao), "")
            End If
        End If

        If IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) = 0 Then
            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(Id_Notabel_Point, Position)

            If IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Subestacao, _
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), _
                                           Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Subestacao), "")
            End If
        End If

        ' Feeder must come after substation, because it needs a positive substation id and is
        ' looked up with it.
        If IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) = 0 AndAlso _
                    IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 Then

            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(Id_Notabel_Point, Position, _
                      IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0))

            If IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Alimentador, _
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), _
                                           Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, Txt_Id_Alimentador), "")
            End If

        End If

        ' The symbology file is refreshed whenever a unit type is set, even if none of the boxes
        ' above changed.
        If IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0) > 0 Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Regulator(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If

    End Sub

End Class
