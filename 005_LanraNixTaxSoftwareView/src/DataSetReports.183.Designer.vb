Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095CPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L19_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L19_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L19_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L19_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L19_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L19_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L19_Dob' in table 'viewForm1095CPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L19_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is19Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is19DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L20_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L20_FirstName' in table 'viewForm1095CPerRecipientPerFiler"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L20_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L20_MI' in table 'viewForm1095CPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L20_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L20_LastName' in table 'viewForm1095CPerRecipientPerFiler"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L20_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L20_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L20_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L20_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L20_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L20_Dob' in table 'viewForm1095CPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L20_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is20Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is20DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L21_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L21_FirstName' in table 'viewForm1095CPerRecipientPerFiler"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L21_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L21_MI' in table 'viewForm1095CPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L21_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L21_LastName' in table 'viewForm1095CPerRecipientPerFiler' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L21_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L21_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L21_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L21_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L21_Dob() As Object
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_DobColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L21_Dob' in table 'viewForm1095CPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L21_DobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is21Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is21AugColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
