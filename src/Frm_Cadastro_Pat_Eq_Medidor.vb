' A dialog that takes an immobilization or deactivation date for an order and checks it against a
' start-to-end period. The caller passes the period and the order data to the constructor. The
' caller also passes the name of a method on the owner form, which the dialog calls late-bound
' with itself as the argument. Save, when the date is valid, and Delete set a shared confirmed
' flag and call that method. FormClosing reads the flag and calls the method again. Keyboard
' shortcuts only click the toolbar buttons, so every action runs through the same handlers.
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Cadastro_Pat_Eq_Medidor

    ''' <summary>
    ''' Name of a method on the owner form, called through CallByName. If it is empty or whitespace,
    ''' no callback is made.
    ''' </summary>
    Private istr_method_owner As String = String.Empty
    Private idbl_id_pat As Double = 0.0
    Private idbl_id_eq_medidor As Double = 0.0
    ''' <summary>
    ''' The start and end of the allowed period. Save checks the chosen date against both ends, and
    ''' both ends are inclusive.
    ''' </summary>
    Private idte_inicio As Date = Nothing
    Private idte_termino As Date = Nothing
    Private idbl_id_ordem_bd_vida As Double = 0.0
    Private istr_modelo_ordem_bd_vida As String = String.Empty
    Private istr_cod_ordem_bd_vida As String = String.Empty
    Private istr_sub_ordem_bd_vida As String = String.Empty
    ''' <summary>
    ''' Set by a valid Save or by Delete, and never reset. After either one, closing the form
    ''' triggers the owner callback again.
    ''' </summary>
    Private ibln_confirmado As Boolean = False
    Public Sub New(ByVal Method_Owner As String, ByVal Id_Pat As Double, ByVal Id_Eq_Medidor As Double,
                   ByVal Dt_Inicio As Date, ByVal Dt_Termino As Date, _
                   ByVal Id_Ordem_Bd_Vida As Double, ByVal Modelo_Ordem_Bd_Vida As String, ByVal Cod_Ordem_Bd_Vida As String, _
                   ByVal Sub_Ordem_Bd_Vida As String)

        InitializeComponent()

        istr_method_owner = Method_Owner
        idbl_id_pat = Id_Pat
        idbl_id_eq_medidor = Id_Eq_Medidor
        idte_inicio = Dt_Inicio
        idte_termino = Dt_Termino
        idbl_id_ordem_bd_vida = Id_Ordem_Bd_Vida
        istr_modelo_ordem_bd_vida = Modelo_Ordem_Bd_Vida
        istr_cod_ordem_bd_vida = Cod_Ordem_Bd_Vida
        istr_sub_ordem_bd_vida = Sub_Ordem_Bd_Vida

    End Sub
    Private Sub Frm_Cadastro_Pat_Eq_Medidor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

        ' Both pickers start at the period start. Only one is enabled: the immobilization picker
        ' for "ODI", the deactivation picker otherwise. Save uses the Enabled state to decide
        ' which date to check.
        Me.Dtp_Dt_Imobilizacao.Value = idte_inicio
        Me.Dtp_Dt_Desativacao.Value = idte_inicio
        If istr_modelo_ordem_bd_vida = "ODI" Then
            Me.Dtp_Dt_Imobilizacao.Enabled = True
            Me.Dtp_Dt_Desativacao.Enabled = False
        Else
            Me.Dtp_Dt_Imobilizacao.Enabled = False
            Me.Dtp_Dt_Desativacao.Enabled = True
        End If

        Me.Text = Me.Text & " - Código: " & idbl_id_ordem_bd_vida & " - Tipo: " & istr_modelo_ordem_bd_vida & " - Ordem: " & istr_cod_ordem_bd_vida & " / " & _
            istr_sub_ordem_bd_vida
    End Sub

    Private Sub Frm_Cadastro_Pat_Eq_Medidor_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If

        MyBase.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Pat_Eq_Medidor_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Antes de fechar
        If Me.Owner IsNot Nothing AndAlso ibln_confirmado Then
            If istr_method_owner.Trim.Length > 0 Then
                ' The owner method also runs on close once a save or delete has run, and on save
                ' and delete. Only the form itself is passed, so nothing in
                ' the call says which action fired.
                CallByName(Me.Owner, istr_method_owner, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+S, Ctrl+E and Ctrl+F click Save, Delete and Close. Escape also clicks Close. Enter
    ''' moves focus forward instead of acting. SuppressKeyPress keeps each key from reaching the
    ''' focused control.
    ''' </summary>
    Private Sub Frm_Cadastro_Pat_Eq_Medidor_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            Select Case e.KeyCode
                Case Keys.S
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Case Keys.Enter
                    e.SuppressKeyPress = True
                    ' The arguments move forward over tab stops, into nested controls, without
                    ' wrapping. On the last control, focus stays where it is.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

            End Select
        End If
    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        If Me.Dtp_Dt_Imobilizacao.Enabled = True Then
            ' The check is inclusive at both ends. For a period from day 1 to day 31, day 31
            ' passes and day 32 fails. An untouched picker still holds idte_inicio, so it passes.
            ' The comparison uses the full DateTime, so a time of day later than idte_termino's
            ' fails even on the same day.
            If Me.Dtp_Dt_Imobilizacao.Value >= idte_inicio AndAlso Not (Me.Dtp_Dt_Imobilizacao.Value > idte_termino) Then
                ibln_confirmado = True
                If Me.Owner IsNot Nothing Then
                    If istr_method_owner.Trim.Length > 0 Then
                        CallByName(Me.Owner, istr_method_owner, CallType.Method, Me)
                    End If
                End If
            Else
                MessageBox.Show("A data de imobilização está fora do período das ordens em curso!", _
                                 Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' Same inclusive range check, applied to the deactivation date when the immobilization
            ' picker is disabled.
            If Me.Dtp_Dt_Desativacao.Value >= idte_inicio AndAlso Not (Me.Dtp_Dt_Desativacao.Value > idte_termino) Then
                ibln_confirmado = True
                If Me.Owner IsNot Nothing Then
                    If istr_method_owner.Trim.Length > 0 Then
                        CallByName(Me.Owner, istr_method_owner, CallType.Method, Me)
                    End If
                End If
            Else
                MessageBox.Show("A data da desativação está fora do período das ordens em curso!", _
                                 Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delete skips any date check. It sets the flag and calls the same owner method, so the owner
    ''' has to tell Delete from Save by reading the form it receives.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ibln_confirmado = True
        If Me.Owner IsNot Nothing Then
            If istr_method_owner.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_method_owner, CallType.Method, Me)
            End If
        End If
    End Sub

End Class
