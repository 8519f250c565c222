Option Compare Text

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("G082_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class G082_DataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledtRep01 As dtRep01DataTable
    
    Private tabledtRep02 As dtRep02DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtRep01")) Is Nothing) Then
                MyBase.Tables.Add(New dtRep01DataTable(ds.Tables("dtRep01")))
            End If
            If (Not (ds.Tables("dtRep02")) Is Nothing) Then
                MyBase.Tables.Add(New dtRep02DataTable(ds.Tables("dtRep02")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRep01() As dtRep01DataTable
        Get
            Return Me.tabledtRep01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRep02() As dtRep02DataTable
        Get
            Return Me.tabledtRep02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As G082_DataSet = CType(MyBase.Clone,G082_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtRep01")) Is Nothing) Then
                MyBase.Tables.Add(New dtRep01DataTable(ds.Tables("dtRep01")))
            End If
            If (Not (ds.Tables("dtRep02")) Is Nothing) Then
                MyBase.Tables.Add(New dtRep02DataTable(ds.Tables("dtRep02")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtRep01 = CType(MyBase.Tables("dtRep01"),dtRep01DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRep01) Is Nothing) Then
                Me.tabledtRep01.InitVars
            End If
        End If
        Me.tabledtRep02 = CType(MyBase.Tables("dtRep02"),dtRep02DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRep02) Is Nothing) Then
                Me.tabledtRep02.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "G082_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/G082_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtRep01 = New dtRep01DataTable()
        MyBase.Tables.Add(Me.tabledtRep01)
        Me.tabledtRep02 = New dtRep02DataTable()
        MyBase.Tables.Add(Me.tabledtRep02)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedtRep01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedtRep02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As G082_DataSet = New G082_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRep01DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtRep01Row)
        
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
        
        Private columnOSK_GO_PP01 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP02 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP03 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP04 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP05 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP06 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP07 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP08 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP09 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP10 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP11 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP12 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP13 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP14 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP15 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP16 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP17 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP18 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP19 As Global.System.Data.DataColumn
        
        Private columnOSK_GO_PP20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRep01"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SVCYMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVCYM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OFFICENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OFFICENAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICENAME
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep01RowChanging As dtRep01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep01RowChanged As dtRep01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep01RowDeleting As dtRep01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dtRep01RowDeleted As dtRep01RowChangeEventHandler
        
    End Class
    
End Class
