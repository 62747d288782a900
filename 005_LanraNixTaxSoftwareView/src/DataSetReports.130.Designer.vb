Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099CapPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'viewForm1099CapPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN1' in table 'viewForm1099CapPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN2' in table 'viewForm1099CapPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerCity' in table 'viewForm1099CapPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerState' in table 'viewForm1099CapPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerZip() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerZipColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerZip' in table 'viewForm1099CapPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'viewForm1099CapPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_LNAME' in table 'viewForm1099CapPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERSID() As Long
            Get
                Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.PERSIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.PERSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress1' in table 'viewForm1099CapPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress2' in table 'viewForm1099CapPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecCity' in table 'viewForm1099CapPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecState' in table 'viewForm1099CapPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecZip() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecZipColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecZip' in table 'viewForm1099CapPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.RecZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_MNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_MNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_MNAME' in table 'viewForm1099CapPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_MNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SUFFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_SUFFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SUFFIX' in table 'viewForm1099CapPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_SUFFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID_CLIENT() As String
            Get
                Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.ID_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.ID_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.ACCT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_NO' in table 'viewForm1099CapPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.ACCT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsVoid() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.IsVoidColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.IsVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCorrected() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.IsCorrectedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.IsCorrectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchangeDate() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.ExchangeDateColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeDate' in table 'viewForm1099CapPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.ExchangeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtAggregate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.AmtAggregateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtAggregate' in table 'viewForm1099CapPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.AmtAggregateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumberOfShares() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.NumberOfSharesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfShares' in table 'viewForm1099CapPerRecipientPerFiler' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.NumberOfSharesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.StockClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockClass' in table 'viewForm1099CapPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.StockClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Desc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.Desc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc1' in table 'viewForm1099CapPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.Desc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Desc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099CapPerRecipientPerFiler.Desc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc2' in table 'viewForm1099CapPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099CapPerRecipientPerFiler.Desc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.P_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_NAMENull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_SSNNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.R_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_SSNNull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.R_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_NAME2Null()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_FNAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.R_FNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_FNAMENull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.R_FNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.P_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_NAME2Null()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocationNull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFEDERALIDNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.FEDERALIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFEDERALIDNull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.FEDERALIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_ADDRLN1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_ADDRLN1Null()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_ADDRLN2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_ADDRLN2Null()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.P_ADDRLN2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilerCityNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.FilerCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilerCityNull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilerStateNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.FilerStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilerStateNull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilerZipNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099CapPerRecipientPerFiler.FilerZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilerZipNull()
            Me(Me.tableviewForm1099CapPerRecipientPerFiler.FilerZipColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
