Option Strict Off
Option Explicit On

Partial Public Class CompendiumDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DeadlinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeadlinesRow)
        
        Public Event DeadlinesRowChanged As DeadlinesRowChangeEventHandler
        
        Public Event DeadlinesRowDeleting As DeadlinesRowChangeEventHandler
        
        Public Event DeadlinesRowDeleted As DeadlinesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddDeadlinesRow(ByVal row As DeadlinesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddDeadlinesRow( _
                    ByVal Language As String,  _
                    ByVal ID_CompendiumEntry As String,  _
                    ByVal ID_Deadline As String,  _
                    ByVal From As String,  _
                    ByVal _To As String,  _
                    ByVal By As String,  _
                    ByVal Before As String,  _
                    ByVal D_Year As String,  _
                    ByVal D_Month As String,  _
                    ByVal D_Day As String,  _
                    ByVal BeforeSession As String,  _
                    ByVal _Until As String,  _
                    ByVal After As String,  _
                    ByVal Prompt_Notification As Boolean,  _
                    ByVal Informations As String,  _
                    ByVal FormFields As String,  _
                    ByVal ExternalResources As String) As DeadlinesRow
            Dim rowDeadlinesRow As DeadlinesRow = CType(Me.NewRow,DeadlinesRow)
            Dim columnValuesArray() As Object = New Object() {Language, ID_CompendiumEntry, ID_Deadline, From, _To, By, Before, D_Year, D_Month, D_Day, BeforeSession, _Until, After, Prompt_Notification, Informations, FormFields, ExternalResources}
            rowDeadlinesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeadlinesRow)
            Return rowDeadlinesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByLanguageID_CompendiumEntryID_Deadline(ByVal Language As String, ByVal ID_CompendiumEntry As String, ByVal ID_Deadline As String) As DeadlinesRow
            Return CType(Me.Rows.Find(New Object() {Language, ID_CompendiumEntry, ID_Deadline}),DeadlinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeadlinesDataTable = CType(MyBase.Clone,DeadlinesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeadlinesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnLanguage = MyBase.Columns("Language")
            Me.columnID_CompendiumEntry = MyBase.Columns("ID_CompendiumEntry")
            Me.columnID_Deadline = MyBase.Columns("ID_Deadline")
            Me.columnFrom = MyBase.Columns("From")
            Me.columnTo = MyBase.Columns("To")
            Me.columnBy = MyBase.Columns("By")
            Me.columnBefore = MyBase.Columns("Before")
            Me.columnD_Year = MyBase.Columns("D_Year")
            Me.columnD_Month = MyBase.Columns("D_Month")
            Me.columnD_Day = MyBase.Columns("D_Day")
            Me.columnBeforeSession = MyBase.Columns("BeforeSession")
            Me.columnUntil = MyBase.Columns("Until")
            Me.columnAfter = MyBase.Columns("After")
            Me.columnPrompt_Notification = MyBase.Columns("Prompt_Notification")
            Me.columnInformations = MyBase.Columns("Informations")
            Me.columnFormFields = MyBase.Columns("FormFields")
            Me.columnExternalResources = MyBase.Columns("ExternalResources")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnLanguage = New Global.System.Data.DataColumn("Language", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguage)
            Me.columnID_CompendiumEntry = New Global.System.Data.DataColumn("ID_CompendiumEntry", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CompendiumEntry)
            Me.columnID_Deadline = New Global.System.Data.DataColumn("ID_Deadline", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Deadline)
            Me.columnFrom = New Global.System.Data.DataColumn("From", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrom)
            Me.columnTo = New Global.System.Data.DataColumn("To", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ToColumn")
            Me.columnTo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTo")
            Me.columnTo.ExtendedProperties.Add("Generator_UserColumnName", "To")
            MyBase.Columns.Add(Me.columnTo)
            Me.columnBy = New Global.System.Data.DataColumn("By", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBy)
            Me.columnBefore = New Global.System.Data.DataColumn("Before", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore)
            Me.columnD_Year = New Global.System.Data.DataColumn("D_Year", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Year)
            Me.columnD_Month = New Global.System.Data.DataColumn("D_Month", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Month)
            Me.columnD_Day = New Global.System.Data.DataColumn("D_Day", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Day)
            Me.columnBeforeSession = New Global.System.Data.DataColumn("BeforeSession", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeforeSession)
            Me.columnUntil = New Global.System.Data.DataColumn("Until", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnUntil.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "UntilColumn")
            Me.columnUntil.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnUntil")
            Me.columnUntil.ExtendedProperties.Add("Generator_UserColumnName", "Until")
            MyBase.Columns.Add(Me.columnUntil)
            Me.columnAfter = New Global.System.Data.DataColumn("After", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfter)
            Me.columnPrompt_Notification = New Global.System.Data.DataColumn("Prompt_Notification", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrompt_Notification)
            Me.columnInformations = New Global.System.Data.DataColumn("Informations", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInformations)
            Me.columnFormFields = New Global.System.Data.DataColumn("FormFields", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormFields)
            Me.columnExternalResources = New Global.System.Data.DataColumn("ExternalResources", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalResources)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLanguage, Me.columnID_CompendiumEntry, Me.columnID_Deadline}, true))
            Me.columnLanguage.AllowDBNull = false
            Me.columnLanguage.MaxLength = 255
            Me.columnID_CompendiumEntry.AllowDBNull = false
            Me.columnID_CompendiumEntry.MaxLength = 255
            Me.columnID_Deadline.AllowDBNull = false
            Me.columnID_Deadline.MaxLength = 255
            Me.columnFrom.MaxLength = 255
            Me.columnTo.MaxLength = 255
            Me.columnBy.MaxLength = 255
            Me.columnBefore.MaxLength = 255
            Me.columnD_Year.MaxLength = 50
            Me.columnD_Month.MaxLength = 50
            Me.columnD_Day.MaxLength = 50
            Me.columnBeforeSession.MaxLength = 255
            Me.columnUntil.MaxLength = 255
            Me.columnAfter.MaxLength = 255
            Me.columnInformations.MaxLength = 536870910
            Me.columnFormFields.MaxLength = 536870910
            Me.columnExternalResources.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewDeadlinesRow() As DeadlinesRow
            Return CType(Me.NewRow,DeadlinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeadlinesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeadlinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DeadlinesRowChangedEvent) Is Nothing) Then
                RaiseEvent DeadlinesRowChanged(Me, New DeadlinesRowChangeEvent(CType(e.Row,DeadlinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DeadlinesRowChangingEvent) Is Nothing) Then
                RaiseEvent DeadlinesRowChanging(Me, New DeadlinesRowChangeEvent(CType(e.Row,DeadlinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DeadlinesRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeadlinesRowDeleted(Me, New DeadlinesRowChangeEvent(CType(e.Row,DeadlinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DeadlinesRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeadlinesRowDeleting(Me, New DeadlinesRowChangeEvent(CType(e.Row,DeadlinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveDeadlinesRow(ByVal row As DeadlinesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CompendiumDS = New CompendiumDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DeadlinesDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Ref_GearsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ref_GearsRow)
        
        Private columnid_fishing_gear As Global.System.Data.DataColumn
        
        Private columnid_gear_class As Global.System.Data.DataColumn
        
        Private columnStd_Abbr As Global.System.Data.DataColumn
        
        Private columnname_eng As Global.System.Data.DataColumn
        
        Private columnname_fre As Global.System.Data.DataColumn
        
        Private columnname_spa As Global.System.Data.DataColumn
        
        Private columnname_ara As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ref_Gears"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property id_fishing_gearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_fishing_gear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property id_gear_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_gear_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Std_AbbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStd_Abbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property name_engColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_eng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property name_freColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_fre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property name_spaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_spa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property name_araColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_ara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ref_GearsRow
            Get
                Return CType(Me.Rows(index),Ref_GearsRow)
            End Get
        End Property
        
        Public Event Ref_GearsRowChanging As Ref_GearsRowChangeEventHandler
        
        Public Event Ref_GearsRowChanged As Ref_GearsRowChangeEventHandler
        
        Public Event Ref_GearsRowDeleting As Ref_GearsRowChangeEventHandler
        
        Public Event Ref_GearsRowDeleted As Ref_GearsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRef_GearsRow(ByVal row As Ref_GearsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRef_GearsRow(ByVal id_fishing_gear As String, ByVal id_gear_class As String, ByVal Std_Abbr As String, ByVal name_eng As String, ByVal name_fre As String, ByVal name_spa As String, ByVal name_ara As String) As Ref_GearsRow
            Dim rowRef_GearsRow As Ref_GearsRow = CType(Me.NewRow,Ref_GearsRow)
            Dim columnValuesArray() As Object = New Object() {id_fishing_gear, id_gear_class, Std_Abbr, name_eng, name_fre, name_spa, name_ara}
            rowRef_GearsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRef_GearsRow)
            Return rowRef_GearsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByid_fishing_gear(ByVal id_fishing_gear As String) As Ref_GearsRow
            Return CType(Me.Rows.Find(New Object() {id_fishing_gear}),Ref_GearsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ref_GearsDataTable = CType(MyBase.Clone,Ref_GearsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ref_GearsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnid_fishing_gear = MyBase.Columns("id_fishing_gear")
            Me.columnid_gear_class = MyBase.Columns("id_gear_class")
            Me.columnStd_Abbr = MyBase.Columns("Std_Abbr")
            Me.columnname_eng = MyBase.Columns("name_eng")
            Me.columnname_fre = MyBase.Columns("name_fre")
            Me.columnname_spa = MyBase.Columns("name_spa")
            Me.columnname_ara = MyBase.Columns("name_ara")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnid_fishing_gear = New Global.System.Data.DataColumn("id_fishing_gear", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_fishing_gear)
            Me.columnid_gear_class = New Global.System.Data.DataColumn("id_gear_class", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_gear_class)
            Me.columnStd_Abbr = New Global.System.Data.DataColumn("Std_Abbr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStd_Abbr)
            Me.columnname_eng = New Global.System.Data.DataColumn("name_eng", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_eng)
            Me.columnname_fre = New Global.System.Data.DataColumn("name_fre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_fre)
            Me.columnname_spa = New Global.System.Data.DataColumn("name_spa", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_spa)
            Me.columnname_ara = New Global.System.Data.DataColumn("name_ara", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_ara)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_fishing_gear}, true))
            Me.columnid_fishing_gear.AllowDBNull = false
            Me.columnid_fishing_gear.Unique = true
            Me.columnid_fishing_gear.MaxLength = 4
            Me.columnid_gear_class.MaxLength = 2
            Me.columnStd_Abbr.MaxLength = 255
            Me.columnname_eng.MaxLength = 255
            Me.columnname_fre.MaxLength = 255
            Me.columnname_spa.MaxLength = 255
            Me.columnname_ara.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRef_GearsRow() As Ref_GearsRow
            Return CType(Me.NewRow,Ref_GearsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ref_GearsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ref_GearsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ref_GearsRowChangedEvent) Is Nothing) Then
                RaiseEvent Ref_GearsRowChanged(Me, New Ref_GearsRowChangeEvent(CType(e.Row,Ref_GearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ref_GearsRowChangingEvent) Is Nothing) Then
                RaiseEvent Ref_GearsRowChanging(Me, New Ref_GearsRowChangeEvent(CType(e.Row,Ref_GearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ref_GearsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Ref_GearsRowDeleted(Me, New Ref_GearsRowChangeEvent(CType(e.Row,Ref_GearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ref_GearsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Ref_GearsRowDeleting(Me, New Ref_GearsRowChangeEvent(CType(e.Row,Ref_GearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRef_GearsRow(ByVal row As Ref_GearsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
