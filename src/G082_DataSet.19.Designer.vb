Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTOTAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI_TOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI_TOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI_TOTAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI_TOTALColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
