Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095BPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is31Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is31DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L32_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L32_FirstName' in table 'viewForm1095BPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L32_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L32_MI' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L32_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L32_LastName' in table 'viewForm1095BPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L32_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L32_Suffix' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L32_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L32_TIN' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L32_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is32Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is32DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L33_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L33_FirstName' in table 'viewForm1095BPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L33_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L33_MI' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L33_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L33_LastName' in table 'viewForm1095BPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L33_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L33_Suffix' in table 'viewForm1095BPerRecipientPerFiler' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L33_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L33_TIN' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L33_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is33Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is33DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L34_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L34_FirstName' in table 'viewForm1095BPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L34_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L34_MI' in table 'viewForm1095BPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L34_MIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
