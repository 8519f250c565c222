Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM17Column) = value
            End Set
        End Property
        
    End Class
    
End Class
