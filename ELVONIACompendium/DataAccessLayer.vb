''' <summary>
''' Loads the shipped data file into CompendiumDS and keeps the decisions of the current language.
''' </summary>
Public Class DataAccessLayer

    Private m_CompendiumDS As New CompendiumDS

    Public Sub New()
        m_CompendiumDS.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "Compendium.xml"))
        For Each t As DataTable In New DataTable() {m_CompendiumDS.CompendiumEntries, m_CompendiumDS.Deadlines, m_CompendiumDS.TblCriteriaFields}
            For Each r As DataRow In t.Select()
                If Not My.Settings.Language.Equals(r("Language")) Then r.Delete()
            Next
        Next
        m_CompendiumDS.AcceptChanges()

        ' 9999 stands for any year.
        m_CompendiumDS.TblCriteriaYears.AddTblCriteriaYearsRow(9999, "(All)")
        For Each y As Integer In YearsAutoCompleteList.Reverse()
            m_CompendiumDS.TblCriteriaYears.AddTblCriteriaYearsRow(y, y.ToString)
        Next
    End Sub

    Public ReadOnly Property CompendiumDS() As CompendiumDS
        Get
            Return m_CompendiumDS
        End Get
    End Property

    ''' <summary>
    ''' The distinct years of the decisions, in ascending order.
    ''' </summary>
    Public ReadOnly Property YearsAutoCompleteList() As Integer()
        Get
            Return (From r In m_CompendiumDS.CompendiumEntries Where Not r.IsYearNull Select CInt(r("Year")) Distinct).OrderBy(Function(y) y).ToArray()
        End Get
    End Property
End Class
