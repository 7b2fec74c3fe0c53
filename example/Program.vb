''' <summary>
''' Builds three typed datasets in memory, fills each with sample rows and prints them. The customer
''' register is filled through the value overload of AddTbl_dbRow and read back by key. The to-do
''' table is filled both by NewtodoRow followed by AddtodoRow and by the value overload. The stock
''' dataset is built parents first, because AddCategorieRow takes the group's ID and AddArticoliRow
''' takes the parent rows themselves, and it is then read back through parent and child navigation.
''' It ends with an XML round trip of the stock dataset into a fresh instance; nothing is written to
''' disk.
''' </summary>
Module Program

    Sub Main()
        Dim register As New Sherkat.dbDataSet()
        Dim first As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.AddTbl_dbRow(101, "Ali Rezaei", "Tehran", "Reza", "Hossein", "Farvardin", "A", "Valiasr St. 12", "0912 000 0001", "021 000 0001", "1405/01/15", "First order")
        Dim second As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.AddTbl_dbRow(102, "Sara Ahmadi", "Shiraz", "Mina", "Karim", "Ordibehesht", "B", "Zand Blvd. 4", "0917 000 0002", "071 000 0002", "1405/02/03", "")
        ' The table generates the IDs, so they are read from the returned rows rather than
        ' assumed; FindByID looks each one up by key.
        For Each id As Integer In New Integer() {first.ID, second.ID}
            Dim customer As Sherkat.dbDataSet.Tbl_dbRow = register.Tbl_db.FindByID(id)
            Console.WriteLine("Customer {0}: invoice {1}, {2}, {3}, {4}", customer.ID, customer.NumFact, customer.NameCustomer, customer.City, customer._Date)
        Next

        Dim todo As New ToDoList.dbDataSet()
        ' NewtodoRow returns a row that is not yet in the table but already holds the defaults for
        ' the three action columns; only AddtodoRow puts it into the table.
        Dim item As ToDoList.dbDataSet.todoRow = todo.todo.NewtodoRow()
        item.itemorder = 1
        item.itemtodo = "Call the supplier"
        todo.todo.AddtodoRow(item)
        todo.todo.AddtodoRow(2, "Check the stock", "Remove", "Up", "Down")
        todo.todo.AddtodoRow(3, "Send the invoices", "Remove", "Up", "Down")
        For Each task As ToDoList.dbDataSet.todoRow In todo.todo
            Console.WriteLine("To-do {0}: {1} [{2}|{3}|{4}]", task.itemorder, task.itemtodo, task.removeitem, task.moveup, task.movedown)
        Next

        Dim stock As New test1.dbDataSet()
        ' The group must exist first, since its generated ID is what AddCategorieRow takes.
        Dim group As test1.dbDataSet.GruppiRow = stock.Gruppi.AddGruppiRow("Beverages")
        Dim category As test1.dbDataSet.CategorieRow = stock.Categorie.AddCategorieRow(group.ID, "Coffee", 30)
        Dim brand As test1.dbDataSet.MarchiRow = stock.Marchi.AddMarchiRow("Aroma")
        Dim unit As test1.dbDataSet.UnitaMisuraRow = stock.UnitaMisura.AddUnitaMisuraRow("pz")
        Dim vat As test1.dbDataSet.IVARow = stock.IVA.AddIVARow("Ordinary", 22)
        Dim supplier As test1.dbDataSet.FornitoriRow = stock.Fornitori.AddFornitoriRow("Mario", "Rossi")
        ' Passing parent rows sets each foreign key to that row's ID.
        stock.Articoli.AddArticoliRow("C001", "Coffee pods", brand, group, category, unit, 10, 100, True, 7, 50, "Shelf A", vat, supplier, "")
        stock.Articoli.AddArticoliRow("C002", "Ground coffee", brand, group, category, unit, 5, 40, False, 0, 0, "Shelf B", vat, supplier, "")
        For Each article As test1.dbDataSet.ArticoliRow In stock.Articoli
            Console.WriteLine("Article {0} {1}: category {2}, brand {3}, VAT {4}%", article.codice, article.desc, article.CategorieRow.desc, article.MarchiRow.desc, article.IVARow.aliq)
        Next
        ' GetArticoliRows follows the same relation the other way, giving both articles for this
        ' category.
        For Each article As test1.dbDataSet.ArticoliRow In category.GetArticoliRows()
            Console.WriteLine("In category {0}: {1}", category.desc, article.codice)
        Next

        Dim xml As New IO.StringWriter()
        ' WriteSchema puts the schema in front of the data, so ReadXml below can rebuild the
        ' structure as well as the rows.
        stock.WriteXml(xml, Data.XmlWriteMode.WriteSchema)
        Dim copy As New test1.dbDataSet()
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        Console.WriteLine("Read back from XML: {0} articles, {1} categories", copy.Articoli.Count, copy.Categorie.Count)
    End Sub

End Module
