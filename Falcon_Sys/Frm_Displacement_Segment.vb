'//*************************************************************************************************
'// Moves the owner's segment (modeless, owned by Frm_Cadastro_Segmento_*): adds the displacement X/Y
'// to the chosen ends of its coordinates Txt_F_Nox/F_Noy (first point) and Txt_S_Nox/S_Noy (second
'// point). The owner saves the record as usual.
'//*************************************************************************************************
Imports System.Globalization

Public Class Frm_Displacement_Segment
    Inherits Form

    ''' <summary>
    ''' Both offsets start at 0 and both ends start ticked, so pressing Deslocar without typing
    ''' anything adds nothing to the coordinates.
    ''' </summary>
    Private ReadOnly itxt_Dx As New TextBox With {.Width = 100, .Text = "0"}
    Private ReadOnly itxt_Dy As New TextBox With {.Width = 100, .Text = "0"}
    Private ReadOnly ichk_First As New CheckBox With {.Text = "Primeiro ponto", .Checked = True, .AutoSize = True}
    Private ReadOnly ichk_Second As New CheckBox With {.Text = "Segundo ponto", .Checked = True, .AutoSize = True}

    Public Sub New()
        Dim ltlp_Grid As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .AutoSize = True, .Padding = New Padding(8)}
        Dim lbtn_Apply As New Button With {.Text = "Deslocar"}
        Dim lbtn_Close As New Button With {.Text = "Fechar"}

        Text = "Deslocamento do segmento"
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterParent
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink

        ltlp_Grid.Controls.Add(New Label With {.Text = "Deslocamento X:", .AutoSize = True}) : ltlp_Grid.Controls.Add(itxt_Dx)
        ltlp_Grid.Controls.Add(New Label With {.Text = "Deslocamento Y:", .AutoSize = True}) : ltlp_Grid.Controls.Add(itxt_Dy)
        ltlp_Grid.Controls.Add(ichk_First) : ltlp_Grid.Controls.Add(ichk_Second)
        ltlp_Grid.Controls.Add(lbtn_Apply) : ltlp_Grid.Controls.Add(lbtn_Close)
        AddHandler lbtn_Apply.Click, AddressOf Apply
        AddHandler lbtn_Close.Click, Sub() Close()
        Controls.Add(ltlp_Grid)
    End Sub

    Private Sub Apply(sender As Object, e As EventArgs)
        ' The Owner check is needed because Move_Point reads and writes the owner's boxes, and the
        ' IsNumeric checks keep the CDbl calls in Move_Point from failing on bad input.
        If Owner Is Nothing OrElse Not IsNumeric(itxt_Dx.Text) OrElse Not IsNumeric(itxt_Dy.Text) Then
            MessageBox.Show("Informe deslocamentos numéricos!", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Each ticked end moves on its own, and with neither ticked nothing changes and no message
        ' shows. The window stays open, so every further press adds the offsets again.
        If ichk_First.Checked Then Move_Point("Txt_F_Nox", "Txt_F_Noy")
        If ichk_Second.Checked Then Move_Point("Txt_S_Nox", "Txt_S_Noy")
    End Sub

    Private Sub Move_Point(pX As String, pY As String)
        ' The box's value plus the X offset is written back with three decimals in the current
        ' culture. For example, 100.5 plus 2.25 gives 102.750, or 102,750 under a comma-separator
        ' culture.
        Sys_Set_Owner_Text(Owner, pX, (Sys_Owner_Number(Owner, pX) + CDbl(itxt_Dx.Text)).ToString("0.000", CultureInfo.CurrentCulture))
        Sys_Set_Owner_Text(Owner, pY, (Sys_Owner_Number(Owner, pY) + CDbl(itxt_Dy.Text)).ToString("0.000", CultureInfo.CurrentCulture))
    End Sub

End Class
