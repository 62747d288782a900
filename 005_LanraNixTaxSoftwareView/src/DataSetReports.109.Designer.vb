Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099bPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.R_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SSN' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.R_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.R_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_NAME2' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.R_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.R_FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_FNAME' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.R_FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FINISHED() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FINISHEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FINISHEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.P_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.P_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN1' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN2' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerCity' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerState' in table 'viewForm1099bPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerZip() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerZipColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerZip' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.R_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_LNAME' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.R_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERSID() As Long
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.PERSIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.PERSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress1' in table 'viewForm1099bPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress2' in table 'viewForm1099bPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.RecCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecCity' in table 'viewForm1099bPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.RecCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.RecStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecState' in table 'viewForm1099bPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.RecStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecZip() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.RecZipColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecZip' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.RecZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_MNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.R_MNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_MNAME' in table 'viewForm1099bPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.R_MNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SUFFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.R_SUFFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SUFFIX' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.R_SUFFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID_CLIENT() As String
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.ID_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.ID_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.ACCT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_NO' in table 'viewForm1099bPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.ACCT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FATCA() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FATCAColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FATCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN_2() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.TIN_2Column),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.TIN_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.CUSIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSIP' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.CUSIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FORM8949Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FORM8949CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORM8949Code' in table 'viewForm1099bPerRecipientPerFiler' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FORM8949CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FORM8949CodeDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FORM8949CodeDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORM8949CodeDescription' in table 'viewForm1099bPerRecipien"& _ 
                            "tPerFiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FORM8949CodeDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PropertyDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.PropertyDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyDescription' in table 'viewForm1099bPerRecipientPerFi"& _ 
                            "ler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.PropertyDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proceeds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.ProceedsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proceeds' in table 'viewForm1099bPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.ProceedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.CostsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Costs' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.CostsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Market() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.MarketColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Market' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.MarketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WashSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.WashSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WashSales' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.WashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortTerm() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.ShortTermColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.ShortTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongTerm() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.LongTermColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.LongTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ordinary() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.OrdinaryColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.OrdinaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IrsReported() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.IrsReportedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.IrsReportedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
