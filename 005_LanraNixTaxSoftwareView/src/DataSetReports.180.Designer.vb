Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095CPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_FirstName' in table 'viewForm1095CPerRecipientPerFil"& _ 
                            "er' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_MI' in table 'viewForm1095CPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_LastName' in table 'viewForm1095CPerRecipientPerFile"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_Suffix' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_TIN' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is30Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is30DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPrinted() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.IsPrintedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.IsPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientId() As String
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.ClientIdColumn),String)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.ClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCalviTro() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.IsCalviTroColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.IsCalviTroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsFinished() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.IsFinishedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.IsFinishedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L23_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L23_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L23_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L23_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_Dob' in table 'viewForm1095CPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L30_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Long
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.IdColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCOVERAGE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.IsCOVERAGEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCOVERAGE' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.IsCOVERAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentAge() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.CurrentAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentAge' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.CurrentAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartMonth() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.StartMonthColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartMonth' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.StartMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoverageAllMonths() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.CoverageAllMonthsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoverageAllMonths' in table 'viewForm1095CPerRecipientPer"& _ 
                            "Filer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.CoverageAllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoverageJan() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.CoverageJanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoverageJan' in table 'viewForm1095CPerRecipientPerFiler"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.CoverageJanColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
