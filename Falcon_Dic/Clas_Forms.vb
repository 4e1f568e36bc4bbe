'//Clas_Forms: parâmetros que uma janela passa à janela que abre (Mod_Forms, ModChamaForm e as telas).
Public Class Clas_Forms

    '//Parâmetros de abertura de uma janela: registro a exibir, critério do dono, métodos de retorno do dono
    '//(chamados por nome) e os dados de projeto, patrimônio e movimentação que a janela aberta herda.
    '//Estrutura: as janelas declaram Dim x As Call_Forms (ou = Nothing) e preenchem os campos direto; textos e
    '//ids nunca voltam Nothing (vazio e 0).
    Public Structure Call_Forms

        ''' <summary>
        ''' A plain auto-property, so it reads 0 until set, including when the structure is declared
        ''' as Nothing. Call_Forms is a value type, so assigning it to another variable or passing
        ''' it ByVal copies every field. A change made by the opened window to its copy does not
        ''' reach the caller's.
        ''' </summary>
        Public Property Id As Double
        ''' <summary>
        ''' This backing field stays Nothing until the setter runs. Only the property getter turns
        ''' that into an empty string, so any code reading the field itself still sees Nothing.
        ''' </summary>
        Private i_Criterion_Owner As String
        Public Property Criterion_Owner As String
            Get
                ' Only Nothing is replaced: an empty or blank string that was set comes back
                ' unchanged. Code testing for "no criterion" therefore has to trim and check the
                ' length, as the toolbar routine in Clas_Objetos does with its own Criterion
                ' argument.
                Return If(i_Criterion_Owner, String.Empty)
            End Get
            Set(value As String)
                ' Stores the value as given, including Nothing, which simply makes the property
                ' read as empty again.
                i_Criterion_Owner = value
            End Set
        End Property
        Private i_Method_Exclude_Form_List As String
        ''' <summary>
        ''' Holds a method name as text. An unset name reads as "", so code resolving the name has
        ''' to treat the empty case as "no method" rather than look up a method with an empty name.
        ''' </summary>
        Public Property Method_Exclude_Form_List As String
            Get
                Return If(i_Method_Exclude_Form_List, String.Empty)
            End Get
            Set(value As String)
                i_Method_Exclude_Form_List = value
            End Set
        End Property
        Private i_Method_Add_Form_List As String
        ''' <summary>
        ''' Follows the same rule as Method_Exclude_Form_List: empty when unset, otherwise the text
        ''' exactly as stored.
        ''' </summary>
        Public Property Method_Add_Form_List As String
            Get
                Return If(i_Method_Add_Form_List, String.Empty)
            End Get
            Set(value As String)
                i_Method_Add_Form_List = value
            End Set
        End Property
        Private i_Rule_Alias As String
        Public Property Rule_Alias As String
            Get
                Return If(i_Rule_Alias, String.Empty)
            End Get
            Set(value As String)
                i_Rule_Alias = value
            End Set
        End Property
        Private i_Rule_Mov As String
        ''' <summary>
        ''' Dmv_Parameters.Rule_Mov is a plain String field with no fallback, so a value copied from
        ''' it may be Nothing. Once it is stored through this setter, it reads back as "".
        ''' </summary>
        Public Property Rule_Mov As String
            Get
                Return If(i_Rule_Mov, String.Empty)
            End Get
            Set(value As String)
                i_Rule_Mov = value
            End Set
        End Property
        Private i_Table_Name As String
        Public Property Table_Name As String
            Get
                Return If(i_Table_Name, String.Empty)
            End Get
            Set(value As String)
                i_Table_Name = value
            End Set
        End Property
        ''' <summary>
        ''' Plain value properties: unset, Id_Aux reads 0 and Value_Aux reads False.
        ''' </summary>
        Public Property Id_Aux As Double
        Public Property Value_Aux As Boolean
        ''' <summary>
        ''' Get_Title_Project_In_Form treats an Id_Project of 0 or less as "no project" and returns
        ''' an empty title suffix.
        ''' </summary>
        Public Property Id_Project As Double
        Private i_Sg_Project As String
        ''' <summary>
        ''' Get_Title_Project_In_Form calls Trim on Sg_Project and Ds_Project with no null check,
        ''' which works because these getters never return Nothing. Example: Id_Project 12,
        ''' Sg_Project "  " and Ds_Project "Centro" give " - Projeto 12: Centro". The blank sigla
        ''' trims to nothing, so the id is used in its place.
        ''' </summary>
        Public Property Sg_Project As String
            Get
                Return If(i_Sg_Project, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Project = value
            End Set
        End Property
        Private i_Ds_Project As String
        Public Property Ds_Project As String
            Get
                Return If(i_Ds_Project, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Project = value
            End Set
        End Property
        ''' <summary>
        ''' Unset, this id reads 0; its sigla and description below follow the empty-string rule.
        ''' </summary>
        Public Property Id_Tipo_Prj_Movto_Item As Double
        Private i_Sg_Tipo_Prj_Movto_Item As String
        Public Property Sg_Tipo_Prj_Movto_Item As String
            Get
                Return If(i_Sg_Tipo_Prj_Movto_Item, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Tipo_Prj_Movto_Item = value
            End Set
        End Property
        Private i_Ds_Tipo_Prj_Movto_Item As String
        Public Property Ds_Tipo_Prj_Movto_Item As String
            Get
                Return If(i_Ds_Tipo_Prj_Movto_Item, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Tipo_Prj_Movto_Item = value
            End Set
        End Property
        Private i_Id_Pat As Object
        ''' <summary>
        ''' Typed Object, so it can hold a number, a string or a database value. The getter replaces
        ''' only Nothing, with a boxed Integer 0; any other value, DBNull.Value included, comes back
        ''' exactly as set. Get_Id_Pat_Det_Movement reads its Object argument with Val(x &amp; ""),
        ''' so a 0 or an empty string gives 0 there.
        ''' </summary>
        Public Property Id_Pat As Object
            Get
                Return If(i_Id_Pat, 0)
            End Get
            Set(value As Object)
                i_Id_Pat = value
            End Set
        End Property
        Private i_Ds_Pat As String
        Public Property Ds_Pat As String
            Get
                Return If(i_Ds_Pat, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Pat = value
            End Set
        End Property
        ''' <summary>
        ''' These Date properties have no fallback: unset, they read as Date.MinValue, not as an
        ''' empty or null date.
        ''' </summary>
        Public Property Dt_Pat_Start As Date
        Public Property Dt_Pat_Finish As Date
        ''' <summary>
        ''' Integer, the same type that Get_Id_Pat_Det_Movement returns. That function gives 0 when
        ''' no pat_det row matches, and 0 is also the value when this property is unset.
        ''' </summary>
        Public Property Id_Pat_Det As Integer
        Public Property Id_Pat_Det_Old As Integer
        Public Property Id_Ordem As Double
        Private i_Id_Old As Object
        ''' <summary>
        ''' Same Object rule as Id_Pat: Nothing reads as a boxed Integer 0, and everything else
        ''' passes through untouched.
        ''' </summary>
        Public Property Id_Old As Object
            Get
                Return If(i_Id_Old, 0)
            End Get
            Set(value As Object)
                i_Id_Old = value
            End Set
        End Property
        ''' <summary>
        ''' Unset, it reads Date.MinValue, like the other Date properties of this structure.
        ''' </summary>
        Public Property Dt_Movimento As Date
        Private i_Id_Sequencia_Os As Object
        ''' <summary>
        ''' Dmv_Parameters keeps Id_Sequence_Os as a Double. Moving the value between the two
        ''' structures needs a conversion, and an unset value here, a boxed 0, converts to 0.
        ''' </summary>
        Public Property Id_Sequencia_Os As Object
            Get
                Return If(i_Id_Sequencia_Os, 0)
            End Get
            Set(value As Object)
                i_Id_Sequencia_Os = value
            End Set
        End Property
        Private i_Id_Sub_Sequencia_Os As Object
        Public Property Id_Sub_Sequencia_Os As Object
            Get
                Return If(i_Id_Sub_Sequencia_Os, 0)
            End Get
            Set(value As Object)
                i_Id_Sub_Sequencia_Os = value
            End Set
        End Property
        Private i_Protocol As Object
        ''' <summary>
        ''' Protocol and SubProtocol are Object here but Double and Integer in Dmv_Parameters. A
        ''' non-numeric value stored here makes CDbl or CInt throw when copied over, while Val
        ''' yields 0.
        ''' </summary>
        Public Property Protocol As Object
            Get
                Return If(i_Protocol, 0)
            End Get
            Set(value As Object)
                i_Protocol = value
            End Set
        End Property
        Private i_SubProtocol As Object
        Public Property SubProtocol As Object
            Get
                Return If(i_SubProtocol, 0)
            End Get
            Set(value As Object)
                i_SubProtocol = value
            End Set
        End Property
        Public Property Id_Saida_Almox As Double
        Private i_Ds_Saida_Almox As String
        Public Property Ds_Saida_Almox As String
            Get
                Return If(i_Ds_Saida_Almox, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Saida_Almox = value
            End Set
        End Property
        Private i_Id_Situation_Table As Object
        ''' <summary>
        ''' Object, like Dmv_Parameters.Id_Situation_Table, so the value can be copied across
        ''' without conversion. Unset, it reads as a boxed 0.
        ''' </summary>
        Public Property Id_Situation_Table As Object
            Get
                Return If(i_Id_Situation_Table, 0)
            End Get
            Set(value As Object)
                i_Id_Situation_Table = value
            End Set
        End Property
        Private i_Id_Position_Table As String
        ''' <summary>
        ''' Although it holds an id, this property is a String: unset, it reads "" rather than "0".
        ''' Val of that empty text gives 0 when a number is needed.
        ''' </summary>
        Public Property Id_Position_Table As String
            Get
                Return If(i_Id_Position_Table, String.Empty)
            End Get
            Set(value As String)
                i_Id_Position_Table = value
            End Set
        End Property
        Private i_Id_Region As Object
        ''' <summary>
        ''' Get_Id_Pat_Det_Movement takes the region as a Long, so this Object value must be
        ''' converted first. The boxed 0 of an unset region becomes 0.
        ''' </summary>
        Public Property Id_Region As Object
            Get
                Return If(i_Id_Region, 0)
            End Get
            Set(value As Object)
                i_Id_Region = value
            End Set
        End Property
        Private i_Sg_Region As String
        Public Property Sg_Region As String
            Get
                Return If(i_Sg_Region, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Region = value
            End Set
        End Property
        Private i_Ds_Region As String
        Public Property Ds_Region As String
            Get
                Return If(i_Ds_Region, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Region = value
            End Set
        End Property
        Private i_Id_Un_Consumer As Object
        ''' <summary>
        ''' Object with the boxed-0 fallback; the description next to it is text that reads "" when
        ''' unset.
        ''' </summary>
        Public Property Id_Un_Consumer As Object
            Get
                Return If(i_Id_Un_Consumer, 0)
            End Get
            Set(value As Object)
                i_Id_Un_Consumer = value
            End Set
        End Property
        Private i_Ds_Un_Consumer As String
        Public Property Ds_Un_Consumer As String
            Get
                Return If(i_Ds_Un_Consumer, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Un_Consumer = value
            End Set
        End Property
        Private i_Identifier_Zone As String
        ''' <summary>
        ''' Dmv_Parameters has the same three identifier fields as plain Strings that can be
        ''' Nothing. Stored here, they read back as "" when they were Nothing.
        ''' </summary>
        Public Property Identifier_Zone As String
            Get
                Return If(i_Identifier_Zone, String.Empty)
            End Get
            Set(value As String)
                i_Identifier_Zone = value
            End Set
        End Property
        Private i_Identifier_Book As String
        Public Property Identifier_Book As String
            Get
                Return If(i_Identifier_Book, String.Empty)
            End Get
            Set(value As String)
                i_Identifier_Book = value
            End Set
        End Property
        Private i_Identifier_Account As String
        Public Property Identifier_Account As String
            Get
                Return If(i_Identifier_Account, String.Empty)
            End Get
            Set(value As String)
                i_Identifier_Account = value
            End Set
        End Property
        Public Property Id_Clients_Pending As Double
        ''' <summary>
        ''' Flags read False until set, including in a structure declared as Nothing.
        ''' </summary>
        Public Property Client_New As Boolean
        Public Property New_Connection As Boolean
        ''' <summary>
        ''' A Date here but an Object in Dmv_Parameters. A DBNull or Nothing held there cannot be
        ''' assigned to this property with CDate, and an unset value here reads Date.MinValue, not
        ''' empty.
        ''' </summary>
        Public Property Dt_Conection As Date
        Public Property Dt_New_Conection As Date
        Private i_Id_Class_Comercial As String
        Public Property Id_Class_Comercial As String
            Get
                Return If(i_Id_Class_Comercial, String.Empty)
            End Get
            Set(value As String)
                i_Id_Class_Comercial = value
            End Set
        End Property
        Private i_Ds_Class_Comercial As String
        Public Property Ds_Class_Comercial As String
            Get
                Return If(i_Ds_Class_Comercial, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Class_Comercial = value
            End Set
        End Property
        Private i_Id_Class_Comercial_Sub As String
        Public Property Id_Class_Comercial_Sub As String
            Get
                Return If(i_Id_Class_Comercial_Sub, String.Empty)
            End Get
            Set(value As String)
                i_Id_Class_Comercial_Sub = value
            End Set
        End Property
        Private i_Ds_Class_Comercial_Sub As String
        Public Property Ds_Class_Comercial_Sub As String
            Get
                Return If(i_Ds_Class_Comercial_Sub, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Class_Comercial_Sub = value
            End Set
        End Property
        ''' <summary>
        ''' The old and new meter are kept side by side with their siglas and descriptions.
        ''' Id_Eq_Meterage_Old is a Long, the same type Get_Eq_Meterage_Situation takes, while the
        ''' new id is a Double.
        ''' </summary>
        Public Property Change_Eq_Meterage As Boolean
        Public Property Id_Eq_Meterage_Old As Long
        Private i_Sg_Eq_Meterage_Old As String
        Public Property Sg_Eq_Meterage_Old As String
            Get
                Return If(i_Sg_Eq_Meterage_Old, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Eq_Meterage_Old = value
            End Set
        End Property
        Private i_Ds_Eq_Meterage_Old As String
        Public Property Ds_Eq_Meterage_Old As String
            Get
                Return If(i_Ds_Eq_Meterage_Old, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Eq_Meterage_Old = value
            End Set
        End Property
        ''' <summary>
        ''' A Double, unlike the Long used for the old meter; passing it to
        ''' Get_Eq_Meterage_Situation needs a conversion to Long.
        ''' </summary>
        Public Property Id_Eq_Meterage_New As Double
        Private i_Sg_Eq_Meterage_New As String
        Public Property Sg_Eq_Meterage_New As String
            Get
                Return If(i_Sg_Eq_Meterage_New, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Eq_Meterage_New = value
            End Set
        End Property
        Private i_Ds_Eq_Meterage_New As String
        Public Property Ds_Eq_Meterage_New As String
            Get
                Return If(i_Ds_Eq_Meterage_New, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Eq_Meterage_New = value
            End Set
        End Property
        Private i_Id_Type_Default_Meterage As Object
        Public Property Id_Type_Default_Meterage As Object
            Get
                Return If(i_Id_Type_Default_Meterage, 0)
            End Get
            Set(value As Object)
                i_Id_Type_Default_Meterage = value
            End Set
        End Property
        Private i_Sg_Type_Default_Meterage As String
        Public Property Sg_Type_Default_Meterage As String
            Get
                Return If(i_Sg_Type_Default_Meterage, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Type_Default_Meterage = value
            End Set
        End Property
        Private i_Ds_Type_Default_Meterage As String
        Public Property Ds_Type_Default_Meterage As String
            Get
                Return If(i_Ds_Type_Default_Meterage, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Type_Default_Meterage = value
            End Set
        End Property
        ''' <summary>
        ''' The branch line pair follows the meter pair's shape. Here the old id is Object, with the
        ''' boxed-0 fallback, and the new id is Integer. Get_Call_Extension_Situation takes a Long,
        ''' so either id must be converted before the query.
        ''' </summary>
        Public Property Change_Call_Extension As Boolean
        Private i_Id_Call_Extension_Old As Object
        Public Property Id_Call_Extension_Old As Object
            Get
                Return If(i_Id_Call_Extension_Old, 0)
            End Get
            Set(value As Object)
                i_Id_Call_Extension_Old = value
            End Set
        End Property
        Private i_Sg_Call_Extension_Old As String
        Public Property Sg_Call_Extension_Old As String
            Get
                Return If(i_Sg_Call_Extension_Old, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Call_Extension_Old = value
            End Set
        End Property
        Private i_Ds_Call_Extension_Old As String
        Public Property Ds_Call_Extension_Old As String
            Get
                Return If(i_Ds_Call_Extension_Old, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Call_Extension_Old = value
            End Set
        End Property
        ''' <summary>
        ''' Unset, it reads 0. Get_Call_Extension_Situation also returns 0 when no ramal_ligacao row
        ''' has the id.
        ''' </summary>
        Public Property Id_Call_Extension_New As Integer
        Private i_Sg_Call_Extension_New As String
        Public Property Sg_Call_Extension_New As String
            Get
                Return If(i_Sg_Call_Extension_New, String.Empty)
            End Get
            Set(value As String)
                i_Sg_Call_Extension_New = value
            End Set
        End Property
        Private i_Ds_Call_Extension_New As String
        Public Property Ds_Call_Extension_New As String
            Get
                Return If(i_Ds_Call_Extension_New, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Call_Extension_New = value
            End Set
        End Property
        ''' <summary>
        ''' This property has no fallback: it reads Nothing until an array is set, so its length
        ''' must be checked before indexing. It holds strings, whereas the Get_NoX_NoY_* routines in
        ''' Clas_Objetos return Double pairs {X, Y}.
        ''' </summary>
        Public Property Coodernada_xy As String()
        Private i_Id_Un_Disconnector As Object
        ''' <summary>
        ''' Like the transformer below, this is an Id/In/Ds trio, the same id, installation and
        ''' description shape as a sub-table block's Txt_Id_, Txt_In_ and Txt_Ds_ boxes. The id is
        ''' Object with the boxed-0 fallback, and the two texts read "".
        ''' </summary>
        Public Property Id_Un_Disconnector As Object
            Get
                Return If(i_Id_Un_Disconnector, 0)
            End Get
            Set(value As Object)
                i_Id_Un_Disconnector = value
            End Set
        End Property
        Private i_In_Un_Disconnector As String
        Public Property In_Un_Disconnector As String
            Get
                Return If(i_In_Un_Disconnector, String.Empty)
            End Get
            Set(value As String)
                i_In_Un_Disconnector = value
            End Set
        End Property
        Private i_Ds_Un_Disconnector As String
        Public Property Ds_Un_Disconnector As String
            Get
                Return If(i_Ds_Un_Disconnector, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Un_Disconnector = value
            End Set
        End Property
        Private i_Id_Un_Transformador As Object
        ''' <summary>
        ''' Set_Fields_Unity_Transformer takes the unit id as a Double, so this Object value needs
        ''' converting first. Unset, it converts to 0.
        ''' </summary>
        Public Property Id_Un_Transformador As Object
            Get
                Return If(i_Id_Un_Transformador, 0)
            End Get
            Set(value As Object)
                i_Id_Un_Transformador = value
            End Set
        End Property
        Private i_In_Un_Transformador As String
        Public Property In_Un_Transformador As String
            Get
                Return If(i_In_Un_Transformador, String.Empty)
            End Get
            Set(value As String)
                i_In_Un_Transformador = value
            End Set
        End Property
        Private i_Ds_Un_Transformador As String
        Public Property Ds_Un_Transformador As String
            Get
                ' Like every String property of Call_Forms, this reads "" instead of Nothing, so
                ' callers can Trim or compare it without a null check.
                Return If(i_Ds_Un_Transformador, String.Empty)
            End Get
            Set(value As String)
                i_Ds_Un_Transformador = value
            End Set
        End Property

    End Structure

End Class
