Option Strict Off
Option Explicit On

Namespace FX
Partial Public Class DataSet_GI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table_kaisoumeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_A019() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_A019Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_A019' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_A019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_D010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_D010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_D010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_D010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_D011() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_D011Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_D011' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_D011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_D012() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_D012Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_D012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_D012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_D013() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_D013Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_D013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_D013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C010() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C010Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C012() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C012Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C013() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C013Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C014() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C014Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C014' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C015() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C015Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C015' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_O010() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_O010Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_O010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_O010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C020() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C020Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C020' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C030() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C030Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C030' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C031() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C031Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C031' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C031Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C032() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C032Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C032' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C032Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C033() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C033Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C033' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C033Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C034() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C034Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C034' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C034Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_C035() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_C035Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_C035' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_C035Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_O030() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_O030Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_O030' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_O030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_O031() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_O031Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_O031' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_O031Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_O035() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_O035Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_O035' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_O035Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I010() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I010Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I011() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I011Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I011' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I012() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I012Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I013() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I013Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I014() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I014' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I015' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_M010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_M010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_M010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_M010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_M011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_M011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_M011' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_M011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_M012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_M012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_M012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_M012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_M013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_M013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_M013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_M013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_M014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_M014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_M014' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_M014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_M015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_M015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_M015' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_M015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I020' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I021() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I021Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I021' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T040_I022() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTable_kaisoumeisai.T040_I022Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Table_KaisouMeisai' にある列 'T040_I022' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_kaisoumeisai.T040_I022Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
