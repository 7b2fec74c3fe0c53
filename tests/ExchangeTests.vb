Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

' The datasets passed on as XML, as binary, as schema, and cloned or copied.
Public Class ExchangeTests

    ''' <summary>
    ''' Serializes with the dataset's runtime type, so the typed subclass, not plain DataSet, is
    ''' written and rebuilt; callers cast the result back to their typed class.
    ''' </summary>
    Private Shared Function ThroughXmlSerializer(ByVal ds As DataSet) As DataSet
        Dim serializer As New XmlSerializer(ds.GetType())
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), DataSet)
    End Function

    Private Shared Function ThroughBinaryFormatter(ByVal ds As DataSet) As DataSet
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinds after writing; otherwise Deserialize would start reading at the end of the
        ' stream.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), DataSet)
    End Function

    ' Passes each filled dataset through the exchange and checks that the typed class comes back with its rows.
    Private Shared Sub AssertExchanged(ByVal through As Func(Of DataSet, DataSet), ByVal mode As SchemaSerializationMode)
        ' Each dataset is filled, given the mode, passed through and checked; the mode is set
        ' before the call because it governs what the serialization writes.
        Dim register As Sherkat.dbDataSet = FilledRegister()
        register.SchemaSerializationMode = mode
        AssertSameRegister(CType(through(register), Sherkat.dbDataSet))
        Dim todo As ToDoList.dbDataSet = FilledToDo()
        todo.SchemaSerializationMode = mode
        AssertSameToDo(CType(through(todo), ToDoList.dbDataSet))
        ' The holder returned by Fill is not needed here, since every check reads from the dataset
        ' that comes back.
        Dim stock As New test1.dbDataSet()
        Catalogue.Fill(stock)
        stock.SchemaSerializationMode = mode
        AssertSameCatalogue(CType(through(stock), test1.dbDataSet))
    End Sub

    ''' <summary>
    ''' The assertions expect the table to number the rows from 0, so the second row, "Sara", is
    ''' found by ID 1.
    ''' </summary>
    Private Shared Function FilledRegister() As Sherkat.dbDataSet
        Dim ds As New Sherkat.dbDataSet()
        ' Only NumFact, NameCustomer, City and _Date carry values; the other fields are empty
        ' strings, not nulls.
        ds.Tbl_db.AddTbl_dbRow(101, "Ali", "Tehran", "", "", "", "", "", "", "", "1405/01/15", "")
        ds.Tbl_db.AddTbl_dbRow(102, "Sara", "Shiraz", "", "", "", "", "", "", "", "1405/02/03", "")
        Return ds
    End Function

    Private Shared Function FilledToDo() As ToDoList.dbDataSet
        Dim ds As New ToDoList.dbDataSet()
        ds.todo.AddtodoRow(1, "Call the supplier", "Remove", "Up", "Down")
        ds.todo.AddtodoRow(2, "Check the stock", "Remove", "Up", "Down")
        Return ds
    End Function

    Private Shared Sub AssertSameRegister(ByVal back As Sherkat.dbDataSet)
        Assert.Equal(2, back.Tbl_db.Count)
        Assert.Equal("Sara", back.Tbl_db.FindByID(1).NameCustomer)
        ' Index 0 must still be the first row added, so row order has to survive the trip too.
        Assert.Equal(101, back.Tbl_db(0).NumFact)
        Assert.Equal("1405/01/15", back.Tbl_db(0)._Date)
    End Sub

    Private Shared Sub AssertSameToDo(ByVal back As ToDoList.dbDataSet)
        Assert.Equal(2, back.todo.Count)
        Assert.Equal("Check the stock", back.todo(1).itemtodo)
        Assert.Equal("Down", back.todo(1).movedown)
    End Sub

    ''' <summary>
    ''' Relations must come back as well as rows: every parent property of the first article must
    ''' resolve, and the categories must again hold 2 and 1 articles, as Catalogue.Fill split them.
    ''' </summary>
    Private Shared Sub AssertSameCatalogue(ByVal back As test1.dbDataSet)
        Assert.Equal(3, back.Articoli.Count)
        Dim coffee As test1.dbDataSet.ArticoliRow = back.Articoli(0)
        Assert.Equal("Coffee", coffee.CategorieRow.desc)
        Assert.Equal("Aroma", coffee.MarchiRow.desc)
        Assert.Equal(22, coffee.IVARow.aliq)
        Assert.Equal("Rossi", coffee.FornitoriRow.cognome)
        Assert.Equal("pz", coffee.UnitaMisuraRow.desc)
        Assert.Equal("Beverages", coffee.GruppiRow.desc)
        Assert.Equal(2, back.Categorie(0).GetArticoliRows().Length)
        Assert.Equal("T001", back.Categorie(1).GetArticoliRows()(0).codice)
    End Sub

    <Fact>
    Public Sub XmlSerializerGivesBackTheTypedDataSets()
        ' With IncludeSchema the serialized form carries the schema along with the data.
        AssertExchanged(AddressOf ThroughXmlSerializer, SchemaSerializationMode.IncludeSchema)
    End Sub

    <Fact>
    Public Sub XmlSerializerWithoutSchemaReadsIntoTheTypedTables()
        ' With ExcludeSchema only the data travels, so the rows must land in the tables the typed
        ' class builds for itself.
        AssertExchanged(AddressOf ThroughXmlSerializer, SchemaSerializationMode.ExcludeSchema)
    End Sub

    <Fact>
    Public Sub BinaryFormatterGivesBackTheTypedDataSets()
        ' The binary path is run with IncludeSchema only.
        AssertExchanged(AddressOf ThroughBinaryFormatter, SchemaSerializationMode.IncludeSchema)
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedOnce()
        ' GetTypedDataSetSchema adds the dataset's schema to the set passed in; the counts check
        ' that calling it again, or then asking for a table's schema, adds no second schema.
        Dim set1 As New XmlSchemaSet()
        Sherkat.dbDataSet.GetTypedDataSetSchema(set1)
        Assert.Equal(1, set1.Count)
        Assert.True(set1.Contains("http://tempuri.org/dbDataSet.xsd"))
        Sherkat.dbDataSet.GetTypedDataSetSchema(set1)
        Dim tableType As XmlSchemaComplexType = Sherkat.dbDataSet.Tbl_dbDataTable.GetTypedTableSchema(set1)
        Assert.Equal(1, set1.Count)
        ' The table's complex type must carry a fixed tableTypeName attribute naming the typed
        ' table class.
        Assert.Contains(tableType.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = "Tbl_dbDataTable")

        Dim set2 As New XmlSchemaSet()
        ToDoList.dbDataSet.GetTypedDataSetSchema(set2)
        ToDoList.dbDataSet.GetTypedDataSetSchema(set2)
        ToDoList.dbDataSet.todoDataTable.GetTypedTableSchema(set2)
        Assert.Equal(1, set2.Count)

        Dim set3 As New XmlSchemaSet()
        test1.dbDataSet.GetTypedDataSetSchema(set3)
        test1.dbDataSet.GetTypedDataSetSchema(set3)
        ' Two different tables are requested here, and the set must still hold a single schema.
        test1.dbDataSet.ArticoliDataTable.GetTypedTableSchema(set3)
        test1.dbDataSet.IVADataTable.GetTypedTableSchema(set3)
        Assert.Equal(1, set3.Count)
    End Sub

    <Fact>
    Public Sub CloneKeepsTheTypesAndCopyKeepsTheRows()
        Dim register As Sherkat.dbDataSet = FilledRegister()
        Dim registerClone As Sherkat.dbDataSet = CType(register.Clone(), Sherkat.dbDataSet)
        ' Clone copies structure only, so no rows, yet the typed column properties must return the
        ' same DataColumn objects as the clone's Columns collection.
        Assert.Equal(0, registerClone.Tbl_db.Count)
        Assert.Same(registerClone.Tbl_db.Columns("NameCustomer"), registerClone.Tbl_db.NameCustomerColumn)
        Dim tableClone As Sherkat.dbDataSet.Tbl_dbDataTable = CType(register.Tbl_db.Clone(), Sherkat.dbDataSet.Tbl_dbDataTable)
        Assert.Equal(0, tableClone.Count)
        ' The column is named "Date", while the row property for it is _Date.
        Assert.Same(tableClone.Columns("Date"), tableClone.DateColumn)
        ' Copy brings the rows along, so the same checks as after an exchange apply.
        AssertSameRegister(CType(register.Copy(), Sherkat.dbDataSet))

        Dim todo As ToDoList.dbDataSet = FilledToDo()
        Dim todoClone As ToDoList.dbDataSet = CType(todo.Clone(), ToDoList.dbDataSet)
        Assert.Equal(0, todoClone.todo.Count)
        Assert.Same(todoClone.todo.Columns("itemtodo"), todoClone.todo.itemtodoColumn)
        Dim todoTable As ToDoList.dbDataSet.todoDataTable = CType(todo.todo.Clone(), ToDoList.dbDataSet.todoDataTable)
        Assert.Same(todoTable.Columns("moveup"), todoTable.moveupColumn)
        ' A cloned table keeps the column defaults, seen in a fresh row's moveup value.
        Assert.Equal("Up", todoTable.NewtodoRow().moveup)
        AssertSameToDo(CType(todo.Copy(), ToDoList.dbDataSet))

        Dim stock As New test1.dbDataSet()
        Catalogue.Fill(stock)
        Dim stockClone As test1.dbDataSet = CType(stock.Clone(), test1.dbDataSet)
        Assert.Equal(0, stockClone.Articoli.Count)
        Assert.Same(stockClone.Articoli.Columns("id_iva"), stockClone.Articoli.id_ivaColumn)
        Assert.Same(stockClone.Categorie.Columns("magg"), stockClone.Categorie.maggColumn)
        Dim articles As test1.dbDataSet.ArticoliDataTable = CType(stock.Articoli.Clone(), test1.dbDataSet.ArticoliDataTable)
        Assert.Equal(0, articles.Count)
        Assert.Same(articles.Columns("note"), articles.noteColumn)
        AssertSameCatalogue(CType(stock.Copy(), test1.dbDataSet))
    End Sub

End Class
