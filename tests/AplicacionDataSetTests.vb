''' <summary>
''' Exercises the typed settings dataset and its single table: column layout and keys, lookup, typed
''' field access and nulling, row events, XML files, serializer round trips, clone and copy, binary
''' serialization, constraints and schema providers. Every fact builds its own two-row fixture
''' through Filled or Fill, so no state is shared between facts. Dump reduces a table to a
''' type-tagged string, so two tables compare equal only when both their values and their value
''' types match. AssertRoundTripKeepsRows feeds the dataset, in each schema mode, and a bare table
''' through a serialize-then-deserialize function and compares the dumps.
''' </summary>
Public Class AplicacionDataSetTests

    ' Two settings rows, added both ways; the second leaves its nullable fields empty.
    Private Shared Function Fill(table As AplicacionDataTable) As AplicacionDataTable
        table.AddAplicacionRow(1, 202612, 0, "smtp.local", "info@empresa.test", "1.2.0", 3)
        ' NewAplicacionRow gives a detached row that joins the table only at
        ' AddAplicacionRow(row). Id and SucursalEjecucion_Id are set first because those two
        ' columns refuse nulls; the other five stay DBNull, which later facts depend on.
        Dim row = table.NewAplicacionRow
        row.Id = 2
        row.SucursalEjecucion_Id = 4
        table.AddAplicacionRow(row)
        Return table
    End Function

    Private Shared Function Filled() As AplicacionDataSet
        Dim ds As New AplicacionDataSet
        ' Fill's return value is ignored here because the rows go straight into the dataset's own
        ' table.
        Fill(ds.Aplicacion)
        Return ds
    End Function

    ' The rows as text, each value with its type, read through the typed table.
    Private Shared Function Dump(table As AplicacionDataTable) As String
        Dim rows As New List(Of String)
        For Each row As AplicacionRow In table
            ' Tagging each value with its type name makes a type change show up. An Int32 1 that
            ' comes back as the string "1" dumps as String:1, not Int32:1. DBNull cells still
            ' carry their type tag, so empty fields are compared as well.
            rows.Add($"{row.Id}=" & String.Join("|", row.ItemArray.Select(Function(v) $"{v.GetType.Name}:{v}")))
        Next
        Return String.Join(";", rows)
    End Function

    Private Shared Function XmlRoundTrip(value As Object) As Object
        ' The serializer is built for the runtime type, so the callers' CType back to the typed
        ' dataset or table can succeed.
        Dim serializer As New XmlSerializer(value.GetType)
        Dim text As New StringWriter
        serializer.Serialize(text, value)
        Return serializer.Deserialize(New StringReader(text.ToString))
    End Function

    Private Shared Function BinaryRoundTrip(value As Object) As Object
        Dim formatter As New BinaryFormatter
        Dim stream As New MemoryStream
        formatter.Serialize(stream, value)
        ' The stream must be rewound first, or Deserialize would start reading at the end of what
        ' was just written.
        stream.Position = 0
        Return formatter.Deserialize(stream)
    End Function

    ' The dataset, in both schema modes, and the table come back from the round trip with the same typed rows.
    Private Shared Sub AssertRoundTripKeepsRows(roundTrip As Func(Of Object, Object), table As AplicacionDataTable)
        ' A fresh Filled dataset is used for each mode because the mode is set on that instance
        ' before it is serialized.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Filled()
            ds.SchemaSerializationMode = mode
            Assert.Equal(Dump(ds.Aplicacion), Dump(CType(roundTrip(ds), AplicacionDataSet).Aplicacion))
        Next
        Assert.Equal(Dump(table), Dump(CType(roundTrip(table), AplicacionDataTable)))
    End Sub

    <Fact>
    Public Sub NewDataSetHoldsTheAplicacionTable()
        Dim ds As New AplicacionDataSet
        Dim table = ds.Aplicacion
        ' Assert.Same shows the typed property returns the very instance registered in Tables
        ' under that name.
        Assert.Same(ds.Tables("Aplicacion"), table)
        Dim columns = table.Columns.Cast(Of DataColumn)
        Assert.Equal({"Id:Int32", "AuditoriaPeriodo:Int32", "AuditoriaCerrado:Int32", "ServidorCorreo:String",
                      "EmailEmpresa:String", "Version:String", "SucursalEjecucion_Id:Int32"},
                     columns.Select(Function(c) $"{c.ColumnName}:{c.DataType.Name}"))
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
        ' Only these two columns reject DBNull. The other five are the ones that have Set…Null and
        ' Is…Null pairs.
        Assert.Equal({"Id", "SucursalEjecucion_Id"}, columns.Where(Function(c) Not c.AllowDBNull).Select(Function(c) c.ColumnName))
    End Sub

    <Fact>
    Public Sub RowsAddedBothWaysAreFoundAgain()
        Dim table = Filled().Aplicacion
        Assert.Equal(2, table.Count)
        ' Comparing against ItemArray checks both the column order and the boxed types, so the
        ' Int32 cells must equal Int32 literals.
        Assert.Equal(New Object() {1, 202612, 0, "smtp.local", "info@empresa.test", "1.2.0", 3}, table.FindById(1).ItemArray)
        Assert.Equal(4, table.FindById(2).SucursalEjecucion_Id)
        ' The indexer works by position, not by key: position 1 is the second row added, whose Id
        ' is 2.
        Assert.Equal(2, table(1).Id)
        Dim ids As New List(Of Integer)
        For Each row As AplicacionRow In table
            ids.Add(row.Id)
        Next
        Assert.Equal({1, 2}, ids)
    End Sub

    <Fact>
    Public Sub TypedFieldsAreSetReadAndEmptied()
        ' Row 2 starts with five empty fields, and every setter below overwrites one of them,
        ' including the primary key Id.
        Dim row = Filled().Aplicacion.FindById(2)
        row.Id = 8
        row.AuditoriaPeriodo = 202601
        row.AuditoriaCerrado = 1
        row.ServidorCorreo = "mail.local"
        row.EmailEmpresa = "a@b.test"
        row.Version = "2.0"
        row.SucursalEjecucion_Id = 5
        Dim expected As Object() = {8, 202601, 1, "mail.local", "a@b.test", "2.0", 5}
        Assert.Equal(expected, row.ItemArray)
        Assert.Equal(expected, New Object() {row.Id, row.AuditoriaPeriodo, row.AuditoriaCerrado, row.ServidorCorreo, row.EmailEmpresa, row.Version, row.SucursalEjecucion_Id})
        ' Emptied one by one, each Is…Null answers for its own column alone.
        Dim setNull As Action() = {AddressOf row.SetAuditoriaPeriodoNull, AddressOf row.SetAuditoriaCerradoNull,
                                   AddressOf row.SetServidorCorreoNull, AddressOf row.SetEmailEmpresaNull, AddressOf row.SetVersionNull}
        For i = 0 To 4
            setNull(i)()
            Assert.Equal(DBNull.Value, row(i + 1))
            ' For example, at i = 2 the expected flags are True, True, True, False, False, so a
            ' Set…Null call must not touch the columns after it. row(i + 1) skips Id at position
            ' 0.
            Assert.Equal(Enumerable.Range(0, 5).Select(Function(k) k <= i),
                         {row.IsAuditoriaPeriodoNull, row.IsAuditoriaCerradoNull, row.IsServidorCorreoNull, row.IsEmailEmpresaNull, row.IsVersionNull})
        Next
        Assert.Equal(New Object() {8, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, 5}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndItsAction()
        Dim table = Filled().Aplicacion
        Dim row = table.FindById(1)
        Dim seen As New List(Of String)
        AddHandler table.AplicacionRowChanging, Sub(s, e) seen.Add($"Changing {e.Action} {e.Row Is row}")
        AddHandler table.AplicacionRowChanged, Sub(s, e) seen.Add($"Changed {e.Action} {e.Row Is row}")
        AddHandler table.AplicacionRowDeleting, Sub(s, e) seen.Add($"Deleting {e.Action} {e.Row Is row}")
        AddHandler table.AplicacionRowDeleted, Sub(s, e) seen.Add($"Deleted {e.Action} {e.Row Is row}")
        row.Version = "1.3.0"
        table.RemoveAplicacionRow(row)
        ' The field change raises Changing then Changed, and the removal raises Deleting then
        ' Deleted, each carrying the same typed row instance.
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen)
        Assert.Null(table.FindById(1))
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlGiveBackTheTypedRows()
        Dim ds = Filled()
        ' ReadXml is called without a mode, and the test expects both files to load into the fresh
        ' typed dataset: one written with its schema and one without.
        For Each mode In {XmlWriteMode.WriteSchema, XmlWriteMode.IgnoreSchema}
            Dim fileName = Path.GetTempFileName
            Try
                ds.WriteXml(fileName, mode)
                Dim back As New AplicacionDataSet
                back.ReadXml(fileName)
                Assert.Equal(Dump(ds.Aplicacion), Dump(back.Aplicacion))
            Finally
                ' Finally removes the temp file even when the assertion fails.
                File.Delete(fileName)
            End Try
        Next
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsTheDataSetAndTheTable()
        AssertRoundTripKeepsRows(AddressOf XmlRoundTrip, Fill(New AplicacionDataTable))
        Dim dataSetType = AplicacionDataSet.GetTypedDataSetSchema(New XmlSchemaSet)
        ' The dataset provider's type is a sequence whose first item is a wildcard element bound
        ' to the dataset's namespace. The table provider's second attribute has a fixed value that
        ' names the table class.
        Assert.Equal("http://tempuri.org/AplicacionDataSet.xsd", CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Dim tableType = AplicacionDataTable.GetTypedTableSchema(New XmlSchemaSet)
        Assert.Equal("AplicacionDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim clone = CType(ds.Clone, AplicacionDataSet)
        ' Clone carries over the schema mode and the typed columns but no rows. Adding row 7 shows
        ' that typed lookup works on the empty clone.
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.Aplicacion.Count)
        clone.Aplicacion.AddAplicacionRow(7, 1, 0, "s", "e", "v", 9)
        Assert.Equal(9, clone.Aplicacion.FindById(7).SucursalEjecucion_Id)
        ' Copy, unlike Clone, brings the rows along with the same values and types.
        Assert.Equal(Dump(ds.Aplicacion), Dump(CType(ds.Copy, AplicacionDataSet).Aplicacion))
        Dim tableClone = CType(ds.Aplicacion.Clone, AplicacionDataTable)
        Assert.Equal(0, tableClone.Count)
        tableClone.AddAplicacionRow(7, 1, 0, "s", "e", "v", 9)
        Assert.Equal("v", tableClone.FindById(7).Version)
        Assert.Equal(Dump(ds.Aplicacion), Dump(CType(ds.Aplicacion.Copy, AplicacionDataTable)))
    End Sub

    <Fact>
    Public Sub BinarySerializationKeepsTheTypedRows()
        AssertRoundTripKeepsRows(AddressOf BinaryRoundTrip, Filled().Aplicacion)
    End Sub

    <Fact>
    Public Sub Constraints_RefuseADuplicateIdAndAMissingSucursal()
        Dim table = Filled().Aplicacion
        ' Reusing Id 1 breaks the primary key. The row with only Id set leaves
        ' SucursalEjecucion_Id null and fails its not-null rule.
        Assert.Throws(Of ConstraintException)(Function() table.AddAplicacionRow(1, 0, 0, "", "", "", 1))
        Dim row = table.NewAplicacionRow
        row.Id = 9
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddAplicacionRow(row))
    End Sub

    <Fact>
    Public Sub MissingValues_EmptyFieldsThrowAndAnUnknownIdIsNothing()
        Dim table = Filled().Aplicacion
        ' The typed getters throw on a DBNull field instead of returning a default, while an
        ' unknown key simply yields Nothing.
        Assert.Throws(Of StrongTypingException)(Function() table.FindById(2).AuditoriaPeriodo)
        Assert.Throws(Of StrongTypingException)(Function() table.FindById(2).EmailEmpresa)
        Assert.Null(table.FindById(99))
    End Sub

    <Fact>
    Public Sub SchemaProviders_AddTheSchemaOnlyOnce()
        Dim xs As New XmlSchemaSet
        AplicacionDataSet.GetTypedDataSetSchema(xs)
        AplicacionDataSet.GetTypedDataSetSchema(xs)
        AplicacionDataTable.GetTypedTableSchema(xs)
        ' The count stays at one: repeated dataset calls, and the table provider, do not add a
        ' second copy of the schema.
        Assert.Equal(1, xs.Count)
    End Sub

    <Fact>
    Public Sub RemovingTheTable_LeavesAplicacionNothing()
        Dim ds As New AplicacionDataSet
        ds.Tables.Remove("Aplicacion")
        ' The typed property goes by the table now in the collection, so once that table is
        ' removed it returns Nothing rather than a stale table.
        Assert.Null(ds.Aplicacion)
    End Sub

End Class
