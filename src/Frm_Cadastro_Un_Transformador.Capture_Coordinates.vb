' Fills the transformer-unit form's coordinate and network fields, either from a notable point id
' typed into the form or through an interactive capture run by the owner form. Execute_Capture,
' reached from the three capture buttons, either resolves coordinates straight from the typed id
' or stores the pressed button, layer, search method and current coordinates in the shared
' Captura_ fields and then calls the owner's plotting method by name. Capture_NoX_NoY reads those
' same shared fields, so it only acts after Captura_Button_Owner has been set.
' Fill_Fields_In_Notable_Point then works outward from the notable point to region, substation,
' feeder, sectionalizer, segment position and symbology file.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Private Sub Execute_Capture(Btn_Action As Button)

        Dim Data_Point As Double()

        ' The direct lookup runs only when both source coordinates are zero or non-numeric and the
        ' notable point id is positive. For example, blank X, "0" Y and id "57" take this branch,
        ' while any nonzero source coordinate sends control to the capture branch.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) = 0 _
        AndAlso IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0) > 0 Then
            ' The returned array holds X at index 0 and Y at index 1, and both are written to the
            ' source fields.
            Data_Point = Get_NoX_NoY_Notable_Point(CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)))

            Txt_F_Nox.Text = Data_Point(0)
            Txt_F_Noy.Text = Data_Point(1)

            ' The drawing coordinates copy the source point only while they are still both zero,
            ' so a drawing position the user already entered is kept.
            If IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0) = 0 Then
                Txt_D_Nox.Text = Data_Point(0)
                Txt_D_Noy.Text = Data_Point(1)
            End If

            Format_Number_Tag(Txt_F_Nox)
            Format_Number_Tag(Txt_F_Noy)

            ' Once the id has produced coordinates it is locked, so the id and the coordinates
            ' cannot drift apart through later typing.
            Txt_Id_Ponto_Notavel.ReadOnly = True
            Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.ButtonFace

            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel), "")

            Call Fill_Fields_In_Notable_Point()

        Else
            ' The pressed button is stored so that Capture_NoX_NoY can later pick which text boxes
            ' to fill by comparing button names.
            Captura_Button_Owner = Btn_Action

            Captura_Camada = Layer_Index.Layer_Un_Transformador
            ' Cartesian-point search is the default. Only the source-node button switches to
            ' notable-point search, because only that branch later receives an id.
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano
            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
                Call_Method = CO_Method_Call_Search_Notable_Point
                ' The current field values are handed over as starting coordinates, with
                ' non-numeric text passed as 0.
                Captura_NoX = IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)

            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                Captura_NoX = IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)

            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
                Captura_NoX = IIf(IsNumeric(Txt_T_Nox.Text), Txt_T_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_T_Noy.Text), Txt_T_Noy.Text, 0)
            End If

            ' With no owner form nothing is plotted, and the Captura_ fields stay set with no
            ' follow-up call. Otherwise the method named by CO_Method_Call_Plotting is invoked
            ' late-bound on the owner, with this form as its argument.
            If Not Owner Is Nothing Then
                CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
            End If
        End If
    End Sub
    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Fonte.Click, Btn_No_Texto.Click, Btn_No_Desenho.Click

        ' The sender is passed on as the button that started the capture.
        Call Execute_Capture(sender)

    End Sub
    ''' <summary>
    ''' Does nothing unless a capture button has been remembered. Each branch writes only the pair
    ''' of text boxes that belongs to that button.
    ''' </summary>
    Public Sub Capture_NoX_NoY()
        Dim Data_Point(1) As Double

        If Not Captura_Button_Owner Is Nothing Then

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
                ' The source branch ignores Captura_NoX and Captura_NoY and re-reads the
                ' coordinates from the captured notable point id. An id of 0 or less leaves every
                ' field unchanged.
                If Captura_Id_Notable_Point > 0 Then
                    Data_Point = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)

                    Txt_Id_Ponto_Notavel.Text = Captura_Id_Notable_Point
                    Txt_F_Nox.Text = Data_Point(0)
                    Txt_F_Noy.Text = Data_Point(1)

                    Format_Number_Tag(Txt_F_Nox)
                    Format_Number_Tag(Txt_F_Noy)

                    Call Fill_Fields_In_Notable_Point()

                End If
            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
                ' The drawing and text branches copy the raw captured coordinates without any
                ' lookup.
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
    ''' Each network level is looked up only while its own box is zero, so values already present
    ''' are never overwritten. Deeper levels also need a positive id from the level above. When an
    ''' id is found, the matching sub-table search fills the related description fields.
    ''' </summary>
    Private Sub Fill_Fields_In_Notable_Point()
        Dim Position_Segment_Medium_Voltage As Integer
        ' The starting position comes from the form and feeds the substation and feeder lookups.
        ' It is replaced after the sectionalizer step.
        Position_Segment_Medium_Voltage = IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)

        Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel), "")

        If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) = 0 Then
            Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0))

            If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, Txt_Id_Regiao), "")
            End If
        End If

        If IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) = 0 Then
            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0), Position_Segment_Medium_Voltage)

            If IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, Txt_Id_Subestacao), "")
            End If
        End If

        ' A feeder is derived only when a substation id is positive, either already present or
        ' just found.
        If IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 Then
            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0), Position_Segment_Medium_Voltage, IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0))

            If IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, Txt_Id_Alimentador), "")
            End If
        End If

        ' A sectionalizer needs both a substation and a feeder, because its lookup takes both ids
        ' together with the notable point and the position.
        If IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0) > 0 _
        AndAlso IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0) > 0 Then

            Txt_Id_Un_Seccionador.Text = Get_Id_Un_Seccionador_In_Segment_Medium_Voltage_In_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0),
                                                                                                           IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0),
                                                                                                           IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0),
                                                                                                           IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0))

            If IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0) > 0 Then
                Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Seccionador.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, Txt_Id_Un_Seccionador), "")
            End If

        End If
        ' The position is recomputed from the sectionalizer and the notable point, and it replaces
        ' the value read at the start.
        Position_Segment_Medium_Voltage = Get_Position_Medium_Voltage_Segment(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0), IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0))

        If Position_Segment_Medium_Voltage = 0 Then
            Position_Segment_Medium_Voltage = Get_Position_Medium_Voltage_Segment(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0), IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0))
        End If

        ' A non-positive position falls back to 1. For example, a result of 0 writes "1" and a
        ' result of 3 writes "3".
        Txt_Posicao.Text = IIf(Position_Segment_Medium_Voltage > 0, Position_Segment_Medium_Voltage, 1)


        ' The symbology file is recomputed only when the unit id and the unit type are positive
        ' and the post type is nonzero. A negative post type therefore also qualifies.
        If CLng(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 AndAlso CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade_Transformador.Text), Txt_Id_Tipo_Unidade_Transformador.Text, 0)) > 0 AndAlso
                    CLng(IIf(IsNumeric(Txt_Id_Tipo_Posto_Transformacao.Text), Txt_Id_Tipo_Posto_Transformacao.Text, 0)) <> 0 Then

            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Transformer(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Unidade_Transformador.Text), Txt_Id_Tipo_Unidade_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Posto_Transformacao.Text), Txt_Id_Tipo_Posto_Transformacao.Text, 0), Chk_Cia.Checked)

        End If
    End Sub
End Class
