' Fills the reactive compensator form's coordinate fields in one of two ways: directly from a
' notable point already entered, or by handing a capture request to the owner form for plotting. A
' click on any of the three capture buttons runs Execute_Capture. It either copies the notable
' point's coordinates in place, or stores the button, layer, search mode and starting coordinates
' in shared capture fields and calls the owner's plotting method by name. Capture_NoX_NoY reads
' that same shared state to write the result into the source, drawing or text coordinate boxes, so
' it depends on Execute_Capture having run first. Fill_Fields_In_Notable_Point derives region,
' substation, feeder and symbology file from the notable point for fields still empty.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Messages
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

#Region "Methods and Functions"

    ''' <summary>
    ''' Non-numeric text counts as zero throughout, since each box is tested with IsNumeric before
    ''' conversion. The direct path runs only when both source coordinates are zero and a notable
    ''' point id is set. For example, F_Nox "", F_Noy "0" and id "57" fetch point 57's coordinates.
    ''' Any nonzero source coordinate, or no id, falls to the capture path instead.
    ''' </summary>
    Private Sub Execute_Capture(ByVal Btn_Action As Button)

        Dim L_NoX_NoY() As Double = Nothing


        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text) = True, Txt_F_Nox.Text, 0)) = 0 And
           CDbl(IIf(IsNumeric(Txt_F_Noy.Text) = True, Txt_F_Noy.Text, 0)) = 0 And
           CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then

            ' The returned array holds X at index 0 and Y at index 1.
            L_NoX_NoY = Get_NoX_NoY_Notable_Point(CLng(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0)))
            Txt_F_Nox.Text = L_NoX_NoY(0)
            Txt_F_Noy.Text = L_NoX_NoY(1)

            ' Drawing coordinates are seeded from the notable point only when both are still zero,
            ' so a drawing position already entered is kept.
            If CDbl(IIf(IsNumeric(Txt_D_Nox.Text) = True, Txt_D_Nox.Text, 0)) = 0 And
               CDbl(IIf(IsNumeric(Txt_D_Noy.Text) = True, Txt_D_Noy.Text, 0)) = 0 Then

                Txt_D_Nox.Text = L_NoX_NoY(0)
                Txt_D_Noy.Text = L_NoX_NoY(1)
            End If

            Format_Number_Tag(Txt_F_Nox)
            Format_Number_Tag(Txt_F_Noy)

            ' Once coordinates have come from the id, the id box becomes read-only and greyed.
            Txt_Id_Ponto_Notavel.ReadOnly = True
            Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace

            ' Refreshes the fields tied to the notable point id before region, substation and
            ' feeder are derived from it.
            Search_Sub_Table_LostFocus(Me,
                                       Txt_Id_Ponto_Notavel,
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name),
                                       Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel))

            Call Fill_Fields_In_Notable_Point()

        Else

            ' These shared fields carry the request to the owner form and are read back by
            ' Capture_NoX_NoY. Captura_Button_Owner decides which text boxes receive the result.
            Captura_Button_Owner = Btn_Action
            Captura_Camada = Layer_Index.Layer_Un_Compensador
            ' Cartesian point search is the default for the drawing and text buttons; only the
            ' source button switches to notable point search below.
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano 'Usar esta opcao para o caso de localizar um ponto cartesiano no plano.

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                Call_Method = CO_Method_Call_Search_Notable_Point 'Usar esta opcao para o caso de localizar um ponto notavel diretamente no plano.
                ' The current values, or 0 when blank or non-numeric, are passed on as the
                ' starting point of the capture.
                Captura_NoX = IIf(IsNumeric(Txt_F_Nox.Text) = True, Txt_F_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_F_Noy.Text) = True, Txt_F_Noy.Text, 0)

            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then

                Captura_NoX = IIf(IsNumeric(Txt_D_Nox.Text) = True, Txt_D_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_D_Noy.Text) = True, Txt_D_Noy.Text, 0)

            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then

                Captura_NoX = IIf(IsNumeric(Txt_T_Nox.Text) = True, Txt_T_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_T_Noy.Text) = True, Txt_T_Noy.Text, 0)
            End If

            ' The plotting method is bound late by name on the owner and receives this form as its
            ' argument. Without an owner, the capture state is set but nothing is started.
            If Me.Owner IsNot Nothing Then
                CallByName(Me.Owner, CO_Method_Call_Plotting, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all three buttons, and the sender identifies which coordinate pair is
    ''' targeted.
    ''' </summary>
    Private Sub Btn_No_Capture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_No_Fonte.Click, Btn_No_Texto.Click, Btn_No_Desenho.Click
        Call Execute_Capture(CType(sender, Button))
    End Sub

    ''' <summary>
    ''' Writes the capture result back, and does nothing unless Captura_Button_Owner has been set.
    ''' For the source button the result is a notable point id, whose coordinates are fetched. For
    ''' the drawing and text buttons the captured coordinates are copied as they are.
    ''' </summary>
    Public Sub Capture_NoX_NoY()

        Dim L_NoX_NoY(1) As Double

        If Captura_Button_Owner IsNot Nothing Then

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                ' An id of 0 or less leaves the source fields untouched. Region, substation and
                ' feeder are not derived on this path.
                If Captura_Id_Notable_Point > 0 Then
                    L_NoX_NoY = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_Id_Ponto_Notavel.Text = Captura_Id_Notable_Point
                    Txt_F_Nox.Text = L_NoX_NoY(0)
                    Txt_F_Noy.Text = L_NoX_NoY(1)

                    Format_Number_Tag(Txt_F_Nox)
                    Format_Number_Tag(Txt_F_Noy)

                    Search_Sub_Table_LostFocus(Me,
                                               Txt_Id_Ponto_Notavel,
                                               Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name),
                                               Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel))
                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then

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
    ''' Fills only the dependent fields that are still zero or blank, so values already entered are
    ''' kept. Substation is resolved before feeder because the feeder lookup needs the substation
    ''' id.
    ''' </summary>
    Private Sub Fill_Fields_In_Notable_Point()

        ' A blank or non-numeric position becomes 0 and is passed as 0 to the substation and
        ' feeder lookups; it is shown as 1 only afterwards.
        Dim L_Position As Integer = CInt(IIf(IsNumeric(Txt_Posicao.Text) = True, Txt_Posicao.Text, 0))

        Search_Sub_Table_LostFocus(Me,
                                   Txt_Id_Ponto_Notavel,
                                   Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name),
                                   Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel))

        If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text) = True, Txt_Id_Regiao.Text, 0)) = 0 Then

            ' A result of 0 or less skips the region sub-table lookup.
            Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(CLng(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0)))
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text) = True, Txt_Id_Regiao.Text, 0)) > 0 Then

                Search_Sub_Table_LostFocus(Me,
                                           Txt_Id_Regiao,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name),
                                           Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, Txt_Id_Regiao))
            End If
        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0)) = 0 Then

            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(CLng(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0)), L_Position)
            If CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0)) > 0 Then

                Search_Sub_Table_LostFocus(Me,
                                           Txt_Id_Subestacao,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name),
                                           Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, Txt_Id_Subestacao))
            End If
        End If

        ' The feeder is looked up only when a substation is known, whether it was entered or just
        ' derived above.
        If CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0)) = 0 And
           CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0)) > 0 Then

            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(CLng(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0)),
                                                                          L_Position,
                                                                          CLng(IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0)))

            If CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0)) > 0 Then

                Search_Sub_Table_LostFocus(Me,
                                           Txt_Id_Alimentador,
                                           Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name),
                                           Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, Txt_Id_Alimentador))
            End If
        End If

        ' For example, position "" gives L_Position 0 and shows "1", while "3" stays "3".
        Txt_Posicao.Text = CStr(IIf(L_Position > 0, L_Position, 1)) 'Tenta trazer a posição no ponto notavel da linha que será 1 até N.

        'Para carregar arquivo de simbologia utilizado para plotagem do equipamento ou unidade.
        If CLng(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)) > 0 Then

            ' The symbology file is fetched only when the record id is above 0, the compensator
            ' type is positive and the unit type is nonzero. A negative unit type still qualifies.
            If CLng(IIf(IsNumeric(Txt_Id_Tipo_Compensador_Reativo.Text) = True, Txt_Id_Tipo_Compensador_Reativo.Text, 0)) > 0 And
               CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text) = True, Txt_Id_Tipo_Unidade.Text, 0)) <> 0 Then

                Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Compensator_Reactive(CLng(IIf(IsNumeric(Txt_Id_Tipo_Compensador_Reativo.Text) = True, Txt_Id_Tipo_Compensador_Reativo.Text, 0)),
                                                                                       CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text) = True, Txt_Id_Tipo_Unidade.Text, 0)))
            End If
        End If

    End Sub

#End Region

End Class
