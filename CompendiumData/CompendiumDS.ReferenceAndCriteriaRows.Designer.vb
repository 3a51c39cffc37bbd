Partial Public Class CompendiumDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ref_GearsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_gear_class() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_Gears.id_gear_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_gear_class' in table 'Ref_Gears' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_Gears.id_gear_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Std_Abbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_Gears.Std_AbbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Std_Abbr' in table 'Ref_Gears' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_Gears.Std_AbbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_Gears.name_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_eng' in table 'Ref_Gears' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_Gears.name_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_fre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_Gears.name_freColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_fre' in table 'Ref_Gears' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_Gears.name_freColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_spa() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_Gears.name_spaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_spa' in table 'Ref_Gears' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_Gears.name_spaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_ara() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_Gears.name_araColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_ara' in table 'Ref_Gears' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_Gears.name_araColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_gear_classNull() As Boolean
            Return Me.IsNull(Me.tableRef_Gears.id_gear_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_gear_classNull()
            Me(Me.tableRef_Gears.id_gear_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStd_AbbrNull() As Boolean
            Return Me.IsNull(Me.tableRef_Gears.Std_AbbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStd_AbbrNull()
            Me(Me.tableRef_Gears.Std_AbbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_engNull() As Boolean
            Return Me.IsNull(Me.tableRef_Gears.name_engColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_engNull()
            Me(Me.tableRef_Gears.name_engColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_freNull() As Boolean
            Return Me.IsNull(Me.tableRef_Gears.name_freColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_freNull()
            Me(Me.tableRef_Gears.name_freColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_spaNull() As Boolean
            Return Me.IsNull(Me.tableRef_Gears.name_spaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_spaNull()
            Me(Me.tableRef_Gears.name_spaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_araNull() As Boolean
            Return Me.IsNull(Me.tableRef_Gears.name_araColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_araNull()
            Me(Me.tableRef_Gears.name_araColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ref_GSARow
        Inherits Global.System.Data.DataRow
        
        Private tableRef_GSA As Ref_GSADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRef_GSA = CType(Me.Table,Ref_GSADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_gsa() As String
            Get
                Return CType(Me(Me.tableRef_GSA.id_gsaColumn),String)
            End Get
            Set
                Me(Me.tableRef_GSA.id_gsaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_GSA.name_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_eng' in table 'Ref_GSA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_GSA.name_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_fre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_GSA.name_freColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_fre' in table 'Ref_GSA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_GSA.name_freColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_spa() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_GSA.name_spaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_spa' in table 'Ref_GSA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_GSA.name_spaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_ara() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_GSA.name_araColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_ara' in table 'Ref_GSA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_GSA.name_araColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fao_subarea() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_GSA.fao_subareaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fao_subarea' in table 'Ref_GSA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_GSA.fao_subareaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_engNull() As Boolean
            Return Me.IsNull(Me.tableRef_GSA.name_engColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_engNull()
            Me(Me.tableRef_GSA.name_engColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_freNull() As Boolean
            Return Me.IsNull(Me.tableRef_GSA.name_freColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_freNull()
            Me(Me.tableRef_GSA.name_freColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_spaNull() As Boolean
            Return Me.IsNull(Me.tableRef_GSA.name_spaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_spaNull()
            Me(Me.tableRef_GSA.name_spaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_araNull() As Boolean
            Return Me.IsNull(Me.tableRef_GSA.name_araColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_araNull()
            Me(Me.tableRef_GSA.name_araColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfao_subareaNull() As Boolean
            Return Me.IsNull(Me.tableRef_GSA.fao_subareaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfao_subareaNull()
            Me(Me.tableRef_GSA.fao_subareaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ref_ItemCategoriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableRef_ItemCategories As Ref_ItemCategoriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRef_ItemCategories = CType(Me.Table,Ref_ItemCategoriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_ItemCategory() As String
            Get
                Return CType(Me(Me.tableRef_ItemCategories.Id_ItemCategoryColumn),String)
            End Get
            Set
                Me(Me.tableRef_ItemCategories.Id_ItemCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_ItemCategories.name_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_eng' in table 'Ref_ItemCategories' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_ItemCategories.name_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_fre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_ItemCategories.name_freColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_fre' in table 'Ref_ItemCategories' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_ItemCategories.name_freColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_engNull() As Boolean
            Return Me.IsNull(Me.tableRef_ItemCategories.name_engColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_engNull()
            Me(Me.tableRef_ItemCategories.name_engColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_freNull() As Boolean
            Return Me.IsNull(Me.tableRef_ItemCategories.name_freColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_freNull()
            Me(Me.tableRef_ItemCategories.name_freColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCompendiumEntriesRows() As CompendiumEntriesRow()
            If (Me.Table.ChildRelations("CompendiumEntries_Ref_ItemCategories") Is Nothing) Then
                Return New CompendiumEntriesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CompendiumEntries_Ref_ItemCategories")),CompendiumEntriesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ref_ItemTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableRef_ItemType As Ref_ItemTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRef_ItemType = CType(Me.Table,Ref_ItemTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_ItemType() As String
            Get
                Return CType(Me(Me.tableRef_ItemType.Id_ItemTypeColumn),String)
            End Get
            Set
                Me(Me.tableRef_ItemType.Id_ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_ItemType.name_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_eng' in table 'Ref_ItemType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_ItemType.name_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_fre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRef_ItemType.name_freColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_fre' in table 'Ref_ItemType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRef_ItemType.name_freColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_engNull() As Boolean
            Return Me.IsNull(Me.tableRef_ItemType.name_engColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_engNull()
            Me(Me.tableRef_ItemType.name_engColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_freNull() As Boolean
            Return Me.IsNull(Me.tableRef_ItemType.name_freColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_freNull()
            Me(Me.tableRef_ItemType.name_freColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblCriteriaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblCriteria As TblCriteriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblCriteria = CType(Me.Table,TblCriteriaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldValue1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.FieldValue1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldValue1' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.FieldValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldValue2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.FieldValue2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldValue2' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.FieldValue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldValue3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.FieldValue3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldValue3' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.FieldValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCriteria() As Integer
            Get
                Return CType(Me(Me.tableTblCriteria.IDCriteriaColumn),Integer)
            End Get
            Set
                Me(Me.tableTblCriteria.IDCriteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Or1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.Or1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Or1' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.Or1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Or2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.Or2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Or2' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.Or2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property And1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteria.And1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'And1' in table 'TblCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteria.And1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldValue1Null() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.FieldValue1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldValue1Null()
            Me(Me.tableTblCriteria.FieldValue1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldValue2Null() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.FieldValue2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldValue2Null()
            Me(Me.tableTblCriteria.FieldValue2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldValue3Null() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.FieldValue3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldValue3Null()
            Me(Me.tableTblCriteria.FieldValue3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldNameNull() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.FieldNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldNameNull()
            Me(Me.tableTblCriteria.FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOr1Null() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.Or1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOr1Null()
            Me(Me.tableTblCriteria.Or1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOr2Null() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.Or2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOr2Null()
            Me(Me.tableTblCriteria.Or2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnd1Null() As Boolean
            Return Me.IsNull(Me.tableTblCriteria.And1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnd1Null()
            Me(Me.tableTblCriteria.And1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblCriteriaFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblCriteriaFields As TblCriteriaFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblCriteriaFields = CType(Me.Table,TblCriteriaFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Language() As String
            Get
                Return CType(Me(Me.tableTblCriteriaFields.LanguageColumn),String)
            End Get
            Set
                Me(Me.tableTblCriteriaFields.LanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName() As String
            Get
                Return CType(Me(Me.tableTblCriteriaFields.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tableTblCriteriaFields.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteriaFields.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'TblCriteriaFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteriaFields.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCriteriaFields.OpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Op' in table 'TblCriteriaFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCriteriaFields.OpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTblCriteriaFields.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableTblCriteriaFields.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpNull() As Boolean
            Return Me.IsNull(Me.tableTblCriteriaFields.OpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpNull()
            Me(Me.tableTblCriteriaFields.OpColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
