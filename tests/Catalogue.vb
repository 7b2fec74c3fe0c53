' Test helper: fills a stock catalogue with two categories, two brands and three articles.
Public Class Catalogue
    ''' <summary>
    ''' The rows are kept as public fields so tests can compare them by reference with what
    ''' navigation and lookups return.
    ''' </summary>
    Public Group As test1.dbDataSet.GruppiRow
    Public Category As test1.dbDataSet.CategorieRow
    Public OtherCategory As test1.dbDataSet.CategorieRow
    Public Brand As test1.dbDataSet.MarchiRow
    Public OtherBrand As test1.dbDataSet.MarchiRow
    Public Unit As test1.dbDataSet.UnitaMisuraRow
    Public Vat As test1.dbDataSet.IVARow
    Public Supplier As test1.dbDataSet.FornitoriRow
    Public Coffee1 As test1.dbDataSet.ArticoliRow
    Public Coffee2 As test1.dbDataSet.ArticoliRow
    Public Tea As test1.dbDataSet.ArticoliRow

    ''' <summary>
    ''' Adds rows to the dataset it is given and returns the holder; calling it twice on one dataset
    ''' adds a second full set of rows.
    ''' </summary>
    Public Shared Function Fill(ByVal ds As test1.dbDataSet) As Catalogue
        Dim c As New Catalogue()
        c.Group = ds.Gruppi.AddGruppiRow("Beverages")
        c.Category = ds.Categorie.AddCategorieRow(c.Group.ID, "Coffee", 30)
        ' Both categories share the one group, and OtherCategory receives only Tea, so tests
        ' expect two articles under Category and one under OtherCategory.
        c.OtherCategory = ds.Categorie.AddCategorieRow(c.Group.ID, "Tea", 25)
        c.Brand = ds.Marchi.AddMarchiRow("Aroma")
        c.OtherBrand = ds.Marchi.AddMarchiRow("Leaf")
        c.Unit = ds.UnitaMisura.AddUnitaMisuraRow("pz")
        c.Vat = ds.IVA.AddIVARow("Ordinary", 22)
        c.Supplier = ds.Fornitori.AddFornitoriRow("Mario", "Rossi")
        c.Coffee1 = ds.Articoli.AddArticoliRow("C001", "Coffee pods", c.Brand, c.Group, c.Category, c.Unit, 10, 100, True, 7, 50, "Shelf A", c.Vat, c.Supplier, "note")
        c.Coffee2 = ds.Articoli.AddArticoliRow("C002", "Ground coffee", c.Brand, c.Group, c.Category, c.Unit, 5, 40, False, 0, 0, "Shelf B", c.Vat, c.Supplier, "")
        ' Tea still uses Brand and Supplier, so each of those has all three articles as children.
        c.Tea = ds.Articoli.AddArticoliRow("T001", "Green tea", c.Brand, c.Group, c.OtherCategory, c.Unit, 1, 20, False, 0, 0, "Shelf C", c.Vat, c.Supplier, "")
        Return c
    End Function
End Class
