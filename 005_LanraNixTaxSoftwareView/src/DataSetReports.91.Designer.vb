Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095CPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1095CPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMPFEDID = New Global.System.Data.DataColumn("COMPFEDID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPFEDID)
            Me.columnFEDERALID = New Global.System.Data.DataColumn("FEDERALID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDERALID)
            Me.columnP_NAME = New Global.System.Data.DataColumn("P_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME)
            Me.columnP_NAME2 = New Global.System.Data.DataColumn("P_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME2)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnP_ADDRLN1 = New Global.System.Data.DataColumn("P_ADDRLN1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ADDRLN1)
            Me.columnP_ADDRLN2 = New Global.System.Data.DataColumn("P_ADDRLN2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ADDRLN2)
            Me.columnFilerCity = New Global.System.Data.DataColumn("FilerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilerCity)
            Me.columnFilerState = New Global.System.Data.DataColumn("FilerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilerState)
            Me.columnFilerZip = New Global.System.Data.DataColumn("FilerZip", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilerZip)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnR_SSN = New Global.System.Data.DataColumn("R_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_SSN)
            Me.columnR_FNAME = New Global.System.Data.DataColumn("R_FNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_FNAME)
            Me.columnR_LNAME = New Global.System.Data.DataColumn("R_LNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_LNAME)
            Me.columnR_MNAME = New Global.System.Data.DataColumn("R_MNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_MNAME)
            Me.columnR_SUFFIX = New Global.System.Data.DataColumn("R_SUFFIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_SUFFIX)
            Me.columnR_NAME2 = New Global.System.Data.DataColumn("R_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_NAME2)
            Me.columnPERSID = New Global.System.Data.DataColumn("PERSID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSID)
            Me.columnRecAddress1 = New Global.System.Data.DataColumn("RecAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecAddress1)
            Me.columnRecAddress2 = New Global.System.Data.DataColumn("RecAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecAddress2)
            Me.columnRecCity = New Global.System.Data.DataColumn("RecCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCity)
            Me.columnRecState = New Global.System.Data.DataColumn("RecState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecState)
            Me.columnRecZip = New Global.System.Data.DataColumn("RecZip", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecZip)
            Me.columnIsVoid = New Global.System.Data.DataColumn("IsVoid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoid)
            Me.columnIsCorrected = New Global.System.Data.DataColumn("IsCorrected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCorrected)
            Me.columnL23_FirstName = New Global.System.Data.DataColumn("L23_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL23_FirstName)
            Me.columnL23_MI = New Global.System.Data.DataColumn("L23_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL23_MI)
            Me.columnL23_LastName = New Global.System.Data.DataColumn("L23_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL23_LastName)
            Me.columnL23_Suffix = New Global.System.Data.DataColumn("L23_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL23_Suffix)
            Me.columnL23_TIN = New Global.System.Data.DataColumn("L23_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL23_TIN)
            Me.columnIs23AllMonths = New Global.System.Data.DataColumn("Is23AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23AllMonths)
            Me.columnIs23Jan = New Global.System.Data.DataColumn("Is23Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Jan)
            Me.columnIs23Feb = New Global.System.Data.DataColumn("Is23Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Feb)
            Me.columnIs23Mar = New Global.System.Data.DataColumn("Is23Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Mar)
            Me.columnIs23April = New Global.System.Data.DataColumn("Is23April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23April)
            Me.columnIs23May = New Global.System.Data.DataColumn("Is23May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23May)
            Me.columnIs23June = New Global.System.Data.DataColumn("Is23June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23June)
            Me.columnIs23July = New Global.System.Data.DataColumn("Is23July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23July)
            Me.columnIs23Aug = New Global.System.Data.DataColumn("Is23Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Aug)
            Me.columnIs23Sep = New Global.System.Data.DataColumn("Is23Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Sep)
            Me.columnIs23Oct = New Global.System.Data.DataColumn("Is23Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Oct)
            Me.columnIs23Nov = New Global.System.Data.DataColumn("Is23Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Nov)
            Me.columnIs23Dec = New Global.System.Data.DataColumn("Is23Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs23Dec)
            Me.columnL24_FirstName = New Global.System.Data.DataColumn("L24_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL24_FirstName)
            Me.columnL24_MI = New Global.System.Data.DataColumn("L24_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL24_MI)
            Me.columnL24_LastName = New Global.System.Data.DataColumn("L24_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL24_LastName)
            Me.columnL24_Suffix = New Global.System.Data.DataColumn("L24_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL24_Suffix)
            Me.columnL24_TIN = New Global.System.Data.DataColumn("L24_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL24_TIN)
            Me.columnIs24AllMonths = New Global.System.Data.DataColumn("Is24AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24AllMonths)
            Me.columnIs24Jan = New Global.System.Data.DataColumn("Is24Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Jan)
            Me.columnIs24Feb = New Global.System.Data.DataColumn("Is24Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Feb)
            Me.columnIs24Mar = New Global.System.Data.DataColumn("Is24Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Mar)
            Me.columnIs24April = New Global.System.Data.DataColumn("Is24April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24April)
            Me.columnIs24May = New Global.System.Data.DataColumn("Is24May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24May)
            Me.columnIs24June = New Global.System.Data.DataColumn("Is24June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24June)
            Me.columnIs24July = New Global.System.Data.DataColumn("Is24July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24July)
            Me.columnIs24Aug = New Global.System.Data.DataColumn("Is24Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Aug)
            Me.columnIs24Sep = New Global.System.Data.DataColumn("Is24Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Sep)
            Me.columnIs24Oct = New Global.System.Data.DataColumn("Is24Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Oct)
            Me.columnIs24Nov = New Global.System.Data.DataColumn("Is24Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Nov)
            Me.columnIs24Dec = New Global.System.Data.DataColumn("Is24Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs24Dec)
            Me.columnL25_FirstName = New Global.System.Data.DataColumn("L25_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL25_FirstName)
            Me.columnL25_MI = New Global.System.Data.DataColumn("L25_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL25_MI)
            Me.columnL25_LastName = New Global.System.Data.DataColumn("L25_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL25_LastName)
            Me.columnL25_Suffix = New Global.System.Data.DataColumn("L25_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL25_Suffix)
            Me.columnL25_TIN = New Global.System.Data.DataColumn("L25_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL25_TIN)
            Me.columnIs25AllMonths = New Global.System.Data.DataColumn("Is25AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25AllMonths)
            Me.columnIs25Jan = New Global.System.Data.DataColumn("Is25Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Jan)
            Me.columnIs25Feb = New Global.System.Data.DataColumn("Is25Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Feb)
            Me.columnIs25Mar = New Global.System.Data.DataColumn("Is25Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Mar)
            Me.columnIs25April = New Global.System.Data.DataColumn("Is25April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25April)
            Me.columnIs25May = New Global.System.Data.DataColumn("Is25May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25May)
            Me.columnIs25June = New Global.System.Data.DataColumn("Is25June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25June)
            Me.columnIs25July = New Global.System.Data.DataColumn("Is25July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25July)
            Me.columnIs25Aug = New Global.System.Data.DataColumn("Is25Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Aug)
            Me.columnIs25Sep = New Global.System.Data.DataColumn("Is25Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Sep)
            Me.columnIs25Oct = New Global.System.Data.DataColumn("Is25Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Oct)
            Me.columnIs25Nov = New Global.System.Data.DataColumn("Is25Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Nov)
            Me.columnIs25Dec = New Global.System.Data.DataColumn("Is25Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs25Dec)
            Me.columnL26_FirstName = New Global.System.Data.DataColumn("L26_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL26_FirstName)
            Me.columnL26_MI = New Global.System.Data.DataColumn("L26_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL26_MI)
            Me.columnL26_LastName = New Global.System.Data.DataColumn("L26_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL26_LastName)
            Me.columnL26_Suffix = New Global.System.Data.DataColumn("L26_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL26_Suffix)
            Me.columnL26_TIN = New Global.System.Data.DataColumn("L26_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL26_TIN)
            Me.columnIs26AllMonths = New Global.System.Data.DataColumn("Is26AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26AllMonths)
            Me.columnIs26Jan = New Global.System.Data.DataColumn("Is26Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Jan)
            Me.columnIs26Feb = New Global.System.Data.DataColumn("Is26Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Feb)
            Me.columnIs26Mar = New Global.System.Data.DataColumn("Is26Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Mar)
            Me.columnIs26April = New Global.System.Data.DataColumn("Is26April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26April)
            Me.columnIs26May = New Global.System.Data.DataColumn("Is26May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26May)
            Me.columnIs26June = New Global.System.Data.DataColumn("Is26June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26June)
            Me.columnIs26July = New Global.System.Data.DataColumn("Is26July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26July)
            Me.columnIs26Aug = New Global.System.Data.DataColumn("Is26Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Aug)
            Me.columnIs26Sep = New Global.System.Data.DataColumn("Is26Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Sep)
            Me.columnIs26Oct = New Global.System.Data.DataColumn("Is26Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Oct)
            Me.columnIs26Nov = New Global.System.Data.DataColumn("Is26Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Nov)
            Me.columnIs26Dec = New Global.System.Data.DataColumn("Is26Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs26Dec)
            Me.columnL27_FirstName = New Global.System.Data.DataColumn("L27_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL27_FirstName)
            Me.columnL27_MI = New Global.System.Data.DataColumn("L27_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL27_MI)
            Me.columnL27_LastName = New Global.System.Data.DataColumn("L27_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL27_LastName)
            Me.columnL27_Suffix = New Global.System.Data.DataColumn("L27_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL27_Suffix)
            Me.columnL27_TIN = New Global.System.Data.DataColumn("L27_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL27_TIN)
            Me.columnIs27AllMonths = New Global.System.Data.DataColumn("Is27AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27AllMonths)
            Me.columnIs27Jan = New Global.System.Data.DataColumn("Is27Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Jan)
            Me.columnIs27Feb = New Global.System.Data.DataColumn("Is27Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Feb)
            Me.columnIs27Mar = New Global.System.Data.DataColumn("Is27Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Mar)
            Me.columnIs27April = New Global.System.Data.DataColumn("Is27April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27April)
            Me.columnIs27May = New Global.System.Data.DataColumn("Is27May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27May)
            Me.columnIs27June = New Global.System.Data.DataColumn("Is27June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27June)
            Me.columnIs27July = New Global.System.Data.DataColumn("Is27July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27July)
            Me.columnIs27Aug = New Global.System.Data.DataColumn("Is27Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Aug)
            Me.columnIs27Sep = New Global.System.Data.DataColumn("Is27Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Sep)
            Me.columnIs27Oct = New Global.System.Data.DataColumn("Is27Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Oct)
            Me.columnIs27Nov = New Global.System.Data.DataColumn("Is27Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Nov)
            Me.columnIs27Dec = New Global.System.Data.DataColumn("Is27Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs27Dec)
            Me.columnL28_FirstName = New Global.System.Data.DataColumn("L28_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL28_FirstName)
            Me.columnL28_MI = New Global.System.Data.DataColumn("L28_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL28_MI)
            Me.columnL28_LastName = New Global.System.Data.DataColumn("L28_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL28_LastName)
            Me.columnL28_Suffix = New Global.System.Data.DataColumn("L28_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL28_Suffix)
            Me.columnL28_TIN = New Global.System.Data.DataColumn("L28_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL28_TIN)
            Me.columnIs28AllMonths = New Global.System.Data.DataColumn("Is28AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28AllMonths)
            Me.columnIs28Jan = New Global.System.Data.DataColumn("Is28Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Jan)
            Me.columnIs28Feb = New Global.System.Data.DataColumn("Is28Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Feb)
            Me.columnIs28Mar = New Global.System.Data.DataColumn("Is28Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Mar)
            Me.columnIs28April = New Global.System.Data.DataColumn("Is28April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28April)
            Me.columnIs28May = New Global.System.Data.DataColumn("Is28May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28May)
            Me.columnIs28June = New Global.System.Data.DataColumn("Is28June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28June)
            Me.columnIs28July = New Global.System.Data.DataColumn("Is28July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28July)
            Me.columnIs28Aug = New Global.System.Data.DataColumn("Is28Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Aug)
            Me.columnIs28Sep = New Global.System.Data.DataColumn("Is28Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Sep)
            Me.columnIs28Oct = New Global.System.Data.DataColumn("Is28Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Oct)
            Me.columnIs28Nov = New Global.System.Data.DataColumn("Is28Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Nov)
            Me.columnIs28Dec = New Global.System.Data.DataColumn("Is28Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs28Dec)
            Me.columnL29_FirstName = New Global.System.Data.DataColumn("L29_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL29_FirstName)
            Me.columnL29_MI = New Global.System.Data.DataColumn("L29_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL29_MI)
            Me.columnL29_LastName = New Global.System.Data.DataColumn("L29_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL29_LastName)
            Me.columnL29_Suffix = New Global.System.Data.DataColumn("L29_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL29_Suffix)
            Me.columnL29_TIN = New Global.System.Data.DataColumn("L29_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL29_TIN)
            Me.columnIs29AllMonths = New Global.System.Data.DataColumn("Is29AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29AllMonths)
            Me.columnIs29Jan = New Global.System.Data.DataColumn("Is29Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Jan)
            Me.columnIs29Feb = New Global.System.Data.DataColumn("Is29Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Feb)
            Me.columnIs29Mar = New Global.System.Data.DataColumn("Is29Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Mar)
            Me.columnIs29April = New Global.System.Data.DataColumn("Is29April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29April)
            Me.columnIs29May = New Global.System.Data.DataColumn("Is29May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29May)
            Me.columnIs29June = New Global.System.Data.DataColumn("Is29June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29June)
            Me.columnIs29July = New Global.System.Data.DataColumn("Is29July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29July)
            Me.columnIs29Aug = New Global.System.Data.DataColumn("Is29Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Aug)
            Me.columnIs29Sep = New Global.System.Data.DataColumn("Is29Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Sep)
            Me.columnIs29Oct = New Global.System.Data.DataColumn("Is29Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Oct)
            Me.columnIs29Nov = New Global.System.Data.DataColumn("Is29Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Nov)
            Me.columnIs29Dec = New Global.System.Data.DataColumn("Is29Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs29Dec)
            Me.columnL30_FirstName = New Global.System.Data.DataColumn("L30_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL30_FirstName)
            Me.columnL30_MI = New Global.System.Data.DataColumn("L30_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL30_MI)
            Me.columnL30_LastName = New Global.System.Data.DataColumn("L30_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL30_LastName)
            Me.columnL30_Suffix = New Global.System.Data.DataColumn("L30_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL30_Suffix)
            Me.columnL30_TIN = New Global.System.Data.DataColumn("L30_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL30_TIN)
            Me.columnIs30AllMonths = New Global.System.Data.DataColumn("Is30AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30AllMonths)
            Me.columnIs30Jan = New Global.System.Data.DataColumn("Is30Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Jan)
            Me.columnIs30Feb = New Global.System.Data.DataColumn("Is30Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Feb)
            Me.columnIs30Mar = New Global.System.Data.DataColumn("Is30Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Mar)
            Me.columnIs30April = New Global.System.Data.DataColumn("Is30April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30April)
            Me.columnIs30May = New Global.System.Data.DataColumn("Is30May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30May)
            Me.columnIs30June = New Global.System.Data.DataColumn("Is30June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30June)
            Me.columnIs30July = New Global.System.Data.DataColumn("Is30July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30July)
            Me.columnIs30Aug = New Global.System.Data.DataColumn("Is30Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Aug)
            Me.columnIs30Sep = New Global.System.Data.DataColumn("Is30Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Sep)
            Me.columnIs30Oct = New Global.System.Data.DataColumn("Is30Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Oct)
            Me.columnIs30Nov = New Global.System.Data.DataColumn("Is30Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Nov)
            Me.columnIs30Dec = New Global.System.Data.DataColumn("Is30Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs30Dec)
            Me.columnIsPrinted = New Global.System.Data.DataColumn("IsPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrinted)
            Me.columnClientId = New Global.System.Data.DataColumn("ClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientId)
            Me.columnIsCalviTro = New Global.System.Data.DataColumn("IsCalviTro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCalviTro)
            Me.columnIsFinished = New Global.System.Data.DataColumn("IsFinished", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFinished)
            Me.columnL23_Dob = New Global.System.Data.DataColumn("L23_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL23_Dob)
            Me.columnL24_Dob = New Global.System.Data.DataColumn("L24_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL24_Dob)
            Me.columnL25_Dob = New Global.System.Data.DataColumn("L25_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL25_Dob)
            Me.columnL26_Dob = New Global.System.Data.DataColumn("L26_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL26_Dob)
            Me.columnL27_Dob = New Global.System.Data.DataColumn("L27_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL27_Dob)
            Me.columnL28_Dob = New Global.System.Data.DataColumn("L28_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL28_Dob)
            Me.columnL29_Dob = New Global.System.Data.DataColumn("L29_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL29_Dob)
            Me.columnL30_Dob = New Global.System.Data.DataColumn("L30_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL30_Dob)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIsCOVERAGE = New Global.System.Data.DataColumn("IsCOVERAGE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCOVERAGE)
            Me.columnCurrentAge = New Global.System.Data.DataColumn("CurrentAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentAge)
            Me.columnStartMonth = New Global.System.Data.DataColumn("StartMonth", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartMonth)
            Me.columnCoverageAllMonths = New Global.System.Data.DataColumn("CoverageAllMonths", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageAllMonths)
            Me.columnCoverageJan = New Global.System.Data.DataColumn("CoverageJan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageJan)
            Me.columnCoverageFeb = New Global.System.Data.DataColumn("CoverageFeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageFeb)
            Me.columnCoverageMar = New Global.System.Data.DataColumn("CoverageMar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageMar)
            Me.columnCoverageApril = New Global.System.Data.DataColumn("CoverageApril", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageApril)
            Me.columnCoverageMay = New Global.System.Data.DataColumn("CoverageMay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageMay)
            Me.columnCoverageJune = New Global.System.Data.DataColumn("CoverageJune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageJune)
            Me.columnCoverageJuly = New Global.System.Data.DataColumn("CoverageJuly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageJuly)
            Me.columnCoverageAug = New Global.System.Data.DataColumn("CoverageAug", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageAug)
            Me.columnCoverageSep = New Global.System.Data.DataColumn("CoverageSep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageSep)
            Me.columnCoverageOct = New Global.System.Data.DataColumn("CoverageOct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageOct)
            Me.columnCoverageNov = New Global.System.Data.DataColumn("CoverageNov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageNov)
            Me.columnCoverageDec = New Global.System.Data.DataColumn("CoverageDec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverageDec)
            Me.columnContributionAllMonths = New Global.System.Data.DataColumn("ContributionAllMonths", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionAllMonths)
            Me.columnContributionJan = New Global.System.Data.DataColumn("ContributionJan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionJan)
            Me.columnContributionFeb = New Global.System.Data.DataColumn("ContributionFeb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionFeb)
            Me.columnContributionMar = New Global.System.Data.DataColumn("ContributionMar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionMar)
            Me.columnContributionApril = New Global.System.Data.DataColumn("ContributionApril", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionApril)
            Me.columnContributionMay = New Global.System.Data.DataColumn("ContributionMay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionMay)
            Me.columnContributionJune = New Global.System.Data.DataColumn("ContributionJune", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionJune)
            Me.columnContributionJuly = New Global.System.Data.DataColumn("ContributionJuly", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionJuly)
            Me.columnContributionAug = New Global.System.Data.DataColumn("ContributionAug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionAug)
            Me.columnContributionSep = New Global.System.Data.DataColumn("ContributionSep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionSep)
            Me.columnContributionOct = New Global.System.Data.DataColumn("ContributionOct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionOct)
            Me.columnContributionNov = New Global.System.Data.DataColumn("ContributionNov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionNov)
            Me.columnContributionDec = New Global.System.Data.DataColumn("ContributionDec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionDec)
            Me.columnSection4980hAllMonths = New Global.System.Data.DataColumn("Section4980hAllMonths", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hAllMonths)
            Me.columnSection4980hJan = New Global.System.Data.DataColumn("Section4980hJan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hJan)
            Me.columnSection4980hFeb = New Global.System.Data.DataColumn("Section4980hFeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hFeb)
            Me.columnSection4980hMar = New Global.System.Data.DataColumn("Section4980hMar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hMar)
            Me.columnSection4980hApril = New Global.System.Data.DataColumn("Section4980hApril", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hApril)
            Me.columnSection4980hMay = New Global.System.Data.DataColumn("Section4980hMay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hMay)
            Me.columnSection4980hJune = New Global.System.Data.DataColumn("Section4980hJune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hJune)
            Me.columnSection4980hJuly = New Global.System.Data.DataColumn("Section4980hJuly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hJuly)
            Me.columnSection4980hAug = New Global.System.Data.DataColumn("Section4980hAug", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hAug)
            Me.columnSection4980hSep = New Global.System.Data.DataColumn("Section4980hSep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hSep)
            Me.columnSection4980hOct = New Global.System.Data.DataColumn("Section4980hOct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hOct)
            Me.columnSection4980hNov = New Global.System.Data.DataColumn("Section4980hNov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hNov)
            Me.columnSection4980hDec = New Global.System.Data.DataColumn("Section4980hDec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection4980hDec)
            Me.columnZipCodeAllMonths = New Global.System.Data.DataColumn("ZipCodeAllMonths", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeAllMonths)
            Me.columnZipCodeJan = New Global.System.Data.DataColumn("ZipCodeJan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeJan)
            Me.columnZipCodeFeb = New Global.System.Data.DataColumn("ZipCodeFeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeFeb)
            Me.columnZipCodeMar = New Global.System.Data.DataColumn("ZipCodeMar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeMar)
            Me.columnZipCodeApr = New Global.System.Data.DataColumn("ZipCodeApr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeApr)
            Me.columnZipCodeMay = New Global.System.Data.DataColumn("ZipCodeMay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeMay)
            Me.columnZipCodeJune = New Global.System.Data.DataColumn("ZipCodeJune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeJune)
            Me.columnZipCodeJuly = New Global.System.Data.DataColumn("ZipCodeJuly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeJuly)
            Me.columnZipCodeAug = New Global.System.Data.DataColumn("ZipCodeAug", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeAug)
            Me.columnZipCodeSep = New Global.System.Data.DataColumn("ZipCodeSep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeSep)
            Me.columnZipCodeOct = New Global.System.Data.DataColumn("ZipCodeOct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeOct)
            Me.columnZipCodeNov = New Global.System.Data.DataColumn("ZipCodeNov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeNov)
            Me.columnZipCodeDec = New Global.System.Data.DataColumn("ZipCodeDec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeDec)
            Me.columnL18_FirstName = New Global.System.Data.DataColumn("L18_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL18_FirstName)
            Me.columnL18_MI = New Global.System.Data.DataColumn("L18_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL18_MI)
            Me.columnL18_LastName = New Global.System.Data.DataColumn("L18_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL18_LastName)
            Me.columnL18_Suffix = New Global.System.Data.DataColumn("L18_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL18_Suffix)
            Me.columnL18_TIN = New Global.System.Data.DataColumn("L18_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL18_TIN)
            Me.columnL18_Dob = New Global.System.Data.DataColumn("L18_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL18_Dob)
            Me.columnIs18AllMonths = New Global.System.Data.DataColumn("Is18AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18AllMonths)
            Me.columnIs18Jan = New Global.System.Data.DataColumn("Is18Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Jan)
            Me.columnIs18Feb = New Global.System.Data.DataColumn("Is18Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Feb)
            Me.columnIs18Mar = New Global.System.Data.DataColumn("Is18Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Mar)
            Me.columnIs18April = New Global.System.Data.DataColumn("Is18April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18April)
            Me.columnIs18May = New Global.System.Data.DataColumn("Is18May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18May)
            Me.columnIs18June = New Global.System.Data.DataColumn("Is18June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18June)
            Me.columnIs18July = New Global.System.Data.DataColumn("Is18July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18July)
            Me.columnIs18Aug = New Global.System.Data.DataColumn("Is18Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Aug)
            Me.columnIs18Sep = New Global.System.Data.DataColumn("Is18Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Sep)
            Me.columnIs18Oct = New Global.System.Data.DataColumn("Is18Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Oct)
            Me.columnIs18Nov = New Global.System.Data.DataColumn("Is18Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Nov)
            Me.columnIs18Dec = New Global.System.Data.DataColumn("Is18Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs18Dec)
            Me.columnL19_FirstName = New Global.System.Data.DataColumn("L19_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL19_FirstName)
            Me.columnL19_MI = New Global.System.Data.DataColumn("L19_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL19_MI)
            Me.columnL19_LastName = New Global.System.Data.DataColumn("L19_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL19_LastName)
            Me.columnL19_Suffix = New Global.System.Data.DataColumn("L19_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL19_Suffix)
            Me.columnL19_TIN = New Global.System.Data.DataColumn("L19_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL19_TIN)
            Me.columnL19_Dob = New Global.System.Data.DataColumn("L19_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL19_Dob)
            Me.columnIs19AllMonths = New Global.System.Data.DataColumn("Is19AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19AllMonths)
            Me.columnIs19Jan = New Global.System.Data.DataColumn("Is19Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Jan)
            Me.columnIs19Feb = New Global.System.Data.DataColumn("Is19Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Feb)
            Me.columnIs19Mar = New Global.System.Data.DataColumn("Is19Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Mar)
            Me.columnIs19April = New Global.System.Data.DataColumn("Is19April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19April)
            Me.columnIs19May = New Global.System.Data.DataColumn("Is19May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19May)
            Me.columnIs19June = New Global.System.Data.DataColumn("Is19June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19June)
            Me.columnIs19July = New Global.System.Data.DataColumn("Is19July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19July)
            Me.columnIs19Aug = New Global.System.Data.DataColumn("Is19Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Aug)
            Me.columnIs19Sep = New Global.System.Data.DataColumn("Is19Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Sep)
            Me.columnIs19Oct = New Global.System.Data.DataColumn("Is19Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Oct)
            Me.columnIs19Nov = New Global.System.Data.DataColumn("Is19Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Nov)
            Me.columnIs19Dec = New Global.System.Data.DataColumn("Is19Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs19Dec)
            Me.columnL20_FirstName = New Global.System.Data.DataColumn("L20_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL20_FirstName)
            Me.columnL20_MI = New Global.System.Data.DataColumn("L20_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL20_MI)
            Me.columnL20_LastName = New Global.System.Data.DataColumn("L20_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL20_LastName)
            Me.columnL20_Suffix = New Global.System.Data.DataColumn("L20_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL20_Suffix)
            Me.columnL20_TIN = New Global.System.Data.DataColumn("L20_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL20_TIN)
            Me.columnL20_Dob = New Global.System.Data.DataColumn("L20_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL20_Dob)
            Me.columnIs20AllMonths = New Global.System.Data.DataColumn("Is20AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20AllMonths)
            Me.columnIs20Jan = New Global.System.Data.DataColumn("Is20Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Jan)
            Me.columnIs20Feb = New Global.System.Data.DataColumn("Is20Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Feb)
            Me.columnIs20Mar = New Global.System.Data.DataColumn("Is20Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Mar)
            Me.columnIs20April = New Global.System.Data.DataColumn("Is20April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20April)
            Me.columnIs20May = New Global.System.Data.DataColumn("Is20May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20May)
            Me.columnIs20June = New Global.System.Data.DataColumn("Is20June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20June)
            Me.columnIs20July = New Global.System.Data.DataColumn("Is20July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20July)
            Me.columnIs20Aug = New Global.System.Data.DataColumn("Is20Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Aug)
            Me.columnIs20Sep = New Global.System.Data.DataColumn("Is20Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Sep)
            Me.columnIs20Oct = New Global.System.Data.DataColumn("Is20Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Oct)
            Me.columnIs20Nov = New Global.System.Data.DataColumn("Is20Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Nov)
            Me.columnIs20Dec = New Global.System.Data.DataColumn("Is20Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs20Dec)
            Me.columnL21_FirstName = New Global.System.Data.DataColumn("L21_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL21_FirstName)
            Me.columnL21_MI = New Global.System.Data.DataColumn("L21_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL21_MI)
            Me.columnL21_LastName = New Global.System.Data.DataColumn("L21_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL21_LastName)
            Me.columnL21_Suffix = New Global.System.Data.DataColumn("L21_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL21_Suffix)
            Me.columnL21_TIN = New Global.System.Data.DataColumn("L21_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL21_TIN)
            Me.columnL21_Dob = New Global.System.Data.DataColumn("L21_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL21_Dob)
            Me.columnIs21AllMonths = New Global.System.Data.DataColumn("Is21AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21AllMonths)
            Me.columnIs21Jan = New Global.System.Data.DataColumn("Is21Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Jan)
            Me.columnIs21Feb = New Global.System.Data.DataColumn("Is21Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Feb)
            Me.columnIs21Mar = New Global.System.Data.DataColumn("Is21Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Mar)
            Me.columnIs21April = New Global.System.Data.DataColumn("Is21April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21April)
            Me.columnIs21May = New Global.System.Data.DataColumn("Is21May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21May)
            Me.columnIs21June = New Global.System.Data.DataColumn("Is21June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21June)
            Me.columnIs21July = New Global.System.Data.DataColumn("Is21July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21July)
            Me.columnIs21Aug = New Global.System.Data.DataColumn("Is21Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Aug)
            Me.columnIs21Sep = New Global.System.Data.DataColumn("Is21Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Sep)
            Me.columnIs21Oct = New Global.System.Data.DataColumn("Is21Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Oct)
            Me.columnIs21Nov = New Global.System.Data.DataColumn("Is21Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Nov)
            Me.columnIs21Dec = New Global.System.Data.DataColumn("Is21Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs21Dec)
            Me.columnL22_FirstName = New Global.System.Data.DataColumn("L22_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL22_FirstName)
            Me.columnL22_MI = New Global.System.Data.DataColumn("L22_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL22_MI)
            Me.columnL22_LastName = New Global.System.Data.DataColumn("L22_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL22_LastName)
            Me.columnL22_Suffix = New Global.System.Data.DataColumn("L22_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL22_Suffix)
            Me.columnL22_TIN = New Global.System.Data.DataColumn("L22_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL22_TIN)
            Me.columnL22_Dob = New Global.System.Data.DataColumn("L22_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL22_Dob)
            Me.columnIs22AllMonths = New Global.System.Data.DataColumn("Is22AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22AllMonths)
            Me.columnIs22Jan = New Global.System.Data.DataColumn("Is22Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Jan)
            Me.columnIs22Feb = New Global.System.Data.DataColumn("Is22Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Feb)
            Me.columnIs22Mar = New Global.System.Data.DataColumn("Is22Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Mar)
            Me.columnIs22April = New Global.System.Data.DataColumn("Is22April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22April)
            Me.columnIs22May = New Global.System.Data.DataColumn("Is22May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22May)
            Me.columnIs22June = New Global.System.Data.DataColumn("Is22June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22June)
            Me.columnIs22July = New Global.System.Data.DataColumn("Is22July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22July)
            Me.columnIs22Aug = New Global.System.Data.DataColumn("Is22Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Aug)
            Me.columnIs22Sep = New Global.System.Data.DataColumn("Is22Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Sep)
            Me.columnIs22Oct = New Global.System.Data.DataColumn("Is22Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Oct)
            Me.columnIs22Nov = New Global.System.Data.DataColumn("Is22Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Nov)
            Me.columnIs22Dec = New Global.System.Data.DataColumn("Is22Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs22Dec)
            Me.columnCOMPFEDID.AutoIncrement = true
            Me.columnCOMPFEDID.AutoIncrementSeed = -1
            Me.columnCOMPFEDID.AutoIncrementStep = -1
            Me.columnCOMPFEDID.AllowDBNull = false
            Me.columnFEDERALID.MaxLength = 30
            Me.columnP_NAME.MaxLength = 50
            Me.columnP_NAME2.MaxLength = 50
            Me.columnLocation.MaxLength = 4
            Me.columnP_ADDRLN1.MaxLength = 40
            Me.columnP_ADDRLN2.MaxLength = 40
            Me.columnFilerCity.MaxLength = 29
            Me.columnFilerState.MaxLength = 23
            Me.columnPhone.MaxLength = 15
            Me.columnR_SSN.MaxLength = 30
            Me.columnR_FNAME.MaxLength = 40
            Me.columnR_LNAME.MaxLength = 40
            Me.columnR_MNAME.MaxLength = 30
            Me.columnR_SUFFIX.MaxLength = 3
            Me.columnR_NAME2.MaxLength = 50
            Me.columnPERSID.AutoIncrement = true
            Me.columnPERSID.AutoIncrementSeed = -1
            Me.columnPERSID.AutoIncrementStep = -1
            Me.columnPERSID.AllowDBNull = false
            Me.columnRecAddress1.MaxLength = 40
            Me.columnRecAddress2.MaxLength = 40
            Me.columnRecCity.MaxLength = 29
            Me.columnRecState.MaxLength = 23
            Me.columnIsVoid.AllowDBNull = false
            Me.columnIsCorrected.AllowDBNull = false
            Me.columnL23_FirstName.MaxLength = 15
            Me.columnL23_MI.MaxLength = 15
            Me.columnL23_LastName.MaxLength = 20
            Me.columnL23_Suffix.MaxLength = 3
            Me.columnL23_TIN.MaxLength = 11
            Me.columnIs23AllMonths.AllowDBNull = false
            Me.columnIs23Jan.AllowDBNull = false
            Me.columnIs23Feb.AllowDBNull = false
            Me.columnIs23Mar.AllowDBNull = false
            Me.columnIs23April.AllowDBNull = false
            Me.columnIs23May.AllowDBNull = false
            Me.columnIs23June.AllowDBNull = false
            Me.columnIs23July.AllowDBNull = false
            Me.columnIs23Aug.AllowDBNull = false
            Me.columnIs23Sep.AllowDBNull = false
            Me.columnIs23Oct.AllowDBNull = false
            Me.columnIs23Nov.AllowDBNull = false
            Me.columnIs23Dec.AllowDBNull = false
            Me.columnL24_FirstName.MaxLength = 15
            Me.columnL24_MI.MaxLength = 15
            Me.columnL24_LastName.MaxLength = 20
            Me.columnL24_Suffix.MaxLength = 3
            Me.columnL24_TIN.MaxLength = 11
            Me.columnIs24AllMonths.AllowDBNull = false
            Me.columnIs24Jan.AllowDBNull = false
            Me.columnIs24Feb.AllowDBNull = false
            Me.columnIs24Mar.AllowDBNull = false
            Me.columnIs24April.AllowDBNull = false
            Me.columnIs24May.AllowDBNull = false
            Me.columnIs24June.AllowDBNull = false
            Me.columnIs24July.AllowDBNull = false
            Me.columnIs24Aug.AllowDBNull = false
            Me.columnIs24Sep.AllowDBNull = false
            Me.columnIs24Oct.AllowDBNull = false
            Me.columnIs24Nov.AllowDBNull = false
            Me.columnIs24Dec.AllowDBNull = false
            Me.columnL25_FirstName.MaxLength = 15
            Me.columnL25_MI.MaxLength = 15
            Me.columnL25_LastName.MaxLength = 20
            Me.columnL25_Suffix.MaxLength = 3
            Me.columnL25_TIN.MaxLength = 11
            Me.columnIs25AllMonths.AllowDBNull = false
            Me.columnIs25Jan.AllowDBNull = false
            Me.columnIs25Feb.AllowDBNull = false
            Me.columnIs25Mar.AllowDBNull = false
            Me.columnIs25April.AllowDBNull = false
            Me.columnIs25May.AllowDBNull = false
            Me.columnIs25June.AllowDBNull = false
            Me.columnIs25July.AllowDBNull = false
            Me.columnIs25Aug.AllowDBNull = false
            Me.columnIs25Sep.AllowDBNull = false
            Me.columnIs25Oct.AllowDBNull = false
            Me.columnIs25Nov.AllowDBNull = false
            Me.columnIs25Dec.AllowDBNull = false
            Me.columnL26_FirstName.MaxLength = 15
            Me.columnL26_MI.MaxLength = 15
            Me.columnL26_LastName.MaxLength = 20
            Me.columnL26_Suffix.MaxLength = 3
            Me.columnL26_TIN.MaxLength = 11
            Me.columnIs26AllMonths.AllowDBNull = false
            Me.columnIs26Jan.AllowDBNull = false
            Me.columnIs26Feb.AllowDBNull = false
            Me.columnIs26Mar.AllowDBNull = false
            Me.columnIs26April.AllowDBNull = false
            Me.columnIs26May.AllowDBNull = false
            Me.columnIs26June.AllowDBNull = false
            Me.columnIs26July.AllowDBNull = false
            Me.columnIs26Aug.AllowDBNull = false
            Me.columnIs26Sep.AllowDBNull = false
            Me.columnIs26Oct.AllowDBNull = false
            Me.columnIs26Nov.AllowDBNull = false
            Me.columnIs26Dec.AllowDBNull = false
            Me.columnL27_FirstName.MaxLength = 15
            Me.columnL27_MI.MaxLength = 15
            Me.columnL27_LastName.MaxLength = 20
            Me.columnL27_Suffix.MaxLength = 3
            Me.columnL27_TIN.MaxLength = 11
            Me.columnIs27AllMonths.AllowDBNull = false
            Me.columnIs27Jan.AllowDBNull = false
            Me.columnIs27Feb.AllowDBNull = false
            Me.columnIs27Mar.AllowDBNull = false
            Me.columnIs27April.AllowDBNull = false
            Me.columnIs27May.AllowDBNull = false
            Me.columnIs27June.AllowDBNull = false
            Me.columnIs27July.AllowDBNull = false
            Me.columnIs27Aug.AllowDBNull = false
            Me.columnIs27Sep.AllowDBNull = false
            Me.columnIs27Oct.AllowDBNull = false
            Me.columnIs27Nov.AllowDBNull = false
            Me.columnIs27Dec.AllowDBNull = false
            Me.columnL28_FirstName.MaxLength = 15
            Me.columnL28_MI.MaxLength = 15
            Me.columnL28_LastName.MaxLength = 20
            Me.columnL28_Suffix.MaxLength = 3
            Me.columnL28_TIN.MaxLength = 11
            Me.columnIs28AllMonths.AllowDBNull = false
            Me.columnIs28Jan.AllowDBNull = false
            Me.columnIs28Feb.AllowDBNull = false
            Me.columnIs28Mar.AllowDBNull = false
            Me.columnIs28April.AllowDBNull = false
            Me.columnIs28May.AllowDBNull = false
            Me.columnIs28June.AllowDBNull = false
            Me.columnIs28July.AllowDBNull = false
            Me.columnIs28Aug.AllowDBNull = false
            Me.columnIs28Sep.AllowDBNull = false
            Me.columnIs28Oct.AllowDBNull = false
            Me.columnIs28Nov.AllowDBNull = false
            Me.columnIs28Dec.AllowDBNull = false
            Me.columnL29_FirstName.MaxLength = 15
            Me.columnL29_MI.MaxLength = 15
            Me.columnL29_LastName.MaxLength = 20
            Me.columnL29_Suffix.MaxLength = 3
            Me.columnL29_TIN.MaxLength = 11
            Me.columnIs29AllMonths.AllowDBNull = false
            Me.columnIs29Jan.AllowDBNull = false
            Me.columnIs29Feb.AllowDBNull = false
            Me.columnIs29Mar.AllowDBNull = false
            Me.columnIs29April.AllowDBNull = false
            Me.columnIs29May.AllowDBNull = false
            Me.columnIs29June.AllowDBNull = false
            Me.columnIs29July.AllowDBNull = false
            Me.columnIs29Aug.AllowDBNull = false
            Me.columnIs29Sep.AllowDBNull = false
            Me.columnIs29Oct.AllowDBNull = false
            Me.columnIs29Nov.AllowDBNull = false
            Me.columnIs29Dec.AllowDBNull = false
            Me.columnL30_FirstName.MaxLength = 15
            Me.columnL30_MI.MaxLength = 15
            Me.columnL30_LastName.MaxLength = 20
            Me.columnL30_Suffix.MaxLength = 3
            Me.columnL30_TIN.MaxLength = 11
            Me.columnIs30AllMonths.AllowDBNull = false
            Me.columnIs30Jan.AllowDBNull = false
            Me.columnIs30Feb.AllowDBNull = false
            Me.columnIs30Mar.AllowDBNull = false
            Me.columnIs30April.AllowDBNull = false
            Me.columnIs30May.AllowDBNull = false
            Me.columnIs30June.AllowDBNull = false
            Me.columnIs30July.AllowDBNull = false
            Me.columnIs30Aug.AllowDBNull = false
            Me.columnIs30Sep.AllowDBNull = false
            Me.columnIs30Oct.AllowDBNull = false
            Me.columnIs30Nov.AllowDBNull = false
            Me.columnIs30Dec.AllowDBNull = false
            Me.columnIsPrinted.AllowDBNull = false
            Me.columnClientId.AllowDBNull = false
            Me.columnClientId.MaxLength = 2
            Me.columnIsCalviTro.AllowDBNull = false
            Me.columnIsFinished.AllowDBNull = false
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            Me.columnCurrentAge.MaxLength = 3
            Me.columnCoverageAllMonths.MaxLength = 2
            Me.columnCoverageJan.MaxLength = 2
            Me.columnCoverageFeb.MaxLength = 2
            Me.columnCoverageMar.MaxLength = 2
            Me.columnCoverageApril.MaxLength = 2
            Me.columnCoverageMay.MaxLength = 2
            Me.columnCoverageJune.MaxLength = 2
            Me.columnCoverageJuly.MaxLength = 2
            Me.columnCoverageAug.MaxLength = 2
            Me.columnCoverageSep.MaxLength = 2
            Me.columnCoverageOct.MaxLength = 2
            Me.columnCoverageNov.MaxLength = 2
            Me.columnCoverageDec.MaxLength = 2
            Me.columnSection4980hAllMonths.MaxLength = 2
            Me.columnSection4980hJan.MaxLength = 2
            Me.columnSection4980hFeb.MaxLength = 2
            Me.columnSection4980hMar.MaxLength = 2
            Me.columnSection4980hApril.MaxLength = 2
            Me.columnSection4980hMay.MaxLength = 2
            Me.columnSection4980hJune.MaxLength = 2
            Me.columnSection4980hJuly.MaxLength = 2
            Me.columnSection4980hAug.MaxLength = 2
            Me.columnSection4980hSep.MaxLength = 2
            Me.columnSection4980hOct.MaxLength = 2
            Me.columnSection4980hNov.MaxLength = 2
            Me.columnSection4980hDec.MaxLength = 2
            Me.columnZipCodeAllMonths.MaxLength = 5
            Me.columnZipCodeJan.MaxLength = 5
            Me.columnZipCodeFeb.MaxLength = 5
            Me.columnZipCodeMar.MaxLength = 5
            Me.columnZipCodeApr.MaxLength = 5
            Me.columnZipCodeMay.MaxLength = 5
            Me.columnZipCodeJune.MaxLength = 5
            Me.columnZipCodeJuly.MaxLength = 5
            Me.columnZipCodeAug.MaxLength = 5
            Me.columnZipCodeSep.MaxLength = 5
            Me.columnZipCodeOct.MaxLength = 5
            Me.columnZipCodeNov.MaxLength = 5
            Me.columnZipCodeDec.MaxLength = 5
            Me.columnL18_FirstName.MaxLength = 20
            Me.columnL18_MI.MaxLength = 15
            Me.columnL18_LastName.MaxLength = 20
            Me.columnL18_Suffix.MaxLength = 3
            Me.columnL18_TIN.MaxLength = 11
            Me.columnIs18AllMonths.AllowDBNull = false
            Me.columnIs18Jan.AllowDBNull = false
            Me.columnIs18Feb.AllowDBNull = false
            Me.columnIs18Mar.AllowDBNull = false
            Me.columnIs18April.AllowDBNull = false
            Me.columnIs18May.AllowDBNull = false
            Me.columnIs18June.AllowDBNull = false
            Me.columnIs18July.AllowDBNull = false
            Me.columnIs18Aug.AllowDBNull = false
            Me.columnIs18Sep.AllowDBNull = false
            Me.columnIs18Oct.AllowDBNull = false
            Me.columnIs18Nov.AllowDBNull = false
            Me.columnIs18Dec.AllowDBNull = false
            Me.columnL19_FirstName.MaxLength = 20
            Me.columnL19_MI.MaxLength = 15
            Me.columnL19_LastName.MaxLength = 20
            Me.columnL19_Suffix.MaxLength = 3
            Me.columnL19_TIN.MaxLength = 11
            Me.columnIs19AllMonths.AllowDBNull = false
            Me.columnIs19Jan.AllowDBNull = false
            Me.columnIs19Feb.AllowDBNull = false
            Me.columnIs19Mar.AllowDBNull = false
            Me.columnIs19April.AllowDBNull = false
            Me.columnIs19May.AllowDBNull = false
            Me.columnIs19June.AllowDBNull = false
            Me.columnIs19July.AllowDBNull = false
            Me.columnIs19Aug.AllowDBNull = false
            Me.columnIs19Sep.AllowDBNull = false
            Me.columnIs19Oct.AllowDBNull = false
            Me.columnIs19Nov.AllowDBNull = false
            Me.columnIs19Dec.AllowDBNull = false
            Me.columnL20_FirstName.MaxLength = 20
            Me.columnL20_MI.MaxLength = 15
            Me.columnL20_LastName.MaxLength = 20
            Me.columnL20_Suffix.MaxLength = 3
            Me.columnL20_TIN.MaxLength = 11
            Me.columnIs20AllMonths.AllowDBNull = false
            Me.columnIs20Jan.AllowDBNull = false
            Me.columnIs20Feb.AllowDBNull = false
            Me.columnIs20Mar.AllowDBNull = false
            Me.columnIs20April.AllowDBNull = false
            Me.columnIs20May.AllowDBNull = false
            Me.columnIs20June.AllowDBNull = false
            Me.columnIs20July.AllowDBNull = false
            Me.columnIs20Aug.AllowDBNull = false
            Me.columnIs20Sep.AllowDBNull = false
            Me.columnIs20Oct.AllowDBNull = false
            Me.columnIs20Nov.AllowDBNull = false
            Me.columnIs20Dec.AllowDBNull = false
            Me.columnL21_FirstName.MaxLength = 20
            Me.columnL21_MI.MaxLength = 15
            Me.columnL21_LastName.MaxLength = 20
            Me.columnL21_Suffix.MaxLength = 3
            Me.columnL21_TIN.MaxLength = 11
            Me.columnIs21AllMonths.AllowDBNull = false
            Me.columnIs21Jan.AllowDBNull = false
            Me.columnIs21Feb.AllowDBNull = false
            Me.columnIs21Mar.AllowDBNull = false
            Me.columnIs21April.AllowDBNull = false
            Me.columnIs21May.AllowDBNull = false
            Me.columnIs21June.AllowDBNull = false
            Me.columnIs21July.AllowDBNull = false
            Me.columnIs21Aug.AllowDBNull = false
            Me.columnIs21Sep.AllowDBNull = false
            Me.columnIs21Oct.AllowDBNull = false
            Me.columnIs21Nov.AllowDBNull = false
            Me.columnIs21Dec.AllowDBNull = false
            Me.columnL22_FirstName.MaxLength = 20
            Me.columnL22_MI.MaxLength = 15
            Me.columnL22_LastName.MaxLength = 20
            Me.columnL22_Suffix.MaxLength = 3
            Me.columnL22_TIN.MaxLength = 11
            Me.columnIs22AllMonths.AllowDBNull = false
            Me.columnIs22Jan.AllowDBNull = false
            Me.columnIs22Feb.AllowDBNull = false
            Me.columnIs22Mar.AllowDBNull = false
            Me.columnIs22April.AllowDBNull = false
            Me.columnIs22May.AllowDBNull = false
            Me.columnIs22June.AllowDBNull = false
            Me.columnIs22July.AllowDBNull = false
            Me.columnIs22Aug.AllowDBNull = false
            Me.columnIs22Sep.AllowDBNull = false
            Me.columnIs22Oct.AllowDBNull = false
            Me.columnIs22Nov.AllowDBNull = false
            Me.columnIs22Dec.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
