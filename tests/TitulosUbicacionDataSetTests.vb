Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports Xunit

''' <summary>
''' Checks the typed dataset and its table through their public members: column names, types and
''' key, both ways of adding a row, lookup by Id, typed access and null handling, row order,
''' removal, row events, typed copies, and XML and binary serialization. Each test builds its own
''' dataset or table, so no rows carry over from one test to another. The shared operator Guid is
''' the only common value. AddRecord fills every column, so typed getters only meet a null when a
''' test sets one on purpose.
''' </summary>
Public Class TitulosUbicacionDataSetTests

    ''' <summary>
    ''' A fixed Guid rather than a new one, so OperadorAltaId can be compared after copies and round
    ''' trips.
    ''' </summary>
    Private Shared ReadOnly Operador As New Guid("6f9619ff-8b86-d011-b42d-00c04fc964ff")

    ''' <summary>
    ''' Arguments follow the column order asserted in the schema test. Path is built from the id, so
    ''' it shows which row came back. OperadorModificacionId gets Guid.Empty, so the two Guid
    ''' columns can be told apart.
    ''' </summary>
    Private Shared Function AddRecord(table As TitulosUbicacionDataSet.TitulosUbicacionDataTable, id As Integer) As TitulosUbicacionDataSet.TitulosUbicacionRow
        Return table.AddTitulosUbicacionRow(id, 1, 2, 3, 4, 5, "Estante " & id, New Date(2026, 3, 4), 6, Operador, New Date(2026, 5, 6), 7, Guid.Empty)
    End Function

    <Fact>
    Public Sub Schema_HoldsTheTypedTableWithIdAsKey()
        Dim ds As New TitulosUbicacionDataSet()
        Dim table = ds.TitulosUbicacion
        Assert.Same(table, ds.Tables("TitulosUbicacion"))
        ' Joins name and type in column order, so the check also pins the positional order that
        ' AddTitulosUbicacionRow relies on.
        Dim columns = String.Join(" ", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & ":" & c.DataType.Name))
        Assert.Equal("Id:Int32 Piso:Int32 AreaId:Int32 TemaId:Int32 EspecialidadId:Int32 SubEspecialidadId:Int32 Path:String " &
                     "FechaAlta:DateTime SucursalAltaId:Int32 OperadorAltaId:Guid FechaModificacion:DateTime " &
                     "SucursalModificacionId:Int32 OperadorModificacionId:Guid", columns)
        ' The caption splits the name into spaced words, so it is not the same as ColumnName.
        Assert.Equal("Sub Especialidad Id", table.SubEspecialidadIdColumn.Caption)
        ' Id is the only key column, which is what FindById searches on.
        Assert.Equal(New DataColumn() {table.IdColumn}, table.PrimaryKey)
        Assert.False(table.IdColumn.AllowDBNull)
        Assert.True(table.IdColumn.Unique)
    End Sub

    <Fact>
    Public Sub Add_TakesBothFormsAndRefusesRepeatedOrMissingId()
        Dim table = New TitulosUbicacionDataSet().TitulosUbicacion
        AddRecord(table, 1)
        Dim row = table.NewTitulosUbicacionRow()
        row.Id = 2
        table.AddTitulosUbicacionRow(row)
        Assert.Equal(2, table.Count)
        ' A second row with Id 1 breaks the unique key. The count that stays at 2 shows the failed
        ' add left no row behind.
        Assert.Throws(Of ConstraintException)(Sub() AddRecord(table, 1))
        ' A new row whose Id was never set still holds null in Id, and Id refuses null.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddTitulosUbicacionRow(table.NewTitulosUbicacionRow()))
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub FindById_GivesTheRowOrNothing()
        Dim table = New TitulosUbicacionDataSet().TitulosUbicacion
        AddRecord(table, 1)
        Dim row = AddRecord(table, 2)
        Assert.Same(row, table.FindById(2))
        ' A key that is not present gives Nothing rather than an exception.
        Assert.Null(table.FindById(99))
    End Sub

    <Fact>
    Public Sub TypedFields_ReadBackAndNullsThrowNamingTheColumn()
        Dim row = AddRecord(New TitulosUbicacionDataSet().TitulosUbicacion, 8)
        ' AddRecord puts 1 to 5 in Piso through SubEspecialidadId and 6 and 7 in the two Sucursal
        ' columns, so id 8 reads back as 8, 1, 2, 3, 4, 5, 6, 7.
        Assert.Equal({8, 1, 2, 3, 4, 5, 6, 7}, {row.Id, row.Piso, row.AreaId, row.TemaId, row.EspecialidadId, row.SubEspecialidadId, row.SucursalAltaId, row.SucursalModificacionId})
        Assert.Equal("Estante 8", row.Path)
        Assert.Equal(New Date(2026, 3, 4), row.FechaAlta)
        Assert.Equal(New Date(2026, 5, 6), row.FechaModificacion)
        Assert.Equal(Operador, row.OperadorAltaId)
        Assert.Equal(Guid.Empty, row.OperadorModificacionId)
        row.Path = "Caja 9"
        ' The typed setter writes through to the same cell the untyped indexer reads.
        Assert.Equal("Caja 9", CStr(row("Path")))
        For Each column As DataColumn In row.Table.Columns
            ' Id is skipped because it does not allow null.
            If column.ColumnName = "Id" Then Continue For
            Dim name = column.ColumnName
            ' Late-bound calls by name rely on each column having matching IsXNull and SetXNull
            ' methods and a property named after the column.
            Assert.False(CallByName(row, "Is" & name & "Null", CallType.Method))
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(CallByName(row, "Is" & name & "Null", CallType.Method))
            ' Reading a null cell through its typed property throws, and the message quotes the
            ' column name.
            Dim e = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, name, CallType.Get))
            Assert.Contains("'" & name & "'", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub List_GivesTheRowsInOrder()
        Dim table = New TitulosUbicacionDataSet().TitulosUbicacion
        ' Ids go in out of key order to show that order comes from insertion.
        For Each id In {5, 3, 9}
            AddRecord(table, id)
        Next
        Assert.Equal(3, table.Count)
        ' Index 1 is the second row added, whose Id is 3, not the second-lowest key.
        Assert.Equal(3, table(1).Id)
        Dim ids As New List(Of Integer)
        For Each row As TitulosUbicacionDataSet.TitulosUbicacionRow In table
            ids.Add(row.Id)
        Next
        Assert.Equal({5, 3, 9}, ids)
    End Sub

    <Fact>
    Public Sub Remove_TakesTheRowOut()
        Dim table = New TitulosUbicacionDataSet().TitulosUbicacion
        AddRecord(table, 1)
        ' Removes the row object that AddRecord returned, so FindById can no longer reach it.
        table.RemoveTitulosUbicacionRow(AddRecord(table, 2))
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(2))
    End Sub

    <Fact>
    Public Sub RowEvents_FireWithTheTypedRowAndAction()
        Dim table = New TitulosUbicacionDataSet().TitulosUbicacion
        Dim log As New List(Of String)
        Dim seen As TitulosUbicacionDataSet.TitulosUbicacionRow = Nothing
        ' One lambda serves all four handlers. After the last event, seen holds the row from the
        ' Deleted event.
        Dim record = Sub(kind As String, e As TitulosUbicacionDataSet.TitulosUbicacionRowChangeEvent)
                         log.Add(kind & ":" & e.Action.ToString())
                         seen = e.Row
                     End Sub
        AddHandler table.TitulosUbicacionRowChanging, Sub(s, e) record("Changing", e)
        AddHandler table.TitulosUbicacionRowChanged, Sub(s, e) record("Changed", e)
        AddHandler table.TitulosUbicacionRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler table.TitulosUbicacionRowDeleted, Sub(s, e) record("Deleted", e)
        Dim row = AddRecord(table, 1)
        row.Piso = 4
        row.Delete()
        Assert.Same(row, seen)
        ' Adding raises a Changing and Changed pair with Add, the Piso setter raises a pair with
        ' Change, and Delete raises Deleting then Deleted.
        Assert.Equal({"Changing:Add", "Changed:Add", "Changing:Change", "Changed:Change", "Deleting:Delete", "Deleted:Delete"}, log)
    End Sub

    <Fact>
    Public Sub Copies_AreTyped()
        Dim ds As New TitulosUbicacionDataSet()
        AddRecord(ds.TitulosUbicacion, 1)
        ' Copy keeps both the typed class and the rows.
        Dim copy = Assert.IsType(Of TitulosUbicacionDataSet)(ds.Copy())
        Assert.Equal("Estante 1", copy.TitulosUbicacion.FindById(1).Path)
        ' The row was never accepted, so it still counts as a change and GetChanges returns it in
        ' a typed set.
        Dim changes = Assert.IsType(Of TitulosUbicacionDataSet)(ds.GetChanges())
        Assert.Equal(1, changes.TitulosUbicacion.FindById(1).Piso)
        ' Clone copies only the schema, leaving zero rows.
        Dim clone = Assert.IsType(Of TitulosUbicacionDataSet)(ds.Clone())
        Assert.Equal(0, clone.TitulosUbicacion.Count)
        ' The typed PathColumn property of the clone points at the clone's own column object, not
        ' the original's.
        Assert.Same(clone.Tables(0).Columns("Path"), clone.TitulosUbicacion.PathColumn)
        ' Cloning the table alone also yields the typed table, and FindById works on it.
        Dim tableClone = Assert.IsType(Of TitulosUbicacionDataSet.TitulosUbicacionDataTable)(ds.TitulosUbicacion.Clone())
        AddRecord(tableClone, 2)
        Assert.Equal("Estante 2", tableClone.FindById(2).Path)
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsTheDataSetAndTheTable()
        Dim ds As New TitulosUbicacionDataSet()
        AddRecord(ds.TitulosUbicacion, 1)
        Dim text As New StringWriter()
        ' Writes the data without reading back into the same object, so the fresh dataset has to
        ' rebuild the Guid from text.
        ds.WriteXml(text)
        Dim read As New TitulosUbicacionDataSet()
        read.ReadXml(New StringReader(text.ToString()))
        Assert.Equal(Operador, read.TitulosUbicacion.FindById(1).OperadorAltaId)

        Dim serializer As New XmlSerializer(GetType(TitulosUbicacionDataSet))
        ' XmlSerializer has to round-trip the dataset both with its schema embedded and with it
        ' left out.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            text = New StringWriter()
            serializer.Serialize(text, ds)
            Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), TitulosUbicacionDataSet)
            Assert.Equal("Estante 1", back.TitulosUbicacion.FindById(1).Path)
        Next

        ' A table created outside any dataset has to serialize on its own.
        Dim own As New TitulosUbicacionDataSet.TitulosUbicacionDataTable()
        AddRecord(own, 1)
        Dim tableSerializer As New XmlSerializer(GetType(TitulosUbicacionDataSet.TitulosUbicacionDataTable))
        text = New StringWriter()
        tableSerializer.Serialize(text, own)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(text.ToString())), TitulosUbicacionDataSet.TitulosUbicacionDataTable)
        Assert.Equal(New Date(2026, 3, 4), table.FindById(1).FechaAlta)
    End Sub

    <Fact>
    Public Sub ServiceContract_ExportsTheSchemasOnce()
        Dim importer As New XmlReflectionImporter()
        Dim schemas As New XmlSchemas()
        Dim exporter As New XmlSchemaExporter(schemas)
        ' Exporting through XmlReflectionImporter has to produce schemas that import the dataset's
        ' namespace.
        exporter.ExportTypeMapping(importer.ImportTypeMapping(GetType(TitulosUbicacionDataSet)))
        exporter.ExportTypeMapping(importer.ImportTypeMapping(GetType(TitulosUbicacionDataSet.TitulosUbicacionDataTable)))
        Dim written As New StringWriter()
        For Each schema As XmlSchema In schemas
            schema.Write(written)
        Next
        Assert.Contains("<xs:import namespace=""http://tempuri.org/TitulosUbicacionDataSet.xsd"" />", written.ToString())
        ' The table's type name is fixed as an attribute in the exported schema.
        Assert.Contains("<xs:attribute fixed=""TitulosUbicacionDataTable"" name=""tableTypeName"" />", written.ToString())

        Dim xs As New XmlSchemaSet()
        ' Calling this twice on one schema set must leave a single schema for that namespace.
        TitulosUbicacionDataSet.GetTypedDataSetSchema(xs)
        TitulosUbicacionDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Schemas("http://tempuri.org/TitulosUbicacionDataSet.xsd").Count)
    End Sub

    <Fact>
    Public Sub BinaryFormatter_RoundTripsTheTypedDataSet()
        Dim ds As New TitulosUbicacionDataSet()
        AddRecord(ds.TitulosUbicacion, 1)
        ' The binary round trip runs in both schema modes and must hand back the typed class with
        ' its rows.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim stream As New MemoryStream()
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, ds)
            stream.Position = 0
            Dim back = Assert.IsType(Of TitulosUbicacionDataSet)(formatter.Deserialize(stream))
            Assert.Equal("Estante 1", back.TitulosUbicacion.FindById(1).Path)
        Next
    End Sub

End Class
