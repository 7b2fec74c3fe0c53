Imports System.Data
Imports Xunit

' The rules and error paths that the jobs rest on.
Public Class RuleTests

    <Fact>
    Public Sub EmptyFieldsAreReportedAndCleared()
        Dim register As New Sherkat.dbDataSet()
        Dim customer As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.NewTbl_dbRow()
        customer.NameCustomer = "Ali"
        ' Only NameCustomer was set, so the other columns are still null after the add.
        register.Tbl_db.AddTbl_dbRow(customer)
        Assert.True(customer.IsCityNull())
        ' Reading a null column through its typed property throws StrongTypingException, whose
        ' message quotes the column name; the matching Is...Null check is the way to test first.
        Assert.Contains("'City'", Assert.Throws(Of StrongTypingException)(Function() customer.City).Message)
        Assert.False(customer.IsNameCustomerNull())
        ' Set...Null clears a field that had a value.
        customer.SetNameCustomerNull()
        Assert.True(customer.IsNameCustomerNull())

        Dim todo As New ToDoList.dbDataSet()
        Dim item As ToDoList.dbDataSet.todoRow = todo.todo.NewtodoRow()
        todo.todo.AddtodoRow(item)
        ' The defaults fill the three action columns but not itemtodo.
        Assert.True(item.IsitemtodoNull())
        Assert.Contains("'itemtodo'", Assert.Throws(Of StrongTypingException)(Function() item.itemtodo).Message)
        Assert.False(item.IsmoveupNull())
        item.SetmoveupNull()
        Assert.True(item.IsmoveupNull())

        Dim stock As New test1.dbDataSet()
        Dim vat As test1.dbDataSet.IVARow = stock.IVA.NewIVARow()
        vat.desc = "Ordinary"
        stock.IVA.AddIVARow(vat)
        ' aliq was never set and gets no default, so it stays null after the add.
        Assert.True(vat.IsaliqNull())
        Assert.Contains("'aliq'", Assert.Throws(Of StrongTypingException)(Function() vat.aliq).Message)
        vat.SetdescNull()
        Assert.True(vat.IsdescNull())
    End Sub

    <Fact>
    Public Sub RefusedValuesThrow()
        Dim register As New Sherkat.dbDataSet()
        Dim customer As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.AddTbl_dbRow(1, "Ali", "", "", "", "", "", "", "", "", "", "")
        Dim twin As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.NewTbl_dbRow()
        ' The twin copies an existing key, so the add is refused and the table keeps one row.
        twin.ID = customer.ID
        Assert.Throws(Of ConstraintException)(Sub() register.Tbl_db.AddTbl_dbRow(twin))
        ' A 51-character name is refused by the column's length limit, and the old value stays in
        ' place.
        Assert.Throws(Of ArgumentException)(Sub() customer.NameCustomer = New String("x"c, 51))
        Assert.Equal("Ali", customer.NameCustomer)
        Assert.Equal(1, register.Tbl_db.Count)

        Dim todo As New ToDoList.dbDataSet()
        ' At 1000 characters itemtodo is accepted, while 1001 is refused and that row is not
        ' added.
        todo.todo.AddtodoRow(1, New String("x"c, 1000), "Remove", "Up", "Down")
        Assert.Throws(Of ArgumentException)(Sub() todo.todo.AddtodoRow(2, New String("x"c, 1001), "Remove", "Up", "Down"))
        Assert.Equal(1, todo.todo.Count)
    End Sub

    <Fact>
    Public Sub ArticleWithoutParentsHasNone()
        Dim stock As New test1.dbDataSet()
        ' Passing Nothing for every parent leaves all six foreign keys null, and each parent
        ' property then returns Nothing rather than throwing.
        Dim article As test1.dbDataSet.ArticoliRow = stock.Articoli.AddArticoliRow("A1", "Loose", Nothing, Nothing, Nothing, Nothing, 0, 0, False, 0, 0, "", Nothing, Nothing, "")
        Assert.True(article.Isid_marchioNull())
        Assert.True(article.Isid_gruppoNull())
        Assert.True(article.Isid_categoriaNull())
        Assert.True(article.Isid_unitamisuraNull())
        Assert.True(article.Isid_ivaNull())
        Assert.True(article.Isid_fornitoreNull())
        Assert.Null(article.MarchiRow)
        Assert.Null(article.GruppiRow)
        Assert.Null(article.CategorieRow)
        Assert.Null(article.UnitaMisuraRow)
        Assert.Null(article.IVARow)
        Assert.Null(article.FornitoriRow)
    End Sub

    <Fact>
    Public Sub RemovedTableLeavesItsPropertyEmpty()
        Dim register As New Sherkat.dbDataSet()
        ' Once its table is removed, a dataset's typed property returns Nothing, so callers that
        ' remove tables must check it.
        register.Tables.Remove(register.Tbl_db)
        Assert.Null(register.Tbl_db)

        Dim todo As New ToDoList.dbDataSet()
        todo.Tables.Remove("todo")
        Assert.Null(todo.todo)

        Dim stock As New test1.dbDataSet()
        ' The relation goes first because DataTableCollection refuses to remove a table still
        ' taking part in one; the other tables and their properties remain.
        stock.Relations.Remove("MarchiArticoli")
        stock.Tables.Remove("Marchi")
        Assert.Null(stock.Marchi)
        Assert.NotNull(stock.Articoli)
        Assert.NotNull(stock.Categorie)
    End Sub

End Class
