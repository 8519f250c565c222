Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SANTEITOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SANTEITOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SANTEITOTAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SANTEITOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI01() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_SOGEI20() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_SOGEI20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_SOGEI20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_SOGEI20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI01() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI02() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI03() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI04() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI05() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI06() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI07() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI08() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI09() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI10() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMMT_TYOKYORI15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRep02.SMMT_TYOKYORI15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtRep02' にある列 'SMMT_TYOKYORI15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRep02.SMMT_TYOKYORI15Column) = value
            End Set
        End Property
        
    End Class
    
End Class
