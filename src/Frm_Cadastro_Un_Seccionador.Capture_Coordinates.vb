' Links the disconnector-unit registration form to map capture and to lookups of related records.
' A click on any of the four coordinate buttons goes through Execute_Capture. It either fills the
' source or load coordinates straight from an entered notable point, or it stores the clicked
' button, layer and search mode in form-level fields and asks the owning form to start plotting.
' Capture_NoX_NoY later reads that stored button to write the captured result back, so it does
' nothing until Execute_Capture has set it. Fill_Fields_In_Notable_Point and Localizar_Sub_Tabelas
' run the sub-table searches that fill region, substation, feeder and symbology fields.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

#Region "Funções Globais do Formulário"

    ''' <summary>
    ''' Loads the fields tied to one sub-table for the given Id, using a broad navigation search.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String, Optional Column_Name As String = "")
        ' Backticks are stripped from the table name before matching controls. When no column is
        ' given, the table name is used instead, with "Txt_" removed, to pick the target fields.
        Dim Control_Array As Control() = Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name).Replace("Txt_", ""))

        Call Search_Sub_Table_Default(Id, Table_Name, Control_Array, "", CO_Navigate_Broad, "", "", Nothing)

        ' Picking a unit type also changes which symbology file applies, so it is looked up again;
        ' non-numeric type text counts as 0.
        If Table_Name.ToLower = CO_Table_Tipo_Unidade Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Disconnector(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Handles all four coordinate buttons; the first two branches test field state, not which
    ''' button was clicked.
    ''' </summary>
    Private Sub Execute_Capture(Btn_Action As Button)

        Dim Get_NOS As Double() = Nothing

        ' Each IIf turns non-numeric text into 0. For example, F_Nox "0", F_Noy "" and notable
        ' point 1 "15" take this branch whichever button was pressed, so source coordinates are
        ' filled before anything else.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) = 0 AndAlso
           IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) = 0 AndAlso
           IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0) > 0 Then

            Get_NOS = Get_NoX_NoY_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0))
            Txt_F_Nox.Text = Get_NOS(0)
            Txt_F_Noy.Text = Get_NOS(1)
            Format_Number_Tag(Txt_F_Nox)
            Format_Number_Tag(Txt_F_Noy)
            ' The id field is locked once the coordinates come from it, so the two cannot drift
            ' apart by later edits.
            Txt_Id_Ponto_Notavel_1.ReadOnly = True
            Txt_Id_Ponto_Notavel_1.BackColor = SystemColors.ButtonFace

            ' The lookup fills the descriptive fields for the notable point now in the id box.
            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1,
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")

            ' Position text is converted implicitly to Integer and tells the region, substation
            ' and feeder lookups which side of the point is meant.
            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_1.Text, Txt_Posicao_1.Text)
        ElseIf IIf(IsNumeric(Txt_C_Nox.Text), Txt_C_Nox.Text, 0) = 0 AndAlso
               IIf(IsNumeric(Txt_C_Noy.Text), Txt_C_Noy.Text, 0) = 0 AndAlso
               IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0) > 0 Then

            Get_NOS = Get_NoX_NoY_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0))
            Txt_C_Nox.Text = Get_NOS(0)
            Txt_C_Noy.Text = Get_NOS(1)
            Format_Number_Tag(Txt_C_Nox)
            Format_Number_Tag(Txt_C_Noy)
            Txt_Id_Ponto_Notavel_2.ReadOnly = True
            Txt_Id_Ponto_Notavel_2.BackColor = SystemColors.ButtonFace

            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2,
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2), "")

            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_2.Text, Txt_Posicao_2.Text)
        Else
            ' These form-level fields carry the capture request; Capture_NoX_NoY reads
            ' Captura_Button_Owner to know where to write the result.
            Captura_Button_Owner = Btn_Action
            Captura_Camada = Layer_Index.Layer_Un_Seccionador
            ' Drawing and text buttons keep the cartesian-point search, while source and load
            ' switch to a notable-point search below.
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
                Call_Method = CO_Method_Call_Search_Notable_Point
                ' Current coordinates are handed over as the starting point; non-numeric text is
                ' sent as 0.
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

            ' Without an owner form the capture state is still set, but plotting never starts.
            If Owner IsNot Nothing Then
                ' The method is resolved at run time by name, so the owner must expose a public
                ' method with that name that accepts this form.
                CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Fonte.Click, Btn_No_Desenho.Click, Btn_No_Carga.Click, Btn_No_Texto.Click
        ' The sender is passed on as a Button by implicit conversion, which holds because only
        ' button clicks are wired here.
        Call Execute_Capture(sender)
    End Sub

    ''' <summary>
    ''' Writes a completed capture into the fields that match the button stored by Execute_Capture.
    ''' </summary>
    Public Sub Capture_NoX_NoY()

        ' The two-element array is replaced by the lookup result before use.
        Dim Get_NOS(1) As Double

        If Captura_Button_Owner IsNot Nothing Then
            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                ' An id of 0 means no notable point was picked, so the source fields are left as
                ' they were.
                If Captura_Id_Notable_Point > 0 Then
                    Txt_Id_Ponto_Notavel_1.Text = Captura_Id_Notable_Point

                    Get_NOS = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_F_Nox.Text = Get_NOS(0)
                    Txt_F_Noy.Text = Get_NOS(1)
                    Format_Number_Tag(Txt_F_Nox)
                    Format_Number_Tag(Txt_F_Noy)

                    Call Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1,
                                                    Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")
                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then
                If Captura_Id_Notable_Point > 0 Then
                    Txt_Id_Ponto_Notavel_2.Text = Captura_Id_Notable_Point

                    Get_NOS = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_C_Nox.Text = Get_NOS(0)
                    Txt_C_Noy.Text = Get_NOS(1)
                    Format_Number_Tag(Txt_C_Nox)
                    Format_Number_Tag(Txt_C_Noy)

                    Call Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2,
                                                    Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2), "")
                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                ' Drawing and text positions take the captured coordinates as they are, with no
                ' notable-point lookup.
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

    ''' <summary>
    ''' Fills region, substation and feeder from the notable point, then refreshes the symbology
    ''' file.
    ''' </summary>
    Private Sub Fill_Fields_In_Notable_Point(Id_Notabel_Point As Double, Position As Integer)

        ' Only empty or zero fields are filled, so values the user already entered are kept; the
        ' search runs only when a real id (> 0) came back.
        If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) = 0 Then
            Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(Id_Notabel_Point)

            If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Regiao,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Regiao), "")
            End If
        End If

        ' Substation is resolved before feeder because the feeder lookup needs the substation id.
        If IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) = 0 Then
            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(Id_Notabel_Point, Position)

            If IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Subestacao,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Subestacao), "")
            End If
        End If

        ' With no substation (0), the feeder is left untouched.
        If IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) = 0 AndAlso
           IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 Then
            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(Id_Notabel_Point, Position, IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0))

            If IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Alimentador,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, Txt_Id_Alimentador), "")
            End If
        End If

        ' Symbology depends on the unit type, so it is refreshed whenever a type is set.
        If IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0) > 0 Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Disconnector(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If
    End Sub
#End Region

End Class
