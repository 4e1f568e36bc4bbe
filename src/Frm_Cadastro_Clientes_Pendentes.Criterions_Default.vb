Imports System.Data.SqlClient
Imports Falcon_Sys.Manipulations

Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_GridView
Imports Falcon_Sup.Clas_GridBand
Imports Falcon_Sup.Clas_DBGrid

Imports Falcon_Dic.Clas_Objetos


Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds seven SQL criterion strings, one per pending category, from the filter controls.
    ''' Each block adds a condition to a string, putting " AND " in front only when that string
    ''' already has text, so the conditions form one conjunction. For example, with Verify checked
    ''' and All unchecked, meterage ends as the verify criterion, " AND ", and the movement-date
    ''' criterion for Dtp_Dt_Inicio to Dtp_Dt_Termino.
    ''' </summary>
    Private Sub Criterions_Default()

        '' Limpar verificações        

        istr_criterion_meterage = String.Empty
        ' All seven strings are emptied first, so a repeated call starts over instead of adding to
        ' the last filter. The first condition added to each string relies on this to get no " AND
        ' " in front.
        istr_criterion_disables = String.Empty
        istr_criterion_pendings = String.Empty
        istr_criterion_new_connection = String.Empty
        ' Disables, changes, others and call extension get the same conditions in every block
        ' below, so they always end with identical text.
        istr_criterion_changes = String.Empty
        istr_criterion_others = String.Empty
        istr_criterion_call_extension = String.Empty

        ' When checked, the verify condition is added to all seven strings, and because this block
        ' runs first it is always their first condition.
        If Chk_Filter_Verify.Checked = True Then
            ' Because the check uses Trim, a string made only of spaces would also count as empty.
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Verify
        End If

        ' Unchecking "all" limits the results by date. Five strings share the movement-date
        ' criterion, while pendings and new connection each get their own date criterion plus a
        ' fixed implemented-system condition, two conditions each.
        If Chk_Filter_All.Checked = False Then
            ' The two date pickers are passed as controls, so each criterion builder reads the
            ' dates from them.
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Dt_Moviment(Dtp_Dt_Inicio, Dtp_Dt_Termino)
            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Dt_Moviment(Dtp_Dt_Inicio, Dtp_Dt_Termino)
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Date_Connection(Dtp_Dt_Inicio, Dtp_Dt_Termino)
            ' This second append always follows the date condition added just above, so it always
            ' gets " AND " in front.
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Filter_Date_Implemented_System
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Date_New_Connection(Dtp_Dt_Inicio, Dtp_Dt_Termino)
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Filter_Date_New_Connection_Implemented_System
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Dt_Moviment(Dtp_Dt_Inicio, Dtp_Dt_Termino)
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Dt_Moviment(Dtp_Dt_Inicio, Dtp_Dt_Termino)
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Dt_Moviment(Dtp_Dt_Inicio, Dtp_Dt_Termino)
        End If


        ' Needs both the radio button and non-blank meter text. Meterage uses a different builder
        ' from the other six strings, though all seven receive the same text.
        If Rbt_Filter_Eq_Meterage.Checked = True AndAlso Txt_Sg_Eq_Medidor.Text.Trim.Length > 0 Then
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Eq_Meterage_Filter_Number(Txt_Sg_Eq_Medidor.Text)

            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Filter_Number_Eq_Meterage(Txt_Sg_Eq_Medidor.Text)
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Filter_Number_Eq_Meterage(Txt_Sg_Eq_Medidor.Text)
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Filter_Number_Eq_Meterage(Txt_Sg_Eq_Medidor.Text)
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Filter_Number_Eq_Meterage(Txt_Sg_Eq_Medidor.Text)
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Filter_Number_Eq_Meterage(Txt_Sg_Eq_Medidor.Text)
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Filter_Number_Eq_Meterage(Txt_Sg_Eq_Medidor.Text)
        End If

        ' Unlike the meter filter, Txt_Nome is not checked for blank text; the description
        ' criterion is added whenever the radio button is checked.
        If Rbt_Fiter_Description.Checked = True Then
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Description(Txt_Nome.Text)
        End If

        ' The approved-order condition is a fixed criterion added to all seven strings.
        If Chk_Os_Concluida_Aprovada.Checked = True Then
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Approved
        End If

        ' Exactly one of these two conditions is added, so istr_criterion_pendings is never empty
        ' when the method returns, while the other six strings may be.
        If Chk_Filter_News.Checked = True Then
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_News
        Else
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Exists
        End If

        ' Only the pendings string is filtered by consumer-unit situation, with the value read
        ' from Cmb_Situacao_Un_Consumidor.
        If Chk_Filter_Uc_Situation.Checked = True Then
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Situation_Un_Consumidor(Get_Value_Clas_ComboBox_DDS(Cmb_Situacao_Un_Consumidor, 0))
        End If

        ' The Zlcs text goes to all seven strings as typed, with no blank check.
        If Chk_Filter_Zlcs.Checked = True Then
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_Zlcs(Txt_Filter_Zlcs.Text)
        End If


        ' Zona, Livro and Conta are combined into one criterion for all seven strings, with no
        ' blank check on any of the three.
        If Rbt_Filter_Zona_Livro_Conta.Checked = True Then
            istr_criterion_meterage &= IIf(istr_criterion_meterage.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
            istr_criterion_disables &= IIf(istr_criterion_disables.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
            istr_criterion_pendings &= IIf(istr_criterion_pendings.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
            istr_criterion_new_connection &= IIf(istr_criterion_new_connection.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
            istr_criterion_changes &= IIf(istr_criterion_changes.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
            istr_criterion_others &= IIf(istr_criterion_others.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
            istr_criterion_call_extension &= IIf(istr_criterion_call_extension.Trim.Length > 0, " AND ", "") & CO_Criterion_Clients_Pending_ZLC(Txt_Zona.Text, Txt_Livro.Text, Txt_Conta.Text)
        End If


    End Sub

End Class
