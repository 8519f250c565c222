Option Strict Off
Option Explicit On

Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRep01DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRep01Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewdtRep01Row() As dtRep01Row
            Return CType(Me.NewRow,dtRep01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRep01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRep01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRep01RowChangedEvent) Is Nothing) Then
                RaiseEvent dtRep01RowChanged(Me, New dtRep01RowChangeEvent(CType(e.Row,dtRep01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRep01RowChangingEvent) Is Nothing) Then
                RaiseEvent dtRep01RowChanging(Me, New dtRep01RowChangeEvent(CType(e.Row,dtRep01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRep01RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRep01RowDeleted(Me, New dtRep01RowChangeEvent(CType(e.Row,dtRep01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRep01RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRep01RowDeleting(Me, New dtRep01RowChangeEvent(CType(e.Row,dtRep01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovedtRep01Row(ByVal row As dtRep01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As G082_DataSet = New G082_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtRep01DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRep02DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRep02Row)
        
        Private columnSVCYM As Global.System.Data.DataColumn
        
        Private columnOFFICENO As Global.System.Data.DataColumn
        
        Private columnOFFICENAME As Global.System.Data.DataColumn
        
        Private columnCITYNO As Global.System.Data.DataColumn
        
        Private columnCITYNAME As Global.System.Data.DataColumn
        
        Private columnJKSYNO As Global.System.Data.DataColumn
        
        Private columnJKSYKANA As Global.System.Data.DataColumn
        
        Private columnJIDOKANA As Global.System.Data.DataColumn
        
        Private columnNO01 As Global.System.Data.DataColumn
        
        Private columnDAY01 As Global.System.Data.DataColumn
        
        Private columnDOW01 As Global.System.Data.DataColumn
        
        Private columnSTIME01 As Global.System.Data.DataColumn
        
        Private columnETIME01 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME01 As Global.System.Data.DataColumn
        
        Private columnSNGAI01 As Global.System.Data.DataColumn
        
        Private columnSANTEI01 As Global.System.Data.DataColumn
        
        Private columnSVC_CD01 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME01 As Global.System.Data.DataColumn
        
        Private columnNAIYO01 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM01 As Global.System.Data.DataColumn
        
        Private columnNO02 As Global.System.Data.DataColumn
        
        Private columnDAY02 As Global.System.Data.DataColumn
        
        Private columnDOW02 As Global.System.Data.DataColumn
        
        Private columnSTIME02 As Global.System.Data.DataColumn
        
        Private columnETIME02 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME02 As Global.System.Data.DataColumn
        
        Private columnSNGAI02 As Global.System.Data.DataColumn
        
        Private columnSANTEI02 As Global.System.Data.DataColumn
        
        Private columnSVC_CD02 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME02 As Global.System.Data.DataColumn
        
        Private columnNAIYO02 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM02 As Global.System.Data.DataColumn
        
        Private columnNO03 As Global.System.Data.DataColumn
        
        Private columnDAY03 As Global.System.Data.DataColumn
        
        Private columnDOW03 As Global.System.Data.DataColumn
        
        Private columnSTIME03 As Global.System.Data.DataColumn
        
        Private columnETIME03 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME03 As Global.System.Data.DataColumn
        
        Private columnSNGAI03 As Global.System.Data.DataColumn
        
        Private columnSANTEI03 As Global.System.Data.DataColumn
        
        Private columnSVC_CD03 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME03 As Global.System.Data.DataColumn
        
        Private columnNAIYO03 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM03 As Global.System.Data.DataColumn
        
        Private columnNO04 As Global.System.Data.DataColumn
        
        Private columnDAY04 As Global.System.Data.DataColumn
        
        Private columnDOW04 As Global.System.Data.DataColumn
        
        Private columnSTIME04 As Global.System.Data.DataColumn
        
        Private columnETIME04 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME04 As Global.System.Data.DataColumn
        
        Private columnSNGAI04 As Global.System.Data.DataColumn
        
        Private columnSANTEI04 As Global.System.Data.DataColumn
        
        Private columnSVC_CD04 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME04 As Global.System.Data.DataColumn
        
        Private columnNAIYO04 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM04 As Global.System.Data.DataColumn
        
        Private columnNO05 As Global.System.Data.DataColumn
        
        Private columnDAY05 As Global.System.Data.DataColumn
        
        Private columnDOW05 As Global.System.Data.DataColumn
        
        Private columnSTIME05 As Global.System.Data.DataColumn
        
        Private columnETIME05 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME05 As Global.System.Data.DataColumn
        
        Private columnSNGAI05 As Global.System.Data.DataColumn
        
        Private columnSANTEI05 As Global.System.Data.DataColumn
        
        Private columnSVC_CD05 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME05 As Global.System.Data.DataColumn
        
        Private columnNAIYO05 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM05 As Global.System.Data.DataColumn
        
        Private columnNO06 As Global.System.Data.DataColumn
        
        Private columnDAY06 As Global.System.Data.DataColumn
        
        Private columnDOW06 As Global.System.Data.DataColumn
        
        Private columnSTIME06 As Global.System.Data.DataColumn
        
        Private columnETIME06 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME06 As Global.System.Data.DataColumn
        
        Private columnSNGAI06 As Global.System.Data.DataColumn
        
        Private columnSANTEI06 As Global.System.Data.DataColumn
        
        Private columnSVC_CD06 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME06 As Global.System.Data.DataColumn
        
        Private columnNAIYO06 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM06 As Global.System.Data.DataColumn
        
        Private columnNO07 As Global.System.Data.DataColumn
        
        Private columnDAY07 As Global.System.Data.DataColumn
        
        Private columnDOW07 As Global.System.Data.DataColumn
        
        Private columnSTIME07 As Global.System.Data.DataColumn
        
        Private columnETIME07 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME07 As Global.System.Data.DataColumn
        
        Private columnSNGAI07 As Global.System.Data.DataColumn
        
        Private columnSANTEI07 As Global.System.Data.DataColumn
        
        Private columnSVC_CD07 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME07 As Global.System.Data.DataColumn
        
        Private columnNAIYO07 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM07 As Global.System.Data.DataColumn
        
        Private columnNO08 As Global.System.Data.DataColumn
        
        Private columnDAY08 As Global.System.Data.DataColumn
        
        Private columnDOW08 As Global.System.Data.DataColumn
        
        Private columnSTIME08 As Global.System.Data.DataColumn
        
        Private columnETIME08 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME08 As Global.System.Data.DataColumn
        
        Private columnSNGAI08 As Global.System.Data.DataColumn
        
        Private columnSANTEI08 As Global.System.Data.DataColumn
        
        Private columnSVC_CD08 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME08 As Global.System.Data.DataColumn
        
        Private columnNAIYO08 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM08 As Global.System.Data.DataColumn
        
        Private columnNO09 As Global.System.Data.DataColumn
        
        Private columnDAY09 As Global.System.Data.DataColumn
        
        Private columnDOW09 As Global.System.Data.DataColumn
        
        Private columnSTIME09 As Global.System.Data.DataColumn
        
        Private columnETIME09 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME09 As Global.System.Data.DataColumn
        
        Private columnSNGAI09 As Global.System.Data.DataColumn
        
        Private columnSANTEI09 As Global.System.Data.DataColumn
        
        Private columnSVC_CD09 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME09 As Global.System.Data.DataColumn
        
        Private columnNAIYO09 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM09 As Global.System.Data.DataColumn
        
        Private columnNO10 As Global.System.Data.DataColumn
        
        Private columnDAY10 As Global.System.Data.DataColumn
        
        Private columnDOW10 As Global.System.Data.DataColumn
        
        Private columnSTIME10 As Global.System.Data.DataColumn
        
        Private columnETIME10 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME10 As Global.System.Data.DataColumn
        
        Private columnSNGAI10 As Global.System.Data.DataColumn
        
        Private columnSANTEI10 As Global.System.Data.DataColumn
        
        Private columnSVC_CD10 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME10 As Global.System.Data.DataColumn
        
        Private columnNAIYO10 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM10 As Global.System.Data.DataColumn
        
        Private columnNO11 As Global.System.Data.DataColumn
        
        Private columnDAY11 As Global.System.Data.DataColumn
        
        Private columnDOW11 As Global.System.Data.DataColumn
        
        Private columnSTIME11 As Global.System.Data.DataColumn
        
        Private columnETIME11 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME11 As Global.System.Data.DataColumn
        
        Private columnSNGAI11 As Global.System.Data.DataColumn
        
        Private columnSANTEI11 As Global.System.Data.DataColumn
        
        Private columnSVC_CD11 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME11 As Global.System.Data.DataColumn
        
        Private columnNAIYO11 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM11 As Global.System.Data.DataColumn
        
        Private columnNO12 As Global.System.Data.DataColumn
        
        Private columnDAY12 As Global.System.Data.DataColumn
        
        Private columnDOW12 As Global.System.Data.DataColumn
        
        Private columnSTIME12 As Global.System.Data.DataColumn
        
        Private columnETIME12 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME12 As Global.System.Data.DataColumn
        
        Private columnSNGAI12 As Global.System.Data.DataColumn
        
        Private columnSANTEI12 As Global.System.Data.DataColumn
        
        Private columnSVC_CD12 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME12 As Global.System.Data.DataColumn
        
        Private columnNAIYO12 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM12 As Global.System.Data.DataColumn
        
        Private columnNO13 As Global.System.Data.DataColumn
        
        Private columnDAY13 As Global.System.Data.DataColumn
        
        Private columnDOW13 As Global.System.Data.DataColumn
        
        Private columnSTIME13 As Global.System.Data.DataColumn
        
        Private columnETIME13 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME13 As Global.System.Data.DataColumn
        
        Private columnSNGAI13 As Global.System.Data.DataColumn
        
        Private columnSANTEI13 As Global.System.Data.DataColumn
        
        Private columnSVC_CD13 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME13 As Global.System.Data.DataColumn
        
        Private columnNAIYO13 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM13 As Global.System.Data.DataColumn
        
        Private columnNO14 As Global.System.Data.DataColumn
        
        Private columnDAY14 As Global.System.Data.DataColumn
        
        Private columnDOW14 As Global.System.Data.DataColumn
        
        Private columnSTIME14 As Global.System.Data.DataColumn
        
        Private columnETIME14 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME14 As Global.System.Data.DataColumn
        
        Private columnSNGAI14 As Global.System.Data.DataColumn
        
        Private columnSANTEI14 As Global.System.Data.DataColumn
        
        Private columnSVC_CD14 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME14 As Global.System.Data.DataColumn
        
        Private columnNAIYO14 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM14 As Global.System.Data.DataColumn
        
        Private columnNO15 As Global.System.Data.DataColumn
        
        Private columnDAY15 As Global.System.Data.DataColumn
        
        Private columnDOW15 As Global.System.Data.DataColumn
        
        Private columnSTIME15 As Global.System.Data.DataColumn
        
        Private columnETIME15 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME15 As Global.System.Data.DataColumn
        
        Private columnSNGAI15 As Global.System.Data.DataColumn
        
        Private columnSANTEI15 As Global.System.Data.DataColumn
        
        Private columnSVC_CD15 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME15 As Global.System.Data.DataColumn
        
        Private columnNAIYO15 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM15 As Global.System.Data.DataColumn
        
        Private columnNO16 As Global.System.Data.DataColumn
        
        Private columnDAY16 As Global.System.Data.DataColumn
        
        Private columnDOW16 As Global.System.Data.DataColumn
        
        Private columnSTIME16 As Global.System.Data.DataColumn
        
        Private columnETIME16 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME16 As Global.System.Data.DataColumn
        
        Private columnSNGAI16 As Global.System.Data.DataColumn
        
        Private columnSANTEI16 As Global.System.Data.DataColumn
        
        Private columnSVC_CD16 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME16 As Global.System.Data.DataColumn
        
        Private columnNAIYO16 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM16 As Global.System.Data.DataColumn
        
        Private columnNO17 As Global.System.Data.DataColumn
        
        Private columnDAY17 As Global.System.Data.DataColumn
        
        Private columnDOW17 As Global.System.Data.DataColumn
        
        Private columnSTIME17 As Global.System.Data.DataColumn
        
        Private columnETIME17 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME17 As Global.System.Data.DataColumn
        
        Private columnSNGAI17 As Global.System.Data.DataColumn
        
        Private columnSANTEI17 As Global.System.Data.DataColumn
        
        Private columnSVC_CD17 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME17 As Global.System.Data.DataColumn
        
        Private columnNAIYO17 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM17 As Global.System.Data.DataColumn
        
        Private columnNO18 As Global.System.Data.DataColumn
        
        Private columnDAY18 As Global.System.Data.DataColumn
        
        Private columnDOW18 As Global.System.Data.DataColumn
        
        Private columnSTIME18 As Global.System.Data.DataColumn
        
        Private columnETIME18 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME18 As Global.System.Data.DataColumn
        
        Private columnSNGAI18 As Global.System.Data.DataColumn
        
        Private columnSANTEI18 As Global.System.Data.DataColumn
        
        Private columnSVC_CD18 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME18 As Global.System.Data.DataColumn
        
        Private columnNAIYO18 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM18 As Global.System.Data.DataColumn
        
        Private columnNO19 As Global.System.Data.DataColumn
        
        Private columnDAY19 As Global.System.Data.DataColumn
        
        Private columnDOW19 As Global.System.Data.DataColumn
        
        Private columnSTIME19 As Global.System.Data.DataColumn
        
        Private columnETIME19 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME19 As Global.System.Data.DataColumn
        
        Private columnSNGAI19 As Global.System.Data.DataColumn
        
        Private columnSANTEI19 As Global.System.Data.DataColumn
        
        Private columnSVC_CD19 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME19 As Global.System.Data.DataColumn
        
        Private columnNAIYO19 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM19 As Global.System.Data.DataColumn
        
        Private columnNO20 As Global.System.Data.DataColumn
        
        Private columnDAY20 As Global.System.Data.DataColumn
        
        Private columnDOW20 As Global.System.Data.DataColumn
        
        Private columnSTIME20 As Global.System.Data.DataColumn
        
        Private columnETIME20 As Global.System.Data.DataColumn
        
        Private columnRIYOTIME20 As Global.System.Data.DataColumn
        
        Private columnSNGAI20 As Global.System.Data.DataColumn
        
        Private columnSANTEI20 As Global.System.Data.DataColumn
        
        Private columnSVC_CD20 As Global.System.Data.DataColumn
        
        Private columnSVC_NAME20 As Global.System.Data.DataColumn
        
        Private columnNAIYO20 As Global.System.Data.DataColumn
        
        Private columnSVC_TKY_NM20 As Global.System.Data.DataColumn
        
        Private columnRIYOTOTAL As Global.System.Data.DataColumn
        
        Private columnSNGAI_TOTAL As Global.System.Data.DataColumn
        
        Private columnSANTEITOTAL As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI01 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI02 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI03 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI04 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI05 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI06 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI07 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI08 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI09 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI10 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI11 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI12 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI13 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI14 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI15 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI16 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI17 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI18 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI19 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI20 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI01 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI02 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI03 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI04 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI05 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI06 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI07 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI08 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI09 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI10 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI11 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI12 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI13 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI14 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI15 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI16 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI17 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI18 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI19 As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI20 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI01 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI02 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI03 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI04 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI05 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI06 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI07 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI08 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI09 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI10 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI11 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI12 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI13 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI14 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI15 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI16 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI17 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI18 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI19 As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI20 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO01 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO02 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO03 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO04 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO05 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO06 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO07 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO08 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO09 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO10 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO11 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO12 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO13 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO14 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO15 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO16 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO17 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO18 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO19 As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO20 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU01 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU02 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU03 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU04 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU05 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU06 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU07 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU08 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU09 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU10 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU11 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU12 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU13 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU14 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU15 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU16 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU17 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU18 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU19 As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU20 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE01 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE02 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE03 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE04 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE05 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE06 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE07 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE08 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE09 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE10 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE11 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE12 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE13 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE14 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE15 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE16 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE17 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE18 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE19 As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE20 As Global.System.Data.DataColumn
        
        Private columnSMMT_SOGEI_TOTAL As Global.System.Data.DataColumn
        
        Private columnSMMT_TYOKYORI_TOTAL As Global.System.Data.DataColumn
        
        Private columnSMMT_SYOKUJI_TOTAL As Global.System.Data.DataColumn
        
        Private columnSMMT_JYUDO_TOTAL As Global.System.Data.DataColumn
        
        Private columnSMMT_NYUYOKU_TOTAL As Global.System.Data.DataColumn
        
        Private columnSMMT_IRYOCARE_TOTAL As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep02RowChanging As dtRep02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep02RowChanged As dtRep02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep02RowDeleting As dtRep02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep02RowDeleted As dtRep02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRep02"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DAY20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOW20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOW20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STIME20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIME20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ETIME20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnETIME20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTIME20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTIME20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEI20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEI20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_CD20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_CD20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_NAME20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_NAME20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAIYO20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAIYO20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVC_TKY_NM20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVC_TKY_NM20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIYOTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIYOTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNGAI_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNGAI_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SANTEITOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANTEITOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SOGEI20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SOGEI20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_IRYOCARE01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_IRYOCARE01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_IRYOCARE02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_IRYOCARE02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_IRYOCARE03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_IRYOCARE03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_IRYOCARE04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_IRYOCARE04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_IRYOCARE05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_IRYOCARE05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_TYOKYORI_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_TYOKYORI_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_SYOKUJI_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_SYOKUJI_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_JYUDO_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_JYUDO_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_NYUYOKU_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_NYUYOKU_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMMT_IRYOCARE_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMMT_IRYOCARE_TOTAL
            End Get
        End Property
        
    End Class
    
End Class
