Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SNGAI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SNGAI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SNGAI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_CD07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_CD07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_CD07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_NAME07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_NAME07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_NAME07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NAIYO07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NAIYO07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NAIYO07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SVC_TKY_NM07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SVC_TKY_NM07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SVC_TKY_NM07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.NO08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'NO08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.NO08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DAY08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DAY08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DAY08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.DOW08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'DOW08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.DOW08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.STIME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'STIME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.STIME08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.ETIME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'ETIME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.ETIME08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.RIYOTIME08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'RIYOTIME08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.RIYOTIME08Column) = value
            End Set
        End Property
        
    End Class
    
End Class
