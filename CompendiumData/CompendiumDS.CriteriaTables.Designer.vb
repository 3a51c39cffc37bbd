Partial Public Class CompendiumDS
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class Ref_ItemTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ref_ItemTypeRow)
        
        Private columnId_ItemType As Global.System.Data.DataColumn
        
        Private columnname_eng As Global.System.Data.DataColumn
        
        Private columnname_fre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ref_ItemType"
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
        Public ReadOnly Property Id_ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_ItemType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_engColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_eng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_freColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_fre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ref_ItemTypeRow
            Get
                Return CType(Me.Rows(index),Ref_ItemTypeRow)
            End Get
        End Property
        
        Public Event Ref_ItemTypeRowChanging As Ref_ItemTypeRowChangeEventHandler
        
        Public Event Ref_ItemTypeRowChanged As Ref_ItemTypeRowChangeEventHandler
        
        Public Event Ref_ItemTypeRowDeleting As Ref_ItemTypeRowChangeEventHandler
        
        Public Event Ref_ItemTypeRowDeleted As Ref_ItemTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRef_ItemTypeRow(ByVal row As Ref_ItemTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRef_ItemTypeRow(ByVal Id_ItemType As String, ByVal name_eng As String, ByVal name_fre As String) As Ref_ItemTypeRow
            Dim rowRef_ItemTypeRow As Ref_ItemTypeRow = CType(Me.NewRow,Ref_ItemTypeRow)
            Dim columnValuesArray() As Object = New Object() {Id_ItemType, name_eng, name_fre}
            rowRef_ItemTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRef_ItemTypeRow)
            Return rowRef_ItemTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById_ItemType(ByVal Id_ItemType As String) As Ref_ItemTypeRow
            Return CType(Me.Rows.Find(New Object() {Id_ItemType}),Ref_ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ref_ItemTypeDataTable = CType(MyBase.Clone,Ref_ItemTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ref_ItemTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId_ItemType = MyBase.Columns("Id_ItemType")
            Me.columnname_eng = MyBase.Columns("name_eng")
            Me.columnname_fre = MyBase.Columns("name_fre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId_ItemType = New Global.System.Data.DataColumn("Id_ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_ItemType)
            Me.columnname_eng = New Global.System.Data.DataColumn("name_eng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_eng)
            Me.columnname_fre = New Global.System.Data.DataColumn("name_fre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_fre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_ItemType}, true))
            Me.columnId_ItemType.AllowDBNull = false
            Me.columnId_ItemType.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRef_ItemTypeRow() As Ref_ItemTypeRow
            Return CType(Me.NewRow,Ref_ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ref_ItemTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ref_ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ref_ItemTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent Ref_ItemTypeRowChanged(Me, New Ref_ItemTypeRowChangeEvent(CType(e.Row,Ref_ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ref_ItemTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent Ref_ItemTypeRowChanging(Me, New Ref_ItemTypeRowChangeEvent(CType(e.Row,Ref_ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ref_ItemTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Ref_ItemTypeRowDeleted(Me, New Ref_ItemTypeRowChangeEvent(CType(e.Row,Ref_ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ref_ItemTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Ref_ItemTypeRowDeleting(Me, New Ref_ItemTypeRowChangeEvent(CType(e.Row,Ref_ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRef_ItemTypeRow(ByVal row As Ref_ItemTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class TblCriteriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblCriteriaRow)
        
        Private columnFieldValue1 As Global.System.Data.DataColumn
        
        Private columnFieldValue2 As Global.System.Data.DataColumn
        
        Private columnFieldValue3 As Global.System.Data.DataColumn
        
        Private columnFieldName As Global.System.Data.DataColumn
        
        Private columnIDCriteria As Global.System.Data.DataColumn
        
        Private columnOr1 As Global.System.Data.DataColumn
        
        Private columnOr2 As Global.System.Data.DataColumn
        
        Private columnAnd1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblCriteria"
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
        Public ReadOnly Property FieldValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldValue1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldValue2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldValue3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDCriteriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCriteria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Or1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Or2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property And1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnd1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblCriteriaRow
            Get
                Return CType(Me.Rows(index),TblCriteriaRow)
            End Get
        End Property
        
        Public Event TblCriteriaRowChanging As TblCriteriaRowChangeEventHandler
        
        Public Event TblCriteriaRowChanged As TblCriteriaRowChangeEventHandler
        
        Public Event TblCriteriaRowDeleting As TblCriteriaRowChangeEventHandler
        
        Public Event TblCriteriaRowDeleted As TblCriteriaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblCriteriaRow(ByVal row As TblCriteriaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblCriteriaRow(ByVal FieldValue1 As String, ByVal FieldValue2 As String, ByVal FieldValue3 As String, ByVal FieldName As String, ByVal Or1 As String, ByVal Or2 As String, ByVal And1 As String) As TblCriteriaRow
            Dim rowTblCriteriaRow As TblCriteriaRow = CType(Me.NewRow,TblCriteriaRow)
            Dim columnValuesArray() As Object = New Object() {FieldValue1, FieldValue2, FieldValue3, FieldName, Nothing, Or1, Or2, And1}
            rowTblCriteriaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblCriteriaRow)
            Return rowTblCriteriaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDCriteria(ByVal IDCriteria As Integer) As TblCriteriaRow
            Return CType(Me.Rows.Find(New Object() {IDCriteria}),TblCriteriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblCriteriaDataTable = CType(MyBase.Clone,TblCriteriaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblCriteriaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFieldValue1 = MyBase.Columns("FieldValue1")
            Me.columnFieldValue2 = MyBase.Columns("FieldValue2")
            Me.columnFieldValue3 = MyBase.Columns("FieldValue3")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnIDCriteria = MyBase.Columns("IDCriteria")
            Me.columnOr1 = MyBase.Columns("Or1")
            Me.columnOr2 = MyBase.Columns("Or2")
            Me.columnAnd1 = MyBase.Columns("And1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFieldValue1 = New Global.System.Data.DataColumn("FieldValue1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldValue1)
            Me.columnFieldValue2 = New Global.System.Data.DataColumn("FieldValue2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldValue2)
            Me.columnFieldValue3 = New Global.System.Data.DataColumn("FieldValue3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldValue3)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnIDCriteria = New Global.System.Data.DataColumn("IDCriteria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCriteria)
            Me.columnOr1 = New Global.System.Data.DataColumn("Or1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOr1)
            Me.columnOr2 = New Global.System.Data.DataColumn("Or2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOr2)
            Me.columnAnd1 = New Global.System.Data.DataColumn("And1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnd1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCriteria}, true))
            Me.columnIDCriteria.AutoIncrement = true
            Me.columnIDCriteria.AutoIncrementSeed = -1
            Me.columnIDCriteria.AutoIncrementStep = -1
            Me.columnIDCriteria.AllowDBNull = false
            Me.columnIDCriteria.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblCriteriaRow() As TblCriteriaRow
            Return CType(Me.NewRow,TblCriteriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblCriteriaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblCriteriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblCriteriaRowChangedEvent) Is Nothing) Then
                RaiseEvent TblCriteriaRowChanged(Me, New TblCriteriaRowChangeEvent(CType(e.Row,TblCriteriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblCriteriaRowChangingEvent) Is Nothing) Then
                RaiseEvent TblCriteriaRowChanging(Me, New TblCriteriaRowChangeEvent(CType(e.Row,TblCriteriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblCriteriaRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblCriteriaRowDeleted(Me, New TblCriteriaRowChangeEvent(CType(e.Row,TblCriteriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblCriteriaRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblCriteriaRowDeleting(Me, New TblCriteriaRowChangeEvent(CType(e.Row,TblCriteriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblCriteriaRow(ByVal row As TblCriteriaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class TblCriteriaFieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblCriteriaFieldsRow)
        
        Private columnLanguage As Global.System.Data.DataColumn
        
        Private columnFieldName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnOp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblCriteriaFields"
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
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblCriteriaFieldsRow
            Get
                Return CType(Me.Rows(index),TblCriteriaFieldsRow)
            End Get
        End Property
        
        Public Event TblCriteriaFieldsRowChanging As TblCriteriaFieldsRowChangeEventHandler
        
        Public Event TblCriteriaFieldsRowChanged As TblCriteriaFieldsRowChangeEventHandler
        
        Public Event TblCriteriaFieldsRowDeleting As TblCriteriaFieldsRowChangeEventHandler
        
        Public Event TblCriteriaFieldsRowDeleted As TblCriteriaFieldsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblCriteriaFieldsRow(ByVal row As TblCriteriaFieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblCriteriaFieldsRow(ByVal Language As String, ByVal FieldName As String, ByVal Description As String, ByVal Op As String) As TblCriteriaFieldsRow
            Dim rowTblCriteriaFieldsRow As TblCriteriaFieldsRow = CType(Me.NewRow,TblCriteriaFieldsRow)
            Dim columnValuesArray() As Object = New Object() {Language, FieldName, Description, Op}
            rowTblCriteriaFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblCriteriaFieldsRow)
            Return rowTblCriteriaFieldsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLanguageFieldName(ByVal Language As String, ByVal FieldName As String) As TblCriteriaFieldsRow
            Return CType(Me.Rows.Find(New Object() {Language, FieldName}),TblCriteriaFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblCriteriaFieldsDataTable = CType(MyBase.Clone,TblCriteriaFieldsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblCriteriaFieldsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLanguage = MyBase.Columns("Language")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnOp = MyBase.Columns("op")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLanguage = New Global.System.Data.DataColumn("Language", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguage)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnOp = New Global.System.Data.DataColumn("op", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLanguage, Me.columnFieldName}, true))
            Me.columnLanguage.AllowDBNull = false
            Me.columnFieldName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblCriteriaFieldsRow() As TblCriteriaFieldsRow
            Return CType(Me.NewRow,TblCriteriaFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblCriteriaFieldsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblCriteriaFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblCriteriaFieldsRowChangedEvent) Is Nothing) Then
                RaiseEvent TblCriteriaFieldsRowChanged(Me, New TblCriteriaFieldsRowChangeEvent(CType(e.Row,TblCriteriaFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblCriteriaFieldsRowChangingEvent) Is Nothing) Then
                RaiseEvent TblCriteriaFieldsRowChanging(Me, New TblCriteriaFieldsRowChangeEvent(CType(e.Row,TblCriteriaFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblCriteriaFieldsRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblCriteriaFieldsRowDeleted(Me, New TblCriteriaFieldsRowChangeEvent(CType(e.Row,TblCriteriaFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblCriteriaFieldsRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblCriteriaFieldsRowDeleting(Me, New TblCriteriaFieldsRowChangeEvent(CType(e.Row,TblCriteriaFieldsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblCriteriaFieldsRow(ByVal row As TblCriteriaFieldsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class TblCriteriaYearsDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblCriteriaYearsRow)
        
        Private columnitmYear As Global.System.Data.DataColumn
        
        Private columnitmYearDisplayText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblCriteriaYears"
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
        Public ReadOnly Property itmYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitmYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itmYearDisplayTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitmYearDisplayText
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblCriteriaYearsRow
            Get
                Return CType(Me.Rows(index),TblCriteriaYearsRow)
            End Get
        End Property
        
        Public Event TblCriteriaYearsRowChanging As TblCriteriaYearsRowChangeEventHandler
        
        Public Event TblCriteriaYearsRowChanged As TblCriteriaYearsRowChangeEventHandler
        
        Public Event TblCriteriaYearsRowDeleting As TblCriteriaYearsRowChangeEventHandler
        
        Public Event TblCriteriaYearsRowDeleted As TblCriteriaYearsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblCriteriaYearsRow(ByVal row As TblCriteriaYearsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblCriteriaYearsRow(ByVal itmYear As Integer, ByVal itmYearDisplayText As String) As TblCriteriaYearsRow
            Dim rowTblCriteriaYearsRow As TblCriteriaYearsRow = CType(Me.NewRow,TblCriteriaYearsRow)
            Dim columnValuesArray() As Object = New Object() {itmYear, itmYearDisplayText}
            rowTblCriteriaYearsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblCriteriaYearsRow)
            Return rowTblCriteriaYearsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByitmYear(ByVal itmYear As Integer) As TblCriteriaYearsRow
            Return CType(Me.Rows.Find(New Object() {itmYear}),TblCriteriaYearsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblCriteriaYearsDataTable = CType(MyBase.Clone,TblCriteriaYearsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblCriteriaYearsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnitmYear = MyBase.Columns("itmYear")
            Me.columnitmYearDisplayText = MyBase.Columns("itmYearDisplayText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnitmYear = New Global.System.Data.DataColumn("itmYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitmYear)
            Me.columnitmYearDisplayText = New Global.System.Data.DataColumn("itmYearDisplayText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitmYearDisplayText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnitmYear}, true))
            Me.columnitmYear.AllowDBNull = false
            Me.columnitmYear.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblCriteriaYearsRow() As TblCriteriaYearsRow
            Return CType(Me.NewRow,TblCriteriaYearsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblCriteriaYearsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblCriteriaYearsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblCriteriaYearsRowChangedEvent) Is Nothing) Then
                RaiseEvent TblCriteriaYearsRowChanged(Me, New TblCriteriaYearsRowChangeEvent(CType(e.Row,TblCriteriaYearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblCriteriaYearsRowChangingEvent) Is Nothing) Then
                RaiseEvent TblCriteriaYearsRowChanging(Me, New TblCriteriaYearsRowChangeEvent(CType(e.Row,TblCriteriaYearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblCriteriaYearsRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblCriteriaYearsRowDeleted(Me, New TblCriteriaYearsRowChangeEvent(CType(e.Row,TblCriteriaYearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblCriteriaYearsRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblCriteriaYearsRowDeleting(Me, New TblCriteriaYearsRowChangeEvent(CType(e.Row,TblCriteriaYearsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblCriteriaYearsRow(ByVal row As TblCriteriaYearsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class CompendiumEntriesRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompendiumEntries = CType(Me.Table,CompendiumEntriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_CompendiumEntry() As String
            Get
                Return CType(Me(Me.tableCompendiumEntries.ID_CompendiumEntryColumn),String)
            End Get
            Set
                Me(Me.tableCompendiumEntries.ID_CompendiumEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaturalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompendiumEntries.NaturalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaturalNumber' in table 'CompendiumEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompendiumEntries.NaturalNumberColumn) = value
            End Set
        End Property
    End Class
    
End Class
