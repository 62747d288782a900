Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.SerializableAttribute(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewForm1095CPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1095CPerRecipientPerFilerRow)
        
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
        
        Private columnIsPrinted As Global.System.Data.DataColumn
        
        Private columnClientId As Global.System.Data.DataColumn
        
        Private columnIsCalviTro As Global.System.Data.DataColumn
        
        Private columnIsFinished As Global.System.Data.DataColumn
        
        Private columnL23_Dob As Global.System.Data.DataColumn
        
        Private columnL24_Dob As Global.System.Data.DataColumn
        
        Private columnL25_Dob As Global.System.Data.DataColumn
        
        Private columnL26_Dob As Global.System.Data.DataColumn
        
        Private columnL27_Dob As Global.System.Data.DataColumn
        
        Private columnL28_Dob As Global.System.Data.DataColumn
        
        Private columnL29_Dob As Global.System.Data.DataColumn
        
        Private columnL30_Dob As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIsCOVERAGE As Global.System.Data.DataColumn
        
        Private columnCurrentAge As Global.System.Data.DataColumn
        
        Private columnStartMonth As Global.System.Data.DataColumn
        
        Private columnCoverageAllMonths As Global.System.Data.DataColumn
        
        Private columnCoverageJan As Global.System.Data.DataColumn
        
        Private columnCoverageFeb As Global.System.Data.DataColumn
        
        Private columnCoverageMar As Global.System.Data.DataColumn
        
        Private columnCoverageApril As Global.System.Data.DataColumn
        
        Private columnCoverageMay As Global.System.Data.DataColumn
        
        Private columnCoverageJune As Global.System.Data.DataColumn
        
        Private columnCoverageJuly As Global.System.Data.DataColumn
        
        Private columnCoverageAug As Global.System.Data.DataColumn
        
        Private columnCoverageSep As Global.System.Data.DataColumn
        
        Private columnCoverageOct As Global.System.Data.DataColumn
        
        Private columnCoverageNov As Global.System.Data.DataColumn
        
        Private columnCoverageDec As Global.System.Data.DataColumn
        
        Private columnContributionAllMonths As Global.System.Data.DataColumn
        
        Private columnContributionJan As Global.System.Data.DataColumn
        
        Private columnContributionFeb As Global.System.Data.DataColumn
        
        Private columnContributionMar As Global.System.Data.DataColumn
        
        Private columnContributionApril As Global.System.Data.DataColumn
        
        Private columnContributionMay As Global.System.Data.DataColumn
        
        Private columnContributionJune As Global.System.Data.DataColumn
        
        Private columnContributionJuly As Global.System.Data.DataColumn
        
        Private columnContributionAug As Global.System.Data.DataColumn
        
        Private columnContributionSep As Global.System.Data.DataColumn
        
        Private columnContributionOct As Global.System.Data.DataColumn
        
        Private columnContributionNov As Global.System.Data.DataColumn
        
        Private columnContributionDec As Global.System.Data.DataColumn
        
        Private columnSection4980hAllMonths As Global.System.Data.DataColumn
        
        Private columnSection4980hJan As Global.System.Data.DataColumn
        
        Private columnSection4980hFeb As Global.System.Data.DataColumn
        
        Private columnSection4980hMar As Global.System.Data.DataColumn
        
        Private columnSection4980hApril As Global.System.Data.DataColumn
        
        Private columnSection4980hMay As Global.System.Data.DataColumn
        
        Private columnSection4980hJune As Global.System.Data.DataColumn
        
        Private columnSection4980hJuly As Global.System.Data.DataColumn
        
        Private columnSection4980hAug As Global.System.Data.DataColumn
        
        Private columnSection4980hSep As Global.System.Data.DataColumn
        
        Private columnSection4980hOct As Global.System.Data.DataColumn
        
        Private columnSection4980hNov As Global.System.Data.DataColumn
        
        Private columnSection4980hDec As Global.System.Data.DataColumn
        
        Private columnZipCodeAllMonths As Global.System.Data.DataColumn
        
        Private columnZipCodeJan As Global.System.Data.DataColumn
        
        Private columnZipCodeFeb As Global.System.Data.DataColumn
        
        Private columnZipCodeMar As Global.System.Data.DataColumn
        
        Private columnZipCodeApr As Global.System.Data.DataColumn
        
        Private columnZipCodeMay As Global.System.Data.DataColumn
        
        Private columnZipCodeJune As Global.System.Data.DataColumn
        
        Private columnZipCodeJuly As Global.System.Data.DataColumn
        
        Private columnZipCodeAug As Global.System.Data.DataColumn
        
        Private columnZipCodeSep As Global.System.Data.DataColumn
        
        Private columnZipCodeOct As Global.System.Data.DataColumn
        
        Private columnZipCodeNov As Global.System.Data.DataColumn
        
        Private columnZipCodeDec As Global.System.Data.DataColumn
        
        Private columnL18_FirstName As Global.System.Data.DataColumn
        
        Private columnL18_MI As Global.System.Data.DataColumn
        
        Private columnL18_LastName As Global.System.Data.DataColumn
        
        Private columnL18_Suffix As Global.System.Data.DataColumn
        
        Private columnL18_TIN As Global.System.Data.DataColumn
        
        Private columnL18_Dob As Global.System.Data.DataColumn
        
        Private columnIs18AllMonths As Global.System.Data.DataColumn
        
        Private columnIs18Jan As Global.System.Data.DataColumn
        
        Private columnIs18Feb As Global.System.Data.DataColumn
        
        Private columnIs18Mar As Global.System.Data.DataColumn
        
        Private columnIs18April As Global.System.Data.DataColumn
        
        Private columnIs18May As Global.System.Data.DataColumn
        
        Private columnIs18June As Global.System.Data.DataColumn
        
        Private columnIs18July As Global.System.Data.DataColumn
        
        Private columnIs18Aug As Global.System.Data.DataColumn
        
        Private columnIs18Sep As Global.System.Data.DataColumn
        
        Private columnIs18Oct As Global.System.Data.DataColumn
        
        Private columnIs18Nov As Global.System.Data.DataColumn
        
        Private columnIs18Dec As Global.System.Data.DataColumn
        
        Private columnL19_FirstName As Global.System.Data.DataColumn
        
        Private columnL19_MI As Global.System.Data.DataColumn
        
        Private columnL19_LastName As Global.System.Data.DataColumn
        
        Private columnL19_Suffix As Global.System.Data.DataColumn
        
        Private columnL19_TIN As Global.System.Data.DataColumn
        
        Private columnL19_Dob As Global.System.Data.DataColumn
        
        Private columnIs19AllMonths As Global.System.Data.DataColumn
        
        Private columnIs19Jan As Global.System.Data.DataColumn
        
        Private columnIs19Feb As Global.System.Data.DataColumn
        
        Private columnIs19Mar As Global.System.Data.DataColumn
        
        Private columnIs19April As Global.System.Data.DataColumn
        
        Private columnIs19May As Global.System.Data.DataColumn
        
        Private columnIs19June As Global.System.Data.DataColumn
        
        Private columnIs19July As Global.System.Data.DataColumn
        
        Private columnIs19Aug As Global.System.Data.DataColumn
        
        Private columnIs19Sep As Global.System.Data.DataColumn
        
        Private columnIs19Oct As Global.System.Data.DataColumn
        
        Private columnIs19Nov As Global.System.Data.DataColumn
        
        Private columnIs19Dec As Global.System.Data.DataColumn
        
        Private columnL20_FirstName As Global.System.Data.DataColumn
        
        Private columnL20_MI As Global.System.Data.DataColumn
        
        Private columnL20_LastName As Global.System.Data.DataColumn
        
        Private columnL20_Suffix As Global.System.Data.DataColumn
        
        Private columnL20_TIN As Global.System.Data.DataColumn
        
        Private columnL20_Dob As Global.System.Data.DataColumn
        
        Private columnIs20AllMonths As Global.System.Data.DataColumn
        
        Private columnIs20Jan As Global.System.Data.DataColumn
        
        Private columnIs20Feb As Global.System.Data.DataColumn
        
        Private columnIs20Mar As Global.System.Data.DataColumn
        
        Private columnIs20April As Global.System.Data.DataColumn
        
        Private columnIs20May As Global.System.Data.DataColumn
        
        Private columnIs20June As Global.System.Data.DataColumn
        
        Private columnIs20July As Global.System.Data.DataColumn
        
        Private columnIs20Aug As Global.System.Data.DataColumn
        
        Private columnIs20Sep As Global.System.Data.DataColumn
        
        Private columnIs20Oct As Global.System.Data.DataColumn
        
        Private columnIs20Nov As Global.System.Data.DataColumn
        
        Private columnIs20Dec As Global.System.Data.DataColumn
        
        Private columnL21_FirstName As Global.System.Data.DataColumn
        
        Private columnL21_MI As Global.System.Data.DataColumn
        
        Private columnL21_LastName As Global.System.Data.DataColumn
        
        Private columnL21_Suffix As Global.System.Data.DataColumn
        
        Private columnL21_TIN As Global.System.Data.DataColumn
        
        Private columnL21_Dob As Global.System.Data.DataColumn
        
        Private columnIs21AllMonths As Global.System.Data.DataColumn
        
        Private columnIs21Jan As Global.System.Data.DataColumn
        
        Private columnIs21Feb As Global.System.Data.DataColumn
        
        Private columnIs21Mar As Global.System.Data.DataColumn
        
        Private columnIs21April As Global.System.Data.DataColumn
        
        Private columnIs21May As Global.System.Data.DataColumn
        
        Private columnIs21June As Global.System.Data.DataColumn
        
        Private columnIs21July As Global.System.Data.DataColumn
        
        Private columnIs21Aug As Global.System.Data.DataColumn
        
        Private columnIs21Sep As Global.System.Data.DataColumn
        
        Private columnIs21Oct As Global.System.Data.DataColumn
        
        Private columnIs21Nov As Global.System.Data.DataColumn
        
        Private columnIs21Dec As Global.System.Data.DataColumn
        
        Private columnL22_FirstName As Global.System.Data.DataColumn
        
        Private columnL22_MI As Global.System.Data.DataColumn
        
        Private columnL22_LastName As Global.System.Data.DataColumn
        
        Private columnL22_Suffix As Global.System.Data.DataColumn
        
        Private columnL22_TIN As Global.System.Data.DataColumn
        
        Private columnL22_Dob As Global.System.Data.DataColumn
        
        Private columnIs22AllMonths As Global.System.Data.DataColumn
        
        Private columnIs22Jan As Global.System.Data.DataColumn
        
        Private columnIs22Feb As Global.System.Data.DataColumn
        
        Private columnIs22Mar As Global.System.Data.DataColumn
        
        Private columnIs22April As Global.System.Data.DataColumn
        
        Private columnIs22May As Global.System.Data.DataColumn
        
        Private columnIs22June As Global.System.Data.DataColumn
        
        Private columnIs22July As Global.System.Data.DataColumn
        
        Private columnIs22Aug As Global.System.Data.DataColumn
        
        Private columnIs22Sep As Global.System.Data.DataColumn
        
        Private columnIs22Oct As Global.System.Data.DataColumn
        
        Private columnIs22Nov As Global.System.Data.DataColumn
        
        Private columnIs22Dec As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095CPerRecipientPerFilerRowChanging As viewForm1095CPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095CPerRecipientPerFilerRowChanged As viewForm1095CPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095CPerRecipientPerFilerRowDeleting As viewForm1095CPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1095CPerRecipientPerFilerRowDeleted As viewForm1095CPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewForm1095CPerRecipientPerFiler"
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
        Public ReadOnly Property L23_FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL23_FirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property L23_MIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL23_MI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property L23_LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL23_LastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property L23_SuffixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL23_Suffix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property L23_TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL23_TIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23AllMonthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23AllMonths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23JanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23Jan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23Feb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23Mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23AprilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23April
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23May
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Is23JuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs23June
            End Get
        End Property
        
    End Class
    
End Class
