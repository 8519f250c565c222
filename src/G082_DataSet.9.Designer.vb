Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep01Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM08Column) = value
            End Set
        End Property
        
    End Class
    
End Class
