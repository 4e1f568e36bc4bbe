' Helper routines for the data-import form. On load, the form takes its owner's icon.
' Regras_CheckBox turns an import checkbox's name into a number from 1 to 21 and stores it in the
' shared field iint_Ctrl_CheckBox. Marca_Desmarca takes a number from that same scale and checks
' or unchecks the matching box. Both methods must keep the same name-to-number order, or an index
' from one will select the wrong box in the other.
Option Strict Off

Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

Partial Public Class frm_Importa_Dados_Novo
    Inherits System.Windows.Forms.Form

#Region " Rotinas Auxiliares "

#Region " frm_Importa_Dados_Novo_Load "

    Private Sub frm_Importa_Dados_Novo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Owner is Nothing when the form is shown without an owner, so the guard avoids a null
        ' reference and leaves the default icon.
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

    End Sub

#End Region

#Region " Regras_CheckBox "

    ''' <summary>
    ''' The result goes into iint_Ctrl_CheckBox instead of being returned. A name not listed below
    ''' leaves the field at its previous value.
    ''' </summary>
    Private Sub Regras_CheckBox(ByRef pCheckBox As CheckBox)

        ' Example: "chk_Importa_Barramento" becomes "Barramento", which sets 8. Replace removes
        ' every occurrence of the text, not just a leading prefix.
        Select Case pCheckBox.Name.Replace("chk_Importa_", "")

            Case "Cep_Logradouros" : iint_Ctrl_CheckBox = 1
            Case "Fabricante" : iint_Ctrl_CheckBox = 2
            Case "Interrupcao_Assimetrica" : iint_Ctrl_CheckBox = 3
            Case "Conjunto_Eletrico" : iint_Ctrl_CheckBox = 4
            Case "Caracteristicas_Poste" : iint_Ctrl_CheckBox = 5
            Case "Ponto_Notavel" : iint_Ctrl_CheckBox = 6
            Case "Subestacao" : iint_Ctrl_CheckBox = 7
            Case "Barramento" : iint_Ctrl_CheckBox = 8
            Case "Alimentador" : iint_Ctrl_CheckBox = 9
            Case "Segmento_Condutor" : iint_Ctrl_CheckBox = 10
            Case "Segmento_Media_Tensao" : iint_Ctrl_CheckBox = 11
            Case "Seccionador_Eq_Un" : iint_Ctrl_CheckBox = 12
            Case "Regulador_Eq_Un" : iint_Ctrl_CheckBox = 13
            Case "Compensador_Reativo_Eq_Un" : iint_Ctrl_CheckBox = 14
            Case "Transformador_Eq_Un" : iint_Ctrl_CheckBox = 15
            Case "Segmento_Baixa_Tensao" : iint_Ctrl_CheckBox = 16
            Case "Ponto_Iluminacao" : iint_Ctrl_CheckBox = 17
            Case "Eq_Medidor" : iint_Ctrl_CheckBox = 18
            Case "Un_Consumidor" : iint_Ctrl_CheckBox = 19
            Case "Ramal_Ligacao" : iint_Ctrl_CheckBox = 20
            Case "Transformador_Medida" : iint_Ctrl_CheckBox = 21

        End Select

    End Sub

#End Region

#Region " Marca Desmarca "

    ''' <summary>
    ''' pModo True checks the box and False unchecks it. Setting Checked to a different value raises
    ''' that checkbox's CheckedChanged event.
    ''' </summary>
    Private Sub Marca_Desmarca(ByVal pModo As Boolean, ByVal pControl As Integer)

        ' pControl follows the numbering in Regras_CheckBox, so 8 selects chk_Importa_Barramento.
        ' A value outside 1 to 21 matches no case and changes nothing.
        Select Case pControl

            Case 1 : chk_Importa_Cep_Logradouros.Checked = pModo
            Case 2 : chk_Importa_Fabricante.Checked = pModo
            Case 3 : chk_Importa_Interrupcao_Assimetrica.Checked = pModo
            Case 4 : chk_Importa_Conjunto_Eletrico.Checked = pModo
            Case 5 : chk_Importa_Caracteristicas_Poste.Checked = pModo
            Case 6 : chk_Importa_Ponto_Notavel.Checked = pModo
            Case 7 : chk_Importa_Subestacao.Checked = pModo
            Case 8 : chk_Importa_Barramento.Checked = pModo
            Case 9 : chk_Importa_Alimentador.Checked = pModo
            Case 10 : chk_Importa_Segmento_Condutor.Checked = pModo
            Case 11 : chk_Importa_Segmento_Media_Tensao.Checked = pModo
            Case 12 : chk_Importa_Seccionador_Eq_Un.Checked = pModo
            Case 13 : chk_Importa_Regulador_Eq_Un.Checked = pModo
            Case 14 : chk_Importa_Compensador_Reativo_Eq_Un.Checked = pModo
            Case 15 : chk_Importa_Transformador_Eq_Un.Checked = pModo
            Case 16 : chk_Importa_Segmento_Baixa_Tensao.Checked = pModo
            Case 17 : chk_Importa_Ponto_Iluminacao.Checked = pModo
            Case 18 : chk_Importa_Eq_Medidor.Checked = pModo
            Case 19 : chk_Importa_Un_Consumidor.Checked = pModo
            Case 20 : chk_Importa_Ramal_Ligacao.Checked = pModo
            Case 21 : chk_Importa_Transformador_Medida.Checked = pModo

        End Select

    End Sub

#End Region

#End Region

End Class
