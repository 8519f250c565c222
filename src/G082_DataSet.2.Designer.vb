Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep01DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRep01Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AdddtRep01Row( _
                    ByVal SVCYM As String,  _
                    ByVal OFFICENO As String,  _
                    ByVal OFFICENAME As String,  _
                    ByVal CITYNO As String,  _
                    ByVal CITYNAME As String,  _
                    ByVal JKSYNO As String,  _
                    ByVal JKSYKANA As String,  _
                    ByVal JIDOKANA As String,  _
                    ByVal NO01 As String,  _
                    ByVal DAY01 As String,  _
                    ByVal DOW01 As String,  _
                    ByVal STIME01 As String,  _
                    ByVal ETIME01 As String,  _
                    ByVal RIYOTIME01 As String,  _
                    ByVal SNGAI01 As String,  _
                    ByVal SANTEI01 As String,  _
                    ByVal SVC_CD01 As String,  _
                    ByVal SVC_NAME01 As String,  _
                    ByVal NAIYO01 As String,  _
                    ByVal SVC_TKY_NM01 As String,  _
                    ByVal NO02 As String,  _
                    ByVal DAY02 As String,  _
                    ByVal DOW02 As String,  _
                    ByVal STIME02 As String,  _
                    ByVal ETIME02 As String,  _
                    ByVal RIYOTIME02 As String,  _
                    ByVal SNGAI02 As String,  _
                    ByVal SANTEI02 As String,  _
                    ByVal SVC_CD02 As String,  _
                    ByVal SVC_NAME02 As String,  _
                    ByVal NAIYO02 As String,  _
                    ByVal SVC_TKY_NM02 As String,  _
                    ByVal NO03 As String,  _
                    ByVal DAY03 As String,  _
                    ByVal DOW03 As String,  _
                    ByVal STIME03 As String,  _
                    ByVal ETIME03 As String,  _
                    ByVal RIYOTIME03 As String,  _
                    ByVal SNGAI03 As String,  _
                    ByVal SANTEI03 As String,  _
                    ByVal SVC_CD03 As String,  _
                    ByVal SVC_NAME03 As String,  _
                    ByVal NAIYO03 As String,  _
                    ByVal SVC_TKY_NM03 As String,  _
                    ByVal NO04 As String,  _
                    ByVal DAY04 As String,  _
                    ByVal DOW04 As String,  _
                    ByVal STIME04 As String,  _
                    ByVal ETIME04 As String,  _
                    ByVal RIYOTIME04 As String,  _
                    ByVal SNGAI04 As String,  _
                    ByVal SANTEI04 As String,  _
                    ByVal SVC_CD04 As String,  _
                    ByVal SVC_NAME04 As String,  _
                    ByVal NAIYO04 As String,  _
                    ByVal SVC_TKY_NM04 As String,  _
                    ByVal NO05 As String,  _
                    ByVal DAY05 As String,  _
                    ByVal DOW05 As String,  _
                    ByVal STIME05 As String,  _
                    ByVal ETIME05 As String,  _
                    ByVal RIYOTIME05 As String,  _
                    ByVal SNGAI05 As String,  _
                    ByVal SANTEI05 As String,  _
                    ByVal SVC_CD05 As String,  _
                    ByVal SVC_NAME05 As String,  _
                    ByVal NAIYO05 As String,  _
                    ByVal SVC_TKY_NM05 As String,  _
                    ByVal NO06 As String,  _
                    ByVal DAY06 As String,  _
                    ByVal DOW06 As String,  _
                    ByVal STIME06 As String,  _
                    ByVal ETIME06 As String,  _
                    ByVal RIYOTIME06 As String,  _
                    ByVal SNGAI06 As String,  _
                    ByVal SANTEI06 As String,  _
                    ByVal SVC_CD06 As String,  _
                    ByVal SVC_NAME06 As String,  _
                    ByVal NAIYO06 As String,  _
                    ByVal SVC_TKY_NM06 As String,  _
                    ByVal NO07 As String,  _
                    ByVal DAY07 As String,  _
                    ByVal DOW07 As String,  _
                    ByVal STIME07 As String,  _
                    ByVal ETIME07 As String,  _
                    ByVal RIYOTIME07 As String,  _
                    ByVal SNGAI07 As String,  _
                    ByVal SANTEI07 As String,  _
                    ByVal SVC_CD07 As String,  _
                    ByVal SVC_NAME07 As String,  _
                    ByVal NAIYO07 As String,  _
                    ByVal SVC_TKY_NM07 As String,  _
                    ByVal NO08 As String,  _
                    ByVal DAY08 As String,  _
                    ByVal DOW08 As String,  _
                    ByVal STIME08 As String,  _
                    ByVal ETIME08 As String,  _
                    ByVal RIYOTIME08 As String,  _
                    ByVal SNGAI08 As String,  _
                    ByVal SANTEI08 As String,  _
                    ByVal SVC_CD08 As String,  _
                    ByVal SVC_NAME08 As String,  _
                    ByVal NAIYO08 As String,  _
                    ByVal SVC_TKY_NM08 As String,  _
                    ByVal NO09 As String,  _
                    ByVal DAY09 As String,  _
                    ByVal DOW09 As String,  _
                    ByVal STIME09 As String,  _
                    ByVal ETIME09 As String,  _
                    ByVal RIYOTIME09 As String,  _
                    ByVal SNGAI09 As String,  _
                    ByVal SANTEI09 As String,  _
                    ByVal SVC_CD09 As String,  _
                    ByVal SVC_NAME09 As String,  _
                    ByVal NAIYO09 As String,  _
                    ByVal SVC_TKY_NM09 As String,  _
                    ByVal NO10 As String,  _
                    ByVal DAY10 As String,  _
                    ByVal DOW10 As String,  _
                    ByVal STIME10 As String,  _
                    ByVal ETIME10 As String,  _
                    ByVal RIYOTIME10 As String,  _
                    ByVal SNGAI10 As String,  _
                    ByVal SANTEI10 As String,  _
                    ByVal SVC_CD10 As String,  _
                    ByVal SVC_NAME10 As String,  _
                    ByVal NAIYO10 As String,  _
                    ByVal SVC_TKY_NM10 As String,  _
                    ByVal NO11 As String,  _
                    ByVal DAY11 As String,  _
                    ByVal DOW11 As String,  _
                    ByVal STIME11 As String,  _
                    ByVal ETIME11 As String,  _
                    ByVal RIYOTIME11 As String,  _
                    ByVal SNGAI11 As String,  _
                    ByVal SANTEI11 As String,  _
                    ByVal SVC_CD11 As String,  _
                    ByVal SVC_NAME11 As String,  _
                    ByVal NAIYO11 As String,  _
                    ByVal SVC_TKY_NM11 As String,  _
                    ByVal NO12 As String,  _
                    ByVal DAY12 As String,  _
                    ByVal DOW12 As String,  _
                    ByVal STIME12 As String,  _
                    ByVal ETIME12 As String,  _
                    ByVal RIYOTIME12 As String,  _
                    ByVal SNGAI12 As String,  _
                    ByVal SANTEI12 As String,  _
                    ByVal SVC_CD12 As String,  _
                    ByVal SVC_NAME12 As String,  _
                    ByVal NAIYO12 As String,  _
                    ByVal SVC_TKY_NM12 As String,  _
                    ByVal NO13 As String,  _
                    ByVal DAY13 As String,  _
                    ByVal DOW13 As String,  _
                    ByVal STIME13 As String,  _
                    ByVal ETIME13 As String,  _
                    ByVal RIYOTIME13 As String,  _
                    ByVal SNGAI13 As String,  _
                    ByVal SANTEI13 As String,  _
                    ByVal SVC_CD13 As String,  _
                    ByVal SVC_NAME13 As String,  _
                    ByVal NAIYO13 As String,  _
                    ByVal SVC_TKY_NM13 As String,  _
                    ByVal NO14 As String,  _
                    ByVal DAY14 As String,  _
                    ByVal DOW14 As String,  _
                    ByVal STIME14 As String,  _
                    ByVal ETIME14 As String,  _
                    ByVal RIYOTIME14 As String,  _
                    ByVal SNGAI14 As String,  _
                    ByVal SANTEI14 As String,  _
                    ByVal SVC_CD14 As String,  _
                    ByVal SVC_NAME14 As String,  _
                    ByVal NAIYO14 As String,  _
                    ByVal SVC_TKY_NM14 As String,  _
                    ByVal NO15 As String,  _
                    ByVal DAY15 As String,  _
                    ByVal DOW15 As String,  _
                    ByVal STIME15 As String,  _
                    ByVal ETIME15 As String,  _
                    ByVal RIYOTIME15 As String,  _
                    ByVal SNGAI15 As String,  _
                    ByVal SANTEI15 As String,  _
                    ByVal SVC_CD15 As String,  _
                    ByVal SVC_NAME15 As String,  _
                    ByVal NAIYO15 As String,  _
                    ByVal SVC_TKY_NM15 As String,  _
                    ByVal NO16 As String,  _
                    ByVal DAY16 As String,  _
                    ByVal DOW16 As String,  _
                    ByVal STIME16 As String,  _
                    ByVal ETIME16 As String,  _
                    ByVal RIYOTIME16 As String,  _
                    ByVal SNGAI16 As String,  _
                    ByVal SANTEI16 As String,  _
                    ByVal SVC_CD16 As String,  _
                    ByVal SVC_NAME16 As String,  _
                    ByVal NAIYO16 As String,  _
                    ByVal SVC_TKY_NM16 As String,  _
                    ByVal NO17 As String,  _
                    ByVal DAY17 As String,  _
                    ByVal DOW17 As String,  _
                    ByVal STIME17 As String,  _
                    ByVal ETIME17 As String,  _
                    ByVal RIYOTIME17 As String,  _
                    ByVal SNGAI17 As String,  _
                    ByVal SANTEI17 As String,  _
                    ByVal SVC_CD17 As String,  _
                    ByVal SVC_NAME17 As String,  _
                    ByVal NAIYO17 As String,  _
                    ByVal SVC_TKY_NM17 As String,  _
                    ByVal NO18 As String,  _
                    ByVal DAY18 As String,  _
                    ByVal DOW18 As String,  _
                    ByVal STIME18 As String,  _
                    ByVal ETIME18 As String,  _
                    ByVal RIYOTIME18 As String,  _
                    ByVal SNGAI18 As String,  _
                    ByVal SANTEI18 As String,  _
                    ByVal SVC_CD18 As String,  _
                    ByVal SVC_NAME18 As String,  _
                    ByVal NAIYO18 As String,  _
                    ByVal SVC_TKY_NM18 As String,  _
                    ByVal NO19 As String,  _
                    ByVal DAY19 As String,  _
                    ByVal DOW19 As String,  _
                    ByVal STIME19 As String,  _
                    ByVal ETIME19 As String,  _
                    ByVal RIYOTIME19 As String,  _
                    ByVal SNGAI19 As String,  _
                    ByVal SANTEI19 As String,  _
                    ByVal SVC_CD19 As String,  _
                    ByVal SVC_NAME19 As String,  _
                    ByVal NAIYO19 As String,  _
                    ByVal SVC_TKY_NM19 As String,  _
                    ByVal NO20 As String,  _
                    ByVal DAY20 As String,  _
                    ByVal DOW20 As String,  _
                    ByVal STIME20 As String,  _
                    ByVal ETIME20 As String,  _
                    ByVal RIYOTIME20 As String,  _
                    ByVal SNGAI20 As String,  _
                    ByVal SANTEI20 As String,  _
                    ByVal SVC_CD20 As String,  _
                    ByVal SVC_NAME20 As String,  _
                    ByVal NAIYO20 As String,  _
                    ByVal SVC_TKY_NM20 As String,  _
                    ByVal RIYOTOTAL As String,  _
                    ByVal SNGAI_TOTAL As String,  _
                    ByVal SANTEITOTAL As String,  _
                    ByVal OSK_GO_PP01 As String,  _
                    ByVal OSK_GO_PP02 As String,  _
                    ByVal OSK_GO_PP03 As String,  _
                    ByVal OSK_GO_PP04 As String,  _
                    ByVal OSK_GO_PP05 As String,  _
                    ByVal OSK_GO_PP06 As String,  _
                    ByVal OSK_GO_PP07 As String,  _
                    ByVal OSK_GO_PP08 As String,  _
                    ByVal OSK_GO_PP09 As String,  _
                    ByVal OSK_GO_PP10 As String,  _
                    ByVal OSK_GO_PP11 As String,  _
                    ByVal OSK_GO_PP12 As String,  _
                    ByVal OSK_GO_PP13 As String,  _
                    ByVal OSK_GO_PP14 As String,  _
                    ByVal OSK_GO_PP15 As String,  _
                    ByVal OSK_GO_PP16 As String,  _
                    ByVal OSK_GO_PP17 As String,  _
                    ByVal OSK_GO_PP18 As String,  _
                    ByVal OSK_GO_PP19 As String,  _
                    ByVal OSK_GO_PP20 As String) As dtRep01Row
            Dim rowdtRep01Row As dtRep01Row = CType(Me.NewRow,dtRep01Row)
            Dim columnValuesArray() As Object = New Object() {SVCYM, OFFICENO, OFFICENAME, CITYNO, CITYNAME, JKSYNO, JKSYKANA, JIDOKANA, NO01, DAY01, DOW01, STIME01, ETIME01, RIYOTIME01, SNGAI01, SANTEI01, SVC_CD01, SVC_NAME01, NAIYO01, SVC_TKY_NM01, NO02, DAY02, DOW02, STIME02, ETIME02, RIYOTIME02, SNGAI02, SANTEI02, SVC_CD02, SVC_NAME02, NAIYO02, SVC_TKY_NM02, NO03, DAY03, DOW03, STIME03, ETIME03, RIYOTIME03, SNGAI03, SANTEI03, SVC_CD03, SVC_NAME03, NAIYO03, SVC_TKY_NM03, NO04, DAY04, DOW04, STIME04, ETIME04, RIYOTIME04, SNGAI04, SANTEI04, SVC_CD04, SVC_NAME04, NAIYO04, SVC_TKY_NM04, NO05, DAY05, DOW05, STIME05, ETIME05, RIYOTIME05, SNGAI05, SANTEI05, SVC_CD05, SVC_NAME05, NAIYO05, SVC_TKY_NM05, NO06, DAY06, DOW06, STIME06, ETIME06, RIYOTIME06, SNGAI06, SANTEI06, SVC_CD06, SVC_NAME06, NAIYO06, SVC_TKY_NM06, NO07, DAY07, DOW07, STIME07, ETIME07, RIYOTIME07, SNGAI07, SANTEI07, SVC_CD07, SVC_NAME07, NAIYO07, SVC_TKY_NM07, NO08, DAY08, DOW08, STIME08, ETIME08, RIYOTIME08, SNGAI08, SANTEI08, SVC_CD08, SVC_NAME08, NAIYO08, SVC_TKY_NM08, NO09, DAY09, DOW09, STIME09, ETIME09, RIYOTIME09, SNGAI09, SANTEI09, SVC_CD09, SVC_NAME09, NAIYO09, SVC_TKY_NM09, NO10, DAY10, DOW10, STIME10, ETIME10, RIYOTIME10, SNGAI10, SANTEI10, SVC_CD10, SVC_NAME10, NAIYO10, SVC_TKY_NM10, NO11, DAY11, DOW11, STIME11, ETIME11, RIYOTIME11, SNGAI11, SANTEI11, SVC_CD11, SVC_NAME11, NAIYO11, SVC_TKY_NM11, NO12, DAY12, DOW12, STIME12, ETIME12, RIYOTIME12, SNGAI12, SANTEI12, SVC_CD12, SVC_NAME12, NAIYO12, SVC_TKY_NM12, NO13, DAY13, DOW13, STIME13, ETIME13, RIYOTIME13, SNGAI13, SANTEI13, SVC_CD13, SVC_NAME13, NAIYO13, SVC_TKY_NM13, NO14, DAY14, DOW14, STIME14, ETIME14, RIYOTIME14, SNGAI14, SANTEI14, SVC_CD14, SVC_NAME14, NAIYO14, SVC_TKY_NM14, NO15, DAY15, DOW15, STIME15, ETIME15, RIYOTIME15, SNGAI15, SANTEI15, SVC_CD15, SVC_NAME15, NAIYO15, SVC_TKY_NM15, NO16, DAY16, DOW16, STIME16, ETIME16, RIYOTIME16, SNGAI16, SANTEI16, SVC_CD16, SVC_NAME16, NAIYO16, SVC_TKY_NM16, NO17, DAY17, DOW17, STIME17, ETIME17, RIYOTIME17, SNGAI17, SANTEI17, SVC_CD17, SVC_NAME17, NAIYO17, SVC_TKY_NM17, NO18, DAY18, DOW18, STIME18, ETIME18, RIYOTIME18, SNGAI18, SANTEI18, SVC_CD18, SVC_NAME18, NAIYO18, SVC_TKY_NM18, NO19, DAY19, DOW19, STIME19, ETIME19, RIYOTIME19, SNGAI19, SANTEI19, SVC_CD19, SVC_NAME19, NAIYO19, SVC_TKY_NM19, NO20, DAY20, DOW20, STIME20, ETIME20, RIYOTIME20, SNGAI20, SANTEI20, SVC_CD20, SVC_NAME20, NAIYO20, SVC_TKY_NM20, RIYOTOTAL, SNGAI_TOTAL, SANTEITOTAL, OSK_GO_PP01, OSK_GO_PP02, OSK_GO_PP03, OSK_GO_PP04, OSK_GO_PP05, OSK_GO_PP06, OSK_GO_PP07, OSK_GO_PP08, OSK_GO_PP09, OSK_GO_PP10, OSK_GO_PP11, OSK_GO_PP12, OSK_GO_PP13, OSK_GO_PP14, OSK_GO_PP15, OSK_GO_PP16, OSK_GO_PP17, OSK_GO_PP18, OSK_GO_PP19, OSK_GO_PP20}
            rowdtRep01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRep01Row)
            Return rowdtRep01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRep01DataTable = CType(MyBase.Clone,dtRep01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRep01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSVCYM = MyBase.Columns("SVCYM")
            Me.columnOFFICENO = MyBase.Columns("OFFICENO")
            Me.columnOFFICENAME = MyBase.Columns("OFFICENAME")
            Me.columnCITYNO = MyBase.Columns("CITYNO")
            Me.columnCITYNAME = MyBase.Columns("CITYNAME")
            Me.columnJKSYNO = MyBase.Columns("JKSYNO")
            Me.columnJKSYKANA = MyBase.Columns("JKSYKANA")
            Me.columnJIDOKANA = MyBase.Columns("JIDOKANA")
            Me.columnNO01 = MyBase.Columns("NO01")
            Me.columnDAY01 = MyBase.Columns("DAY01")
            Me.columnDOW01 = MyBase.Columns("DOW01")
            Me.columnSTIME01 = MyBase.Columns("STIME01")
            Me.columnETIME01 = MyBase.Columns("ETIME01")
            Me.columnRIYOTIME01 = MyBase.Columns("RIYOTIME01")
            Me.columnSNGAI01 = MyBase.Columns("SNGAI01")
            Me.columnSANTEI01 = MyBase.Columns("SANTEI01")
            Me.columnSVC_CD01 = MyBase.Columns("SVC_CD01")
            Me.columnSVC_NAME01 = MyBase.Columns("SVC_NAME01")
            Me.columnNAIYO01 = MyBase.Columns("NAIYO01")
            Me.columnSVC_TKY_NM01 = MyBase.Columns("SVC_TKY_NM01")
            Me.columnNO02 = MyBase.Columns("NO02")
            Me.columnDAY02 = MyBase.Columns("DAY02")
            Me.columnDOW02 = MyBase.Columns("DOW02")
            Me.columnSTIME02 = MyBase.Columns("STIME02")
            Me.columnETIME02 = MyBase.Columns("ETIME02")
            Me.columnRIYOTIME02 = MyBase.Columns("RIYOTIME02")
            Me.columnSNGAI02 = MyBase.Columns("SNGAI02")
            Me.columnSANTEI02 = MyBase.Columns("SANTEI02")
            Me.columnSVC_CD02 = MyBase.Columns("SVC_CD02")
            Me.columnSVC_NAME02 = MyBase.Columns("SVC_NAME02")
            Me.columnNAIYO02 = MyBase.Columns("NAIYO02")
            Me.columnSVC_TKY_NM02 = MyBase.Columns("SVC_TKY_NM02")
            Me.columnNO03 = MyBase.Columns("NO03")
            Me.columnDAY03 = MyBase.Columns("DAY03")
            Me.columnDOW03 = MyBase.Columns("DOW03")
            Me.columnSTIME03 = MyBase.Columns("STIME03")
            Me.columnETIME03 = MyBase.Columns("ETIME03")
            Me.columnRIYOTIME03 = MyBase.Columns("RIYOTIME03")
            Me.columnSNGAI03 = MyBase.Columns("SNGAI03")
            Me.columnSANTEI03 = MyBase.Columns("SANTEI03")
            Me.columnSVC_CD03 = MyBase.Columns("SVC_CD03")
            Me.columnSVC_NAME03 = MyBase.Columns("SVC_NAME03")
            Me.columnNAIYO03 = MyBase.Columns("NAIYO03")
            Me.columnSVC_TKY_NM03 = MyBase.Columns("SVC_TKY_NM03")
            Me.columnNO04 = MyBase.Columns("NO04")
            Me.columnDAY04 = MyBase.Columns("DAY04")
            Me.columnDOW04 = MyBase.Columns("DOW04")
            Me.columnSTIME04 = MyBase.Columns("STIME04")
            Me.columnETIME04 = MyBase.Columns("ETIME04")
            Me.columnRIYOTIME04 = MyBase.Columns("RIYOTIME04")
            Me.columnSNGAI04 = MyBase.Columns("SNGAI04")
            Me.columnSANTEI04 = MyBase.Columns("SANTEI04")
            Me.columnSVC_CD04 = MyBase.Columns("SVC_CD04")
            Me.columnSVC_NAME04 = MyBase.Columns("SVC_NAME04")
            Me.columnNAIYO04 = MyBase.Columns("NAIYO04")
            Me.columnSVC_TKY_NM04 = MyBase.Columns("SVC_TKY_NM04")
            Me.columnNO05 = MyBase.Columns("NO05")
            Me.columnDAY05 = MyBase.Columns("DAY05")
            Me.columnDOW05 = MyBase.Columns("DOW05")
            Me.columnSTIME05 = MyBase.Columns("STIME05")
            Me.columnETIME05 = MyBase.Columns("ETIME05")
            Me.columnRIYOTIME05 = MyBase.Columns("RIYOTIME05")
            Me.columnSNGAI05 = MyBase.Columns("SNGAI05")
            Me.columnSANTEI05 = MyBase.Columns("SANTEI05")
            Me.columnSVC_CD05 = MyBase.Columns("SVC_CD05")
            Me.columnSVC_NAME05 = MyBase.Columns("SVC_NAME05")
            Me.columnNAIYO05 = MyBase.Columns("NAIYO05")
            Me.columnSVC_TKY_NM05 = MyBase.Columns("SVC_TKY_NM05")
            Me.columnNO06 = MyBase.Columns("NO06")
            Me.columnDAY06 = MyBase.Columns("DAY06")
            Me.columnDOW06 = MyBase.Columns("DOW06")
            Me.columnSTIME06 = MyBase.Columns("STIME06")
            Me.columnETIME06 = MyBase.Columns("ETIME06")
            Me.columnRIYOTIME06 = MyBase.Columns("RIYOTIME06")
            Me.columnSNGAI06 = MyBase.Columns("SNGAI06")
            Me.columnSANTEI06 = MyBase.Columns("SANTEI06")
            Me.columnSVC_CD06 = MyBase.Columns("SVC_CD06")
            Me.columnSVC_NAME06 = MyBase.Columns("SVC_NAME06")
            Me.columnNAIYO06 = MyBase.Columns("NAIYO06")
            Me.columnSVC_TKY_NM06 = MyBase.Columns("SVC_TKY_NM06")
            Me.columnNO07 = MyBase.Columns("NO07")
            Me.columnDAY07 = MyBase.Columns("DAY07")
            Me.columnDOW07 = MyBase.Columns("DOW07")
            Me.columnSTIME07 = MyBase.Columns("STIME07")
            Me.columnETIME07 = MyBase.Columns("ETIME07")
            Me.columnRIYOTIME07 = MyBase.Columns("RIYOTIME07")
            Me.columnSNGAI07 = MyBase.Columns("SNGAI07")
            Me.columnSANTEI07 = MyBase.Columns("SANTEI07")
            Me.columnSVC_CD07 = MyBase.Columns("SVC_CD07")
            Me.columnSVC_NAME07 = MyBase.Columns("SVC_NAME07")
            Me.columnNAIYO07 = MyBase.Columns("NAIYO07")
            Me.columnSVC_TKY_NM07 = MyBase.Columns("SVC_TKY_NM07")
            Me.columnNO08 = MyBase.Columns("NO08")
            Me.columnDAY08 = MyBase.Columns("DAY08")
            Me.columnDOW08 = MyBase.Columns("DOW08")
            Me.columnSTIME08 = MyBase.Columns("STIME08")
            Me.columnETIME08 = MyBase.Columns("ETIME08")
            Me.columnRIYOTIME08 = MyBase.Columns("RIYOTIME08")
            Me.columnSNGAI08 = MyBase.Columns("SNGAI08")
            Me.columnSANTEI08 = MyBase.Columns("SANTEI08")
            Me.columnSVC_CD08 = MyBase.Columns("SVC_CD08")
            Me.columnSVC_NAME08 = MyBase.Columns("SVC_NAME08")
            Me.columnNAIYO08 = MyBase.Columns("NAIYO08")
            Me.columnSVC_TKY_NM08 = MyBase.Columns("SVC_TKY_NM08")
            Me.columnNO09 = MyBase.Columns("NO09")
            Me.columnDAY09 = MyBase.Columns("DAY09")
            Me.columnDOW09 = MyBase.Columns("DOW09")
            Me.columnSTIME09 = MyBase.Columns("STIME09")
            Me.columnETIME09 = MyBase.Columns("ETIME09")
            Me.columnRIYOTIME09 = MyBase.Columns("RIYOTIME09")
            Me.columnSNGAI09 = MyBase.Columns("SNGAI09")
            Me.columnSANTEI09 = MyBase.Columns("SANTEI09")
            Me.columnSVC_CD09 = MyBase.Columns("SVC_CD09")
            Me.columnSVC_NAME09 = MyBase.Columns("SVC_NAME09")
            Me.columnNAIYO09 = MyBase.Columns("NAIYO09")
            Me.columnSVC_TKY_NM09 = MyBase.Columns("SVC_TKY_NM09")
            Me.columnNO10 = MyBase.Columns("NO10")
            Me.columnDAY10 = MyBase.Columns("DAY10")
            Me.columnDOW10 = MyBase.Columns("DOW10")
            Me.columnSTIME10 = MyBase.Columns("STIME10")
            Me.columnETIME10 = MyBase.Columns("ETIME10")
            Me.columnRIYOTIME10 = MyBase.Columns("RIYOTIME10")
            Me.columnSNGAI10 = MyBase.Columns("SNGAI10")
            Me.columnSANTEI10 = MyBase.Columns("SANTEI10")
            Me.columnSVC_CD10 = MyBase.Columns("SVC_CD10")
            Me.columnSVC_NAME10 = MyBase.Columns("SVC_NAME10")
            Me.columnNAIYO10 = MyBase.Columns("NAIYO10")
            Me.columnSVC_TKY_NM10 = MyBase.Columns("SVC_TKY_NM10")
            Me.columnNO11 = MyBase.Columns("NO11")
            Me.columnDAY11 = MyBase.Columns("DAY11")
            Me.columnDOW11 = MyBase.Columns("DOW11")
            Me.columnSTIME11 = MyBase.Columns("STIME11")
            Me.columnETIME11 = MyBase.Columns("ETIME11")
            Me.columnRIYOTIME11 = MyBase.Columns("RIYOTIME11")
            Me.columnSNGAI11 = MyBase.Columns("SNGAI11")
            Me.columnSANTEI11 = MyBase.Columns("SANTEI11")
            Me.columnSVC_CD11 = MyBase.Columns("SVC_CD11")
            Me.columnSVC_NAME11 = MyBase.Columns("SVC_NAME11")
            Me.columnNAIYO11 = MyBase.Columns("NAIYO11")
            Me.columnSVC_TKY_NM11 = MyBase.Columns("SVC_TKY_NM11")
            Me.columnNO12 = MyBase.Columns("NO12")
            Me.columnDAY12 = MyBase.Columns("DAY12")
            Me.columnDOW12 = MyBase.Columns("DOW12")
            Me.columnSTIME12 = MyBase.Columns("STIME12")
            Me.columnETIME12 = MyBase.Columns("ETIME12")
            Me.columnRIYOTIME12 = MyBase.Columns("RIYOTIME12")
            Me.columnSNGAI12 = MyBase.Columns("SNGAI12")
            Me.columnSANTEI12 = MyBase.Columns("SANTEI12")
            Me.columnSVC_CD12 = MyBase.Columns("SVC_CD12")
            Me.columnSVC_NAME12 = MyBase.Columns("SVC_NAME12")
            Me.columnNAIYO12 = MyBase.Columns("NAIYO12")
            Me.columnSVC_TKY_NM12 = MyBase.Columns("SVC_TKY_NM12")
            Me.columnNO13 = MyBase.Columns("NO13")
            Me.columnDAY13 = MyBase.Columns("DAY13")
            Me.columnDOW13 = MyBase.Columns("DOW13")
            Me.columnSTIME13 = MyBase.Columns("STIME13")
            Me.columnETIME13 = MyBase.Columns("ETIME13")
            Me.columnRIYOTIME13 = MyBase.Columns("RIYOTIME13")
            Me.columnSNGAI13 = MyBase.Columns("SNGAI13")
            Me.columnSANTEI13 = MyBase.Columns("SANTEI13")
            Me.columnSVC_CD13 = MyBase.Columns("SVC_CD13")
            Me.columnSVC_NAME13 = MyBase.Columns("SVC_NAME13")
            Me.columnNAIYO13 = MyBase.Columns("NAIYO13")
            Me.columnSVC_TKY_NM13 = MyBase.Columns("SVC_TKY_NM13")
            Me.columnNO14 = MyBase.Columns("NO14")
            Me.columnDAY14 = MyBase.Columns("DAY14")
            Me.columnDOW14 = MyBase.Columns("DOW14")
            Me.columnSTIME14 = MyBase.Columns("STIME14")
            Me.columnETIME14 = MyBase.Columns("ETIME14")
            Me.columnRIYOTIME14 = MyBase.Columns("RIYOTIME14")
            Me.columnSNGAI14 = MyBase.Columns("SNGAI14")
            Me.columnSANTEI14 = MyBase.Columns("SANTEI14")
            Me.columnSVC_CD14 = MyBase.Columns("SVC_CD14")
            Me.columnSVC_NAME14 = MyBase.Columns("SVC_NAME14")
            Me.columnNAIYO14 = MyBase.Columns("NAIYO14")
            Me.columnSVC_TKY_NM14 = MyBase.Columns("SVC_TKY_NM14")
            Me.columnNO15 = MyBase.Columns("NO15")
            Me.columnDAY15 = MyBase.Columns("DAY15")
            Me.columnDOW15 = MyBase.Columns("DOW15")
            Me.columnSTIME15 = MyBase.Columns("STIME15")
            Me.columnETIME15 = MyBase.Columns("ETIME15")
            Me.columnRIYOTIME15 = MyBase.Columns("RIYOTIME15")
            Me.columnSNGAI15 = MyBase.Columns("SNGAI15")
            Me.columnSANTEI15 = MyBase.Columns("SANTEI15")
            Me.columnSVC_CD15 = MyBase.Columns("SVC_CD15")
            Me.columnSVC_NAME15 = MyBase.Columns("SVC_NAME15")
            Me.columnNAIYO15 = MyBase.Columns("NAIYO15")
            Me.columnSVC_TKY_NM15 = MyBase.Columns("SVC_TKY_NM15")
            Me.columnNO16 = MyBase.Columns("NO16")
            Me.columnDAY16 = MyBase.Columns("DAY16")
            Me.columnDOW16 = MyBase.Columns("DOW16")
            Me.columnSTIME16 = MyBase.Columns("STIME16")
            Me.columnETIME16 = MyBase.Columns("ETIME16")
            Me.columnRIYOTIME16 = MyBase.Columns("RIYOTIME16")
            Me.columnSNGAI16 = MyBase.Columns("SNGAI16")
            Me.columnSANTEI16 = MyBase.Columns("SANTEI16")
            Me.columnSVC_CD16 = MyBase.Columns("SVC_CD16")
            Me.columnSVC_NAME16 = MyBase.Columns("SVC_NAME16")
            Me.columnNAIYO16 = MyBase.Columns("NAIYO16")
            Me.columnSVC_TKY_NM16 = MyBase.Columns("SVC_TKY_NM16")
            Me.columnNO17 = MyBase.Columns("NO17")
            Me.columnDAY17 = MyBase.Columns("DAY17")
            Me.columnDOW17 = MyBase.Columns("DOW17")
            Me.columnSTIME17 = MyBase.Columns("STIME17")
            Me.columnETIME17 = MyBase.Columns("ETIME17")
            Me.columnRIYOTIME17 = MyBase.Columns("RIYOTIME17")
            Me.columnSNGAI17 = MyBase.Columns("SNGAI17")
            Me.columnSANTEI17 = MyBase.Columns("SANTEI17")
            Me.columnSVC_CD17 = MyBase.Columns("SVC_CD17")
            Me.columnSVC_NAME17 = MyBase.Columns("SVC_NAME17")
            Me.columnNAIYO17 = MyBase.Columns("NAIYO17")
            Me.columnSVC_TKY_NM17 = MyBase.Columns("SVC_TKY_NM17")
            Me.columnNO18 = MyBase.Columns("NO18")
            Me.columnDAY18 = MyBase.Columns("DAY18")
            Me.columnDOW18 = MyBase.Columns("DOW18")
            Me.columnSTIME18 = MyBase.Columns("STIME18")
            Me.columnETIME18 = MyBase.Columns("ETIME18")
            Me.columnRIYOTIME18 = MyBase.Columns("RIYOTIME18")
            Me.columnSNGAI18 = MyBase.Columns("SNGAI18")
            Me.columnSANTEI18 = MyBase.Columns("SANTEI18")
            Me.columnSVC_CD18 = MyBase.Columns("SVC_CD18")
            Me.columnSVC_NAME18 = MyBase.Columns("SVC_NAME18")
            Me.columnNAIYO18 = MyBase.Columns("NAIYO18")
            Me.columnSVC_TKY_NM18 = MyBase.Columns("SVC_TKY_NM18")
            Me.columnNO19 = MyBase.Columns("NO19")
            Me.columnDAY19 = MyBase.Columns("DAY19")
            Me.columnDOW19 = MyBase.Columns("DOW19")
            Me.columnSTIME19 = MyBase.Columns("STIME19")
            Me.columnETIME19 = MyBase.Columns("ETIME19")
            Me.columnRIYOTIME19 = MyBase.Columns("RIYOTIME19")
            Me.columnSNGAI19 = MyBase.Columns("SNGAI19")
            Me.columnSANTEI19 = MyBase.Columns("SANTEI19")
            Me.columnSVC_CD19 = MyBase.Columns("SVC_CD19")
            Me.columnSVC_NAME19 = MyBase.Columns("SVC_NAME19")
            Me.columnNAIYO19 = MyBase.Columns("NAIYO19")
            Me.columnSVC_TKY_NM19 = MyBase.Columns("SVC_TKY_NM19")
            Me.columnNO20 = MyBase.Columns("NO20")
            Me.columnDAY20 = MyBase.Columns("DAY20")
            Me.columnDOW20 = MyBase.Columns("DOW20")
            Me.columnSTIME20 = MyBase.Columns("STIME20")
            Me.columnETIME20 = MyBase.Columns("ETIME20")
            Me.columnRIYOTIME20 = MyBase.Columns("RIYOTIME20")
            Me.columnSNGAI20 = MyBase.Columns("SNGAI20")
            Me.columnSANTEI20 = MyBase.Columns("SANTEI20")
            Me.columnSVC_CD20 = MyBase.Columns("SVC_CD20")
            Me.columnSVC_NAME20 = MyBase.Columns("SVC_NAME20")
            Me.columnNAIYO20 = MyBase.Columns("NAIYO20")
            Me.columnSVC_TKY_NM20 = MyBase.Columns("SVC_TKY_NM20")
            Me.columnRIYOTOTAL = MyBase.Columns("RIYOTOTAL")
            Me.columnSNGAI_TOTAL = MyBase.Columns("SNGAI_TOTAL")
            Me.columnSANTEITOTAL = MyBase.Columns("SANTEITOTAL")
            Me.columnOSK_GO_PP01 = MyBase.Columns("OSK_GO_PP01")
            Me.columnOSK_GO_PP02 = MyBase.Columns("OSK_GO_PP02")
            Me.columnOSK_GO_PP03 = MyBase.Columns("OSK_GO_PP03")
            Me.columnOSK_GO_PP04 = MyBase.Columns("OSK_GO_PP04")
            Me.columnOSK_GO_PP05 = MyBase.Columns("OSK_GO_PP05")
            Me.columnOSK_GO_PP06 = MyBase.Columns("OSK_GO_PP06")
            Me.columnOSK_GO_PP07 = MyBase.Columns("OSK_GO_PP07")
            Me.columnOSK_GO_PP08 = MyBase.Columns("OSK_GO_PP08")
            Me.columnOSK_GO_PP09 = MyBase.Columns("OSK_GO_PP09")
            Me.columnOSK_GO_PP10 = MyBase.Columns("OSK_GO_PP10")
            Me.columnOSK_GO_PP11 = MyBase.Columns("OSK_GO_PP11")
            Me.columnOSK_GO_PP12 = MyBase.Columns("OSK_GO_PP12")
            Me.columnOSK_GO_PP13 = MyBase.Columns("OSK_GO_PP13")
            Me.columnOSK_GO_PP14 = MyBase.Columns("OSK_GO_PP14")
            Me.columnOSK_GO_PP15 = MyBase.Columns("OSK_GO_PP15")
            Me.columnOSK_GO_PP16 = MyBase.Columns("OSK_GO_PP16")
            Me.columnOSK_GO_PP17 = MyBase.Columns("OSK_GO_PP17")
            Me.columnOSK_GO_PP18 = MyBase.Columns("OSK_GO_PP18")
            Me.columnOSK_GO_PP19 = MyBase.Columns("OSK_GO_PP19")
            Me.columnOSK_GO_PP20 = MyBase.Columns("OSK_GO_PP20")
        End Sub
        
    End Class
    
End Class
