Imports ADODB
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class frm_Converte_Condutor
    ''' <summary>
    ''' Sigla da UF da empresa.
    ''' </summary>
    Private istr_UF As String

    ''' <summary>
    ''' ID da UF.
    ''' </summary>
    Private idbl_id_uf As Double

    ''' <summary>
    ''' ID da distribuidora.
    ''' </summary>
    Private idbl_id_distribuidora As Double

    ''' <summary>
    ''' ID do conjunto elétrico.
    ''' </summary>
    Private idbl_id_conjunto_eletrico As Double

    ''' <summary>
    ''' These database reads run before InitializeComponent, so they must not touch any control.
    ''' </summary>
    Public Sub New()
        ' Carrega os parâmetros base necessários para execução deste formulário.
        istr_UF = Clas_Main.GetValorCampoTabela("uf", Clas_Main.Integracao.BD_Falcon & ".`empresa`", "", "", True)

        ' Runs after the UF line because the filter uses istr_UF; doubling single quotes keeps a
        ' quote inside the value from ending the SQL string literal.
        idbl_id_uf = Clas_Main.GetValorCampoTabela("id", Clas_Main.Integracao.BD_Cep_Nss & ".`uf`", "`sigla` = '" & Replace(istr_UF, "'", "''") & "'", 0, True)

        ' Takes the row flagged `padrao` = 1 as the default.
        idbl_id_distribuidora = Clas_Main.GetValorCampoTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Distribuidora, "`padrao` = 1", 0, False)

        idbl_id_conjunto_eletrico = Clas_Main.GetValorCampoTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Pad_Pesq.istrTabela_Conjunto_Eletrico, "`padrao` = 1", 0, False)

        ' Este método é exigido pelo Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frm_Converte_Condutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mantém o icone do formulário pai.
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

    End Sub

End Class
