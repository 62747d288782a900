Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095BPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L40_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L40_FirstName' in table 'viewForm1095BPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L40_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L40_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L40_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L40_LastName' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L40_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L40_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L40_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L40_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L40_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is40Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is40DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPrinted() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.IsPrintedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.IsPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientId() As String
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.ClientIdColumn),String)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.ClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCalviTro() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.IsCalviTroColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.IsCalviTroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsFinished() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.IsFinishedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.IsFinishedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecipientDob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.RecipientDobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecipientDob' in table 'viewForm1095BPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.RecipientDobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L23_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L23_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L23_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L23_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L24_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L24_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L25_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L25_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L26_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L26_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L27_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L27_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L28_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L28_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L29_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L29_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L30_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L30_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L30_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L30_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L31_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L31_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L31_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L31_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L32_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L32_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L33_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L33_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L34_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L34_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L35_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L35_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L35_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L36_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L36_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L36_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L37_Dob() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_DobColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L37_Dob' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_DobColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
