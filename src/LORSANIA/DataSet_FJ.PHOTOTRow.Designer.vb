Option Strict Off
Option Explicit On

Namespace FX
Partial Public Class DataSet_FJ
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PHOTOTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol17() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol18() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol19() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol20() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol21() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol22() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol23() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol24() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol25() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol26() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol27() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol28() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol29() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol30() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol31() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol32() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol33() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol34() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol34' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol35() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol35' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol36() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol36' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol37() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol37' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol38() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol38' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol39() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol39' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCol40() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.PCol40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'PCol40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.PCol40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NewPageFlg() As String
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.NewPageFlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'NewPageFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.NewPageFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DaihyoFlg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePHOTOT.DaihyoFlgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PHOTOT' にある列 'DaihyoFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePHOTOT.DaihyoFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFolderNoNull() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.FolderNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFolderNoNull()
            Me(Me.tablePHOTOT.FolderNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrintFlgNull() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PrintFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrintFlgNull()
            Me(Me.tablePHOTOT.PrintFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNohinFlgNull() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.NohinFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNohinFlgNull()
            Me(Me.tablePHOTOT.NohinFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDigestFlgNull() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.DigestFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDigestFlgNull()
            Me(Me.tablePHOTOT.DigestFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPListNoNull() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PListNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPListNoNull()
            Me(Me.tablePHOTOT.PListNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPhotoFileNameNull() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PhotoFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPhotoFileNameNull()
            Me(Me.tablePHOTOT.PhotoFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol1Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol1Null()
            Me(Me.tablePHOTOT.PCol1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol2Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol2Null()
            Me(Me.tablePHOTOT.PCol2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol3Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol3Null()
            Me(Me.tablePHOTOT.PCol3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol4Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol4Null()
            Me(Me.tablePHOTOT.PCol4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol5Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol5Null()
            Me(Me.tablePHOTOT.PCol5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol6Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol6Null()
            Me(Me.tablePHOTOT.PCol6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol7Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol7Null()
            Me(Me.tablePHOTOT.PCol7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol8Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol8Null()
            Me(Me.tablePHOTOT.PCol8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol9Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCol9Null()
            Me(Me.tablePHOTOT.PCol9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCol10Null() As Boolean
            Return Me.IsNull(Me.tablePHOTOT.PCol10Column)
        End Function
        
    End Class
    
End Class
End Namespace
