<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Ponto_Notavel_Protecoes
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Variaveis"
    '-------------------------------------------------------------------------------------------------------
    ' Padroes
    ''' <summary>
    ''' Numeric fields start at zero, so a zero here cannot be told apart from a value that was
    ''' never loaded.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double                                     ' Críterios de carga
    ''' <summary>
    ''' Boolean fields start False until set.
    ''' </summary>
    Private ibln_control_search As Boolean                              ' Controle de pesquisa folha

    '--------------------------------------------------------------------------------------------------------
    'Privadas
    Private istr_Table_Name As String
    Private istr_View_Name As String

    ''' <summary>
    ''' A Double keeps whole-number ids exact only up to 2^53, which is 9,007,199,254,740,992.
    ''' Beyond that, neighbouring ids round to the same value.
    ''' </summary>
    Private idbl_id_ponto_notavel As Double
    Private istr_ds_ponto_notavel As String

    ''' <summary>
    ''' Until assigned this holds the Date default of 1 January of year 1. That is below a
    ''' DateTimePicker's minimum of 1 January 1753, so putting it into a picker's Value before it is
    ''' set throws ArgumentOutOfRangeException.
    ''' </summary>
    Private idte_instalacao As Date
    Private idbl_r_noy As Double
    Private idbl_d_nox As Double
    Private idbl_d_noy As Double
    ''' <summary>
    ''' Converting a Double into these Integer fields rounds half to even, so 2.5 becomes 2 and 3.5
    ''' becomes 4.
    ''' </summary>
    Private iint_d_angulo As Integer
    Private iint_d_fixar As Integer
    ''' <summary>
    ''' The array is Nothing until it is allocated, so a For Each over it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control                    ' Controle de pesquisa

#End Region
End Class
