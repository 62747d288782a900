Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095BPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1095BPerRecipientPerFilerRow)
        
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
            Me.columnOriginCoverage = New Global.System.Data.DataColumn("OriginCoverage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginCoverage)
            Me.columnEmployerName = New Global.System.Data.DataColumn("EmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerName)
            Me.columnEmployerEin = New Global.System.Data.DataColumn("EmployerEin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerEin)
            Me.columnEmployerStreet = New Global.System.Data.DataColumn("EmployerStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerStreet)
            Me.columnEmployerCity = New Global.System.Data.DataColumn("EmployerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCity)
            Me.columnEmployerState = New Global.System.Data.DataColumn("EmployerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerState)
            Me.columnEmployerPostal = New Global.System.Data.DataColumn("EmployerPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerPostal)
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
            Me.columnL31_FirstName = New Global.System.Data.DataColumn("L31_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL31_FirstName)
            Me.columnL31_MI = New Global.System.Data.DataColumn("L31_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL31_MI)
            Me.columnL31_LastName = New Global.System.Data.DataColumn("L31_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL31_LastName)
            Me.columnL31_Suffix = New Global.System.Data.DataColumn("L31_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL31_Suffix)
            Me.columnL31_TIN = New Global.System.Data.DataColumn("L31_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL31_TIN)
            Me.columnIs31AllMonths = New Global.System.Data.DataColumn("Is31AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31AllMonths)
            Me.columnIs31Jan = New Global.System.Data.DataColumn("Is31Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Jan)
            Me.columnIs31Feb = New Global.System.Data.DataColumn("Is31Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Feb)
            Me.columnIs31Mar = New Global.System.Data.DataColumn("Is31Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Mar)
            Me.columnIs31April = New Global.System.Data.DataColumn("Is31April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31April)
            Me.columnIs31May = New Global.System.Data.DataColumn("Is31May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31May)
            Me.columnIs31June = New Global.System.Data.DataColumn("Is31June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31June)
            Me.columnIs31July = New Global.System.Data.DataColumn("Is31July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31July)
            Me.columnIs31Aug = New Global.System.Data.DataColumn("Is31Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Aug)
            Me.columnIs31Sep = New Global.System.Data.DataColumn("Is31Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Sep)
            Me.columnIs31Oct = New Global.System.Data.DataColumn("Is31Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Oct)
            Me.columnIs31Nov = New Global.System.Data.DataColumn("Is31Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Nov)
            Me.columnIs31Dec = New Global.System.Data.DataColumn("Is31Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs31Dec)
            Me.columnL32_FirstName = New Global.System.Data.DataColumn("L32_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL32_FirstName)
            Me.columnL32_MI = New Global.System.Data.DataColumn("L32_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL32_MI)
            Me.columnL32_LastName = New Global.System.Data.DataColumn("L32_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL32_LastName)
            Me.columnL32_Suffix = New Global.System.Data.DataColumn("L32_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL32_Suffix)
            Me.columnL32_TIN = New Global.System.Data.DataColumn("L32_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL32_TIN)
            Me.columnIs32AllMonths = New Global.System.Data.DataColumn("Is32AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32AllMonths)
            Me.columnIs32Jan = New Global.System.Data.DataColumn("Is32Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Jan)
            Me.columnIs32Feb = New Global.System.Data.DataColumn("Is32Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Feb)
            Me.columnIs32Mar = New Global.System.Data.DataColumn("Is32Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Mar)
            Me.columnIs32April = New Global.System.Data.DataColumn("Is32April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32April)
            Me.columnIs32May = New Global.System.Data.DataColumn("Is32May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32May)
            Me.columnIs32June = New Global.System.Data.DataColumn("Is32June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32June)
            Me.columnIs32July = New Global.System.Data.DataColumn("Is32July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32July)
            Me.columnIs32Aug = New Global.System.Data.DataColumn("Is32Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Aug)
            Me.columnIs32Sep = New Global.System.Data.DataColumn("Is32Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Sep)
            Me.columnIs32Oct = New Global.System.Data.DataColumn("Is32Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Oct)
            Me.columnIs32Nov = New Global.System.Data.DataColumn("Is32Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Nov)
            Me.columnIs32Dec = New Global.System.Data.DataColumn("Is32Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs32Dec)
            Me.columnL33_FirstName = New Global.System.Data.DataColumn("L33_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL33_FirstName)
            Me.columnL33_MI = New Global.System.Data.DataColumn("L33_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL33_MI)
            Me.columnL33_LastName = New Global.System.Data.DataColumn("L33_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL33_LastName)
            Me.columnL33_Suffix = New Global.System.Data.DataColumn("L33_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL33_Suffix)
            Me.columnL33_TIN = New Global.System.Data.DataColumn("L33_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL33_TIN)
            Me.columnIs33AllMonths = New Global.System.Data.DataColumn("Is33AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33AllMonths)
            Me.columnIs33Jan = New Global.System.Data.DataColumn("Is33Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Jan)
            Me.columnIs33Feb = New Global.System.Data.DataColumn("Is33Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Feb)
            Me.columnIs33Mar = New Global.System.Data.DataColumn("Is33Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Mar)
            Me.columnIs33April = New Global.System.Data.DataColumn("Is33April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33April)
            Me.columnIs33May = New Global.System.Data.DataColumn("Is33May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33May)
            Me.columnIs33June = New Global.System.Data.DataColumn("Is33June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33June)
            Me.columnIs33July = New Global.System.Data.DataColumn("Is33July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33July)
            Me.columnIs33Aug = New Global.System.Data.DataColumn("Is33Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Aug)
            Me.columnIs33Sep = New Global.System.Data.DataColumn("Is33Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Sep)
            Me.columnIs33Oct = New Global.System.Data.DataColumn("Is33Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Oct)
            Me.columnIs33Nov = New Global.System.Data.DataColumn("Is33Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Nov)
            Me.columnIs33Dec = New Global.System.Data.DataColumn("Is33Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs33Dec)
            Me.columnL34_FirstName = New Global.System.Data.DataColumn("L34_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL34_FirstName)
            Me.columnL34_MI = New Global.System.Data.DataColumn("L34_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL34_MI)
            Me.columnL34_LastName = New Global.System.Data.DataColumn("L34_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL34_LastName)
            Me.columnL34_Suffix = New Global.System.Data.DataColumn("L34_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL34_Suffix)
            Me.columnL34_TIN = New Global.System.Data.DataColumn("L34_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL34_TIN)
            Me.columnIs34AllMonths = New Global.System.Data.DataColumn("Is34AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34AllMonths)
            Me.columnIs34Jan = New Global.System.Data.DataColumn("Is34Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Jan)
            Me.columnIs34Feb = New Global.System.Data.DataColumn("Is34Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Feb)
            Me.columnIs34Mar = New Global.System.Data.DataColumn("Is34Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Mar)
            Me.columnIs34April = New Global.System.Data.DataColumn("Is34April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34April)
            Me.columnIs34May = New Global.System.Data.DataColumn("Is34May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34May)
            Me.columnIs34June = New Global.System.Data.DataColumn("Is34June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34June)
            Me.columnIs34July = New Global.System.Data.DataColumn("Is34July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34July)
            Me.columnIs34Aug = New Global.System.Data.DataColumn("Is34Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Aug)
            Me.columnIs34Sep = New Global.System.Data.DataColumn("Is34Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Sep)
            Me.columnIs34Oct = New Global.System.Data.DataColumn("Is34Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Oct)
            Me.columnIs34Nov = New Global.System.Data.DataColumn("Is34Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Nov)
            Me.columnIs34Dec = New Global.System.Data.DataColumn("Is34Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs34Dec)
            Me.columnL35_FirstName = New Global.System.Data.DataColumn("L35_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL35_FirstName)
            Me.columnL35_MI = New Global.System.Data.DataColumn("L35_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL35_MI)
            Me.columnL35_LastName = New Global.System.Data.DataColumn("L35_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL35_LastName)
            Me.columnL35_Suffix = New Global.System.Data.DataColumn("L35_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL35_Suffix)
            Me.columnL35_TIN = New Global.System.Data.DataColumn("L35_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL35_TIN)
            Me.columnIs35AllMonths = New Global.System.Data.DataColumn("Is35AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35AllMonths)
            Me.columnIs35Jan = New Global.System.Data.DataColumn("Is35Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Jan)
            Me.columnIs35Feb = New Global.System.Data.DataColumn("Is35Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Feb)
            Me.columnIs35Mar = New Global.System.Data.DataColumn("Is35Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Mar)
            Me.columnIs35April = New Global.System.Data.DataColumn("Is35April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35April)
            Me.columnIs35May = New Global.System.Data.DataColumn("Is35May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35May)
            Me.columnIs35June = New Global.System.Data.DataColumn("Is35June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35June)
            Me.columnIs35July = New Global.System.Data.DataColumn("Is35July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35July)
            Me.columnIs35Aug = New Global.System.Data.DataColumn("Is35Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Aug)
            Me.columnIs35Sep = New Global.System.Data.DataColumn("Is35Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Sep)
            Me.columnIs35Oct = New Global.System.Data.DataColumn("Is35Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Oct)
            Me.columnIs35Nov = New Global.System.Data.DataColumn("Is35Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Nov)
            Me.columnIs35Dec = New Global.System.Data.DataColumn("Is35Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs35Dec)
            Me.columnL36_FirstName = New Global.System.Data.DataColumn("L36_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL36_FirstName)
            Me.columnL36_MI = New Global.System.Data.DataColumn("L36_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL36_MI)
            Me.columnL36_LastName = New Global.System.Data.DataColumn("L36_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL36_LastName)
            Me.columnL36_Suffix = New Global.System.Data.DataColumn("L36_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL36_Suffix)
            Me.columnL36_TIN = New Global.System.Data.DataColumn("L36_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL36_TIN)
            Me.columnIs36AllMonths = New Global.System.Data.DataColumn("Is36AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36AllMonths)
            Me.columnIs36Jan = New Global.System.Data.DataColumn("Is36Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Jan)
            Me.columnIs36Feb = New Global.System.Data.DataColumn("Is36Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Feb)
            Me.columnIs36Mar = New Global.System.Data.DataColumn("Is36Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Mar)
            Me.columnIs36April = New Global.System.Data.DataColumn("Is36April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36April)
            Me.columnIs36May = New Global.System.Data.DataColumn("Is36May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36May)
            Me.columnIs36June = New Global.System.Data.DataColumn("Is36June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36June)
            Me.columnIs36July = New Global.System.Data.DataColumn("Is36July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36July)
            Me.columnIs36Aug = New Global.System.Data.DataColumn("Is36Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Aug)
            Me.columnIs36Sep = New Global.System.Data.DataColumn("Is36Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Sep)
            Me.columnIs36Oct = New Global.System.Data.DataColumn("Is36Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Oct)
            Me.columnIs36Nov = New Global.System.Data.DataColumn("Is36Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Nov)
            Me.columnIs36Dec = New Global.System.Data.DataColumn("Is36Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs36Dec)
            Me.columnL37_FirstName = New Global.System.Data.DataColumn("L37_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL37_FirstName)
            Me.columnL37_MI = New Global.System.Data.DataColumn("L37_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL37_MI)
            Me.columnL37_LastName = New Global.System.Data.DataColumn("L37_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL37_LastName)
            Me.columnL37_Suffix = New Global.System.Data.DataColumn("L37_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL37_Suffix)
            Me.columnL37_TIN = New Global.System.Data.DataColumn("L37_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL37_TIN)
            Me.columnIs37AllMonths = New Global.System.Data.DataColumn("Is37AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37AllMonths)
            Me.columnIs37Jan = New Global.System.Data.DataColumn("Is37Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Jan)
            Me.columnIs37Feb = New Global.System.Data.DataColumn("Is37Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Feb)
            Me.columnIs37Mar = New Global.System.Data.DataColumn("Is37Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Mar)
            Me.columnIs37April = New Global.System.Data.DataColumn("Is37April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37April)
            Me.columnIs37May = New Global.System.Data.DataColumn("Is37May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37May)
            Me.columnIs37June = New Global.System.Data.DataColumn("Is37June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37June)
            Me.columnIs37July = New Global.System.Data.DataColumn("Is37July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37July)
            Me.columnIs37Aug = New Global.System.Data.DataColumn("Is37Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Aug)
            Me.columnIs37Sep = New Global.System.Data.DataColumn("Is37Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Sep)
            Me.columnIs37Oct = New Global.System.Data.DataColumn("Is37Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Oct)
            Me.columnIs37Nov = New Global.System.Data.DataColumn("Is37Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Nov)
            Me.columnIs37Dec = New Global.System.Data.DataColumn("Is37Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs37Dec)
            Me.columnL38_FirstName = New Global.System.Data.DataColumn("L38_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL38_FirstName)
            Me.columnL38_MI = New Global.System.Data.DataColumn("L38_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL38_MI)
            Me.columnL38_LastName = New Global.System.Data.DataColumn("L38_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL38_LastName)
            Me.columnL38_Suffix = New Global.System.Data.DataColumn("L38_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL38_Suffix)
            Me.columnL38_TIN = New Global.System.Data.DataColumn("L38_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL38_TIN)
            Me.columnIs38AllMonths = New Global.System.Data.DataColumn("Is38AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38AllMonths)
            Me.columnIs38Jan = New Global.System.Data.DataColumn("Is38Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Jan)
            Me.columnIs38Feb = New Global.System.Data.DataColumn("Is38Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Feb)
            Me.columnIs38Mar = New Global.System.Data.DataColumn("Is38Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Mar)
            Me.columnIs38April = New Global.System.Data.DataColumn("Is38April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38April)
            Me.columnIs38May = New Global.System.Data.DataColumn("Is38May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38May)
            Me.columnIs38June = New Global.System.Data.DataColumn("Is38June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38June)
            Me.columnIs38July = New Global.System.Data.DataColumn("Is38July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38July)
            Me.columnIs38Aug = New Global.System.Data.DataColumn("Is38Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Aug)
            Me.columnIs38Sep = New Global.System.Data.DataColumn("Is38Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Sep)
            Me.columnIs38Oct = New Global.System.Data.DataColumn("Is38Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Oct)
            Me.columnIs38Nov = New Global.System.Data.DataColumn("Is38Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Nov)
            Me.columnIs38Dec = New Global.System.Data.DataColumn("Is38Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs38Dec)
            Me.columnL39_FirstName = New Global.System.Data.DataColumn("L39_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL39_FirstName)
            Me.columnL39_MI = New Global.System.Data.DataColumn("L39_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL39_MI)
            Me.columnL39_LastName = New Global.System.Data.DataColumn("L39_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL39_LastName)
            Me.columnL39_Suffix = New Global.System.Data.DataColumn("L39_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL39_Suffix)
            Me.columnL39_TIN = New Global.System.Data.DataColumn("L39_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL39_TIN)
            Me.columnIs39AllMonths = New Global.System.Data.DataColumn("Is39AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39AllMonths)
            Me.columnIs39Jan = New Global.System.Data.DataColumn("Is39Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Jan)
            Me.columnIs39Feb = New Global.System.Data.DataColumn("Is39Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Feb)
            Me.columnIs39Mar = New Global.System.Data.DataColumn("Is39Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Mar)
            Me.columnIs39April = New Global.System.Data.DataColumn("Is39April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39April)
            Me.columnIs39May = New Global.System.Data.DataColumn("Is39May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39May)
            Me.columnIs39June = New Global.System.Data.DataColumn("Is39June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39June)
            Me.columnIs39July = New Global.System.Data.DataColumn("Is39July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39July)
            Me.columnIs39Aug = New Global.System.Data.DataColumn("Is39Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Aug)
            Me.columnIs39Sep = New Global.System.Data.DataColumn("Is39Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Sep)
            Me.columnIs39Oct = New Global.System.Data.DataColumn("Is39Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Oct)
            Me.columnIs39Nov = New Global.System.Data.DataColumn("Is39Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Nov)
            Me.columnIs39Dec = New Global.System.Data.DataColumn("Is39Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs39Dec)
            Me.columnL40_FirstName = New Global.System.Data.DataColumn("L40_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL40_FirstName)
            Me.columnL40_MI = New Global.System.Data.DataColumn("L40_MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL40_MI)
            Me.columnL40_LastName = New Global.System.Data.DataColumn("L40_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL40_LastName)
            Me.columnL40_Suffix = New Global.System.Data.DataColumn("L40_Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL40_Suffix)
            Me.columnL40_TIN = New Global.System.Data.DataColumn("L40_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL40_TIN)
            Me.columnIs40AllMonths = New Global.System.Data.DataColumn("Is40AllMonths", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40AllMonths)
            Me.columnIs40Jan = New Global.System.Data.DataColumn("Is40Jan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Jan)
            Me.columnIs40Feb = New Global.System.Data.DataColumn("Is40Feb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Feb)
            Me.columnIs40Mar = New Global.System.Data.DataColumn("Is40Mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Mar)
            Me.columnIs40April = New Global.System.Data.DataColumn("Is40April", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40April)
            Me.columnIs40May = New Global.System.Data.DataColumn("Is40May", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40May)
            Me.columnIs40June = New Global.System.Data.DataColumn("Is40June", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40June)
            Me.columnIs40July = New Global.System.Data.DataColumn("Is40July", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40July)
            Me.columnIs40Aug = New Global.System.Data.DataColumn("Is40Aug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Aug)
            Me.columnIs40Sep = New Global.System.Data.DataColumn("Is40Sep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Sep)
            Me.columnIs40Oct = New Global.System.Data.DataColumn("Is40Oct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Oct)
            Me.columnIs40Nov = New Global.System.Data.DataColumn("Is40Nov", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Nov)
            Me.columnIs40Dec = New Global.System.Data.DataColumn("Is40Dec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs40Dec)
            Me.columnIsPrinted = New Global.System.Data.DataColumn("IsPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrinted)
            Me.columnClientId = New Global.System.Data.DataColumn("ClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientId)
            Me.columnIsCalviTro = New Global.System.Data.DataColumn("IsCalviTro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCalviTro)
            Me.columnIsFinished = New Global.System.Data.DataColumn("IsFinished", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFinished)
            Me.columnRecipientDob = New Global.System.Data.DataColumn("RecipientDob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipientDob)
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
            Me.columnL31_Dob = New Global.System.Data.DataColumn("L31_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL31_Dob)
            Me.columnL32_Dob = New Global.System.Data.DataColumn("L32_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL32_Dob)
            Me.columnL33_Dob = New Global.System.Data.DataColumn("L33_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL33_Dob)
            Me.columnL34_Dob = New Global.System.Data.DataColumn("L34_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL34_Dob)
            Me.columnL35_Dob = New Global.System.Data.DataColumn("L35_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL35_Dob)
            Me.columnL36_Dob = New Global.System.Data.DataColumn("L36_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL36_Dob)
            Me.columnL37_Dob = New Global.System.Data.DataColumn("L37_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL37_Dob)
            Me.columnL38_Dob = New Global.System.Data.DataColumn("L38_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL38_Dob)
            Me.columnL39_Dob = New Global.System.Data.DataColumn("L39_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL39_Dob)
            Me.columnL40_Dob = New Global.System.Data.DataColumn("L40_Dob", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL40_Dob)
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
            Me.columnOriginCoverage.MaxLength = 1
            Me.columnEmployerName.MaxLength = 75
            Me.columnEmployerEin.MaxLength = 10
            Me.columnEmployerStreet.MaxLength = 75
            Me.columnEmployerCity.MaxLength = 29
            Me.columnEmployerState.MaxLength = 25
            Me.columnEmployerPostal.MaxLength = 50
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
            Me.columnL31_FirstName.MaxLength = 15
            Me.columnL31_MI.MaxLength = 15
            Me.columnL31_LastName.MaxLength = 20
            Me.columnL31_Suffix.MaxLength = 3
            Me.columnL31_TIN.MaxLength = 11
            Me.columnIs31AllMonths.AllowDBNull = false
            Me.columnIs31Jan.AllowDBNull = false
            Me.columnIs31Feb.AllowDBNull = false
            Me.columnIs31Mar.AllowDBNull = false
            Me.columnIs31April.AllowDBNull = false
            Me.columnIs31May.AllowDBNull = false
            Me.columnIs31June.AllowDBNull = false
            Me.columnIs31July.AllowDBNull = false
            Me.columnIs31Aug.AllowDBNull = false
            Me.columnIs31Sep.AllowDBNull = false
            Me.columnIs31Oct.AllowDBNull = false
            Me.columnIs31Nov.AllowDBNull = false
            Me.columnIs31Dec.AllowDBNull = false
            Me.columnL32_FirstName.MaxLength = 15
            Me.columnL32_MI.MaxLength = 15
            Me.columnL32_LastName.MaxLength = 20
            Me.columnL32_Suffix.MaxLength = 3
            Me.columnL32_TIN.MaxLength = 11
            Me.columnIs32AllMonths.AllowDBNull = false
            Me.columnIs32Jan.AllowDBNull = false
            Me.columnIs32Feb.AllowDBNull = false
            Me.columnIs32Mar.AllowDBNull = false
            Me.columnIs32April.AllowDBNull = false
            Me.columnIs32May.AllowDBNull = false
            Me.columnIs32June.AllowDBNull = false
            Me.columnIs32July.AllowDBNull = false
            Me.columnIs32Aug.AllowDBNull = false
            Me.columnIs32Sep.AllowDBNull = false
            Me.columnIs32Oct.AllowDBNull = false
            Me.columnIs32Nov.AllowDBNull = false
            Me.columnIs32Dec.AllowDBNull = false
            Me.columnL33_FirstName.MaxLength = 15
            Me.columnL33_MI.MaxLength = 15
            Me.columnL33_LastName.MaxLength = 20
            Me.columnL33_Suffix.MaxLength = 3
            Me.columnL33_TIN.MaxLength = 11
            Me.columnIs33AllMonths.AllowDBNull = false
            Me.columnIs33Jan.AllowDBNull = false
            Me.columnIs33Feb.AllowDBNull = false
            Me.columnIs33Mar.AllowDBNull = false
            Me.columnIs33April.AllowDBNull = false
            Me.columnIs33May.AllowDBNull = false
            Me.columnIs33June.AllowDBNull = false
            Me.columnIs33July.AllowDBNull = false
            Me.columnIs33Aug.AllowDBNull = false
            Me.columnIs33Sep.AllowDBNull = false
            Me.columnIs33Oct.AllowDBNull = false
            Me.columnIs33Nov.AllowDBNull = false
            Me.columnIs33Dec.AllowDBNull = false
            Me.columnL34_FirstName.MaxLength = 15
            Me.columnL34_MI.MaxLength = 15
            Me.columnL34_LastName.MaxLength = 20
            Me.columnL34_Suffix.MaxLength = 3
            Me.columnL34_TIN.MaxLength = 11
            Me.columnIs34AllMonths.AllowDBNull = false
            Me.columnIs34Jan.AllowDBNull = false
            Me.columnIs34Feb.AllowDBNull = false
            Me.columnIs34Mar.AllowDBNull = false
            Me.columnIs34April.AllowDBNull = false
            Me.columnIs34May.AllowDBNull = false
            Me.columnIs34June.AllowDBNull = false
            Me.columnIs34July.AllowDBNull = false
            Me.columnIs34Aug.AllowDBNull = false
            Me.columnIs34Sep.AllowDBNull = false
            Me.columnIs34Oct.AllowDBNull = false
            Me.columnIs34Nov.AllowDBNull = false
            Me.columnIs34Dec.AllowDBNull = false
            Me.columnL35_FirstName.MaxLength = 15
            Me.columnL35_MI.MaxLength = 15
            Me.columnL35_LastName.MaxLength = 20
            Me.columnL35_Suffix.MaxLength = 3
            Me.columnL35_TIN.MaxLength = 11
            Me.columnIs35AllMonths.AllowDBNull = false
            Me.columnIs35Jan.AllowDBNull = false
            Me.columnIs35Feb.AllowDBNull = false
            Me.columnIs35Mar.AllowDBNull = false
            Me.columnIs35April.AllowDBNull = false
            Me.columnIs35May.AllowDBNull = false
            Me.columnIs35June.AllowDBNull = false
            Me.columnIs35July.AllowDBNull = false
            Me.columnIs35Aug.AllowDBNull = false
            Me.columnIs35Sep.AllowDBNull = false
            Me.columnIs35Oct.AllowDBNull = false
            Me.columnIs35Nov.AllowDBNull = false
            Me.columnIs35Dec.AllowDBNull = false
            Me.columnL36_FirstName.MaxLength = 15
            Me.columnL36_MI.MaxLength = 15
            Me.columnL36_LastName.MaxLength = 20
            Me.columnL36_Suffix.MaxLength = 3
            Me.columnL36_TIN.MaxLength = 11
            Me.columnIs36AllMonths.AllowDBNull = false
            Me.columnIs36Jan.AllowDBNull = false
            Me.columnIs36Feb.AllowDBNull = false
            Me.columnIs36Mar.AllowDBNull = false
            Me.columnIs36April.AllowDBNull = false
            Me.columnIs36May.AllowDBNull = false
            Me.columnIs36June.AllowDBNull = false
            Me.columnIs36July.AllowDBNull = false
            Me.columnIs36Aug.AllowDBNull = false
            Me.columnIs36Sep.AllowDBNull = false
            Me.columnIs36Oct.AllowDBNull = false
            Me.columnIs36Nov.AllowDBNull = false
            Me.columnIs36Dec.AllowDBNull = false
            Me.columnL37_FirstName.MaxLength = 15
            Me.columnL37_MI.MaxLength = 15
            Me.columnL37_LastName.MaxLength = 20
            Me.columnL37_Suffix.MaxLength = 3
            Me.columnL37_TIN.MaxLength = 11
            Me.columnIs37AllMonths.AllowDBNull = false
            Me.columnIs37Jan.AllowDBNull = false
            Me.columnIs37Feb.AllowDBNull = false
            Me.columnIs37Mar.AllowDBNull = false
            Me.columnIs37April.AllowDBNull = false
            Me.columnIs37May.AllowDBNull = false
            Me.columnIs37June.AllowDBNull = false
            Me.columnIs37July.AllowDBNull = false
            Me.columnIs37Aug.AllowDBNull = false
            Me.columnIs37Sep.AllowDBNull = false
            Me.columnIs37Oct.AllowDBNull = false
            Me.columnIs37Nov.AllowDBNull = false
            Me.columnIs37Dec.AllowDBNull = false
            Me.columnL38_FirstName.MaxLength = 15
            Me.columnL38_MI.MaxLength = 15
            Me.columnL38_LastName.MaxLength = 20
            Me.columnL38_Suffix.MaxLength = 3
            Me.columnL38_TIN.MaxLength = 11
            Me.columnIs38AllMonths.AllowDBNull = false
            Me.columnIs38Jan.AllowDBNull = false
            Me.columnIs38Feb.AllowDBNull = false
            Me.columnIs38Mar.AllowDBNull = false
            Me.columnIs38April.AllowDBNull = false
            Me.columnIs38May.AllowDBNull = false
            Me.columnIs38June.AllowDBNull = false
            Me.columnIs38July.AllowDBNull = false
            Me.columnIs38Aug.AllowDBNull = false
            Me.columnIs38Sep.AllowDBNull = false
            Me.columnIs38Oct.AllowDBNull = false
            Me.columnIs38Nov.AllowDBNull = false
            Me.columnIs38Dec.AllowDBNull = false
            Me.columnL39_FirstName.MaxLength = 15
            Me.columnL39_MI.MaxLength = 15
            Me.columnL39_LastName.MaxLength = 20
            Me.columnL39_Suffix.MaxLength = 3
            Me.columnL39_TIN.MaxLength = 11
            Me.columnIs39AllMonths.AllowDBNull = false
            Me.columnIs39Jan.AllowDBNull = false
            Me.columnIs39Feb.AllowDBNull = false
            Me.columnIs39Mar.AllowDBNull = false
            Me.columnIs39April.AllowDBNull = false
            Me.columnIs39May.AllowDBNull = false
            Me.columnIs39June.AllowDBNull = false
            Me.columnIs39July.AllowDBNull = false
            Me.columnIs39Aug.AllowDBNull = false
            Me.columnIs39Sep.AllowDBNull = false
            Me.columnIs39Oct.AllowDBNull = false
            Me.columnIs39Nov.AllowDBNull = false
            Me.columnIs39Dec.AllowDBNull = false
            Me.columnL40_FirstName.MaxLength = 15
            Me.columnL40_MI.MaxLength = 15
            Me.columnL40_LastName.MaxLength = 20
            Me.columnL40_Suffix.MaxLength = 3
            Me.columnL40_TIN.MaxLength = 11
            Me.columnIs40AllMonths.AllowDBNull = false
            Me.columnIs40Jan.AllowDBNull = false
            Me.columnIs40Feb.AllowDBNull = false
            Me.columnIs40Mar.AllowDBNull = false
            Me.columnIs40April.AllowDBNull = false
            Me.columnIs40May.AllowDBNull = false
            Me.columnIs40June.AllowDBNull = false
            Me.columnIs40July.AllowDBNull = false
            Me.columnIs40Aug.AllowDBNull = false
            Me.columnIs40Sep.AllowDBNull = false
            Me.columnIs40Oct.AllowDBNull = false
            Me.columnIs40Nov.AllowDBNull = false
            Me.columnIs40Dec.AllowDBNull = false
            Me.columnIsPrinted.AllowDBNull = false
            Me.columnClientId.AllowDBNull = false
            Me.columnClientId.MaxLength = 2
            Me.columnIsCalviTro.AllowDBNull = false
            Me.columnIsFinished.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
