Imports System.Data
Imports Xunit

' One test a job of the three datasets, called as a caller of the library calls them.
Public Class JobTests

    <Fact>
    Public Sub CustomerRegisterAddsFindsChangesAndRemoves()
        Dim ds As New Sherkat.dbDataSet()
        Dim a As Sherkat.dbDataSet.Tbl_dbRow = ds.Tbl_db.AddTbl_dbRow(101, "Ali", "Tehran", "Reza", "Hossein", "Farvardin", "A", "Valiasr 12", "0912", "021", "1405/01/15", "first")
        Dim b As Sherkat.dbDataSet.Tbl_dbRow = ds.Tbl_db.AddTbl_dbRow(102, "Sara", "Shiraz", "Mina", "Karim", "Ordibehesht", "B", "Zand 4", "0917", "071", "1405/02/03", "second")
        Assert.NotEqual(a.ID, b.ID)
        ' Consecutive adds get IDs one apart; the test does not rely on the starting value.
        Assert.Equal(a.ID + 1, b.ID)

        Dim found As Sherkat.dbDataSet.Tbl_dbRow = ds.Tbl_db.FindByID(b.ID)
        ' FindByID returns the very row object held by the table, so a change made through one
        ' reference is seen through the other, as the City check below shows.
        Assert.Same(b, found)
        Assert.Equal(102, found.NumFact)
        Assert.Equal("Sara", found.NameCustomer)
        Assert.Equal("Shiraz", found.City)
        Assert.Equal("Mina", found.MasoolPey)
        Assert.Equal("Karim", found.MasoolNasb)
        Assert.Equal("Ordibehesht", found.Month)
        Assert.Equal("B", found.Group)
        Assert.Equal("Zand 4", found.Adr)
        Assert.Equal("0917", found.Mobile)
        Assert.Equal("071", found.Tell)
        Assert.Equal("1405/02/03", found._Date)
        Assert.Equal("second", found.Other)
        Assert.Equal("Ali", ds.Tbl_db.FindByID(a.ID).NameCustomer)

        a.City = "Isfahan"
        Assert.Equal("Isfahan", ds.Tbl_db.FindByID(a.ID).City)

        Dim names As New List(Of String)
        For Each row As Sherkat.dbDataSet.Tbl_dbRow In ds.Tbl_db
            names.Add(row.NameCustomer)
        Next
        ' Enumerating the table yields the rows in the order they were added.
        Assert.Equal(New String() {"Ali", "Sara"}, names)

        Dim removedID As Integer = a.ID
        ' The row leaves the table at once: Count drops to 1, its old ID finds Nothing, and the
        ' remaining row moves to index 0.
        ds.Tbl_db.RemoveTbl_dbRow(a)
        Assert.Equal(1, ds.Tbl_db.Count)
        Assert.Null(ds.Tbl_db.FindByID(removedID))
        Assert.Same(b, ds.Tbl_db(0))
    End Sub

    <Fact>
    Public Sub ToDoListAddsWithDefaultsReadsInOrderAndRemoves()
        Dim ds As New ToDoList.dbDataSet()
        ' A fresh row already holds the defaults for the three action columns, before it is added.
        Dim first As ToDoList.dbDataSet.todoRow = ds.todo.NewtodoRow()
        Assert.Equal("Remove", first.removeitem)
        Assert.Equal("Up", first.moveup)
        Assert.Equal("Down", first.movedown)
        first.itemorder = 1
        first.itemtodo = "Call the supplier"
        ds.todo.AddtodoRow(first)
        ' Values given to the overload replace those defaults, as the X, U and D checks show.
        Dim second As ToDoList.dbDataSet.todoRow = ds.todo.AddtodoRow(2, "Check the stock", "X", "U", "D")

        Assert.Equal(2, ds.todo.Count)
        Assert.Same(first, ds.todo(0))
        Assert.Equal("Call the supplier", ds.todo(0).itemtodo)
        Assert.Equal("Remove", ds.todo(0).removeitem)
        Assert.Equal(2, ds.todo(1).itemorder)
        Assert.Equal("Check the stock", ds.todo(1).itemtodo)
        Assert.Equal("X", ds.todo(1).removeitem)
        Assert.Equal("U", ds.todo(1).moveup)
        Assert.Equal("D", ds.todo(1).movedown)

        ds.todo.RemovetodoRow(first)
        Assert.Equal(1, ds.todo.Count)
        Assert.Same(second, ds.todo(0))
    End Sub

    <Fact>
    Public Sub StockCatalogueTiesArticlesToTheirParents()
        Dim ds As New test1.dbDataSet()
        Dim f As Catalogue = Catalogue.Fill(ds)
        ' Coffee1 is the only article with macchina set and a cambio_giorni value of 7.
        Dim article As test1.dbDataSet.ArticoliRow = f.Coffee1

        ' The foreign key columns hold the IDs of the parent rows passed to AddArticoliRow, and
        ' the parent properties return those same objects.
        Assert.Equal(f.Category.ID, article.id_categoria)
        Assert.Equal(f.Brand.ID, article.id_marchio)
        Assert.Equal(f.Group.ID, article.id_gruppo)
        Assert.Equal(f.Unit.ID, article.id_unitamisura)
        Assert.Equal(f.Vat.ID, article.id_iva)
        Assert.Equal(f.Supplier.ID, article.id_fornitore)
        Assert.Same(f.Category, article.CategorieRow)
        Assert.Same(f.Brand, article.MarchiRow)
        Assert.Same(f.Group, article.GruppiRow)
        Assert.Same(f.Unit, article.UnitaMisuraRow)
        Assert.Same(f.Vat, article.IVARow)
        Assert.Same(f.Supplier, article.FornitoriRow)
        Assert.Equal("C001", article.codice)
        Assert.Equal(7, article.cambio_giorni)
        Assert.True(article.macchina)

        ' Children come back in the order they were added, and only those whose id_categoria
        ' matches.
        Assert.Equal(New test1.dbDataSet.ArticoliRow() {f.Coffee1, f.Coffee2}, f.Category.GetArticoliRows())
        Assert.Equal(New test1.dbDataSet.ArticoliRow() {f.Tea}, f.OtherCategory.GetArticoliRows())
        Assert.Equal(3, f.Supplier.GetArticoliRows().Length)

        ' Setting the parent property rewrites id_marchio, moving Coffee2 from Brand, which goes
        ' from 3 articles to 2, to OtherBrand, which goes from 0 to 1.
        f.Coffee2.MarchiRow = f.OtherBrand
        Assert.Equal(f.OtherBrand.ID, f.Coffee2.id_marchio)
        Assert.Equal(New test1.dbDataSet.ArticoliRow() {f.Coffee2}, f.OtherBrand.GetArticoliRows())
        Assert.Equal(2, f.Brand.GetArticoliRows().Length)
    End Sub

    <Fact>
    Public Sub SettingsPointBothConnectionsAtTheSameDatabase()
        ' Both settings are parsed as generic connection strings, so only their keys are compared:
        ' ConStr must name the Jet OLE DB 4.0 provider, and both must share one Data Source.
        Dim userConnection As New Common.DbConnectionStringBuilder() With {.ConnectionString = My.Settings.ConStr}
        Dim appConnection As New Common.DbConnectionStringBuilder() With {.ConnectionString = My.Settings.dbConnectionString}
        Assert.Equal("Microsoft.Jet.OLEDB.4.0", CStr(userConnection("Provider")))
        Assert.Equal(CStr(appConnection("Data Source")), CStr(userConnection("Data Source")))
    End Sub

    <Fact>
    Public Sub TypedRowEventsFireWithTheRowAndActionInOrder()
        Dim log As New List(Of String)
        Dim register As New Sherkat.dbDataSet()
        ' The typed events pass the typed row in e.Row, so the handlers read NameCustomer without
        ' a cast.
        AddHandler register.Tbl_db.Tbl_dbRowChanging, Sub(s, e) log.Add("Changing " & e.Action.ToString() & " " & e.Row.NameCustomer)
        AddHandler register.Tbl_db.Tbl_dbRowChanged, Sub(s, e) log.Add("Changed " & e.Action.ToString() & " " & e.Row.NameCustomer)
        AddHandler register.Tbl_db.Tbl_dbRowDeleting, Sub(s, e) log.Add("Deleting " & e.Action.ToString() & " " & e.Row.NameCustomer)
        ' Only the action is logged, because a row's fields can no longer be read once it is
        ' deleted, while the Deleting handler still sees them.
        AddHandler register.Tbl_db.Tbl_dbRowDeleted, Sub(s, e) log.Add("Deleted " & e.Action.ToString())
        Dim customer As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.AddTbl_dbRow(1, "Ali", "Tehran", "", "", "", "", "", "", "", "", "")
        customer.NameCustomer = "Ali R."
        customer.Delete()
        ' Each add or change raises Changing then Changed, and Delete raises Deleting then
        ' Deleted; the Change entries already show the new name.
        Assert.Equal(New String() {"Changing Add Ali", "Changed Add Ali", "Changing Change Ali R.", "Changed Change Ali R.", "Deleting Delete Ali R.", "Deleted Delete"}, log)

        log.Clear()
        Dim todo As New ToDoList.dbDataSet()
        AddHandler todo.todo.todoRowChanging, Sub(s, e) log.Add("Changing " & e.Action.ToString() & " " & e.Row.itemtodo)
        AddHandler todo.todo.todoRowChanged, Sub(s, e) log.Add("Changed " & e.Action.ToString() & " " & e.Row.itemtodo)
        AddHandler todo.todo.todoRowDeleting, Sub(s, e) log.Add("Deleting " & e.Action.ToString() & " " & e.Row.itemtodo)
        AddHandler todo.todo.todoRowDeleted, Sub(s, e) log.Add("Deleted " & e.Action.ToString())
        Dim item As ToDoList.dbDataSet.todoRow = todo.todo.AddtodoRow(1, "a", "Remove", "Up", "Down")
        item.itemtodo = "b"
        item.Delete()
        Assert.Equal(New String() {"Changing Add a", "Changed Add a", "Changing Change b", "Changed Change b", "Deleting Delete b", "Deleted Delete"}, log)

        log.Clear()
        Dim stock As New test1.dbDataSet()
        AddHandler stock.Articoli.ArticoliRowChanging, Sub(s, e) log.Add("Changing " & e.Action.ToString() & " " & e.Row.codice)
        AddHandler stock.Articoli.ArticoliRowChanged, Sub(s, e) log.Add("Changed " & e.Action.ToString() & " " & e.Row.codice)
        AddHandler stock.Articoli.ArticoliRowDeleting, Sub(s, e) log.Add("Deleting " & e.Action.ToString() & " " & e.Row.codice)
        AddHandler stock.Articoli.ArticoliRowDeleted, Sub(s, e) log.Add("Deleted " & e.Action.ToString())
        ' With Nothing for every parent row, the article can be added without any parents
        ' existing.
        Dim article As test1.dbDataSet.ArticoliRow = stock.Articoli.AddArticoliRow("A1", "", Nothing, Nothing, Nothing, Nothing, 0, 0, False, 0, 0, "", Nothing, Nothing, "")
        article.codice = "A2"
        article.Delete()
        Assert.Equal(New String() {"Changing Add A1", "Changed Add A1", "Changing Change A2", "Changed Change A2", "Deleting Delete A2", "Deleted Delete"}, log)
    End Sub

End Class
