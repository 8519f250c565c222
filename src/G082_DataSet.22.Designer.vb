Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_JYUDO20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_JYUDO20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_JYUDO20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_JYUDO20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU01() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_NYUYOKU20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_NYUYOKU20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_NYUYOKU20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_NYUYOKU20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_IRYOCARE01() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_IRYOCARE01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_IRYOCARE01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_IRYOCARE01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_IRYOCARE02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_IRYOCARE02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_IRYOCARE02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_IRYOCARE02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_IRYOCARE03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_IRYOCARE03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_IRYOCARE03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_IRYOCARE03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_IRYOCARE04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_IRYOCARE04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_IRYOCARE04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_IRYOCARE04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_IRYOCARE05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_IRYOCARE05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_IRYOCARE05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_IRYOCARE05Column) = value
            End Set
        End Property
        
    End Class
    
End Class
