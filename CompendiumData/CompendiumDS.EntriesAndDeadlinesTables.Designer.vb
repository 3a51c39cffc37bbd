Partial Public Class CompendiumDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompendiumEntriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompendiumEntriesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property listSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistSH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListGSA_AffectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListGSA_Affected
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListID_RelateddecisionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListID_Relateddecisions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListVesselSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListVesselSize
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListFishingGearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListFishingGears
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListKeywords
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListSpeciesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListSpecies
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListExternalResourcesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListExternalResources
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListSummaryScopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListSummaryScope
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkedForPrintingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkedForPrinting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompendiumEntriesRow
            Get
                Return CType(Me.Rows(index),CompendiumEntriesRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCompendiumEntriesRow(ByVal row As CompendiumEntriesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompendiumEntriesRow( _
                    ByVal ID_CompendiumEntry As String,  _
                    ByVal Language As String,  _
                    ByVal Year As Integer,  _
                    ByVal parentRef_ItemCategoriesRowByCompendiumEntries_Ref_ItemCategories As Ref_ItemCategoriesRow,  _
                    ByVal Title As String,  _
                    ByVal NaturalNumber As String,  _
                    ByVal Description As String,  _
                    ByVal ExternalResources As String,  _
                    ByVal Keywords As String,  _
                    ByVal SH As String,  _
                    ByVal SummaryScope As String,  _
                    ByVal Species As String,  _
                    ByVal FishingGears As String,  _
                    ByVal VesselSize As String,  _
                    ByVal ID_EntryType As String,  _
                    ByVal ID_Relateddecisions As String,  _
                    ByVal Notes As String,  _
                    ByVal GSA_Affected As String,  _
                    ByVal listSH As String,  _
                    ByVal ListGSA_Affected As String,  _
                    ByVal ListID_Relateddecisions As String,  _
                    ByVal ListVesselSize As String,  _
                    ByVal ListFishingGears As String,  _
                    ByVal ListKeywords As String,  _
                    ByVal ListSpecies As String,  _
                    ByVal ListExternalResources As String,  _
                    ByVal ListSummaryScope As String,  _
                    ByVal MarkedForPrinting As Boolean) As CompendiumEntriesRow
            Dim rowCompendiumEntriesRow As CompendiumEntriesRow = CType(Me.NewRow,CompendiumEntriesRow)
            Dim columnValuesArray() As Object = New Object() {ID_CompendiumEntry, Language, Year, Nothing, Title, NaturalNumber, Description, ExternalResources, Keywords, SH, SummaryScope, Species, FishingGears, VesselSize, ID_EntryType, ID_Relateddecisions, Notes, GSA_Affected, listSH, ListGSA_Affected, ListID_Relateddecisions, ListVesselSize, ListFishingGears, ListKeywords, ListSpecies, ListExternalResources, ListSummaryScope, MarkedForPrinting}
            If (Not (parentRef_ItemCategoriesRowByCompendiumEntries_Ref_ItemCategories) Is Nothing) Then
                columnValuesArray(3) = parentRef_ItemCategoriesRowByCompendiumEntries_Ref_ItemCategories(0)
            End If
            rowCompendiumEntriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompendiumEntriesRow)
            Return rowCompendiumEntriesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_CompendiumEntryLanguage(ByVal ID_CompendiumEntry As String, ByVal Language As String) As CompendiumEntriesRow
            Return CType(Me.Rows.Find(New Object() {ID_CompendiumEntry, Language}),CompendiumEntriesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompendiumEntriesDataTable = CType(MyBase.Clone,CompendiumEntriesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompendiumEntriesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_CompendiumEntry = MyBase.Columns("ID_CompendiumEntry")
            Me.columnLanguage = MyBase.Columns("Language")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnEntryType = MyBase.Columns("EntryType")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnNaturalNumber = MyBase.Columns("NaturalNumber")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnExternalResources = MyBase.Columns("ExternalResources")
            Me.columnKeywords = MyBase.Columns("Keywords")
            Me.columnSH = MyBase.Columns("SH")
            Me.columnSummaryScope = MyBase.Columns("SummaryScope")
            Me.columnSpecies = MyBase.Columns("Species")
            Me.columnFishingGears = MyBase.Columns("FishingGears")
            Me.columnVesselSize = MyBase.Columns("VesselSize")
            Me.columnID_EntryType = MyBase.Columns("ID_EntryType")
            Me.columnID_Relateddecisions = MyBase.Columns("ID_Relateddecisions")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGSA_Affected = MyBase.Columns("GSA_Affected")
            Me.columnlistSH = MyBase.Columns("ListSH")
            Me.columnListGSA_Affected = MyBase.Columns("ListGSA_Affected")
            Me.columnListID_Relateddecisions = MyBase.Columns("ListID_Relateddecisions")
            Me.columnListVesselSize = MyBase.Columns("ListVesselSize")
            Me.columnListFishingGears = MyBase.Columns("ListFishingGears")
            Me.columnListKeywords = MyBase.Columns("ListKeywords")
            Me.columnListSpecies = MyBase.Columns("ListSpecies")
            Me.columnListExternalResources = MyBase.Columns("ListExternalResources")
            Me.columnListSummaryScope = MyBase.Columns("ListSummaryScope")
            Me.columnMarkedForPrinting = MyBase.Columns("MarkedForPrinting")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_CompendiumEntry = New Global.System.Data.DataColumn("ID_CompendiumEntry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CompendiumEntry)
            Me.columnLanguage = New Global.System.Data.DataColumn("Language", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguage)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnEntryType = New Global.System.Data.DataColumn("EntryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryType)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnNaturalNumber = New Global.System.Data.DataColumn("NaturalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaturalNumber)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnExternalResources = New Global.System.Data.DataColumn("ExternalResources", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalResources)
            Me.columnKeywords = New Global.System.Data.DataColumn("Keywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeywords)
            Me.columnSH = New Global.System.Data.DataColumn("SH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSH)
            Me.columnSummaryScope = New Global.System.Data.DataColumn("SummaryScope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummaryScope)
            Me.columnSpecies = New Global.System.Data.DataColumn("Species", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecies)
            Me.columnFishingGears = New Global.System.Data.DataColumn("FishingGears", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFishingGears)
            Me.columnVesselSize = New Global.System.Data.DataColumn("VesselSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVesselSize)
            Me.columnID_EntryType = New Global.System.Data.DataColumn("ID_EntryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_EntryType)
            Me.columnID_Relateddecisions = New Global.System.Data.DataColumn("ID_Relateddecisions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Relateddecisions)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnGSA_Affected = New Global.System.Data.DataColumn("GSA_Affected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSA_Affected)
            Me.columnlistSH = New Global.System.Data.DataColumn("ListSH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnlistSH.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "listSH")
            Me.columnlistSH.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "listSHColumn")
            Me.columnlistSH.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnlistSH")
            Me.columnlistSH.ExtendedProperties.Add("Generator_UserColumnName", "ListSH")
            MyBase.Columns.Add(Me.columnlistSH)
            Me.columnListGSA_Affected = New Global.System.Data.DataColumn("ListGSA_Affected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListGSA_Affected)
            Me.columnListID_Relateddecisions = New Global.System.Data.DataColumn("ListID_Relateddecisions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListID_Relateddecisions)
            Me.columnListVesselSize = New Global.System.Data.DataColumn("ListVesselSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListVesselSize)
            Me.columnListFishingGears = New Global.System.Data.DataColumn("ListFishingGears", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListFishingGears)
            Me.columnListKeywords = New Global.System.Data.DataColumn("ListKeywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListKeywords)
            Me.columnListSpecies = New Global.System.Data.DataColumn("ListSpecies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListSpecies)
            Me.columnListExternalResources = New Global.System.Data.DataColumn("ListExternalResources", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListExternalResources)
            Me.columnListSummaryScope = New Global.System.Data.DataColumn("ListSummaryScope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListSummaryScope)
            Me.columnMarkedForPrinting = New Global.System.Data.DataColumn("MarkedForPrinting", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkedForPrinting)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_CompendiumEntry, Me.columnLanguage}, true))
            Me.columnID_CompendiumEntry.AllowDBNull = false
            Me.columnID_CompendiumEntry.MaxLength = 255
            Me.columnLanguage.AllowDBNull = false
            Me.columnLanguage.MaxLength = 255
            Me.columnEntryType.MaxLength = 255
            Me.columnTitle.MaxLength = 536870910
            Me.columnNaturalNumber.MaxLength = 255
            Me.columnDescription.MaxLength = 536870910
            Me.columnExternalResources.MaxLength = 536870910
            Me.columnKeywords.MaxLength = 536870910
            Me.columnSH.MaxLength = 536870910
            Me.columnSummaryScope.Caption = "Summary scope"
            Me.columnSummaryScope.MaxLength = 536870910
            Me.columnSpecies.MaxLength = 536870910
            Me.columnFishingGears.MaxLength = 536870910
            Me.columnVesselSize.MaxLength = 536870910
            Me.columnID_EntryType.MaxLength = 255
            Me.columnID_Relateddecisions.MaxLength = 536870910
            Me.columnNotes.MaxLength = 536870910
            Me.columnGSA_Affected.MaxLength = 255
            Me.columnMarkedForPrinting.DefaultValue = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCompendiumEntriesRow() As CompendiumEntriesRow
            Return CType(Me.NewRow,CompendiumEntriesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompendiumEntriesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompendiumEntriesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CompendiumEntriesRowChangedEvent) Is Nothing) Then
                RaiseEvent CompendiumEntriesRowChanged(Me, New CompendiumEntriesRowChangeEvent(CType(e.Row,CompendiumEntriesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CompendiumEntriesRowChangingEvent) Is Nothing) Then
                RaiseEvent CompendiumEntriesRowChanging(Me, New CompendiumEntriesRowChangeEvent(CType(e.Row,CompendiumEntriesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CompendiumEntriesRowDeletedEvent) Is Nothing) Then
                RaiseEvent CompendiumEntriesRowDeleted(Me, New CompendiumEntriesRowChangeEvent(CType(e.Row,CompendiumEntriesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CompendiumEntriesRowDeletingEvent) Is Nothing) Then
                RaiseEvent CompendiumEntriesRowDeleting(Me, New CompendiumEntriesRowChangeEvent(CType(e.Row,CompendiumEntriesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompendiumEntriesRow(ByVal row As CompendiumEntriesRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CompendiumDS = New CompendiumDS()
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
            attribute2.FixedValue = "CompendiumEntriesDataTable"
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

        Private Sub CompendiumEntriesDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

        End Sub

        Private Sub CompendiumEntriesDataTable_CompendiumEntriesRowChanged(ByVal sender As System.Object, ByVal e As CompendiumEntriesRowChangeEvent) Handles Me.CompendiumEntriesRowChanged
            If e.Action = DataRowAction.Add Then
                ' assign compendium id from id_compendium
                e.Row.NaturalNumber = e.Row.ID_CompendiumEntry.Substring(e.Row.ID_CompendiumEntry.LastIndexOf("-") + 1)
            End If
        End Sub

        Private Sub CompendiumEntriesDataTable_CompendiumEntriesRowChanging(ByVal sender As System.Object, ByVal e As CompendiumEntriesRowChangeEvent) Handles Me.CompendiumEntriesRowChanging

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DeadlinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeadlinesRow)

        Private columnLanguage As Global.System.Data.DataColumn

        Private columnID_CompendiumEntry As Global.System.Data.DataColumn

        Private columnID_Deadline As Global.System.Data.DataColumn

        Private columnFrom As Global.System.Data.DataColumn

        Private columnTo As Global.System.Data.DataColumn

        Private columnBy As Global.System.Data.DataColumn

        Private columnBefore As Global.System.Data.DataColumn

        Private columnD_Year As Global.System.Data.DataColumn

        Private columnD_Month As Global.System.Data.DataColumn

        Private columnD_Day As Global.System.Data.DataColumn

        Private columnBeforeSession As Global.System.Data.DataColumn

        Private columnUntil As Global.System.Data.DataColumn

        Private columnAfter As Global.System.Data.DataColumn

        Private columnPrompt_Notification As Global.System.Data.DataColumn

        Private columnInformations As Global.System.Data.DataColumn

        Private columnFormFields As Global.System.Data.DataColumn

        Private columnExternalResources As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Deadlines"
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
        Public ReadOnly Property LanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_CompendiumEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CompendiumEntry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_DeadlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Deadline
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BeforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Year
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Month
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Day
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BeforeSessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeforeSession
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UntilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUntil
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AfterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prompt_NotificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrompt_Notification
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InformationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformations
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormFieldsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormFields
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExternalResourcesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalResources
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeadlinesRow
            Get
                Return CType(Me.Rows(index),DeadlinesRow)
            End Get
        End Property

        Public Event DeadlinesRowChanging As DeadlinesRowChangeEventHandler

    End Class

End Class
