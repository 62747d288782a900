Imports System.Runtime.Serialization
Imports System.Xml

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewForm1095BPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1095BPerRecipientPerFilerRow)
        
        Private columnCOMPFEDID As Global.System.Data.DataColumn
        
        Private columnFEDERALID As Global.System.Data.DataColumn
        
        Private columnP_NAME As Global.System.Data.DataColumn
        
        Private columnP_NAME2 As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnP_ADDRLN1 As Global.System.Data.DataColumn
        
        Private columnP_ADDRLN2 As Global.System.Data.DataColumn
        
        Private columnFilerCity As Global.System.Data.DataColumn
        
        Private columnFilerState As Global.System.Data.DataColumn
        
        Private columnFilerZip As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnR_SSN As Global.System.Data.DataColumn
        
        Private columnR_FNAME As Global.System.Data.DataColumn
        
        Private columnR_LNAME As Global.System.Data.DataColumn
        
        Private columnR_MNAME As Global.System.Data.DataColumn
        
        Private columnR_SUFFIX As Global.System.Data.DataColumn
        
        Private columnR_NAME2 As Global.System.Data.DataColumn
        
        Private columnPERSID As Global.System.Data.DataColumn
        
        Private columnRecAddress1 As Global.System.Data.DataColumn
        
        Private columnRecAddress2 As Global.System.Data.DataColumn
        
        Private columnRecCity As Global.System.Data.DataColumn
        
        Private columnRecState As Global.System.Data.DataColumn
        
        Private columnRecZip As Global.System.Data.DataColumn
        
        Private columnIsVoid As Global.System.Data.DataColumn
        
        Private columnIsCorrected As Global.System.Data.DataColumn
        
        Private columnOriginCoverage As Global.System.Data.DataColumn
        
        Private columnEmployerName As Global.System.Data.DataColumn
        
        Private columnEmployerEin As Global.System.Data.DataColumn
        
        Private columnEmployerStreet As Global.System.Data.DataColumn
        
        Private columnEmployerCity As Global.System.Data.DataColumn
        
        Private columnEmployerState As Global.System.Data.DataColumn
        
        Private columnEmployerPostal As Global.System.Data.DataColumn
        
        Private columnL23_FirstName As Global.System.Data.DataColumn
        
        Private columnL23_MI As Global.System.Data.DataColumn
        
        Private columnL23_LastName As Global.System.Data.DataColumn
        
        Private columnL23_Suffix As Global.System.Data.DataColumn
        
        Private columnL23_TIN As Global.System.Data.DataColumn
        
        Private columnIs23AllMonths As Global.System.Data.DataColumn
        
        Private columnIs23Jan As Global.System.Data.DataColumn
        
        Private columnIs23Feb As Global.System.Data.DataColumn
        
        Private columnIs23Mar As Global.System.Data.DataColumn
        
        Private columnIs23April As Global.System.Data.DataColumn
        
        Private columnIs23May As Global.System.Data.DataColumn
        
        Private columnIs23June As Global.System.Data.DataColumn
        
        Private columnIs23July As Global.System.Data.DataColumn
        
        Private columnIs23Aug As Global.System.Data.DataColumn
        
        Private columnIs23Sep As Global.System.Data.DataColumn
        
        Private columnIs23Oct As Global.System.Data.DataColumn
        
        Private columnIs23Nov As Global.System.Data.DataColumn
        
        Private columnIs23Dec As Global.System.Data.DataColumn
        
        Private columnL24_FirstName As Global.System.Data.DataColumn
        
        Private columnL24_MI As Global.System.Data.DataColumn
        
        Private columnL24_LastName As Global.System.Data.DataColumn
        
        Private columnL24_Suffix As Global.System.Data.DataColumn
        
        Private columnL24_TIN As Global.System.Data.DataColumn
        
        Private columnIs24AllMonths As Global.System.Data.DataColumn
        
        Private columnIs24Jan As Global.System.Data.DataColumn
        
        Private columnIs24Feb As Global.System.Data.DataColumn
        
        Private columnIs24Mar As Global.System.Data.DataColumn
        
        Private columnIs24April As Global.System.Data.DataColumn
        
        Private columnIs24May As Global.System.Data.DataColumn
        
        Private columnIs24June As Global.System.Data.DataColumn
        
        Private columnIs24July As Global.System.Data.DataColumn
        
        Private columnIs24Aug As Global.System.Data.DataColumn
        
        Private columnIs24Sep As Global.System.Data.DataColumn
        
        Private columnIs24Oct As Global.System.Data.DataColumn
        
        Private columnIs24Nov As Global.System.Data.DataColumn
        
        Private columnIs24Dec As Global.System.Data.DataColumn
        
        Private columnL25_FirstName As Global.System.Data.DataColumn
        
        Private columnL25_MI As Global.System.Data.DataColumn
        
        Private columnL25_LastName As Global.System.Data.DataColumn
        
        Private columnL25_Suffix As Global.System.Data.DataColumn
        
        Private columnL25_TIN As Global.System.Data.DataColumn
        
        Private columnIs25AllMonths As Global.System.Data.DataColumn
        
        Private columnIs25Jan As Global.System.Data.DataColumn
        
        Private columnIs25Feb As Global.System.Data.DataColumn
        
        Private columnIs25Mar As Global.System.Data.DataColumn
        
        Private columnIs25April As Global.System.Data.DataColumn
        
        Private columnIs25May As Global.System.Data.DataColumn
        
        Private columnIs25June As Global.System.Data.DataColumn
        
        Private columnIs25July As Global.System.Data.DataColumn
        
        Private columnIs25Aug As Global.System.Data.DataColumn
        
        Private columnIs25Sep As Global.System.Data.DataColumn
        
        Private columnIs25Oct As Global.System.Data.DataColumn
        
        Private columnIs25Nov As Global.System.Data.DataColumn
        
        Private columnIs25Dec As Global.System.Data.DataColumn
        
        Private columnL26_FirstName As Global.System.Data.DataColumn
        
        Private columnL26_MI As Global.System.Data.DataColumn
        
        Private columnL26_LastName As Global.System.Data.DataColumn
        
        Private columnL26_Suffix As Global.System.Data.DataColumn
        
        Private columnL26_TIN As Global.System.Data.DataColumn
        
        Private columnIs26AllMonths As Global.System.Data.DataColumn
        
        Private columnIs26Jan As Global.System.Data.DataColumn
        
        Private columnIs26Feb As Global.System.Data.DataColumn
        
        Private columnIs26Mar As Global.System.Data.DataColumn
        
        Private columnIs26April As Global.System.Data.DataColumn
        
        Private columnIs26May As Global.System.Data.DataColumn
        
        Private columnIs26June As Global.System.Data.DataColumn
        
        Private columnIs26July As Global.System.Data.DataColumn
        
        Private columnIs26Aug As Global.System.Data.DataColumn
        
        Private columnIs26Sep As Global.System.Data.DataColumn
        
        Private columnIs26Oct As Global.System.Data.DataColumn
        
        Private columnIs26Nov As Global.System.Data.DataColumn
        
        Private columnIs26Dec As Global.System.Data.DataColumn
        
        Private columnL27_FirstName As Global.System.Data.DataColumn
        
        Private columnL27_MI As Global.System.Data.DataColumn
        
        Private columnL27_LastName As Global.System.Data.DataColumn
        
        Private columnL27_Suffix As Global.System.Data.DataColumn
        
        Private columnL27_TIN As Global.System.Data.DataColumn
        
        Private columnIs27AllMonths As Global.System.Data.DataColumn
        
        Private columnIs27Jan As Global.System.Data.DataColumn
        
        Private columnIs27Feb As Global.System.Data.DataColumn
        
        Private columnIs27Mar As Global.System.Data.DataColumn
        
        Private columnIs27April As Global.System.Data.DataColumn
        
        Private columnIs27May As Global.System.Data.DataColumn
        
        Private columnIs27June As Global.System.Data.DataColumn
        
        Private columnIs27July As Global.System.Data.DataColumn
        
        Private columnIs27Aug As Global.System.Data.DataColumn
        
        Private columnIs27Sep As Global.System.Data.DataColumn
        
        Private columnIs27Oct As Global.System.Data.DataColumn
        
        Private columnIs27Nov As Global.System.Data.DataColumn
        
        Private columnIs27Dec As Global.System.Data.DataColumn
        
        Private columnL28_FirstName As Global.System.Data.DataColumn
        
        Private columnL28_MI As Global.System.Data.DataColumn
        
        Private columnL28_LastName As Global.System.Data.DataColumn
        
        Private columnL28_Suffix As Global.System.Data.DataColumn
        
        Private columnL28_TIN As Global.System.Data.DataColumn
        
        Private columnIs28AllMonths As Global.System.Data.DataColumn
        
        Private columnIs28Jan As Global.System.Data.DataColumn
        
        Private columnIs28Feb As Global.System.Data.DataColumn
        
        Private columnIs28Mar As Global.System.Data.DataColumn
        
        Private columnIs28April As Global.System.Data.DataColumn
        
        Private columnIs28May As Global.System.Data.DataColumn
        
        Private columnIs28June As Global.System.Data.DataColumn
        
        Private columnIs28July As Global.System.Data.DataColumn
        
        Private columnIs28Aug As Global.System.Data.DataColumn
        
        Private columnIs28Sep As Global.System.Data.DataColumn
        
        Private columnIs28Oct As Global.System.Data.DataColumn
        
        Private columnIs28Nov As Global.System.Data.DataColumn
        
        Private columnIs28Dec As Global.System.Data.DataColumn
        
        Private columnL29_FirstName As Global.System.Data.DataColumn
        
        Private columnL29_MI As Global.System.Data.DataColumn
        
        Private columnL29_LastName As Global.System.Data.DataColumn
        
        Private columnL29_Suffix As Global.System.Data.DataColumn
        
        Private columnL29_TIN As Global.System.Data.DataColumn
        
        Private columnIs29AllMonths As Global.System.Data.DataColumn
        
        Private columnIs29Jan As Global.System.Data.DataColumn
        
        Private columnIs29Feb As Global.System.Data.DataColumn
        
        Private columnIs29Mar As Global.System.Data.DataColumn
        
        Private columnIs29April As Global.System.Data.DataColumn
        
        Private columnIs29May As Global.System.Data.DataColumn
        
        Private columnIs29June As Global.System.Data.DataColumn
        
        Private columnIs29July As Global.System.Data.DataColumn
        
        Private columnIs29Aug As Global.System.Data.DataColumn
        
        Private columnIs29Sep As Global.System.Data.DataColumn
        
        Private columnIs29Oct As Global.System.Data.DataColumn
        
        Private columnIs29Nov As Global.System.Data.DataColumn
        
        Private columnIs29Dec As Global.System.Data.DataColumn
        
        Private columnL30_FirstName As Global.System.Data.DataColumn
        
        Private columnL30_MI As Global.System.Data.DataColumn
        
        Private columnL30_LastName As Global.System.Data.DataColumn
        
        Private columnL30_Suffix As Global.System.Data.DataColumn
        
        Private columnL30_TIN As Global.System.Data.DataColumn
        
        Private columnIs30AllMonths As Global.System.Data.DataColumn
        
        Private columnIs30Jan As Global.System.Data.DataColumn
        
        Private columnIs30Feb As Global.System.Data.DataColumn
        
        Private columnIs30Mar As Global.System.Data.DataColumn
        
        Private columnIs30April As Global.System.Data.DataColumn
        
        Private columnIs30May As Global.System.Data.DataColumn
        
        Private columnIs30June As Global.System.Data.DataColumn
        
        Private columnIs30July As Global.System.Data.DataColumn
        
        Private columnIs30Aug As Global.System.Data.DataColumn
        
        Private columnIs30Sep As Global.System.Data.DataColumn
        
        Private columnIs30Oct As Global.System.Data.DataColumn
        
        Private columnIs30Nov As Global.System.Data.DataColumn
        
        Private columnIs30Dec As Global.System.Data.DataColumn
        
        Private columnL31_FirstName As Global.System.Data.DataColumn
        
        Private columnL31_MI As Global.System.Data.DataColumn
        
        Private columnL31_LastName As Global.System.Data.DataColumn
        
        Private columnL31_Suffix As Global.System.Data.DataColumn
        
        Private columnL31_TIN As Global.System.Data.DataColumn
        
        Private columnIs31AllMonths As Global.System.Data.DataColumn
        
        Private columnIs31Jan As Global.System.Data.DataColumn
        
        Private columnIs31Feb As Global.System.Data.DataColumn
        
        Private columnIs31Mar As Global.System.Data.DataColumn
        
        Private columnIs31April As Global.System.Data.DataColumn
        
        Private columnIs31May As Global.System.Data.DataColumn
        
        Private columnIs31June As Global.System.Data.DataColumn
        
        Private columnIs31July As Global.System.Data.DataColumn
        
        Private columnIs31Aug As Global.System.Data.DataColumn
        
        Private columnIs31Sep As Global.System.Data.DataColumn
        
        Private columnIs31Oct As Global.System.Data.DataColumn
        
        Private columnIs31Nov As Global.System.Data.DataColumn
        
        Private columnIs31Dec As Global.System.Data.DataColumn
        
        Private columnL32_FirstName As Global.System.Data.DataColumn
        
        Private columnL32_MI As Global.System.Data.DataColumn
        
        Private columnL32_LastName As Global.System.Data.DataColumn
        
        Private columnL32_Suffix As Global.System.Data.DataColumn
        
        Private columnL32_TIN As Global.System.Data.DataColumn
        
        Private columnIs32AllMonths As Global.System.Data.DataColumn
        
        Private columnIs32Jan As Global.System.Data.DataColumn
        
        Private columnIs32Feb As Global.System.Data.DataColumn
        
        Private columnIs32Mar As Global.System.Data.DataColumn
        
        Private columnIs32April As Global.System.Data.DataColumn
        
        Private columnIs32May As Global.System.Data.DataColumn
        
        Private columnIs32June As Global.System.Data.DataColumn
        
        Private columnIs32July As Global.System.Data.DataColumn
        
        Private columnIs32Aug As Global.System.Data.DataColumn
        
        Private columnIs32Sep As Global.System.Data.DataColumn
        
        Private columnIs32Oct As Global.System.Data.DataColumn
        
        Private columnIs32Nov As Global.System.Data.DataColumn
        
        Private columnIs32Dec As Global.System.Data.DataColumn
        
        Private columnL33_FirstName As Global.System.Data.DataColumn
        
        Private columnL33_MI As Global.System.Data.DataColumn
        
        Private columnL33_LastName As Global.System.Data.DataColumn
        
        Private columnL33_Suffix As Global.System.Data.DataColumn
        
        Private columnL33_TIN As Global.System.Data.DataColumn
        
        Private columnIs33AllMonths As Global.System.Data.DataColumn
        
        Private columnIs33Jan As Global.System.Data.DataColumn
        
        Private columnIs33Feb As Global.System.Data.DataColumn
        
        Private columnIs33Mar As Global.System.Data.DataColumn
        
        Private columnIs33April As Global.System.Data.DataColumn
        
        Private columnIs33May As Global.System.Data.DataColumn
        
        Private columnIs33June As Global.System.Data.DataColumn
        
        Private columnIs33July As Global.System.Data.DataColumn
        
        Private columnIs33Aug As Global.System.Data.DataColumn
        
        Private columnIs33Sep As Global.System.Data.DataColumn
        
        Private columnIs33Oct As Global.System.Data.DataColumn
        
        Private columnIs33Nov As Global.System.Data.DataColumn
        
        Private columnIs33Dec As Global.System.Data.DataColumn
        
        Private columnL34_FirstName As Global.System.Data.DataColumn
        
        Private columnL34_MI As Global.System.Data.DataColumn
        
        Private columnL34_LastName As Global.System.Data.DataColumn
        
        Private columnL34_Suffix As Global.System.Data.DataColumn
        
        Private columnL34_TIN As Global.System.Data.DataColumn
        
        Private columnIs34AllMonths As Global.System.Data.DataColumn
        
        Private columnIs34Jan As Global.System.Data.DataColumn
        
        Private columnIs34Feb As Global.System.Data.DataColumn
        
        Private columnIs34Mar As Global.System.Data.DataColumn
        
        Private columnIs34April As Global.System.Data.DataColumn
        
        Private columnIs34May As Global.System.Data.DataColumn
        
        Private columnIs34June As Global.System.Data.DataColumn
        
        Private columnIs34July As Global.System.Data.DataColumn
        
        Private columnIs34Aug As Global.System.Data.DataColumn
        
        Private columnIs34Sep As Global.System.Data.DataColumn
        
        Private columnIs34Oct As Global.System.Data.DataColumn
        
        Private columnIs34Nov As Global.System.Data.DataColumn
        
        Private columnIs34Dec As Global.System.Data.DataColumn
        
        Private columnL35_FirstName As Global.System.Data.DataColumn
        
        Private columnL35_MI As Global.System.Data.DataColumn
        
        Private columnL35_LastName As Global.System.Data.DataColumn
        
        Private columnL35_Suffix As Global.System.Data.DataColumn
        
        Private columnL35_TIN As Global.System.Data.DataColumn
        
        Private columnIs35AllMonths As Global.System.Data.DataColumn
        
        Private columnIs35Jan As Global.System.Data.DataColumn
        
        Private columnIs35Feb As Global.System.Data.DataColumn
        
        Private columnIs35Mar As Global.System.Data.DataColumn
        
        Private columnIs35April As Global.System.Data.DataColumn
        
        Private columnIs35May As Global.System.Data.DataColumn
        
        Private columnIs35June As Global.System.Data.DataColumn
        
        Private columnIs35July As Global.System.Data.DataColumn
        
        Private columnIs35Aug As Global.System.Data.DataColumn
        
        Private columnIs35Sep As Global.System.Data.DataColumn
        
        Private columnIs35Oct As Global.System.Data.DataColumn
        
        Private columnIs35Nov As Global.System.Data.DataColumn
        
        Private columnIs35Dec As Global.System.Data.DataColumn
        
        Private columnL36_FirstName As Global.System.Data.DataColumn
        
        Private columnL36_MI As Global.System.Data.DataColumn
        
        Private columnL36_LastName As Global.System.Data.DataColumn
        
        Private columnL36_Suffix As Global.System.Data.DataColumn
        
        Private columnL36_TIN As Global.System.Data.DataColumn
        
        Private columnIs36AllMonths As Global.System.Data.DataColumn
        
        Private columnIs36Jan As Global.System.Data.DataColumn
        
        Private columnIs36Feb As Global.System.Data.DataColumn
        
        Private columnIs36Mar As Global.System.Data.DataColumn
        
        Private columnIs36April As Global.System.Data.DataColumn
        
        Private columnIs36May As Global.System.Data.DataColumn
        
        Private columnIs36June As Global.System.Data.DataColumn
        
        Private columnIs36July As Global.System.Data.DataColumn
        
        Private columnIs36Aug As Global.System.Data.DataColumn
        
        Private columnIs36Sep As Global.System.Data.DataColumn
        
        Private columnIs36Oct As Global.System.Data.DataColumn
        
        Private columnIs36Nov As Global.System.Data.DataColumn
        
        Private columnIs36Dec As Global.System.Data.DataColumn
        
        Private columnL37_FirstName As Global.System.Data.DataColumn
        
        Private columnL37_MI As Global.System.Data.DataColumn
        
        Private columnL37_LastName As Global.System.Data.DataColumn
        
        Private columnL37_Suffix As Global.System.Data.DataColumn
        
        Private columnL37_TIN As Global.System.Data.DataColumn
        
        Private columnIs37AllMonths As Global.System.Data.DataColumn
        
        Private columnIs37Jan As Global.System.Data.DataColumn
        
        Private columnIs37Feb As Global.System.Data.DataColumn
        
        Private columnIs37Mar As Global.System.Data.DataColumn
        
        Private columnIs37April As Global.System.Data.DataColumn
        
        Private columnIs37May As Global.System.Data.DataColumn
        
        Private columnIs37June As Global.System.Data.DataColumn
        
        Private columnIs37July As Global.System.Data.DataColumn
        
        Private columnIs37Aug As Global.System.Data.DataColumn
        
        Private columnIs37Sep As Global.System.Data.DataColumn
        
        Private columnIs37Oct As Global.System.Data.DataColumn
        
        Private columnIs37Nov As Global.System.Data.DataColumn
        
        Private columnIs37Dec As Global.System.Data.DataColumn
        
        Private columnL38_FirstName As Global.System.Data.DataColumn
        
        Private columnL38_MI As Global.System.Data.DataColumn
        
        Private columnL38_LastName As Global.System.Data.DataColumn
        
        Private columnL38_Suffix As Global.System.Data.DataColumn
        
        Private columnL38_TIN As Global.System.Data.DataColumn
        
        Private columnIs38AllMonths As Global.System.Data.DataColumn
        
        Private columnIs38Jan As Global.System.Data.DataColumn
        
        Private columnIs38Feb As Global.System.Data.DataColumn
        
        Private columnIs38Mar As Global.System.Data.DataColumn
        
        Private columnIs38April As Global.System.Data.DataColumn
        
        Private columnIs38May As Global.System.Data.DataColumn
        
        Private columnIs38June As Global.System.Data.DataColumn
        
        Private columnIs38July As Global.System.Data.DataColumn
        
        Private columnIs38Aug As Global.System.Data.DataColumn
        
        Private columnIs38Sep As Global.System.Data.DataColumn
        
        Private columnIs38Oct As Global.System.Data.DataColumn
        
        Private columnIs38Nov As Global.System.Data.DataColumn
        
        Private columnIs38Dec As Global.System.Data.DataColumn
        
        Private columnL39_FirstName As Global.System.Data.DataColumn
        
        Private columnL39_MI As Global.System.Data.DataColumn
        
        Private columnL39_LastName As Global.System.Data.DataColumn
        
        Private columnL39_Suffix As Global.System.Data.DataColumn
        
        Private columnL39_TIN As Global.System.Data.DataColumn
        
        Private columnIs39AllMonths As Global.System.Data.DataColumn
        
        Private columnIs39Jan As Global.System.Data.DataColumn
        
        Private columnIs39Feb As Global.System.Data.DataColumn
        
        Private columnIs39Mar As Global.System.Data.DataColumn
        
        Private columnIs39April As Global.System.Data.DataColumn
        
        Private columnIs39May As Global.System.Data.DataColumn
        
        Private columnIs39June As Global.System.Data.DataColumn
        
        Private columnIs39July As Global.System.Data.DataColumn
        
        Private columnIs39Aug As Global.System.Data.DataColumn
        
        Private columnIs39Sep As Global.System.Data.DataColumn
        
        Private columnIs39Oct As Global.System.Data.DataColumn
        
        Private columnIs39Nov As Global.System.Data.DataColumn
        
        Private columnIs39Dec As Global.System.Data.DataColumn
        
        Private columnL40_FirstName As Global.System.Data.DataColumn
        
        Private columnL40_MI As Global.System.Data.DataColumn
        
        Private columnL40_LastName As Global.System.Data.DataColumn
        
        Private columnL40_Suffix As Global.System.Data.DataColumn
        
        Private columnL40_TIN As Global.System.Data.DataColumn
        
        Private columnIs40AllMonths As Global.System.Data.DataColumn
        
        Private columnIs40Jan As Global.System.Data.DataColumn
        
        Private columnIs40Feb As Global.System.Data.DataColumn
        
        Private columnIs40Mar As Global.System.Data.DataColumn
        
        Private columnIs40April As Global.System.Data.DataColumn
        
        Private columnIs40May As Global.System.Data.DataColumn
        
        Private columnIs40June As Global.System.Data.DataColumn
        
        Private columnIs40July As Global.System.Data.DataColumn
        
        Private columnIs40Aug As Global.System.Data.DataColumn
        
        Private columnIs40Sep As Global.System.Data.DataColumn
        
        Private columnIs40Oct As Global.System.Data.DataColumn
        
        Private columnIs40Nov As Global.System.Data.DataColumn
        
        Private columnIs40Dec As Global.System.Data.DataColumn
        
        Private columnIsPrinted As Global.System.Data.DataColumn
        
        Private columnClientId As Global.System.Data.DataColumn
        
        Private columnIsCalviTro As Global.System.Data.DataColumn
        
        Private columnIsFinished As Global.System.Data.DataColumn
        
        Private columnRecipientDob As Global.System.Data.DataColumn
        
        Private columnL23_Dob As Global.System.Data.DataColumn
        
        Private columnL24_Dob As Global.System.Data.DataColumn
        
        Private columnL25_Dob As Global.System.Data.DataColumn
        
        Private columnL26_Dob As Global.System.Data.DataColumn
        
        Private columnL27_Dob As Global.System.Data.DataColumn
        
        Private columnL28_Dob As Global.System.Data.DataColumn
        
        Private columnL29_Dob As Global.System.Data.DataColumn
        
        Private columnL30_Dob As Global.System.Data.DataColumn
        
        Private columnL31_Dob As Global.System.Data.DataColumn
        
        Private columnL32_Dob As Global.System.Data.DataColumn
        
        Private columnL33_Dob As Global.System.Data.DataColumn
        
        Private columnL34_Dob As Global.System.Data.DataColumn
        
        Private columnL35_Dob As Global.System.Data.DataColumn
        
        Private columnL36_Dob As Global.System.Data.DataColumn
        
        Private columnL37_Dob As Global.System.Data.DataColumn
        
        Private columnL38_Dob As Global.System.Data.DataColumn
        
        Private columnL39_Dob As Global.System.Data.DataColumn
        
        Private columnL40_Dob As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095BPerRecipientPerFilerRowChanging As viewForm1095BPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095BPerRecipientPerFilerRowChanged As viewForm1095BPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095BPerRecipientPerFilerRowDeleting As viewForm1095BPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095BPerRecipientPerFilerRowDeleted As viewForm1095BPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewForm1095BPerRecipientPerFiler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPFEDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPFEDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FEDERALIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEDERALID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_ADDRLN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ADDRLN1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_ADDRLN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ADDRLN2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilerCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilerState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilerZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_FNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_LNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_LNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_MNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_MNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_SUFFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_SUFFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERSIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsVoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCorrectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCorrected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginCoverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerStreet
            End Get
        End Property
        
    End Class
    
End Class
