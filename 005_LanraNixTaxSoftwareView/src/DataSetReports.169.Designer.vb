Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095BPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L34_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L34_LastName' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L34_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L34_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L34_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L34_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is34Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is34DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L35_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L35_FirstName' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L35_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L35_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L35_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L35_LastName' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L35_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L35_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L35_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L35_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is35Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is35DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L36_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L36_FirstName' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L36_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L36_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L36_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L36_LastName' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L36_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L36_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L36_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L36_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36OctColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
