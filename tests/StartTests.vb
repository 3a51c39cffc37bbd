''' <summary>
''' Opens the main window on the shipped data, checks the year list order with 9999 first, then
''' checks that an empty search lists all 10 decisions and counts them in the caption.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowStartsOnTheShippedData()
        Using f As New frmCompendiumMain()
            f.Show()
            Dim years = DirectCast(f.leYear.Properties.DataSource, CompendiumDS.TblCriteriaYearsDataTable)
            Assert.Equal(New Integer() {9999, 2011, 2010, 2009, 2006, 2005, 1980, 1976}, years.Select(Function(r) r.itmYear))
            Assert.False(f.GroupControl1.Visible)
            f.btnPerformSearch.PerformClick()
            Assert.Equal(10, f.DecisionsListBindingSource.Count)
            Assert.Equal("Decisions Found: 10", f.colID_CompendiumEntry1.Caption)
        End Using
    End Sub
End Class
