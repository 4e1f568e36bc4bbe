Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup


Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form


#Region "Metodos"


    ''' <summary>
    ''' Acao para receber ponto capturado.
    ''' </summary>
    Private Sub Execute_Capture(ByVal Btn_Action As Button)
        'Declaracao de Variaveis.
        Dim ArrayCoordenada() As Double = Nothing

        'Verifica se existe ponto notavel preenchido.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) = 0 AndAlso
           IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) = 0 AndAlso
           IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0) > 0 Then

            'Pegando coordenada pertencente a este codigo.
            ArrayCoordenada = Get_NoX_NoY_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0))

            'Mostra resultados.
            Txt_F_Nox.Text = ArrayCoordenada(0)
            ' This branch runs only when both source coordinates are zero or non-numeric and a
            ' landmark code is set. It fills the source point for any of the three buttons and
            ' starts no map pick.
            Txt_F_Noy.Text = ArrayCoordenada(1)

            'Mascara.
            Format_Number_Tag(Txt_F_Nox)
            Format_Number_Tag(Txt_F_Noy)

            'Desabilita codigo no escopo para editar manualmente.
            Txt_Id_Ponto_Notavel.ReadOnly = True
            ' Locking the code keeps it in step with the source coordinates just taken from it.
            Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace

            'Lista campos inclusos em controles na classe objetos.
            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name, True, "", True, True, False, False, ""), _
                                       Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel), "")

            'Prenche os campos das referencias vermelhas.
            Fill_Fields_In_Notable_Point()

            'Verifica se o ponto e de algum endereco de consumidor.
        Else

            'Atributos de alvo do clique.
            Captura_Button_Owner = Btn_Action

            'Define camada.
            Captura_Camada = Layer_Index.Layer_Un_Consumidor

            'Define que formulario ira receber variaveis no retorno.
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano

            'Verifica se acao de captura foi pontos geografico.
            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                'Define que formulario ira receber variaveis no retorno.
                Call_Method = CO_Method_Call_Search_Notable_Point

                'Verifica se existe ponto notavel preenchido. Se nao estiver, o endereco sera consultado.
                If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) = 0 AndAlso _
                   IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) = 0 AndAlso _
                   IIf(IsNumeric(Txt_Id_Cep_Logradouro.Text), Txt_Id_Cep_Logradouro.Text, 0) > 0 Then

                    'Pegando coordenada pertencente a este endereco.
                    ArrayCoordenada = Get_NoX_NoY_Andress_Un_Consumidor(IIf(IsNumeric(Txt_Id_Cep_Logradouro.Text), Txt_Id_Cep_Logradouro.Text, 0))

                    'Consertando coordenada para o valores da tela.
                    Captura_NoX = ArrayCoordenada(0)
                    ' Address coordinates only seed the pick. The source text boxes are not
                    ' written here.
                    Captura_NoY = ArrayCoordenada(1)

                Else

                    'Consertando coordenada para o valores da tela.
                    Captura_NoX = IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)
                    ' Blank or non-numeric text seeds the pick with 0.
                    Captura_NoY = IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)

                End If
                'Verifica se acao de captura foi outros. (Desenho, Texto, D E T)
            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then

                ' The drawing button seeds the pick with the current drawing point, or 0 for blank
                ' text.
                Captura_NoX = IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)

            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then

                Captura_NoX = IIf(IsNumeric(Txt_T_Nox.Text), Txt_T_Nox.Text, 0)
                Captura_NoY = IIf(IsNumeric(Txt_T_Noy.Text), Txt_T_Noy.Text, 0)

            End If

            'Verifica a procedencia do formulario.
            If Owner IsNot Nothing Then

                ' Plotting is asked only when the direct owner, or that owner's own owner, is the
                ' manager form; names are compared case-insensitively.
                If Owner.Name.ToLower = CO_Form_Manager.ToLower() Then

                    ' CallByName binds the method by its name at run time and passes this form as
                    ' the argument.
                    CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)

                ElseIf Owner.Owner IsNot Nothing AndAlso Owner.Owner.Name.ToLower = CO_Form_Manager.ToLower() Then

                    CallByName(Owner.Owner, CO_Method_Call_Plotting, CallType.Method, Me)

                End If

            End If

        End If


        'Referencia entre coordenadas de consumidor e ref. de deflexao.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) > 0 AndAlso _
           IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) > 0 AndAlso _
           IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0) > 0 AndAlso _
           IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0) > 0 Then

            ' Distance is recomputed only when all four coordinates are positive. Otherwise the
            ' previous distance text stays as it was.
            Txt_Distancia.Text = Clas_Main.Calc_Meters_XY(Txt_F_Nox.Text, Txt_F_Noy.Text, Txt_D_Nox.Text, Txt_D_Noy.Text)

        End If

    End Sub


    ''' <summary>
    ''' Evento Click, para tratar chamada de captura.
    ''' </summary>
    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Fonte.Click, _
        Btn_No_Texto.Click, Btn_No_Desenho.Click

        'Chama acao de captura.
        Execute_Capture(DirectCast(sender, Button))

    End Sub


    ''' <summary>
    ''' Recebimento de valores de coordenada.
    ''' </summary>
    Public Sub Capture_NoX_NoY()

        'Declaracao de variaveis.
        Dim ArrayCoordenada(1) As Double

        'Verifica a procedencia do chamador.
        If Captura_Button_Owner IsNot Nothing Then

            'Trata o retorno dos botoes.
            'Verifica se algum botao disparou.
            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                'Verifica se foi ponto notavel. E captura o mesmo.
                If Captura_Id_Notable_Point > 0 Then

                    'Pegando coordenada pertencente a este codigo.
                    ArrayCoordenada = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)

                    'Inserido codigo na tela.
                    Txt_Id_Ponto_Notavel.Text = Captura_Id_Notable_Point

                    'Mostra resultados.
                    Txt_F_Nox.Text = ArrayCoordenada(0)
                    ' Source fields are filled only from a picked landmark. With
                    ' Captura_Id_Notable_Point at zero they stay unchanged.
                    Txt_F_Noy.Text = ArrayCoordenada(1)

                    'Mascara.
                    Format_Number_Tag(Txt_F_Nox)
                    Format_Number_Tag(Txt_F_Noy)

                    'Prenche os campos das referencias vermelhas.
                    Fill_Fields_In_Notable_Point()

                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then


                ' Drawing and label fields take the picked values as they are, then get masked.
                Txt_D_Nox.Text = Captura_NoX
                Txt_D_Noy.Text = Captura_NoY

                'Mascara.
                Format_Number_Tag(Txt_D_Nox)
                Format_Number_Tag(Txt_D_Noy)

            ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then

                Txt_T_Nox.Text = Captura_NoX
                Txt_T_Noy.Text = Captura_NoY

                'Mascara.
                Format_Number_Tag(Txt_T_Nox)
                Format_Number_Tag(Txt_T_Noy)

            End If

        End If

        'Referencia entre coordenadas de consumidor e ref. de deflexao.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) > 0 AndAlso _
           IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) > 0 AndAlso _
           IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0) > 0 AndAlso _
           IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0) > 0 Then

            ' This runs even when no capture button is set, so it also refreshes the distance from
            ' values already on screen.
            Txt_Distancia.Text = Clas_Main.Calc_Meters_XY(Txt_F_Nox.Text, Txt_F_Noy.Text, Txt_D_Nox.Text, Txt_D_Noy.Text)

        End If

    End Sub


#End Region


End Class
