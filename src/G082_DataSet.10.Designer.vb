Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep01Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DOW11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DOW11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DOW11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DOW11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STIME11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.STIME11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'STIME11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.STIME11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETIME11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.ETIME11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'ETIME11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.ETIME11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIYOTIME11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.RIYOTIME11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'RIYOTIME11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.RIYOTIME11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNGAI11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SNGAI11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SNGAI11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SNGAI11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEI11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SANTEI11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SANTEI11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SANTEI11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_CD11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_CD11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_CD11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_CD11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_NAME11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_NAME11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_NAME11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_NAME11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAIYO11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NAIYO11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NAIYO11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NAIYO11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SVC_TKY_NM11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.SVC_TKY_NM11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'SVC_TKY_NM11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.SVC_TKY_NM11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NO12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.NO12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'NO12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.NO12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DAY12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep01.DAY12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep01' にある列 'DAY12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep01.DAY12Column) = value
            End Set
        End Property
        
    End Class
    
End Class
