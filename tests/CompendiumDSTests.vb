''' <summary>
''' Checks the schema rules of the CompendiumDS typed dataset: decisions are keyed by ID and
''' language together, a new decision starts unmarked for printing, and a deadline must have a
''' parent decision with the same ID and language. Each test builds a fresh dataset through the two
''' helpers, so no rows are shared between tests.
''' </summary>
Public Class CompendiumDSTests

    Private Shared Function AddDecision(ByVal ds As CompendiumDS, ByVal id As String, ByVal lang As String) As CompendiumDS.CompendiumEntriesRow
        Dim r = ds.CompendiumEntries.NewCompendiumEntriesRow()
        r.ID_CompendiumEntry = id
        r("Language") = lang
        ds.CompendiumEntries.AddCompendiumEntriesRow(r)
        Return r
    End Function

    Private Shared Function AddDeadline(ByVal ds As CompendiumDS, ByVal id As String, ByVal lang As String) As CompendiumDS.DeadlinesRow
        Dim d = ds.Deadlines.NewDeadlinesRow()
        d.ID_CompendiumEntry = id
        d.Language = lang
        d.ID_Deadline = "1"
        ds.Deadlines.AddDeadlinesRow(d)
        Return d
    End Function

    <Fact>
    Public Sub DecisionKeyIsIdAndLanguageTogether()
        Dim ds As New CompendiumDS
        AddDecision(ds, "RES-ELVONIA/15/1980/1", "eng")
        AddDecision(ds, "RES-ELVONIA/15/1980/1", "fre")
        ' Repeating an ID with a language already present breaks the composite key, while the
        ' French row with the same ID was accepted.
        Assert.Throws(Of ConstraintException)(Sub() AddDecision(ds, "RES-ELVONIA/15/1980/1", "eng"))
        Assert.Equal("fre", ds.CompendiumEntries.FindByID_CompendiumEntryLanguage("RES-ELVONIA/15/1980/1", "fre")("Language"))
    End Sub

    <Fact>
    Public Sub NewDecisionIsNotMarkedForPrinting()
        Dim ds As New CompendiumDS
        Assert.False(AddDecision(ds, "OTH-ELVONIA/30/2006/1", "eng").MarkedForPrinting)
    End Sub

    <Fact>
    Public Sub DeadlineBelongsToItsDecisionInItsLanguage()
        Dim ds As New CompendiumDS
        Dim eng = AddDecision(ds, "REC-CM-ELVONIA/13/1976/3", "eng")
        AddDecision(ds, "REC-CM-ELVONIA/13/1976/3", "fre")
        Dim d = AddDeadline(ds, "REC-CM-ELVONIA/13/1976/3", "eng")
        Assert.Same(eng, d.CompendiumEntriesRowParent)
        Assert.Equal(1, eng.GetDeadlinesRows().Length)
        ' A deadline whose ID has no decision breaks the relation's constraint when it is added.
        Assert.Throws(Of InvalidConstraintException)(Sub() AddDeadline(ds, "REC-CM-ELVONIA/99/2099/9", "eng"))
    End Sub
End Class
