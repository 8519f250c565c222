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
        
    End Class
    
End Class
