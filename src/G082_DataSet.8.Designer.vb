Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep01Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtRep01 As dtRep01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRep01 = CType(Me.Table,dtRep01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME05Column) = value
            End Set
        End Property
        
    End Class
    
End Class
