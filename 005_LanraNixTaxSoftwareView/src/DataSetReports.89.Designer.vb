Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095CPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1095CPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1095CPerRecipientPerFilerRow(ByVal row As viewForm1095CPerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1095CPerRecipientPerFilerRow( _
                    ByVal FEDERALID As String,  _
                    ByVal P_NAME As String,  _
                    ByVal P_NAME2 As String,  _
                    ByVal Location As String,  _
                    ByVal P_ADDRLN1 As String,  _
                    ByVal P_ADDRLN2 As String,  _
                    ByVal FilerCity As String,  _
                    ByVal FilerState As String,  _
                    ByVal FilerZip As Object,  _
                    ByVal Phone As String,  _
                    ByVal R_SSN As String,  _
                    ByVal R_FNAME As String,  _
                    ByVal R_LNAME As String,  _
                    ByVal R_MNAME As String,  _
                    ByVal R_SUFFIX As String,  _
                    ByVal R_NAME2 As String,  _
                    ByVal RecAddress1 As String,  _
                    ByVal RecAddress2 As String,  _
                    ByVal RecCity As String,  _
                    ByVal RecState As String,  _
                    ByVal RecZip As Object,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsCorrected As Boolean,  _
                    ByVal L23_FirstName As String,  _
                    ByVal L23_MI As String,  _
                    ByVal L23_LastName As String,  _
                    ByVal L23_Suffix As String,  _
                    ByVal L23_TIN As String,  _
                    ByVal Is23AllMonths As Boolean,  _
                    ByVal Is23Jan As Boolean,  _
                    ByVal Is23Feb As Boolean,  _
                    ByVal Is23Mar As Boolean,  _
                    ByVal Is23April As Boolean,  _
                    ByVal Is23May As Boolean,  _
                    ByVal Is23June As Boolean,  _
                    ByVal Is23July As Boolean,  _
                    ByVal Is23Aug As Boolean,  _
                    ByVal Is23Sep As Boolean,  _
                    ByVal Is23Oct As Boolean,  _
                    ByVal Is23Nov As Boolean,  _
                    ByVal Is23Dec As Boolean,  _
                    ByVal L24_FirstName As String,  _
                    ByVal L24_MI As String,  _
                    ByVal L24_LastName As String,  _
                    ByVal L24_Suffix As String,  _
                    ByVal L24_TIN As String,  _
                    ByVal Is24AllMonths As Boolean,  _
                    ByVal Is24Jan As Boolean,  _
                    ByVal Is24Feb As Boolean,  _
                    ByVal Is24Mar As Boolean,  _
                    ByVal Is24April As Boolean,  _
                    ByVal Is24May As Boolean,  _
                    ByVal Is24June As Boolean,  _
                    ByVal Is24July As Boolean,  _
                    ByVal Is24Aug As Boolean,  _
                    ByVal Is24Sep As Boolean,  _
                    ByVal Is24Oct As Boolean,  _
                    ByVal Is24Nov As Boolean,  _
                    ByVal Is24Dec As Boolean,  _
                    ByVal L25_FirstName As String,  _
                    ByVal L25_MI As String,  _
                    ByVal L25_LastName As String,  _
                    ByVal L25_Suffix As String,  _
                    ByVal L25_TIN As String,  _
                    ByVal Is25AllMonths As Boolean,  _
                    ByVal Is25Jan As Boolean,  _
                    ByVal Is25Feb As Boolean,  _
                    ByVal Is25Mar As Boolean,  _
                    ByVal Is25April As Boolean,  _
                    ByVal Is25May As Boolean,  _
                    ByVal Is25June As Boolean,  _
                    ByVal Is25July As Boolean,  _
                    ByVal Is25Aug As Boolean,  _
                    ByVal Is25Sep As Boolean,  _
                    ByVal Is25Oct As Boolean,  _
                    ByVal Is25Nov As Boolean,  _
                    ByVal Is25Dec As Boolean,  _
                    ByVal L26_FirstName As String,  _
                    ByVal L26_MI As String,  _
                    ByVal L26_LastName As String,  _
                    ByVal L26_Suffix As String,  _
                    ByVal L26_TIN As String,  _
                    ByVal Is26AllMonths As Boolean,  _
                    ByVal Is26Jan As Boolean,  _
                    ByVal Is26Feb As Boolean,  _
                    ByVal Is26Mar As Boolean,  _
                    ByVal Is26April As Boolean,  _
                    ByVal Is26May As Boolean,  _
                    ByVal Is26June As Boolean,  _
                    ByVal Is26July As Boolean,  _
                    ByVal Is26Aug As Boolean,  _
                    ByVal Is26Sep As Boolean,  _
                    ByVal Is26Oct As Boolean,  _
                    ByVal Is26Nov As Boolean,  _
                    ByVal Is26Dec As Boolean,  _
                    ByVal L27_FirstName As String,  _
                    ByVal L27_MI As String,  _
                    ByVal L27_LastName As String,  _
                    ByVal L27_Suffix As String,  _
                    ByVal L27_TIN As String,  _
                    ByVal Is27AllMonths As Boolean,  _
                    ByVal Is27Jan As Boolean,  _
                    ByVal Is27Feb As Boolean,  _
                    ByVal Is27Mar As Boolean,  _
                    ByVal Is27April As Boolean,  _
                    ByVal Is27May As Boolean,  _
                    ByVal Is27June As Boolean,  _
                    ByVal Is27July As Boolean,  _
                    ByVal Is27Aug As Boolean,  _
                    ByVal Is27Sep As Boolean,  _
                    ByVal Is27Oct As Boolean,  _
                    ByVal Is27Nov As Boolean,  _
                    ByVal Is27Dec As Boolean,  _
                    ByVal L28_FirstName As String,  _
                    ByVal L28_MI As String,  _
                    ByVal L28_LastName As String,  _
                    ByVal L28_Suffix As String,  _
                    ByVal L28_TIN As String,  _
                    ByVal Is28AllMonths As Boolean,  _
                    ByVal Is28Jan As Boolean,  _
                    ByVal Is28Feb As Boolean,  _
                    ByVal Is28Mar As Boolean,  _
                    ByVal Is28April As Boolean,  _
                    ByVal Is28May As Boolean,  _
                    ByVal Is28June As Boolean,  _
                    ByVal Is28July As Boolean,  _
                    ByVal Is28Aug As Boolean,  _
                    ByVal Is28Sep As Boolean,  _
                    ByVal Is28Oct As Boolean,  _
                    ByVal Is28Nov As Boolean,  _
                    ByVal Is28Dec As Boolean,  _
                    ByVal L29_FirstName As String,  _
                    ByVal L29_MI As String,  _
                    ByVal L29_LastName As String,  _
                    ByVal L29_Suffix As String,  _
                    ByVal L29_TIN As String,  _
                    ByVal Is29AllMonths As Boolean,  _
                    ByVal Is29Jan As Boolean,  _
                    ByVal Is29Feb As Boolean,  _
                    ByVal Is29Mar As Boolean,  _
                    ByVal Is29April As Boolean,  _
                    ByVal Is29May As Boolean,  _
                    ByVal Is29June As Boolean,  _
                    ByVal Is29July As Boolean,  _
                    ByVal Is29Aug As Boolean,  _
                    ByVal Is29Sep As Boolean,  _
                    ByVal Is29Oct As Boolean,  _
                    ByVal Is29Nov As Boolean,  _
                    ByVal Is29Dec As Boolean,  _
                    ByVal L30_FirstName As String,  _
                    ByVal L30_MI As String,  _
                    ByVal L30_LastName As String,  _
                    ByVal L30_Suffix As String,  _
                    ByVal L30_TIN As String,  _
                    ByVal Is30AllMonths As Boolean,  _
                    ByVal Is30Jan As Boolean,  _
                    ByVal Is30Feb As Boolean,  _
                    ByVal Is30Mar As Boolean,  _
                    ByVal Is30April As Boolean,  _
                    ByVal Is30May As Boolean,  _
                    ByVal Is30June As Boolean,  _
                    ByVal Is30July As Boolean,  _
                    ByVal Is30Aug As Boolean,  _
                    ByVal Is30Sep As Boolean,  _
                    ByVal Is30Oct As Boolean,  _
                    ByVal Is30Nov As Boolean,  _
                    ByVal Is30Dec As Boolean,  _
                    ByVal IsPrinted As Boolean,  _
                    ByVal ClientId As String,  _
                    ByVal IsCalviTro As Boolean,  _
                    ByVal IsFinished As Boolean,  _
                    ByVal L23_Dob As Object,  _
                    ByVal L24_Dob As Object,  _
                    ByVal L25_Dob As Object,  _
                    ByVal L26_Dob As Object,  _
                    ByVal L27_Dob As Object,  _
                    ByVal L28_Dob As Object,  _
                    ByVal L29_Dob As Object,  _
                    ByVal L30_Dob As Object,  _
                    ByVal IsCOVERAGE As Boolean,  _
                    ByVal CurrentAge As String,  _
                    ByVal StartMonth As Long,  _
                    ByVal CoverageAllMonths As String,  _
                    ByVal CoverageJan As String,  _
                    ByVal CoverageFeb As String,  _
                    ByVal CoverageMar As String,  _
                    ByVal CoverageApril As String,  _
                    ByVal CoverageMay As String,  _
                    ByVal CoverageJune As String,  _
                    ByVal CoverageJuly As String,  _
                    ByVal CoverageAug As String,  _
                    ByVal CoverageSep As String,  _
                    ByVal CoverageOct As String,  _
                    ByVal CoverageNov As String,  _
                    ByVal CoverageDec As String,  _
                    ByVal ContributionAllMonths As Decimal,  _
                    ByVal ContributionJan As Decimal,  _
                    ByVal ContributionFeb As Decimal,  _
                    ByVal ContributionMar As Decimal,  _
                    ByVal ContributionApril As Decimal,  _
                    ByVal ContributionMay As Decimal,  _
                    ByVal ContributionJune As Decimal,  _
                    ByVal ContributionJuly As Decimal,  _
                    ByVal ContributionAug As Decimal,  _
                    ByVal ContributionSep As Decimal,  _
                    ByVal ContributionOct As Decimal,  _
                    ByVal ContributionNov As Decimal,  _
                    ByVal ContributionDec As Decimal,  _
                    ByVal Section4980hAllMonths As String,  _
                    ByVal Section4980hJan As String,  _
                    ByVal Section4980hFeb As String,  _
                    ByVal Section4980hMar As String,  _
                    ByVal Section4980hApril As String,  _
                    ByVal Section4980hMay As String,  _
                    ByVal Section4980hJune As String,  _
                    ByVal Section4980hJuly As String,  _
                    ByVal Section4980hAug As String,  _
                    ByVal Section4980hSep As String,  _
                    ByVal Section4980hOct As String,  _
                    ByVal Section4980hNov As String,  _
                    ByVal Section4980hDec As String,  _
                    ByVal ZipCodeAllMonths As String,  _
                    ByVal ZipCodeJan As String,  _
                    ByVal ZipCodeFeb As String,  _
                    ByVal ZipCodeMar As String,  _
                    ByVal ZipCodeApr As String,  _
                    ByVal ZipCodeMay As String,  _
                    ByVal ZipCodeJune As String,  _
                    ByVal ZipCodeJuly As String,  _
                    ByVal ZipCodeAug As String,  _
                    ByVal ZipCodeSep As String,  _
                    ByVal ZipCodeOct As String,  _
                    ByVal ZipCodeNov As String,  _
                    ByVal ZipCodeDec As String,  _
                    ByVal L18_FirstName As String,  _
                    ByVal L18_MI As String,  _
                    ByVal L18_LastName As String,  _
                    ByVal L18_Suffix As String,  _
                    ByVal L18_TIN As String,  _
                    ByVal L18_Dob As Object,  _
                    ByVal Is18AllMonths As Boolean,  _
                    ByVal Is18Jan As Boolean,  _
                    ByVal Is18Feb As Boolean,  _
                    ByVal Is18Mar As Boolean,  _
                    ByVal Is18April As Boolean,  _
                    ByVal Is18May As Boolean,  _
                    ByVal Is18June As Boolean,  _
                    ByVal Is18July As Boolean,  _
                    ByVal Is18Aug As Boolean,  _
                    ByVal Is18Sep As Boolean,  _
                    ByVal Is18Oct As Boolean,  _
                    ByVal Is18Nov As Boolean,  _
                    ByVal Is18Dec As Boolean,  _
                    ByVal L19_FirstName As String,  _
                    ByVal L19_MI As String,  _
                    ByVal L19_LastName As String,  _
                    ByVal L19_Suffix As String,  _
                    ByVal L19_TIN As String,  _
                    ByVal L19_Dob As Object,  _
                    ByVal Is19AllMonths As Boolean,  _
                    ByVal Is19Jan As Boolean,  _
                    ByVal Is19Feb As Boolean,  _
                    ByVal Is19Mar As Boolean,  _
                    ByVal Is19April As Boolean,  _
                    ByVal Is19May As Boolean,  _
                    ByVal Is19June As Boolean,  _
                    ByVal Is19July As Boolean,  _
                    ByVal Is19Aug As Boolean,  _
                    ByVal Is19Sep As Boolean,  _
                    ByVal Is19Oct As Boolean,  _
                    ByVal Is19Nov As Boolean,  _
                    ByVal Is19Dec As Boolean,  _
                    ByVal L20_FirstName As String,  _
                    ByVal L20_MI As String,  _
                    ByVal L20_LastName As String,  _
                    ByVal L20_Suffix As String,  _
                    ByVal L20_TIN As String,  _
                    ByVal L20_Dob As Object,  _
                    ByVal Is20AllMonths As Boolean,  _
                    ByVal Is20Jan As Boolean,  _
                    ByVal Is20Feb As Boolean,  _
                    ByVal Is20Mar As Boolean,  _
                    ByVal Is20April As Boolean,  _
                    ByVal Is20May As Boolean,  _
                    ByVal Is20June As Boolean,  _
                    ByVal Is20July As Boolean,  _
                    ByVal Is20Aug As Boolean,  _
                    ByVal Is20Sep As Boolean,  _
                    ByVal Is20Oct As Boolean,  _
                    ByVal Is20Nov As Boolean,  _
                    ByVal Is20Dec As Boolean,  _
                    ByVal L21_FirstName As String,  _
                    ByVal L21_MI As String,  _
                    ByVal L21_LastName As String,  _
                    ByVal L21_Suffix As String,  _
                    ByVal L21_TIN As String,  _
                    ByVal L21_Dob As Object,  _
                    ByVal Is21AllMonths As Boolean,  _
                    ByVal Is21Jan As Boolean,  _
                    ByVal Is21Feb As Boolean,  _
                    ByVal Is21Mar As Boolean,  _
                    ByVal Is21April As Boolean,  _
                    ByVal Is21May As Boolean,  _
                    ByVal Is21June As Boolean,  _
                    ByVal Is21July As Boolean,  _
                    ByVal Is21Aug As Boolean,  _
                    ByVal Is21Sep As Boolean,  _
                    ByVal Is21Oct As Boolean,  _
                    ByVal Is21Nov As Boolean,  _
                    ByVal Is21Dec As Boolean,  _
                    ByVal L22_FirstName As String,  _
                    ByVal L22_MI As String,  _
                    ByVal L22_LastName As String,  _
                    ByVal L22_Suffix As String,  _
                    ByVal L22_TIN As String,  _
                    ByVal L22_Dob As Object,  _
                    ByVal Is22AllMonths As Boolean,  _
                    ByVal Is22Jan As Boolean,  _
                    ByVal Is22Feb As Boolean,  _
                    ByVal Is22Mar As Boolean,  _
                    ByVal Is22April As Boolean,  _
                    ByVal Is22May As Boolean,  _
                    ByVal Is22June As Boolean,  _
                    ByVal Is22July As Boolean,  _
                    ByVal Is22Aug As Boolean,  _
                    ByVal Is22Sep As Boolean,  _
                    ByVal Is22Oct As Boolean,  _
                    ByVal Is22Nov As Boolean,  _
                    ByVal Is22Dec As Boolean) As viewForm1095CPerRecipientPerFilerRow
            Dim row1 As viewForm1095CPerRecipientPerFilerRow = CType(Me.NewRow,viewForm1095CPerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FEDERALID, P_NAME, P_NAME2, Location, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_SSN, R_FNAME, R_LNAME, R_MNAME, R_SUFFIX, R_NAME2, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, IsVoid, IsCorrected, L23_FirstName, L23_MI, L23_LastName, L23_Suffix, L23_TIN, Is23AllMonths, Is23Jan, Is23Feb, Is23Mar, Is23April, Is23May, Is23June, Is23July, Is23Aug, Is23Sep, Is23Oct, Is23Nov, Is23Dec, L24_FirstName, L24_MI, L24_LastName, L24_Suffix, L24_TIN, Is24AllMonths, Is24Jan, Is24Feb, Is24Mar, Is24April, Is24May, Is24June, Is24July, Is24Aug, Is24Sep, Is24Oct, Is24Nov, Is24Dec, L25_FirstName, L25_MI, L25_LastName, L25_Suffix, L25_TIN, Is25AllMonths, Is25Jan, Is25Feb, Is25Mar, Is25April, Is25May, Is25June, Is25July, Is25Aug, Is25Sep, Is25Oct, Is25Nov, Is25Dec, L26_FirstName, L26_MI, L26_LastName, L26_Suffix, L26_TIN, Is26AllMonths, Is26Jan, Is26Feb, Is26Mar, Is26April, Is26May, Is26June, Is26July, Is26Aug, Is26Sep, Is26Oct, Is26Nov, Is26Dec, L27_FirstName, L27_MI, L27_LastName, L27_Suffix, L27_TIN, Is27AllMonths, Is27Jan, Is27Feb, Is27Mar, Is27April, Is27May, Is27June, Is27July, Is27Aug, Is27Sep, Is27Oct, Is27Nov, Is27Dec, L28_FirstName, L28_MI, L28_LastName, L28_Suffix, L28_TIN, Is28AllMonths, Is28Jan, Is28Feb, Is28Mar, Is28April, Is28May, Is28June, Is28July, Is28Aug, Is28Sep, Is28Oct, Is28Nov, Is28Dec, L29_FirstName, L29_MI, L29_LastName, L29_Suffix, L29_TIN, Is29AllMonths, Is29Jan, Is29Feb, Is29Mar, Is29April, Is29May, Is29June, Is29July, Is29Aug, Is29Sep, Is29Oct, Is29Nov, Is29Dec, L30_FirstName, L30_MI, L30_LastName, L30_Suffix, L30_TIN, Is30AllMonths, Is30Jan, Is30Feb, Is30Mar, Is30April, Is30May, Is30June, Is30July, Is30Aug, Is30Sep, Is30Oct, Is30Nov, Is30Dec, IsPrinted, ClientId, IsCalviTro, IsFinished, L23_Dob, L24_Dob, L25_Dob, L26_Dob, L27_Dob, L28_Dob, L29_Dob, L30_Dob, Nothing, IsCOVERAGE, CurrentAge, StartMonth, CoverageAllMonths, CoverageJan, CoverageFeb, CoverageMar, CoverageApril, CoverageMay, CoverageJune, CoverageJuly, CoverageAug, CoverageSep, CoverageOct, CoverageNov, CoverageDec, ContributionAllMonths, ContributionJan, ContributionFeb, ContributionMar, ContributionApril, ContributionMay, ContributionJune, ContributionJuly, ContributionAug, ContributionSep, ContributionOct, ContributionNov, ContributionDec, Section4980hAllMonths, Section4980hJan, Section4980hFeb, Section4980hMar, Section4980hApril, Section4980hMay, Section4980hJune, Section4980hJuly, Section4980hAug, Section4980hSep, Section4980hOct, Section4980hNov, Section4980hDec, ZipCodeAllMonths, ZipCodeJan, ZipCodeFeb, ZipCodeMar, ZipCodeApr, ZipCodeMay, ZipCodeJune, ZipCodeJuly, ZipCodeAug, ZipCodeSep, ZipCodeOct, ZipCodeNov, ZipCodeDec, L18_FirstName, L18_MI, L18_LastName, L18_Suffix, L18_TIN, L18_Dob, Is18AllMonths, Is18Jan, Is18Feb, Is18Mar, Is18April, Is18May, Is18June, Is18July, Is18Aug, Is18Sep, Is18Oct, Is18Nov, Is18Dec, L19_FirstName, L19_MI, L19_LastName, L19_Suffix, L19_TIN, L19_Dob, Is19AllMonths, Is19Jan, Is19Feb, Is19Mar, Is19April, Is19May, Is19June, Is19July, Is19Aug, Is19Sep, Is19Oct, Is19Nov, Is19Dec, L20_FirstName, L20_MI, L20_LastName, L20_Suffix, L20_TIN, L20_Dob, Is20AllMonths, Is20Jan, Is20Feb, Is20Mar, Is20April, Is20May, Is20June, Is20July, Is20Aug, Is20Sep, Is20Oct, Is20Nov, Is20Dec, L21_FirstName, L21_MI, L21_LastName, L21_Suffix, L21_TIN, L21_Dob, Is21AllMonths, Is21Jan, Is21Feb, Is21Mar, Is21April, Is21May, Is21June, Is21July, Is21Aug, Is21Sep, Is21Oct, Is21Nov, Is21Dec, L22_FirstName, L22_MI, L22_LastName, L22_Suffix, L22_TIN, L22_Dob, Is22AllMonths, Is22Jan, Is22Feb, Is22Mar, Is22April, Is22May, Is22June, Is22July, Is22Aug, Is22Sep, Is22Oct, Is22Nov, Is22Dec}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1095CPerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1095CPerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1095CPerRecipientPerFilerDataTable()
        End Function
        
    End Class
    
End Class
