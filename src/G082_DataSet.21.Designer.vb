Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI01() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SYOKUJI20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SYOKUJI20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SYOKUJI20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SYOKUJI20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO01() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
