Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME14Column) = value
            End Set
        End Property
        
    End Class
    
End Class
