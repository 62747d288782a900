Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095CPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_FirstName' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_MI' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_LastName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L24_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L24_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L24_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is24Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is24DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_FirstName' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_MI' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_LastName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L25_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L25_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L25_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is25Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is25DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_FirstName' in table 'viewForm1095CPerRecipientPerFiler'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_MI' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_LastName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L26_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L26_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L26_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26JulyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
