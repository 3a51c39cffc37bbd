Partial Public Class CompendiumDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompendiumEntriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompendiumEntries As CompendiumEntriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarkedForPrinting() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompendiumEntries.MarkedForPrintingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkedForPrinting' in table 'CompendiumEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompendiumEntries.MarkedForPrintingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref_ItemCategoriesRow() As Ref_ItemCategoriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CompendiumEntries_Ref_ItemCategories")),Ref_ItemCategoriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CompendiumEntries_Ref_ItemCategories"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableCompendiumEntries.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryTypeNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.EntryTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryTypeNull()
            Me(Me.tableCompendiumEntries.EntryTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableCompendiumEntries.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaturalNumberNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.NaturalNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaturalNumberNull()
            Me(Me.tableCompendiumEntries.NaturalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCompendiumEntries.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExternalResourcesNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ExternalResourcesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExternalResourcesNull()
            Me(Me.tableCompendiumEntries.ExternalResourcesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeywordsNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.KeywordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeywordsNull()
            Me(Me.tableCompendiumEntries.KeywordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.SHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHNull()
            Me(Me.tableCompendiumEntries.SHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSummaryScopeNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.SummaryScopeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSummaryScopeNull()
            Me(Me.tableCompendiumEntries.SummaryScopeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeciesNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.SpeciesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeciesNull()
            Me(Me.tableCompendiumEntries.SpeciesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFishingGearsNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.FishingGearsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFishingGearsNull()
            Me(Me.tableCompendiumEntries.FishingGearsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVesselSizeNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.VesselSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVesselSizeNull()
            Me(Me.tableCompendiumEntries.VesselSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_EntryTypeNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ID_EntryTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_EntryTypeNull()
            Me(Me.tableCompendiumEntries.ID_EntryTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_RelateddecisionsNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ID_RelateddecisionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_RelateddecisionsNull()
            Me(Me.tableCompendiumEntries.ID_RelateddecisionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableCompendiumEntries.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSA_AffectedNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.GSA_AffectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSA_AffectedNull()
            Me(Me.tableCompendiumEntries.GSA_AffectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslistSHNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.listSHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlistSHNull()
            Me(Me.tableCompendiumEntries.listSHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListGSA_AffectedNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListGSA_AffectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListGSA_AffectedNull()
            Me(Me.tableCompendiumEntries.ListGSA_AffectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListID_RelateddecisionsNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListID_RelateddecisionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListID_RelateddecisionsNull()
            Me(Me.tableCompendiumEntries.ListID_RelateddecisionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListVesselSizeNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListVesselSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListVesselSizeNull()
            Me(Me.tableCompendiumEntries.ListVesselSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListFishingGearsNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListFishingGearsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListFishingGearsNull()
            Me(Me.tableCompendiumEntries.ListFishingGearsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListKeywordsNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListKeywordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListKeywordsNull()
            Me(Me.tableCompendiumEntries.ListKeywordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListSpeciesNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListSpeciesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListSpeciesNull()
            Me(Me.tableCompendiumEntries.ListSpeciesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListExternalResourcesNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListExternalResourcesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListExternalResourcesNull()
            Me(Me.tableCompendiumEntries.ListExternalResourcesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListSummaryScopeNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.ListSummaryScopeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListSummaryScopeNull()
            Me(Me.tableCompendiumEntries.ListSummaryScopeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkedForPrintingNull() As Boolean
            Return Me.IsNull(Me.tableCompendiumEntries.MarkedForPrintingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkedForPrintingNull()
            Me(Me.tableCompendiumEntries.MarkedForPrintingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDeadlinesRows() As DeadlinesRow()
            If (Me.Table.ChildRelations("CompendiumEntriesDeadlines") Is Nothing) Then
                Return New DeadlinesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CompendiumEntriesDeadlines")),DeadlinesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeadlinesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeadlines As DeadlinesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeadlines = CType(Me.Table,DeadlinesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Language() As String
            Get
                Return CType(Me(Me.tableDeadlines.LanguageColumn),String)
            End Get
            Set
                Me(Me.tableDeadlines.LanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_CompendiumEntry() As String
            Get
                Return CType(Me(Me.tableDeadlines.ID_CompendiumEntryColumn),String)
            End Get
            Set
                Me(Me.tableDeadlines.ID_CompendiumEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Deadline() As String
            Get
                Return CType(Me(Me.tableDeadlines.ID_DeadlineColumn),String)
            End Get
            Set
                Me(Me.tableDeadlines.ID_DeadlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property From() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.FromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'From' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _To() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.ToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'To' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property By() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Before() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.BeforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Before' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.BeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.D_YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Year' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.D_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.D_MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Month' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.D_MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Day() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.D_DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Day' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.D_DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BeforeSession() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.BeforeSessionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeforeSession' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.BeforeSessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Until() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.UntilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Until' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.UntilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property After() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.AfterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'After' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.AfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prompt_Notification() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.Prompt_NotificationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prompt_Notification' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.Prompt_NotificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Informations() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.InformationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informations' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.InformationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormFields() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.FormFieldsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormFields' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.FormFieldsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExternalResources() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeadlines.ExternalResourcesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalResources' in table 'Deadlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeadlines.ExternalResourcesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompendiumEntriesRowParent() As CompendiumEntriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CompendiumEntriesDeadlines")),CompendiumEntriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CompendiumEntriesDeadlines"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFromNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.FromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFromNull()
            Me(Me.tableDeadlines.FromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ToNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.ToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ToNull()
            Me(Me.tableDeadlines.ToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.ByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetByNull()
            Me(Me.tableDeadlines.ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeforeNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.BeforeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeforeNull()
            Me(Me.tableDeadlines.BeforeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_YearNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.D_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_YearNull()
            Me(Me.tableDeadlines.D_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_MonthNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.D_MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_MonthNull()
            Me(Me.tableDeadlines.D_MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_DayNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.D_DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_DayNull()
            Me(Me.tableDeadlines.D_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeforeSessionNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.BeforeSessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeforeSessionNull()
            Me(Me.tableDeadlines.BeforeSessionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_UntilNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.UntilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_UntilNull()
            Me(Me.tableDeadlines.UntilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAfterNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.AfterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAfterNull()
            Me(Me.tableDeadlines.AfterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrompt_NotificationNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.Prompt_NotificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrompt_NotificationNull()
            Me(Me.tableDeadlines.Prompt_NotificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInformationsNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.InformationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInformationsNull()
            Me(Me.tableDeadlines.InformationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormFieldsNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.FormFieldsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormFieldsNull()
            Me(Me.tableDeadlines.FormFieldsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExternalResourcesNull() As Boolean
            Return Me.IsNull(Me.tableDeadlines.ExternalResourcesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExternalResourcesNull()
            Me(Me.tableDeadlines.ExternalResourcesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Ref_GearsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRef_Gears As Ref_GearsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRef_Gears = CType(Me.Table,Ref_GearsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_fishing_gear() As String
            Get
                Return CType(Me(Me.tableRef_Gears.id_fishing_gearColumn),String)
            End Get
            Set
                Me(Me.tableRef_Gears.id_fishing_gearColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
