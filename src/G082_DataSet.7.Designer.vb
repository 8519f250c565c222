Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep02DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRep02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSVCYM = New Global.System.Data.DataColumn("SVCYM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVCYM)
            Me.columnOFFICENO = New Global.System.Data.DataColumn("OFFICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICENO)
            Me.columnOFFICENAME = New Global.System.Data.DataColumn("OFFICENAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICENAME)
            Me.columnCITYNO = New Global.System.Data.DataColumn("CITYNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITYNO)
            Me.columnCITYNAME = New Global.System.Data.DataColumn("CITYNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITYNAME)
            Me.columnJKSYNO = New Global.System.Data.DataColumn("JKSYNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJKSYNO)
            Me.columnJKSYKANA = New Global.System.Data.DataColumn("JKSYKANA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJKSYKANA)
            Me.columnJIDOKANA = New Global.System.Data.DataColumn("JIDOKANA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJIDOKANA)
            Me.columnNO01 = New Global.System.Data.DataColumn("NO01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO01)
            Me.columnDAY01 = New Global.System.Data.DataColumn("DAY01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY01)
            Me.columnDOW01 = New Global.System.Data.DataColumn("DOW01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW01)
            Me.columnSTIME01 = New Global.System.Data.DataColumn("STIME01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME01)
            Me.columnETIME01 = New Global.System.Data.DataColumn("ETIME01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME01)
            Me.columnRIYOTIME01 = New Global.System.Data.DataColumn("RIYOTIME01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME01)
            Me.columnSNGAI01 = New Global.System.Data.DataColumn("SNGAI01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI01)
            Me.columnSANTEI01 = New Global.System.Data.DataColumn("SANTEI01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI01)
            Me.columnSVC_CD01 = New Global.System.Data.DataColumn("SVC_CD01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD01)
            Me.columnSVC_NAME01 = New Global.System.Data.DataColumn("SVC_NAME01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME01)
            Me.columnNAIYO01 = New Global.System.Data.DataColumn("NAIYO01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO01)
            Me.columnSVC_TKY_NM01 = New Global.System.Data.DataColumn("SVC_TKY_NM01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM01)
            Me.columnNO02 = New Global.System.Data.DataColumn("NO02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO02)
            Me.columnDAY02 = New Global.System.Data.DataColumn("DAY02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY02)
            Me.columnDOW02 = New Global.System.Data.DataColumn("DOW02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW02)
            Me.columnSTIME02 = New Global.System.Data.DataColumn("STIME02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME02)
            Me.columnETIME02 = New Global.System.Data.DataColumn("ETIME02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME02)
            Me.columnRIYOTIME02 = New Global.System.Data.DataColumn("RIYOTIME02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME02)
            Me.columnSNGAI02 = New Global.System.Data.DataColumn("SNGAI02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI02)
            Me.columnSANTEI02 = New Global.System.Data.DataColumn("SANTEI02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI02)
            Me.columnSVC_CD02 = New Global.System.Data.DataColumn("SVC_CD02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD02)
            Me.columnSVC_NAME02 = New Global.System.Data.DataColumn("SVC_NAME02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME02)
            Me.columnNAIYO02 = New Global.System.Data.DataColumn("NAIYO02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO02)
            Me.columnSVC_TKY_NM02 = New Global.System.Data.DataColumn("SVC_TKY_NM02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM02)
            Me.columnNO03 = New Global.System.Data.DataColumn("NO03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO03)
            Me.columnDAY03 = New Global.System.Data.DataColumn("DAY03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY03)
            Me.columnDOW03 = New Global.System.Data.DataColumn("DOW03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW03)
            Me.columnSTIME03 = New Global.System.Data.DataColumn("STIME03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME03)
            Me.columnETIME03 = New Global.System.Data.DataColumn("ETIME03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME03)
            Me.columnRIYOTIME03 = New Global.System.Data.DataColumn("RIYOTIME03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME03)
            Me.columnSNGAI03 = New Global.System.Data.DataColumn("SNGAI03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI03)
            Me.columnSANTEI03 = New Global.System.Data.DataColumn("SANTEI03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI03)
            Me.columnSVC_CD03 = New Global.System.Data.DataColumn("SVC_CD03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD03)
            Me.columnSVC_NAME03 = New Global.System.Data.DataColumn("SVC_NAME03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME03)
            Me.columnNAIYO03 = New Global.System.Data.DataColumn("NAIYO03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO03)
            Me.columnSVC_TKY_NM03 = New Global.System.Data.DataColumn("SVC_TKY_NM03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM03)
            Me.columnNO04 = New Global.System.Data.DataColumn("NO04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO04)
            Me.columnDAY04 = New Global.System.Data.DataColumn("DAY04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY04)
            Me.columnDOW04 = New Global.System.Data.DataColumn("DOW04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW04)
            Me.columnSTIME04 = New Global.System.Data.DataColumn("STIME04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME04)
            Me.columnETIME04 = New Global.System.Data.DataColumn("ETIME04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME04)
            Me.columnRIYOTIME04 = New Global.System.Data.DataColumn("RIYOTIME04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME04)
            Me.columnSNGAI04 = New Global.System.Data.DataColumn("SNGAI04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI04)
            Me.columnSANTEI04 = New Global.System.Data.DataColumn("SANTEI04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI04)
            Me.columnSVC_CD04 = New Global.System.Data.DataColumn("SVC_CD04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD04)
            Me.columnSVC_NAME04 = New Global.System.Data.DataColumn("SVC_NAME04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME04)
            Me.columnNAIYO04 = New Global.System.Data.DataColumn("NAIYO04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO04)
            Me.columnSVC_TKY_NM04 = New Global.System.Data.DataColumn("SVC_TKY_NM04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM04)
            Me.columnNO05 = New Global.System.Data.DataColumn("NO05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO05)
            Me.columnDAY05 = New Global.System.Data.DataColumn("DAY05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY05)
            Me.columnDOW05 = New Global.System.Data.DataColumn("DOW05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW05)
            Me.columnSTIME05 = New Global.System.Data.DataColumn("STIME05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME05)
            Me.columnETIME05 = New Global.System.Data.DataColumn("ETIME05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME05)
            Me.columnRIYOTIME05 = New Global.System.Data.DataColumn("RIYOTIME05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME05)
            Me.columnSNGAI05 = New Global.System.Data.DataColumn("SNGAI05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI05)
            Me.columnSANTEI05 = New Global.System.Data.DataColumn("SANTEI05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI05)
            Me.columnSVC_CD05 = New Global.System.Data.DataColumn("SVC_CD05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD05)
            Me.columnSVC_NAME05 = New Global.System.Data.DataColumn("SVC_NAME05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME05)
            Me.columnNAIYO05 = New Global.System.Data.DataColumn("NAIYO05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO05)
            Me.columnSVC_TKY_NM05 = New Global.System.Data.DataColumn("SVC_TKY_NM05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM05)
            Me.columnNO06 = New Global.System.Data.DataColumn("NO06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO06)
            Me.columnDAY06 = New Global.System.Data.DataColumn("DAY06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY06)
            Me.columnDOW06 = New Global.System.Data.DataColumn("DOW06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW06)
            Me.columnSTIME06 = New Global.System.Data.DataColumn("STIME06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME06)
            Me.columnETIME06 = New Global.System.Data.DataColumn("ETIME06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME06)
            Me.columnRIYOTIME06 = New Global.System.Data.DataColumn("RIYOTIME06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME06)
            Me.columnSNGAI06 = New Global.System.Data.DataColumn("SNGAI06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI06)
            Me.columnSANTEI06 = New Global.System.Data.DataColumn("SANTEI06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI06)
            Me.columnSVC_CD06 = New Global.System.Data.DataColumn("SVC_CD06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD06)
            Me.columnSVC_NAME06 = New Global.System.Data.DataColumn("SVC_NAME06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME06)
            Me.columnNAIYO06 = New Global.System.Data.DataColumn("NAIYO06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO06)
            Me.columnSVC_TKY_NM06 = New Global.System.Data.DataColumn("SVC_TKY_NM06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM06)
            Me.columnNO07 = New Global.System.Data.DataColumn("NO07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO07)
            Me.columnDAY07 = New Global.System.Data.DataColumn("DAY07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY07)
            Me.columnDOW07 = New Global.System.Data.DataColumn("DOW07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW07)
            Me.columnSTIME07 = New Global.System.Data.DataColumn("STIME07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME07)
            Me.columnETIME07 = New Global.System.Data.DataColumn("ETIME07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME07)
            Me.columnRIYOTIME07 = New Global.System.Data.DataColumn("RIYOTIME07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME07)
            Me.columnSNGAI07 = New Global.System.Data.DataColumn("SNGAI07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI07)
            Me.columnSANTEI07 = New Global.System.Data.DataColumn("SANTEI07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI07)
            Me.columnSVC_CD07 = New Global.System.Data.DataColumn("SVC_CD07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD07)
            Me.columnSVC_NAME07 = New Global.System.Data.DataColumn("SVC_NAME07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME07)
            Me.columnNAIYO07 = New Global.System.Data.DataColumn("NAIYO07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO07)
            Me.columnSVC_TKY_NM07 = New Global.System.Data.DataColumn("SVC_TKY_NM07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM07)
            Me.columnNO08 = New Global.System.Data.DataColumn("NO08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO08)
            Me.columnDAY08 = New Global.System.Data.DataColumn("DAY08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY08)
            Me.columnDOW08 = New Global.System.Data.DataColumn("DOW08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW08)
            Me.columnSTIME08 = New Global.System.Data.DataColumn("STIME08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME08)
            Me.columnETIME08 = New Global.System.Data.DataColumn("ETIME08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME08)
            Me.columnRIYOTIME08 = New Global.System.Data.DataColumn("RIYOTIME08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME08)
            Me.columnSNGAI08 = New Global.System.Data.DataColumn("SNGAI08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI08)
            Me.columnSANTEI08 = New Global.System.Data.DataColumn("SANTEI08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI08)
            Me.columnSVC_CD08 = New Global.System.Data.DataColumn("SVC_CD08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD08)
            Me.columnSVC_NAME08 = New Global.System.Data.DataColumn("SVC_NAME08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME08)
            Me.columnNAIYO08 = New Global.System.Data.DataColumn("NAIYO08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO08)
            Me.columnSVC_TKY_NM08 = New Global.System.Data.DataColumn("SVC_TKY_NM08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM08)
            Me.columnNO09 = New Global.System.Data.DataColumn("NO09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO09)
            Me.columnDAY09 = New Global.System.Data.DataColumn("DAY09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY09)
            Me.columnDOW09 = New Global.System.Data.DataColumn("DOW09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW09)
            Me.columnSTIME09 = New Global.System.Data.DataColumn("STIME09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME09)
            Me.columnETIME09 = New Global.System.Data.DataColumn("ETIME09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME09)
            Me.columnRIYOTIME09 = New Global.System.Data.DataColumn("RIYOTIME09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME09)
            Me.columnSNGAI09 = New Global.System.Data.DataColumn("SNGAI09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI09)
            Me.columnSANTEI09 = New Global.System.Data.DataColumn("SANTEI09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI09)
            Me.columnSVC_CD09 = New Global.System.Data.DataColumn("SVC_CD09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD09)
            Me.columnSVC_NAME09 = New Global.System.Data.DataColumn("SVC_NAME09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME09)
            Me.columnNAIYO09 = New Global.System.Data.DataColumn("NAIYO09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO09)
            Me.columnSVC_TKY_NM09 = New Global.System.Data.DataColumn("SVC_TKY_NM09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM09)
            Me.columnNO10 = New Global.System.Data.DataColumn("NO10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO10)
            Me.columnDAY10 = New Global.System.Data.DataColumn("DAY10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY10)
            Me.columnDOW10 = New Global.System.Data.DataColumn("DOW10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW10)
            Me.columnSTIME10 = New Global.System.Data.DataColumn("STIME10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME10)
            Me.columnETIME10 = New Global.System.Data.DataColumn("ETIME10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME10)
            Me.columnRIYOTIME10 = New Global.System.Data.DataColumn("RIYOTIME10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME10)
            Me.columnSNGAI10 = New Global.System.Data.DataColumn("SNGAI10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI10)
            Me.columnSANTEI10 = New Global.System.Data.DataColumn("SANTEI10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI10)
            Me.columnSVC_CD10 = New Global.System.Data.DataColumn("SVC_CD10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD10)
            Me.columnSVC_NAME10 = New Global.System.Data.DataColumn("SVC_NAME10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME10)
            Me.columnNAIYO10 = New Global.System.Data.DataColumn("NAIYO10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO10)
            Me.columnSVC_TKY_NM10 = New Global.System.Data.DataColumn("SVC_TKY_NM10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM10)
            Me.columnNO11 = New Global.System.Data.DataColumn("NO11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO11)
            Me.columnDAY11 = New Global.System.Data.DataColumn("DAY11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY11)
            Me.columnDOW11 = New Global.System.Data.DataColumn("DOW11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW11)
            Me.columnSTIME11 = New Global.System.Data.DataColumn("STIME11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME11)
            Me.columnETIME11 = New Global.System.Data.DataColumn("ETIME11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME11)
            Me.columnRIYOTIME11 = New Global.System.Data.DataColumn("RIYOTIME11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME11)
            Me.columnSNGAI11 = New Global.System.Data.DataColumn("SNGAI11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI11)
            Me.columnSANTEI11 = New Global.System.Data.DataColumn("SANTEI11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI11)
            Me.columnSVC_CD11 = New Global.System.Data.DataColumn("SVC_CD11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD11)
            Me.columnSVC_NAME11 = New Global.System.Data.DataColumn("SVC_NAME11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME11)
            Me.columnNAIYO11 = New Global.System.Data.DataColumn("NAIYO11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO11)
            Me.columnSVC_TKY_NM11 = New Global.System.Data.DataColumn("SVC_TKY_NM11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM11)
            Me.columnNO12 = New Global.System.Data.DataColumn("NO12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO12)
            Me.columnDAY12 = New Global.System.Data.DataColumn("DAY12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY12)
            Me.columnDOW12 = New Global.System.Data.DataColumn("DOW12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW12)
            Me.columnSTIME12 = New Global.System.Data.DataColumn("STIME12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME12)
            Me.columnETIME12 = New Global.System.Data.DataColumn("ETIME12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME12)
            Me.columnRIYOTIME12 = New Global.System.Data.DataColumn("RIYOTIME12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME12)
            Me.columnSNGAI12 = New Global.System.Data.DataColumn("SNGAI12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI12)
            Me.columnSANTEI12 = New Global.System.Data.DataColumn("SANTEI12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI12)
            Me.columnSVC_CD12 = New Global.System.Data.DataColumn("SVC_CD12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD12)
            Me.columnSVC_NAME12 = New Global.System.Data.DataColumn("SVC_NAME12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME12)
            Me.columnNAIYO12 = New Global.System.Data.DataColumn("NAIYO12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO12)
            Me.columnSVC_TKY_NM12 = New Global.System.Data.DataColumn("SVC_TKY_NM12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM12)
            Me.columnNO13 = New Global.System.Data.DataColumn("NO13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO13)
            Me.columnDAY13 = New Global.System.Data.DataColumn("DAY13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY13)
            Me.columnDOW13 = New Global.System.Data.DataColumn("DOW13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW13)
            Me.columnSTIME13 = New Global.System.Data.DataColumn("STIME13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME13)
            Me.columnETIME13 = New Global.System.Data.DataColumn("ETIME13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME13)
            Me.columnRIYOTIME13 = New Global.System.Data.DataColumn("RIYOTIME13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME13)
            Me.columnSNGAI13 = New Global.System.Data.DataColumn("SNGAI13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI13)
            Me.columnSANTEI13 = New Global.System.Data.DataColumn("SANTEI13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI13)
            Me.columnSVC_CD13 = New Global.System.Data.DataColumn("SVC_CD13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD13)
            Me.columnSVC_NAME13 = New Global.System.Data.DataColumn("SVC_NAME13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME13)
            Me.columnNAIYO13 = New Global.System.Data.DataColumn("NAIYO13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO13)
            Me.columnSVC_TKY_NM13 = New Global.System.Data.DataColumn("SVC_TKY_NM13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM13)
            Me.columnNO14 = New Global.System.Data.DataColumn("NO14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO14)
            Me.columnDAY14 = New Global.System.Data.DataColumn("DAY14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY14)
            Me.columnDOW14 = New Global.System.Data.DataColumn("DOW14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW14)
            Me.columnSTIME14 = New Global.System.Data.DataColumn("STIME14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME14)
            Me.columnETIME14 = New Global.System.Data.DataColumn("ETIME14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME14)
            Me.columnRIYOTIME14 = New Global.System.Data.DataColumn("RIYOTIME14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME14)
            Me.columnSNGAI14 = New Global.System.Data.DataColumn("SNGAI14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI14)
            Me.columnSANTEI14 = New Global.System.Data.DataColumn("SANTEI14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI14)
            Me.columnSVC_CD14 = New Global.System.Data.DataColumn("SVC_CD14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD14)
            Me.columnSVC_NAME14 = New Global.System.Data.DataColumn("SVC_NAME14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME14)
            Me.columnNAIYO14 = New Global.System.Data.DataColumn("NAIYO14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO14)
            Me.columnSVC_TKY_NM14 = New Global.System.Data.DataColumn("SVC_TKY_NM14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM14)
            Me.columnNO15 = New Global.System.Data.DataColumn("NO15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO15)
            Me.columnDAY15 = New Global.System.Data.DataColumn("DAY15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY15)
            Me.columnDOW15 = New Global.System.Data.DataColumn("DOW15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW15)
            Me.columnSTIME15 = New Global.System.Data.DataColumn("STIME15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME15)
            Me.columnETIME15 = New Global.System.Data.DataColumn("ETIME15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME15)
            Me.columnRIYOTIME15 = New Global.System.Data.DataColumn("RIYOTIME15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME15)
            Me.columnSNGAI15 = New Global.System.Data.DataColumn("SNGAI15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI15)
            Me.columnSANTEI15 = New Global.System.Data.DataColumn("SANTEI15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI15)
            Me.columnSVC_CD15 = New Global.System.Data.DataColumn("SVC_CD15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD15)
            Me.columnSVC_NAME15 = New Global.System.Data.DataColumn("SVC_NAME15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME15)
            Me.columnNAIYO15 = New Global.System.Data.DataColumn("NAIYO15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO15)
            Me.columnSVC_TKY_NM15 = New Global.System.Data.DataColumn("SVC_TKY_NM15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM15)
            Me.columnNO16 = New Global.System.Data.DataColumn("NO16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO16)
            Me.columnDAY16 = New Global.System.Data.DataColumn("DAY16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY16)
            Me.columnDOW16 = New Global.System.Data.DataColumn("DOW16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW16)
            Me.columnSTIME16 = New Global.System.Data.DataColumn("STIME16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME16)
            Me.columnETIME16 = New Global.System.Data.DataColumn("ETIME16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME16)
            Me.columnRIYOTIME16 = New Global.System.Data.DataColumn("RIYOTIME16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME16)
            Me.columnSNGAI16 = New Global.System.Data.DataColumn("SNGAI16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI16)
            Me.columnSANTEI16 = New Global.System.Data.DataColumn("SANTEI16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI16)
            Me.columnSVC_CD16 = New Global.System.Data.DataColumn("SVC_CD16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD16)
            Me.columnSVC_NAME16 = New Global.System.Data.DataColumn("SVC_NAME16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME16)
            Me.columnNAIYO16 = New Global.System.Data.DataColumn("NAIYO16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO16)
            Me.columnSVC_TKY_NM16 = New Global.System.Data.DataColumn("SVC_TKY_NM16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM16)
            Me.columnNO17 = New Global.System.Data.DataColumn("NO17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO17)
            Me.columnDAY17 = New Global.System.Data.DataColumn("DAY17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY17)
            Me.columnDOW17 = New Global.System.Data.DataColumn("DOW17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW17)
            Me.columnSTIME17 = New Global.System.Data.DataColumn("STIME17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME17)
            Me.columnETIME17 = New Global.System.Data.DataColumn("ETIME17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME17)
            Me.columnRIYOTIME17 = New Global.System.Data.DataColumn("RIYOTIME17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME17)
            Me.columnSNGAI17 = New Global.System.Data.DataColumn("SNGAI17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI17)
            Me.columnSANTEI17 = New Global.System.Data.DataColumn("SANTEI17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI17)
            Me.columnSVC_CD17 = New Global.System.Data.DataColumn("SVC_CD17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD17)
            Me.columnSVC_NAME17 = New Global.System.Data.DataColumn("SVC_NAME17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME17)
            Me.columnNAIYO17 = New Global.System.Data.DataColumn("NAIYO17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO17)
            Me.columnSVC_TKY_NM17 = New Global.System.Data.DataColumn("SVC_TKY_NM17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM17)
            Me.columnNO18 = New Global.System.Data.DataColumn("NO18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO18)
            Me.columnDAY18 = New Global.System.Data.DataColumn("DAY18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY18)
            Me.columnDOW18 = New Global.System.Data.DataColumn("DOW18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW18)
            Me.columnSTIME18 = New Global.System.Data.DataColumn("STIME18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME18)
            Me.columnETIME18 = New Global.System.Data.DataColumn("ETIME18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME18)
            Me.columnRIYOTIME18 = New Global.System.Data.DataColumn("RIYOTIME18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME18)
            Me.columnSNGAI18 = New Global.System.Data.DataColumn("SNGAI18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI18)
            Me.columnSANTEI18 = New Global.System.Data.DataColumn("SANTEI18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI18)
            Me.columnSVC_CD18 = New Global.System.Data.DataColumn("SVC_CD18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD18)
            Me.columnSVC_NAME18 = New Global.System.Data.DataColumn("SVC_NAME18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME18)
            Me.columnNAIYO18 = New Global.System.Data.DataColumn("NAIYO18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO18)
            Me.columnSVC_TKY_NM18 = New Global.System.Data.DataColumn("SVC_TKY_NM18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM18)
            Me.columnNO19 = New Global.System.Data.DataColumn("NO19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO19)
            Me.columnDAY19 = New Global.System.Data.DataColumn("DAY19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY19)
            Me.columnDOW19 = New Global.System.Data.DataColumn("DOW19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW19)
            Me.columnSTIME19 = New Global.System.Data.DataColumn("STIME19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME19)
            Me.columnETIME19 = New Global.System.Data.DataColumn("ETIME19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME19)
            Me.columnRIYOTIME19 = New Global.System.Data.DataColumn("RIYOTIME19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME19)
            Me.columnSNGAI19 = New Global.System.Data.DataColumn("SNGAI19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI19)
            Me.columnSANTEI19 = New Global.System.Data.DataColumn("SANTEI19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI19)
            Me.columnSVC_CD19 = New Global.System.Data.DataColumn("SVC_CD19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD19)
            Me.columnSVC_NAME19 = New Global.System.Data.DataColumn("SVC_NAME19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME19)
            Me.columnNAIYO19 = New Global.System.Data.DataColumn("NAIYO19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO19)
            Me.columnSVC_TKY_NM19 = New Global.System.Data.DataColumn("SVC_TKY_NM19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM19)
            Me.columnNO20 = New Global.System.Data.DataColumn("NO20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO20)
            Me.columnDAY20 = New Global.System.Data.DataColumn("DAY20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY20)
            Me.columnDOW20 = New Global.System.Data.DataColumn("DOW20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOW20)
            Me.columnSTIME20 = New Global.System.Data.DataColumn("STIME20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIME20)
            Me.columnETIME20 = New Global.System.Data.DataColumn("ETIME20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIME20)
            Me.columnRIYOTIME20 = New Global.System.Data.DataColumn("RIYOTIME20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTIME20)
            Me.columnSNGAI20 = New Global.System.Data.DataColumn("SNGAI20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI20)
            Me.columnSANTEI20 = New Global.System.Data.DataColumn("SANTEI20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEI20)
            Me.columnSVC_CD20 = New Global.System.Data.DataColumn("SVC_CD20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_CD20)
            Me.columnSVC_NAME20 = New Global.System.Data.DataColumn("SVC_NAME20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_NAME20)
            Me.columnNAIYO20 = New Global.System.Data.DataColumn("NAIYO20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIYO20)
            Me.columnSVC_TKY_NM20 = New Global.System.Data.DataColumn("SVC_TKY_NM20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVC_TKY_NM20)
            Me.columnRIYOTOTAL = New Global.System.Data.DataColumn("RIYOTOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIYOTOTAL)
            Me.columnSNGAI_TOTAL = New Global.System.Data.DataColumn("SNGAI_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNGAI_TOTAL)
            Me.columnSANTEITOTAL = New Global.System.Data.DataColumn("SANTEITOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANTEITOTAL)
            Me.columnSMMT_SOGEI01 = New Global.System.Data.DataColumn("SMMT_SOGEI01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI01)
            Me.columnSMMT_SOGEI02 = New Global.System.Data.DataColumn("SMMT_SOGEI02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI02)
            Me.columnSMMT_SOGEI03 = New Global.System.Data.DataColumn("SMMT_SOGEI03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI03)
            Me.columnSMMT_SOGEI04 = New Global.System.Data.DataColumn("SMMT_SOGEI04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI04)
            Me.columnSMMT_SOGEI05 = New Global.System.Data.DataColumn("SMMT_SOGEI05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI05)
            Me.columnSMMT_SOGEI06 = New Global.System.Data.DataColumn("SMMT_SOGEI06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI06)
            Me.columnSMMT_SOGEI07 = New Global.System.Data.DataColumn("SMMT_SOGEI07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI07)
            Me.columnSMMT_SOGEI08 = New Global.System.Data.DataColumn("SMMT_SOGEI08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI08)
            Me.columnSMMT_SOGEI09 = New Global.System.Data.DataColumn("SMMT_SOGEI09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI09)
            Me.columnSMMT_SOGEI10 = New Global.System.Data.DataColumn("SMMT_SOGEI10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI10)
            Me.columnSMMT_SOGEI11 = New Global.System.Data.DataColumn("SMMT_SOGEI11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI11)
            Me.columnSMMT_SOGEI12 = New Global.System.Data.DataColumn("SMMT_SOGEI12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI12)
            Me.columnSMMT_SOGEI13 = New Global.System.Data.DataColumn("SMMT_SOGEI13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI13)
            Me.columnSMMT_SOGEI14 = New Global.System.Data.DataColumn("SMMT_SOGEI14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI14)
            Me.columnSMMT_SOGEI15 = New Global.System.Data.DataColumn("SMMT_SOGEI15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI15)
            Me.columnSMMT_SOGEI16 = New Global.System.Data.DataColumn("SMMT_SOGEI16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI16)
            Me.columnSMMT_SOGEI17 = New Global.System.Data.DataColumn("SMMT_SOGEI17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI17)
            Me.columnSMMT_SOGEI18 = New Global.System.Data.DataColumn("SMMT_SOGEI18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI18)
            Me.columnSMMT_SOGEI19 = New Global.System.Data.DataColumn("SMMT_SOGEI19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI19)
            Me.columnSMMT_SOGEI20 = New Global.System.Data.DataColumn("SMMT_SOGEI20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI20)
            Me.columnSMMT_TYOKYORI01 = New Global.System.Data.DataColumn("SMMT_TYOKYORI01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI01)
            Me.columnSMMT_TYOKYORI02 = New Global.System.Data.DataColumn("SMMT_TYOKYORI02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI02)
            Me.columnSMMT_TYOKYORI03 = New Global.System.Data.DataColumn("SMMT_TYOKYORI03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI03)
            Me.columnSMMT_TYOKYORI04 = New Global.System.Data.DataColumn("SMMT_TYOKYORI04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI04)
            Me.columnSMMT_TYOKYORI05 = New Global.System.Data.DataColumn("SMMT_TYOKYORI05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI05)
            Me.columnSMMT_TYOKYORI06 = New Global.System.Data.DataColumn("SMMT_TYOKYORI06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI06)
            Me.columnSMMT_TYOKYORI07 = New Global.System.Data.DataColumn("SMMT_TYOKYORI07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI07)
            Me.columnSMMT_TYOKYORI08 = New Global.System.Data.DataColumn("SMMT_TYOKYORI08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI08)
            Me.columnSMMT_TYOKYORI09 = New Global.System.Data.DataColumn("SMMT_TYOKYORI09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI09)
            Me.columnSMMT_TYOKYORI10 = New Global.System.Data.DataColumn("SMMT_TYOKYORI10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI10)
            Me.columnSMMT_TYOKYORI11 = New Global.System.Data.DataColumn("SMMT_TYOKYORI11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI11)
            Me.columnSMMT_TYOKYORI12 = New Global.System.Data.DataColumn("SMMT_TYOKYORI12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI12)
            Me.columnSMMT_TYOKYORI13 = New Global.System.Data.DataColumn("SMMT_TYOKYORI13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI13)
            Me.columnSMMT_TYOKYORI14 = New Global.System.Data.DataColumn("SMMT_TYOKYORI14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI14)
            Me.columnSMMT_TYOKYORI15 = New Global.System.Data.DataColumn("SMMT_TYOKYORI15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI15)
            Me.columnSMMT_TYOKYORI16 = New Global.System.Data.DataColumn("SMMT_TYOKYORI16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI16)
            Me.columnSMMT_TYOKYORI17 = New Global.System.Data.DataColumn("SMMT_TYOKYORI17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI17)
            Me.columnSMMT_TYOKYORI18 = New Global.System.Data.DataColumn("SMMT_TYOKYORI18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI18)
            Me.columnSMMT_TYOKYORI19 = New Global.System.Data.DataColumn("SMMT_TYOKYORI19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI19)
            Me.columnSMMT_TYOKYORI20 = New Global.System.Data.DataColumn("SMMT_TYOKYORI20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI20)
            Me.columnSMMT_SYOKUJI01 = New Global.System.Data.DataColumn("SMMT_SYOKUJI01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI01)
            Me.columnSMMT_SYOKUJI02 = New Global.System.Data.DataColumn("SMMT_SYOKUJI02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI02)
            Me.columnSMMT_SYOKUJI03 = New Global.System.Data.DataColumn("SMMT_SYOKUJI03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI03)
            Me.columnSMMT_SYOKUJI04 = New Global.System.Data.DataColumn("SMMT_SYOKUJI04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI04)
            Me.columnSMMT_SYOKUJI05 = New Global.System.Data.DataColumn("SMMT_SYOKUJI05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI05)
            Me.columnSMMT_SYOKUJI06 = New Global.System.Data.DataColumn("SMMT_SYOKUJI06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI06)
            Me.columnSMMT_SYOKUJI07 = New Global.System.Data.DataColumn("SMMT_SYOKUJI07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI07)
            Me.columnSMMT_SYOKUJI08 = New Global.System.Data.DataColumn("SMMT_SYOKUJI08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI08)
            Me.columnSMMT_SYOKUJI09 = New Global.System.Data.DataColumn("SMMT_SYOKUJI09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI09)
            Me.columnSMMT_SYOKUJI10 = New Global.System.Data.DataColumn("SMMT_SYOKUJI10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI10)
            Me.columnSMMT_SYOKUJI11 = New Global.System.Data.DataColumn("SMMT_SYOKUJI11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI11)
            Me.columnSMMT_SYOKUJI12 = New Global.System.Data.DataColumn("SMMT_SYOKUJI12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI12)
            Me.columnSMMT_SYOKUJI13 = New Global.System.Data.DataColumn("SMMT_SYOKUJI13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI13)
            Me.columnSMMT_SYOKUJI14 = New Global.System.Data.DataColumn("SMMT_SYOKUJI14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI14)
            Me.columnSMMT_SYOKUJI15 = New Global.System.Data.DataColumn("SMMT_SYOKUJI15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI15)
            Me.columnSMMT_SYOKUJI16 = New Global.System.Data.DataColumn("SMMT_SYOKUJI16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI16)
            Me.columnSMMT_SYOKUJI17 = New Global.System.Data.DataColumn("SMMT_SYOKUJI17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI17)
            Me.columnSMMT_SYOKUJI18 = New Global.System.Data.DataColumn("SMMT_SYOKUJI18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI18)
            Me.columnSMMT_SYOKUJI19 = New Global.System.Data.DataColumn("SMMT_SYOKUJI19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI19)
            Me.columnSMMT_SYOKUJI20 = New Global.System.Data.DataColumn("SMMT_SYOKUJI20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI20)
            Me.columnSMMT_JYUDO01 = New Global.System.Data.DataColumn("SMMT_JYUDO01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO01)
            Me.columnSMMT_JYUDO02 = New Global.System.Data.DataColumn("SMMT_JYUDO02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO02)
            Me.columnSMMT_JYUDO03 = New Global.System.Data.DataColumn("SMMT_JYUDO03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO03)
            Me.columnSMMT_JYUDO04 = New Global.System.Data.DataColumn("SMMT_JYUDO04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO04)
            Me.columnSMMT_JYUDO05 = New Global.System.Data.DataColumn("SMMT_JYUDO05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO05)
            Me.columnSMMT_JYUDO06 = New Global.System.Data.DataColumn("SMMT_JYUDO06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO06)
            Me.columnSMMT_JYUDO07 = New Global.System.Data.DataColumn("SMMT_JYUDO07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO07)
            Me.columnSMMT_JYUDO08 = New Global.System.Data.DataColumn("SMMT_JYUDO08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO08)
            Me.columnSMMT_JYUDO09 = New Global.System.Data.DataColumn("SMMT_JYUDO09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO09)
            Me.columnSMMT_JYUDO10 = New Global.System.Data.DataColumn("SMMT_JYUDO10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO10)
            Me.columnSMMT_JYUDO11 = New Global.System.Data.DataColumn("SMMT_JYUDO11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO11)
            Me.columnSMMT_JYUDO12 = New Global.System.Data.DataColumn("SMMT_JYUDO12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO12)
            Me.columnSMMT_JYUDO13 = New Global.System.Data.DataColumn("SMMT_JYUDO13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO13)
            Me.columnSMMT_JYUDO14 = New Global.System.Data.DataColumn("SMMT_JYUDO14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO14)
            Me.columnSMMT_JYUDO15 = New Global.System.Data.DataColumn("SMMT_JYUDO15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO15)
            Me.columnSMMT_JYUDO16 = New Global.System.Data.DataColumn("SMMT_JYUDO16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO16)
            Me.columnSMMT_JYUDO17 = New Global.System.Data.DataColumn("SMMT_JYUDO17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO17)
            Me.columnSMMT_JYUDO18 = New Global.System.Data.DataColumn("SMMT_JYUDO18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO18)
            Me.columnSMMT_JYUDO19 = New Global.System.Data.DataColumn("SMMT_JYUDO19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO19)
            Me.columnSMMT_JYUDO20 = New Global.System.Data.DataColumn("SMMT_JYUDO20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO20)
            Me.columnSMMT_NYUYOKU01 = New Global.System.Data.DataColumn("SMMT_NYUYOKU01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU01)
            Me.columnSMMT_NYUYOKU02 = New Global.System.Data.DataColumn("SMMT_NYUYOKU02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU02)
            Me.columnSMMT_NYUYOKU03 = New Global.System.Data.DataColumn("SMMT_NYUYOKU03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU03)
            Me.columnSMMT_NYUYOKU04 = New Global.System.Data.DataColumn("SMMT_NYUYOKU04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU04)
            Me.columnSMMT_NYUYOKU05 = New Global.System.Data.DataColumn("SMMT_NYUYOKU05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU05)
            Me.columnSMMT_NYUYOKU06 = New Global.System.Data.DataColumn("SMMT_NYUYOKU06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU06)
            Me.columnSMMT_NYUYOKU07 = New Global.System.Data.DataColumn("SMMT_NYUYOKU07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU07)
            Me.columnSMMT_NYUYOKU08 = New Global.System.Data.DataColumn("SMMT_NYUYOKU08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU08)
            Me.columnSMMT_NYUYOKU09 = New Global.System.Data.DataColumn("SMMT_NYUYOKU09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU09)
            Me.columnSMMT_NYUYOKU10 = New Global.System.Data.DataColumn("SMMT_NYUYOKU10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU10)
            Me.columnSMMT_NYUYOKU11 = New Global.System.Data.DataColumn("SMMT_NYUYOKU11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU11)
            Me.columnSMMT_NYUYOKU12 = New Global.System.Data.DataColumn("SMMT_NYUYOKU12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU12)
            Me.columnSMMT_NYUYOKU13 = New Global.System.Data.DataColumn("SMMT_NYUYOKU13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU13)
            Me.columnSMMT_NYUYOKU14 = New Global.System.Data.DataColumn("SMMT_NYUYOKU14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU14)
            Me.columnSMMT_NYUYOKU15 = New Global.System.Data.DataColumn("SMMT_NYUYOKU15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU15)
            Me.columnSMMT_NYUYOKU16 = New Global.System.Data.DataColumn("SMMT_NYUYOKU16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU16)
            Me.columnSMMT_NYUYOKU17 = New Global.System.Data.DataColumn("SMMT_NYUYOKU17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU17)
            Me.columnSMMT_NYUYOKU18 = New Global.System.Data.DataColumn("SMMT_NYUYOKU18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU18)
            Me.columnSMMT_NYUYOKU19 = New Global.System.Data.DataColumn("SMMT_NYUYOKU19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU19)
            Me.columnSMMT_NYUYOKU20 = New Global.System.Data.DataColumn("SMMT_NYUYOKU20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU20)
            Me.columnSMMT_IRYOCARE01 = New Global.System.Data.DataColumn("SMMT_IRYOCARE01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE01)
            Me.columnSMMT_IRYOCARE02 = New Global.System.Data.DataColumn("SMMT_IRYOCARE02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE02)
            Me.columnSMMT_IRYOCARE03 = New Global.System.Data.DataColumn("SMMT_IRYOCARE03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE03)
            Me.columnSMMT_IRYOCARE04 = New Global.System.Data.DataColumn("SMMT_IRYOCARE04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE04)
            Me.columnSMMT_IRYOCARE05 = New Global.System.Data.DataColumn("SMMT_IRYOCARE05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE05)
            Me.columnSMMT_IRYOCARE06 = New Global.System.Data.DataColumn("SMMT_IRYOCARE06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE06)
            Me.columnSMMT_IRYOCARE07 = New Global.System.Data.DataColumn("SMMT_IRYOCARE07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE07)
            Me.columnSMMT_IRYOCARE08 = New Global.System.Data.DataColumn("SMMT_IRYOCARE08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE08)
            Me.columnSMMT_IRYOCARE09 = New Global.System.Data.DataColumn("SMMT_IRYOCARE09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE09)
            Me.columnSMMT_IRYOCARE10 = New Global.System.Data.DataColumn("SMMT_IRYOCARE10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE10)
            Me.columnSMMT_IRYOCARE11 = New Global.System.Data.DataColumn("SMMT_IRYOCARE11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE11)
            Me.columnSMMT_IRYOCARE12 = New Global.System.Data.DataColumn("SMMT_IRYOCARE12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE12)
            Me.columnSMMT_IRYOCARE13 = New Global.System.Data.DataColumn("SMMT_IRYOCARE13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE13)
            Me.columnSMMT_IRYOCARE14 = New Global.System.Data.DataColumn("SMMT_IRYOCARE14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE14)
            Me.columnSMMT_IRYOCARE15 = New Global.System.Data.DataColumn("SMMT_IRYOCARE15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE15)
            Me.columnSMMT_IRYOCARE16 = New Global.System.Data.DataColumn("SMMT_IRYOCARE16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE16)
            Me.columnSMMT_IRYOCARE17 = New Global.System.Data.DataColumn("SMMT_IRYOCARE17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE17)
            Me.columnSMMT_IRYOCARE18 = New Global.System.Data.DataColumn("SMMT_IRYOCARE18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE18)
            Me.columnSMMT_IRYOCARE19 = New Global.System.Data.DataColumn("SMMT_IRYOCARE19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE19)
            Me.columnSMMT_IRYOCARE20 = New Global.System.Data.DataColumn("SMMT_IRYOCARE20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE20)
            Me.columnSMMT_SOGEI_TOTAL = New Global.System.Data.DataColumn("SMMT_SOGEI_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SOGEI_TOTAL)
            Me.columnSMMT_TYOKYORI_TOTAL = New Global.System.Data.DataColumn("SMMT_TYOKYORI_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_TYOKYORI_TOTAL)
            Me.columnSMMT_SYOKUJI_TOTAL = New Global.System.Data.DataColumn("SMMT_SYOKUJI_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_SYOKUJI_TOTAL)
            Me.columnSMMT_JYUDO_TOTAL = New Global.System.Data.DataColumn("SMMT_JYUDO_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_JYUDO_TOTAL)
            Me.columnSMMT_NYUYOKU_TOTAL = New Global.System.Data.DataColumn("SMMT_NYUYOKU_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_NYUYOKU_TOTAL)
            Me.columnSMMT_IRYOCARE_TOTAL = New Global.System.Data.DataColumn("SMMT_IRYOCARE_TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMMT_IRYOCARE_TOTAL)
            Me.columnNO02.Caption = "NO01"
            Me.columnDAY02.Caption = "DAY01"
            Me.columnDOW02.Caption = "DOW01"
            Me.columnSTIME02.Caption = "STIME01"
            Me.columnETIME02.Caption = "ETIME01"
            Me.columnRIYOTIME02.Caption = "RIYOTIME01"
            Me.columnSNGAI02.Caption = "SNGAI01"
            Me.columnSANTEI02.Caption = "SANTEI01"
            Me.columnSVC_CD02.Caption = "SVC_CD01"
            Me.columnSVC_NAME02.Caption = "SVC_NAME01"
            Me.columnNAIYO02.Caption = "BIKO01"
            Me.columnSVC_TKY_NM02.Caption = "SVC_TKY_NM01"
            Me.columnNO03.Caption = "NO01"
            Me.columnDAY03.Caption = "DAY01"
            Me.columnDOW03.Caption = "DOW01"
            Me.columnSTIME03.Caption = "STIME01"
            Me.columnETIME03.Caption = "ETIME01"
            Me.columnRIYOTIME03.Caption = "RIYOTIME01"
            Me.columnSNGAI03.Caption = "SNGAI01"
            Me.columnSANTEI03.Caption = "SANTEI01"
            Me.columnSVC_CD03.Caption = "SVC_CD01"
            Me.columnSVC_NAME03.Caption = "SVC_NAME01"
            Me.columnNAIYO03.Caption = "BIKO01"
            Me.columnSVC_TKY_NM03.Caption = "SVC_TKY_NM01"
            Me.columnNO04.Caption = "NO01"
            Me.columnDAY04.Caption = "DAY01"
            Me.columnDOW04.Caption = "DOW01"
            Me.columnSTIME04.Caption = "STIME01"
            Me.columnETIME04.Caption = "ETIME01"
            Me.columnRIYOTIME04.Caption = "RIYOTIME01"
            Me.columnSNGAI04.Caption = "SNGAI01"
            Me.columnSANTEI04.Caption = "SANTEI01"
            Me.columnSVC_CD04.Caption = "SVC_CD01"
            Me.columnSVC_NAME04.Caption = "SVC_NAME01"
            Me.columnNAIYO04.Caption = "BIKO01"
            Me.columnSVC_TKY_NM04.Caption = "SVC_TKY_NM01"
            Me.columnNO05.Caption = "NO01"
            Me.columnDAY05.Caption = "DAY01"
            Me.columnDOW05.Caption = "DOW01"
            Me.columnSTIME05.Caption = "STIME01"
            Me.columnETIME05.Caption = "ETIME01"
            Me.columnRIYOTIME05.Caption = "RIYOTIME01"
            Me.columnSNGAI05.Caption = "SNGAI01"
            Me.columnSANTEI05.Caption = "SANTEI01"
            Me.columnSVC_CD05.Caption = "SVC_CD01"
            Me.columnSVC_NAME05.Caption = "SVC_NAME01"
            Me.columnNAIYO05.Caption = "BIKO01"
            Me.columnSVC_TKY_NM05.Caption = "SVC_TKY_NM01"
            Me.columnNO06.Caption = "NO01"
            Me.columnDAY06.Caption = "DAY01"
            Me.columnDOW06.Caption = "DOW01"
            Me.columnSTIME06.Caption = "STIME01"
            Me.columnETIME06.Caption = "ETIME01"
            Me.columnRIYOTIME06.Caption = "RIYOTIME01"
            Me.columnSNGAI06.Caption = "SNGAI01"
            Me.columnSANTEI06.Caption = "SANTEI01"
            Me.columnSVC_CD06.Caption = "SVC_CD01"
            Me.columnSVC_NAME06.Caption = "SVC_NAME01"
            Me.columnNAIYO06.Caption = "BIKO01"
            Me.columnSVC_TKY_NM06.Caption = "SVC_TKY_NM01"
            Me.columnNO07.Caption = "NO01"
            Me.columnDAY07.Caption = "DAY01"
            Me.columnDOW07.Caption = "DOW01"
            Me.columnSTIME07.Caption = "STIME01"
            Me.columnETIME07.Caption = "ETIME01"
            Me.columnRIYOTIME07.Caption = "RIYOTIME01"
            Me.columnSNGAI07.Caption = "SNGAI01"
            Me.columnSANTEI07.Caption = "SANTEI01"
            Me.columnSVC_CD07.Caption = "SVC_CD01"
            Me.columnSVC_NAME07.Caption = "SVC_NAME01"
            Me.columnNAIYO07.Caption = "BIKO01"
            Me.columnSVC_TKY_NM07.Caption = "SVC_TKY_NM01"
            Me.columnNO08.Caption = "NO01"
            Me.columnDAY08.Caption = "DAY01"
            Me.columnDOW08.Caption = "DOW01"
            Me.columnSTIME08.Caption = "STIME01"
            Me.columnETIME08.Caption = "ETIME01"
            Me.columnRIYOTIME08.Caption = "RIYOTIME01"
            Me.columnSNGAI08.Caption = "SNGAI01"
            Me.columnSANTEI08.Caption = "SANTEI01"
            Me.columnSVC_CD08.Caption = "SVC_CD01"
            Me.columnSVC_NAME08.Caption = "SVC_NAME01"
            Me.columnNAIYO08.Caption = "BIKO01"
            Me.columnSVC_TKY_NM08.Caption = "SVC_TKY_NM01"
            Me.columnNO09.Caption = "NO01"
            Me.columnDOW09.Caption = "DOW01"
            Me.columnSTIME09.Caption = "STIME01"
            Me.columnETIME09.Caption = "ETIME01"
            Me.columnRIYOTIME09.Caption = "RIYOTIME01"
            Me.columnSNGAI09.Caption = "SNGAI01"
            Me.columnSANTEI09.Caption = "SANTEI01"
            Me.columnSVC_CD09.Caption = "SVC_CD01"
            Me.columnSVC_NAME09.Caption = "SVC_NAME01"
            Me.columnNAIYO09.Caption = "BIKO01"
            Me.columnSVC_TKY_NM09.Caption = "SVC_TKY_NM01"
            Me.columnNO10.Caption = "NO01"
            Me.columnDAY10.Caption = "DAY01"
            Me.columnDOW10.Caption = "DOW01"
            Me.columnSTIME10.Caption = "STIME01"
            Me.columnETIME10.Caption = "ETIME01"
            Me.columnRIYOTIME10.Caption = "RIYOTIME01"
            Me.columnSNGAI10.Caption = "SNGAI01"
            Me.columnSANTEI10.Caption = "SANTEI01"
            Me.columnSVC_CD10.Caption = "SVC_CD01"
            Me.columnSVC_NAME10.Caption = "SVC_NAME01"
            Me.columnNAIYO10.Caption = "BIKO01"
            Me.columnSVC_TKY_NM10.Caption = "SVC_TKY_NM01"
            Me.columnNO11.Caption = "NO01"
            Me.columnDOW11.Caption = "DOW01"
            Me.columnSTIME11.Caption = "STIME01"
            Me.columnETIME11.Caption = "ETIME01"
            Me.columnRIYOTIME11.Caption = "RIYOTIME01"
            Me.columnSNGAI11.Caption = "SNGAI01"
            Me.columnSANTEI11.Caption = "SANTEI01"
            Me.columnSVC_CD11.Caption = "SVC_CD01"
            Me.columnSVC_NAME11.Caption = "SVC_NAME01"
            Me.columnNAIYO11.Caption = "BIKO01"
            Me.columnSVC_TKY_NM11.Caption = "SVC_TKY_NM01"
            Me.columnNO12.Caption = "NO01"
            Me.columnDOW12.Caption = "DOW01"
            Me.columnSTIME12.Caption = "STIME01"
            Me.columnETIME12.Caption = "ETIME01"
            Me.columnRIYOTIME12.Caption = "RIYOTIME01"
            Me.columnSNGAI12.Caption = "SNGAI01"
            Me.columnSANTEI12.Caption = "SANTEI01"
            Me.columnSVC_CD12.Caption = "SVC_CD01"
            Me.columnSVC_NAME12.Caption = "SVC_NAME01"
            Me.columnNAIYO12.Caption = "BIKO01"
            Me.columnSVC_TKY_NM12.Caption = "SVC_TKY_NM01"
            Me.columnNO13.Caption = "NO01"
            Me.columnDOW13.Caption = "DOW01"
            Me.columnSTIME13.Caption = "STIME01"
            Me.columnETIME13.Caption = "ETIME01"
            Me.columnRIYOTIME13.Caption = "RIYOTIME01"
            Me.columnSNGAI13.Caption = "SNGAI01"
            Me.columnSANTEI13.Caption = "SANTEI01"
            Me.columnSVC_CD13.Caption = "SVC_CD01"
            Me.columnSVC_NAME13.Caption = "SVC_NAME01"
            Me.columnNAIYO13.Caption = "BIKO01"
            Me.columnSVC_TKY_NM13.Caption = "SVC_TKY_NM01"
            Me.columnNO14.Caption = "NO01"
            Me.columnDOW14.Caption = "DOW01"
            Me.columnSTIME14.Caption = "STIME01"
            Me.columnETIME14.Caption = "ETIME01"
            Me.columnRIYOTIME14.Caption = "RIYOTIME01"
            Me.columnSNGAI14.Caption = "SNGAI01"
            Me.columnSANTEI14.Caption = "SANTEI01"
            Me.columnSVC_CD14.Caption = "SVC_CD01"
            Me.columnSVC_NAME14.Caption = "SVC_NAME01"
            Me.columnNAIYO14.Caption = "BIKO01"
            Me.columnSVC_TKY_NM14.Caption = "SVC_TKY_NM01"
            Me.columnNO15.Caption = "NO01"
            Me.columnDOW15.Caption = "DOW01"
            Me.columnSTIME15.Caption = "STIME01"
            Me.columnETIME15.Caption = "ETIME01"
            Me.columnRIYOTIME15.Caption = "RIYOTIME01"
            Me.columnSNGAI15.Caption = "SNGAI01"
            Me.columnSANTEI15.Caption = "SANTEI01"
            Me.columnSVC_CD15.Caption = "SVC_CD01"
            Me.columnSVC_NAME15.Caption = "SVC_NAME01"
            Me.columnNAIYO15.Caption = "BIKO01"
            Me.columnSVC_TKY_NM15.Caption = "SVC_TKY_NM01"
            Me.columnNO16.Caption = "NO01"
            Me.columnDOW16.Caption = "DOW01"
            Me.columnSTIME16.Caption = "STIME01"
            Me.columnETIME16.Caption = "ETIME01"
            Me.columnRIYOTIME16.Caption = "RIYOTIME01"
            Me.columnSNGAI16.Caption = "SNGAI01"
            Me.columnSANTEI16.Caption = "SANTEI01"
            Me.columnSVC_CD16.Caption = "SVC_CD01"
            Me.columnSVC_NAME16.Caption = "SVC_NAME01"
            Me.columnNAIYO16.Caption = "BIKO01"
            Me.columnSVC_TKY_NM16.Caption = "SVC_TKY_NM01"
            Me.columnNO17.Caption = "NO01"
            Me.columnDOW17.Caption = "DOW01"
            Me.columnSTIME17.Caption = "STIME01"
            Me.columnETIME17.Caption = "ETIME01"
            Me.columnRIYOTIME17.Caption = "RIYOTIME01"
            Me.columnSNGAI17.Caption = "SNGAI01"
            Me.columnSANTEI17.Caption = "SANTEI01"
            Me.columnSVC_CD17.Caption = "SVC_CD01"
            Me.columnSVC_NAME17.Caption = "SVC_NAME01"
            Me.columnNAIYO17.Caption = "BIKO01"
            Me.columnSVC_TKY_NM17.Caption = "SVC_TKY_NM01"
            Me.columnNO18.Caption = "NO01"
            Me.columnDOW18.Caption = "DOW01"
            Me.columnSTIME18.Caption = "STIME01"
            Me.columnETIME18.Caption = "ETIME01"
            Me.columnRIYOTIME18.Caption = "RIYOTIME01"
            Me.columnSNGAI18.Caption = "SNGAI01"
            Me.columnSANTEI18.Caption = "SANTEI01"
            Me.columnSVC_CD18.Caption = "SVC_CD01"
            Me.columnSVC_NAME18.Caption = "SVC_NAME01"
            Me.columnNAIYO18.Caption = "BIKO01"
            Me.columnSVC_TKY_NM18.Caption = "SVC_TKY_NM01"
            Me.columnNO19.Caption = "NO01"
            Me.columnDOW19.Caption = "DOW01"
            Me.columnSTIME19.Caption = "STIME01"
            Me.columnETIME19.Caption = "ETIME01"
            Me.columnRIYOTIME19.Caption = "RIYOTIME01"
            Me.columnSNGAI19.Caption = "SNGAI01"
            Me.columnSANTEI19.Caption = "SANTEI01"
            Me.columnSVC_CD19.Caption = "SVC_CD01"
            Me.columnSVC_NAME19.Caption = "SVC_NAME01"
            Me.columnNAIYO19.Caption = "BIKO01"
            Me.columnSVC_TKY_NM19.Caption = "SVC_TKY_NM01"
            Me.columnNO20.Caption = "NO01"
            Me.columnDOW20.Caption = "DOW01"
            Me.columnSTIME20.Caption = "STIME01"
            Me.columnETIME20.Caption = "ETIME01"
            Me.columnRIYOTIME20.Caption = "RIYOTIME01"
            Me.columnSNGAI20.Caption = "SNGAI01"
            Me.columnSANTEI20.Caption = "SANTEI01"
            Me.columnSVC_CD20.Caption = "SVC_CD01"
            Me.columnSVC_NAME20.Caption = "SVC_NAME01"
            Me.columnNAIYO20.Caption = "BIKO01"
            Me.columnSVC_TKY_NM20.Caption = "SVC_TKY_NM01"
            Me.columnSMMT_SOGEI01.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI02.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI03.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI04.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI05.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI06.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI07.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI08.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI09.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI10.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI11.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI12.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI13.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI14.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SOGEI15.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI16.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI17.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI18.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI19.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SOGEI20.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI01.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI02.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI03.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI04.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI05.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI06.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI07.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI08.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI09.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI10.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI11.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI12.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI13.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_TYOKYORI14.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI15.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI16.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI17.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI18.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI19.Caption = "SMMT_K_SOGEI20"
            Me.columnSMMT_TYOKYORI20.Caption = "SMMT_TYOKYORI20aa"
            Me.columnSMMT_SYOKUJI01.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI02.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI03.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI04.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI05.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI06.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI07.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI08.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI09.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI10.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI11.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI12.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI13.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_SYOKUJI14.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI15.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI16.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI17.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI18.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI19.Caption = "SMMT_K_SOGEI20"
            Me.columnSMMT_SYOKUJI20.Caption = "SMMT_TYOKYORI20"
            Me.columnSMMT_JYUDO01.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO02.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO03.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO04.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO05.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO06.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO07.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO08.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO09.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO10.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO11.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO12.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO13.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_JYUDO14.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO15.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO16.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO17.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO18.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO19.Caption = "SMMT_K_SOGEI20"
            Me.columnSMMT_JYUDO20.Caption = "SMMT_TYOKYORI20"
            Me.columnSMMT_NYUYOKU01.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU02.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU03.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU04.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU05.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU06.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU07.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU08.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU09.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU10.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU11.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU12.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU13.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_NYUYOKU14.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU15.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU16.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU17.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU18.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_NYUYOKU19.Caption = "SMMT_K_SOGEI20"
            Me.columnSMMT_NYUYOKU20.Caption = "SMMT_TYOKYORI20"
            Me.columnSMMT_IRYOCARE01.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE02.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE03.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE04.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE05.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE06.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE07.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE08.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE09.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE10.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE11.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE12.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE13.Caption = "SMMT_K_SOGEI01"
            Me.columnSMMT_IRYOCARE14.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE15.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE16.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE17.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE18.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_IRYOCARE19.Caption = "SMMT_K_SOGEI20"
            Me.columnSMMT_IRYOCARE20.Caption = "SMMT_TYOKYORI20"
            Me.columnSMMT_SOGEI_TOTAL.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_TYOKYORI_TOTAL.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_SYOKUJI_TOTAL.Caption = "SMMT_K_SOGEI02"
            Me.columnSMMT_JYUDO_TOTAL.Caption = "SMMT_K_SOGEI20"
            Me.columnSMMT_NYUYOKU_TOTAL.Caption = "SMMT_TYOKYORI20"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewdtRep02Row() As dtRep02Row
            Return CType(Me.NewRow,dtRep02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRep02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRep02Row)
        End Function
        
    End Class
    
End Class
