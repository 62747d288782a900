Option Strict Off
Option Explicit On


Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrsForm1099IntTotalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCountOfCOMPFEDIDNull()
            Me(Me.tableIrsForm1099IntTotals.CountOfCOMPFEDIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viewForm1099sPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewForm1099sPerRecipientPerFiler As viewForm1099sPerRecipientPerFilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewForm1099sPerRecipientPerFiler = CType(Me.Table,viewForm1099sPerRecipientPerFilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPFEDID() As Long
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.COMPFEDIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.COMPFEDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.P_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME' in table 'viewForm1099sPerRecipientPerFiler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.P_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.P_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'viewForm1099sPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.P_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.P_ADDRLN1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN1' in table 'viewForm1099sPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.P_ADDRLN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_ADDRLN2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.P_ADDRLN2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN2' in table 'viewForm1099sPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.P_ADDRLN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.FilerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerCity' in table 'viewForm1099sPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.FilerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.FilerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerState' in table 'viewForm1099sPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.FilerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilerZip() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1099sPerRecipientPerFiler.FilerZipColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilerZip' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.FilerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'viewForm1099sPerRecipientPerFiler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.R_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SSN' in table 'viewForm1099sPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.R_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.R_FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_FNAME' in table 'viewForm1099sPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.R_FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.R_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_LNAME' in table 'viewForm1099sPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.R_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_MNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.R_MNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_MNAME' in table 'viewForm1099sPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.R_MNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_SUFFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.R_SUFFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_SUFFIX' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.R_SUFFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.R_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_NAME2' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.R_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERSID() As Long
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.PERSIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.PERSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.RecAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress1' in table 'viewForm1099sPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.RecAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.RecAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAddress2' in table 'viewForm1099sPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.RecAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.RecCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecCity' in table 'viewForm1099sPerRecipientPerFiler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.RecCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecState() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.RecStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecState' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.RecStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecZip() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1099sPerRecipientPerFiler.RecZipColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecZip' in table 'viewForm1099sPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.RecZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FINISHED() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.FINISHEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.FINISHEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID_CLIENT() As String
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.ID_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.ID_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.ACCT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_NO' in table 'viewForm1099sPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.ACCT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClosingDate() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1099sPerRecipientPerFiler.ClosingDateColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingDate' in table 'viewForm1099sPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.ClosingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtGrossProceeds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.AmtGrossProceedsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtGrossProceeds' in table 'viewForm1099sPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.AmtGrossProceedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'viewForm1099sPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'viewForm1099sPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'viewForm1099sPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsServices() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.IsServicesColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.IsServicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsForeigner() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.IsForeignerColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.IsForeignerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtRealEstateTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.AmtRealEstateTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtRealEstateTax' in table 'viewForm1099sPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.AmtRealEstateTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsVoid() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.IsVoidColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.IsVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCorrected() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099sPerRecipientPerFiler.IsCorrectedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099sPerRecipientPerFiler.IsCorrectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFEDERALIDNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099sPerRecipientPerFiler.FEDERALIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFEDERALIDNull()
            Me(Me.tableviewForm1099sPerRecipientPerFiler.FEDERALIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
