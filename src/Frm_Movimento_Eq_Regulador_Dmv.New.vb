#Region "Namespaces"
Imports Falcon_Dic.DClass
Imports Falcon_Sup.SClass
Imports Falcon_Cad.EClass
#End Region

Partial Public Class Frm_Movimento_Eq_Regulador_Dmv
    Inherits System.Windows.Forms.Form

#Region "Atributos"
    Private ilng_id_eq_regulador_old As Long = 0                       'Recebe o Identificador da part_number_prt
    Private ilng_id_eq_regulador_new As Long = 0                       'Recebe o Identificador da part_number_prt
    Private istr_type_mov_eq As String = String.Empty                  'Tipo de movimência se configuração ou assistência
    ''' <summary>
    ''' Date.MinValue doubles as the no-date marker, because the constructor maps a missing date to
    ''' the same value.
    ''' </summary>
    Private idte_moviment As Date = Date.MinValue                      'Recebe a data de Modificação
#Region "Tratamento de Controles"
    ''' <summary>
    ''' Kept as a Double rather than an integer type. Any counting against it must keep to Double.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0                             'Controle de sequencia dos objetos definidos no construtor
    ''' <summary>
    ''' Starts True, so the first load behaves as a new search.
    ''' </summary>
    Private ibln_control_search As Boolean = True                   'Controla as ações conforme uma nova pesquisa de recuperação de dados é efetuada
    ''' <summary>
    ''' The constructor stores an empty string when the caller passes no method name.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty     'Recebe o nome do do prodecimento que vai deletar o registro quando o formuário.
#End Region
#End Region

#Region "Controles"
#End Region

#Region "Construtor da classe"
    ''' <summary>
    ''' Construtor da classe de Cadastro de regulador.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal Id_Eq_Regulador As Long,
                   ByVal Type_Mov_Eq As String,
                   Optional ByVal Id_Eq_Regulador_New As Long = 0,
                   Optional ByVal Dt_Moviment As Date = Nothing,
                   Optional ByVal Protocol As Double = 0,
                   Optional ByVal SubProtocol As Integer = 0,
                   Optional ByVal SequenceOs As Double = 0,
                   Optional ByVal Method_Exclude_Form_List As String = "")

        ' Esta chamada é exigida pelo Windows Form Designer.
        Me.InitializeComponent()

        ' Inclua quaisquer inicializações após a chamada a InitializeComponent().
        Me.istr_Method_Exclude_Form_List = Method_Exclude_Form_List
        ' The first argument is always stored as the old unit. This form gives it no other
        ' meaning.
        ilng_id_eq_regulador_old = Id_Eq_Regulador
        ' Zero is the default when the caller names no replacement unit. The old and new ids are
        ' kept apart and neither is checked here.
        ilng_id_eq_regulador_new = Id_Eq_Regulador_New
        ' Stored exactly as passed, with no check on its value. An empty string is accepted.
        istr_type_mov_eq = Type_Mov_Eq
        ' When no date is passed, the Nothing default becomes Date.MinValue, the same value the
        ' field starts with, so Date.MinValue means no movement date.
        idte_moviment = Dt_Moviment
        ' These boxes exist only after InitializeComponent has run, so these assignments must stay
        ' below that call or they fail with a null reference. Optional numbers left at zero show
        ' as "0", not as an empty box.
        Me.Txt_Sequencia_Os.Text = CStr(SequenceOs)
        ' CStr formats the Double with the current culture, so the text here may differ between
        ' machines.
        Me.Txt_Id_Os_Comercial.Text = CStr(Protocol)
        Me.Txt_Id_Sub_Os_Comercial.Text = CStr(SubProtocol)
    End Sub

#End Region

End Class
