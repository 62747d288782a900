Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095BPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is36Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is36DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L37_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L37_FirstName' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L37_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L37_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L37_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L37_LastName' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L37_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L37_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L37_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L37_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L37_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is37Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is37DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L38_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L38_FirstName' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L38_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L38_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L38_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L38_LastName' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L38_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L38_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L38_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L38_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L38_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is38Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is38DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L39_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L39_FirstName' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L39_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L39_MI' in table 'viewForm1095BPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L39_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L39_LastName' in table 'viewForm1095BPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L39_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L39_Suffix' in table 'viewForm1095BPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L39_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L39_TIN' in table 'viewForm1095BPerRecipientPerFiler' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.L39_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is39May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095BPerRecipientPerFiler.Is39MayColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
