Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1095CPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is26Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is26DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_FirstName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_MI' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_LastName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L27_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L27_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L27_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is27Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is27DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_FirstName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_MI' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_LastName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L28_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L28_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L28_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Mar() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28MarColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28April() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28AprilColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28AprilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28May() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28MayColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28June() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28JuneColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28JuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28July() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28JulyColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28JulyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Aug() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28AugColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Sep() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28SepColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Oct() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28OctColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Nov() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28NovColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is28Dec() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28DecColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is28DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_FirstName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_MI() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_MIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_MI' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_MIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_LastName' in table 'viewForm1095CPerRecipientPerFiler' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_Suffix' in table 'viewForm1095CPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L29_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L29_TIN' in table 'viewForm1095CPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.L29_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29AllMonths() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29AllMonthsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29AllMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Jan() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29JanColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is29Feb() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29FebColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1095CPerRecipientPerFiler.Is29FebColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
