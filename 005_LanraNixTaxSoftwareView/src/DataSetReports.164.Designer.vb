Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempExportedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRFINNull()
            Me(Me.tableTempExported.RFINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRName1Null() As Boolean
            Return Me.IsNull(Me.tableTempExported.RName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRName1Null()
            Me(Me.tableTempExported.RName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRName2Null() As Boolean
            Return Me.IsNull(Me.tableTempExported.RName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRName2Null()
            Me(Me.tableTempExported.RName2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viewForm1095BPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewForm1095BPerRecipientPerFiler = CType(Me.Table,viewForm1095BPerRecipientPerFilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPFEDID() As Long
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.COMPFEDIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.COMPFEDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.P_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.P_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.P_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.P_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.P_ADDRLN1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN1' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.P_ADDRLN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.P_ADDRLN2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN2' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.P_ADDRLN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.FilerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerCity' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.FilerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.FilerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerState' in table 'viewForm1095BPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.FilerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerZip() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.FilerZipColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerZip' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.FilerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'viewForm1095BPerRecipientPerFiler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.R_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SSN' in table 'viewForm1095BPerRecipientPerFiler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.R_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.R_FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_FNAME' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.R_FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.R_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_LNAME' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.R_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_MNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.R_MNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_MNAME' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.R_MNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SUFFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.R_SUFFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SUFFIX' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.R_SUFFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.R_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_NAME2' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.R_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERSID() As Long
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.PERSIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.PERSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.RecAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress1' in table 'viewForm1095BPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.RecAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.RecAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress2' in table 'viewForm1095BPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.RecAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.RecCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecCity' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.RecCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.RecStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecState' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.RecStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecZip() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.RecZipColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecZip' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.RecZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsVoid() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.IsVoidColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.IsVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCorrected() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.IsCorrectedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.IsCorrectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginCoverage() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.OriginCoverageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginCoverage' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.OriginCoverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerName' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerEin() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerEinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerEin' in table 'viewForm1095BPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerStreet' in table 'viewForm1095BPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerCity' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerState' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerPostal' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.EmployerPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L23_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L23_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L23_FirstName' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L23_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L23_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L23_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L23_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L23_MIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
