Public Class DetailsTests

    <Fact>
    Public Sub ItemListOfAFieldOpensInAPopup()
        Using f = OpenMainWindow()
            f.leYear.EditValue = 2005
            f.btnPerformSearch.PerformClick()
            Dim species = DirectCast(CardEditor(f.DetailsGrid, "Species affected"), DevExpress.XtraEditors.PopupContainerEdit)
            species.ShowPopup()
            Dim items = DirectCast(f.gridItemsList.DataSource, DataTable)
            Assert.Equal(New Object() {"Bluefin tuna (Thunnus thynnus)"}, items.Rows.Cast(Of DataRow).Select(Function(r) r(0)))
            Assert.Equal("Species affected", f.GridView4.Columns(0).Caption)
        End Using
    End Sub
End Class
