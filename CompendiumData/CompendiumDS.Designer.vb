Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CompendiumDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CompendiumDS
    Inherits Global.System.Data.DataSet
    
    Private tableCompendiumEntries As CompendiumEntriesDataTable
    
    Private tableDeadlines As DeadlinesDataTable
    
    Private tableRef_Gears As Ref_GearsDataTable
    
    Private tableRef_GSA As Ref_GSADataTable
    
    Private tableRef_ItemCategories As Ref_ItemCategoriesDataTable
    
    Private tableRef_ItemType As Ref_ItemTypeDataTable
    
    Private tableTblCriteria As TblCriteriaDataTable
    
    Private tableTblCriteriaFields As TblCriteriaFieldsDataTable
    
    Private tableTblCriteriaYears As TblCriteriaYearsDataTable
    
    Private relationCompendiumEntriesDeadlines As Global.System.Data.DataRelation
    
    Private relationCompendiumEntries_Ref_ItemCategories As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CompendiumEntries")) Is Nothing) Then
                MyBase.Tables.Add(New CompendiumEntriesDataTable(ds.Tables("CompendiumEntries")))
            End If
            If (Not (ds.Tables("Deadlines")) Is Nothing) Then
                MyBase.Tables.Add(New DeadlinesDataTable(ds.Tables("Deadlines")))
            End If
            If (Not (ds.Tables("Ref_Gears")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_GearsDataTable(ds.Tables("Ref_Gears")))
            End If
            If (Not (ds.Tables("Ref_GSA")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_GSADataTable(ds.Tables("Ref_GSA")))
            End If
            If (Not (ds.Tables("Ref_ItemCategories")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_ItemCategoriesDataTable(ds.Tables("Ref_ItemCategories")))
            End If
            If (Not (ds.Tables("Ref_ItemType")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_ItemTypeDataTable(ds.Tables("Ref_ItemType")))
            End If
            If (Not (ds.Tables("TblCriteria")) Is Nothing) Then
                MyBase.Tables.Add(New TblCriteriaDataTable(ds.Tables("TblCriteria")))
            End If
            If (Not (ds.Tables("TblCriteriaFields")) Is Nothing) Then
                MyBase.Tables.Add(New TblCriteriaFieldsDataTable(ds.Tables("TblCriteriaFields")))
            End If
            If (Not (ds.Tables("TblCriteriaYears")) Is Nothing) Then
                MyBase.Tables.Add(New TblCriteriaYearsDataTable(ds.Tables("TblCriteriaYears")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompendiumEntries() As CompendiumEntriesDataTable
        Get
            Return Me.tableCompendiumEntries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Deadlines() As DeadlinesDataTable
        Get
            Return Me.tableDeadlines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ref_Gears() As Ref_GearsDataTable
        Get
            Return Me.tableRef_Gears
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ref_GSA() As Ref_GSADataTable
        Get
            Return Me.tableRef_GSA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ref_ItemCategories() As Ref_ItemCategoriesDataTable
        Get
            Return Me.tableRef_ItemCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ref_ItemType() As Ref_ItemTypeDataTable
        Get
            Return Me.tableRef_ItemType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCriteria() As TblCriteriaDataTable
        Get
            Return Me.tableTblCriteria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCriteriaFields() As TblCriteriaFieldsDataTable
        Get
            Return Me.tableTblCriteriaFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCriteriaYears() As TblCriteriaYearsDataTable
        Get
            Return Me.tableTblCriteriaYears
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CompendiumDS = CType(MyBase.Clone,CompendiumDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("CompendiumEntries")) Is Nothing) Then
                MyBase.Tables.Add(New CompendiumEntriesDataTable(ds.Tables("CompendiumEntries")))
            End If
            If (Not (ds.Tables("Deadlines")) Is Nothing) Then
                MyBase.Tables.Add(New DeadlinesDataTable(ds.Tables("Deadlines")))
            End If
            If (Not (ds.Tables("Ref_Gears")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_GearsDataTable(ds.Tables("Ref_Gears")))
            End If
            If (Not (ds.Tables("Ref_GSA")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_GSADataTable(ds.Tables("Ref_GSA")))
            End If
            If (Not (ds.Tables("Ref_ItemCategories")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_ItemCategoriesDataTable(ds.Tables("Ref_ItemCategories")))
            End If
            If (Not (ds.Tables("Ref_ItemType")) Is Nothing) Then
                MyBase.Tables.Add(New Ref_ItemTypeDataTable(ds.Tables("Ref_ItemType")))
            End If
            If (Not (ds.Tables("TblCriteria")) Is Nothing) Then
                MyBase.Tables.Add(New TblCriteriaDataTable(ds.Tables("TblCriteria")))
            End If
            If (Not (ds.Tables("TblCriteriaFields")) Is Nothing) Then
                MyBase.Tables.Add(New TblCriteriaFieldsDataTable(ds.Tables("TblCriteriaFields")))
            End If
            If (Not (ds.Tables("TblCriteriaYears")) Is Nothing) Then
                MyBase.Tables.Add(New TblCriteriaYearsDataTable(ds.Tables("TblCriteriaYears")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCompendiumEntries = CType(MyBase.Tables("CompendiumEntries"),CompendiumEntriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompendiumEntries) Is Nothing) Then
                Me.tableCompendiumEntries.InitVars
            End If
        End If
        Me.tableDeadlines = CType(MyBase.Tables("Deadlines"),DeadlinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeadlines) Is Nothing) Then
                Me.tableDeadlines.InitVars
            End If
        End If
        Me.tableRef_Gears = CType(MyBase.Tables("Ref_Gears"),Ref_GearsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRef_Gears) Is Nothing) Then
                Me.tableRef_Gears.InitVars
            End If
        End If
        Me.tableRef_GSA = CType(MyBase.Tables("Ref_GSA"),Ref_GSADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRef_GSA) Is Nothing) Then
                Me.tableRef_GSA.InitVars
            End If
        End If
        Me.tableRef_ItemCategories = CType(MyBase.Tables("Ref_ItemCategories"),Ref_ItemCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRef_ItemCategories) Is Nothing) Then
                Me.tableRef_ItemCategories.InitVars
            End If
        End If
        Me.tableRef_ItemType = CType(MyBase.Tables("Ref_ItemType"),Ref_ItemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRef_ItemType) Is Nothing) Then
                Me.tableRef_ItemType.InitVars
            End If
        End If
        Me.tableTblCriteria = CType(MyBase.Tables("TblCriteria"),TblCriteriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCriteria) Is Nothing) Then
                Me.tableTblCriteria.InitVars
            End If
        End If
        Me.tableTblCriteriaFields = CType(MyBase.Tables("TblCriteriaFields"),TblCriteriaFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCriteriaFields) Is Nothing) Then
                Me.tableTblCriteriaFields.InitVars
            End If
        End If
        Me.tableTblCriteriaYears = CType(MyBase.Tables("TblCriteriaYears"),TblCriteriaYearsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCriteriaYears) Is Nothing) Then
                Me.tableTblCriteriaYears.InitVars
            End If
        End If
        Me.relationCompendiumEntriesDeadlines = Me.Relations("CompendiumEntriesDeadlines")
        Me.relationCompendiumEntries_Ref_ItemCategories = Me.Relations("CompendiumEntries_Ref_ItemCategories")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CompendiumDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CompendiumDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCompendiumEntries = New CompendiumEntriesDataTable
        MyBase.Tables.Add(Me.tableCompendiumEntries)
        Me.tableDeadlines = New DeadlinesDataTable
        MyBase.Tables.Add(Me.tableDeadlines)
        Me.tableRef_Gears = New Ref_GearsDataTable
        MyBase.Tables.Add(Me.tableRef_Gears)
        Me.tableRef_GSA = New Ref_GSADataTable
        MyBase.Tables.Add(Me.tableRef_GSA)
        Me.tableRef_ItemCategories = New Ref_ItemCategoriesDataTable
        MyBase.Tables.Add(Me.tableRef_ItemCategories)
        Me.tableRef_ItemType = New Ref_ItemTypeDataTable
        MyBase.Tables.Add(Me.tableRef_ItemType)
        Me.tableTblCriteria = New TblCriteriaDataTable
        MyBase.Tables.Add(Me.tableTblCriteria)
        Me.tableTblCriteriaFields = New TblCriteriaFieldsDataTable
        MyBase.Tables.Add(Me.tableTblCriteriaFields)
        Me.tableTblCriteriaYears = New TblCriteriaYearsDataTable
        MyBase.Tables.Add(Me.tableTblCriteriaYears)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("CompendiumEntriesDeadlines", New Global.System.Data.DataColumn() {Me.tableCompendiumEntries.ID_CompendiumEntryColumn, Me.tableCompendiumEntries.LanguageColumn}, New Global.System.Data.DataColumn() {Me.tableDeadlines.ID_CompendiumEntryColumn, Me.tableDeadlines.LanguageColumn})
        Me.tableDeadlines.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationCompendiumEntriesDeadlines = New Global.System.Data.DataRelation("CompendiumEntriesDeadlines", New Global.System.Data.DataColumn() {Me.tableCompendiumEntries.ID_CompendiumEntryColumn, Me.tableCompendiumEntries.LanguageColumn}, New Global.System.Data.DataColumn() {Me.tableDeadlines.ID_CompendiumEntryColumn, Me.tableDeadlines.LanguageColumn}, false)
        Me.Relations.Add(Me.relationCompendiumEntriesDeadlines)
        Me.relationCompendiumEntries_Ref_ItemCategories = New Global.System.Data.DataRelation("CompendiumEntries_Ref_ItemCategories", New Global.System.Data.DataColumn() {Me.tableRef_ItemCategories.Id_ItemCategoryColumn}, New Global.System.Data.DataColumn() {Me.tableCompendiumEntries.EntryTypeColumn}, false)
        Me.Relations.Add(Me.relationCompendiumEntries_Ref_ItemCategories)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompendiumEntries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeadlines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRef_Gears() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRef_GSA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRef_ItemCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRef_ItemType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCriteria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCriteriaFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCriteriaYears() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CompendiumDS = New CompendiumDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CompendiumEntriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompendiumEntriesRow)
        
        Private columnID_CompendiumEntry As Global.System.Data.DataColumn
        
        Private columnLanguage As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnEntryType As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnNaturalNumber As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnExternalResources As Global.System.Data.DataColumn
        
        Private columnKeywords As Global.System.Data.DataColumn
        
        Private columnSH As Global.System.Data.DataColumn
        
        Private columnSummaryScope As Global.System.Data.DataColumn
        
        Private columnSpecies As Global.System.Data.DataColumn
        
        Private columnFishingGears As Global.System.Data.DataColumn
        
        Private columnVesselSize As Global.System.Data.DataColumn
        
        Private columnID_EntryType As Global.System.Data.DataColumn
        
        Private columnID_Relateddecisions As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnGSA_Affected As Global.System.Data.DataColumn
        
        Private columnlistSH As Global.System.Data.DataColumn
        
        Private columnListGSA_Affected As Global.System.Data.DataColumn
        
        Private columnListID_Relateddecisions As Global.System.Data.DataColumn
        
        Private columnListVesselSize As Global.System.Data.DataColumn
        
        Private columnListFishingGears As Global.System.Data.DataColumn
        
        Private columnListKeywords As Global.System.Data.DataColumn
        
        Private columnListSpecies As Global.System.Data.DataColumn
        
        Private columnListExternalResources As Global.System.Data.DataColumn
        
        Private columnListSummaryScope As Global.System.Data.DataColumn
        
        Private columnMarkedForPrinting As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CompendiumEntries"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_CompendiumEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CompendiumEntry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaturalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaturalNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExternalResourcesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalResources
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeywords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SummaryScopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummaryScope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeciesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FishingGearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFishingGears
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VesselSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_EntryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_EntryType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_RelateddecisionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Relateddecisions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSA_AffectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSA_Affected
            End Get
        End Property
        
        Public Event CompendiumEntriesRowChanging As CompendiumEntriesRowChangeEventHandler
        
        Public Event CompendiumEntriesRowChanged As CompendiumEntriesRowChangeEventHandler
        
        Public Event CompendiumEntriesRowDeleting As CompendiumEntriesRowChangeEventHandler
        
        Public Event CompendiumEntriesRowDeleted As CompendiumEntriesRowChangeEventHandler
        
    End Class
    
End Class
