''' <summary>
''' Checks with xUnit how the typed lottery register stores, finds, changes and serializes draws.
''' Most tests build a fresh dataset with TwoDraws and compare its rows with the Expected constant
''' through Draws, so the three must be changed together. No state is shared, as each test builds
''' its own dataset or table. The tests also cover the counting-down IDs, null fields, constraint
''' failures, row events, cloning, and XML and binary round trips.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' The ID column is not passed, so the table assigns it; the tests show the first row gets -1
    ''' and the second -2.
    ''' </summary>
    Private Shared Function TwoDraws() As Datos_LoteriaDataSet
        Dim ds As New Datos_LoteriaDataSet()
        ds.Registro_de_Loteria.AddRegistro_de_LoteriaRow("01/03/2026", "Domingo", 1, "Marzo", 2026, 1234, 5678, "12", "34", "56", "78")
        ds.Registro_de_Loteria.AddRegistro_de_LoteriaRow("02/03/2026", "Lunes", 2, "Marzo", 2026, 4321, 8765, "21", "43", "65", "87")
        Return ds
    End Function

    ''' <summary>
    ''' Joins each row's fields with commas in a fixed column order and the rows with "|"; a null
    ''' field would throw on read, so only fully filled rows can pass through here.
    ''' </summary>
    Private Shared Function Draws(ds As Datos_LoteriaDataSet) As String
        Return String.Join("|", ds.Registro_de_Loteria.Select(Function(r) String.Join(",", r.ID_de_Sorte, r.Dia_del_Sorteo, r.Dia_de_la_Semana, r.Dia, r.Mes, r.Año,
            r.Sorteo_del_Dia, r.Sorteo_de_Noche, r._1, r._2, r._3, r._4)))
    End Function

    ''' <summary>
    ''' The two TwoDraws rows in table order, each beginning with its assigned ID.
    ''' </summary>
    Private Const Expected As String = "-1,01/03/2026,Domingo,1,Marzo,2026,1234,5678,12,34,56,78|-2,02/03/2026,Lunes,2,Marzo,2026,4321,8765,21,43,65,87"

    <Fact>
    Public Sub RecordsDrawsWithCountingDownIds()
        Dim ds = TwoDraws()
        Assert.Equal(Expected, Draws(ds))
        Dim t = ds.Registro_de_Loteria
        ' Only Mes is set on this row, yet the add succeeds and the ID keeps counting down: -1,
        ' -2, then -3.
        Dim c = t.NewRegistro_de_LoteriaRow()
        c.Mes = "Abril"
        t.AddRegistro_de_LoteriaRow(c)
        Assert.Equal(-3, c.ID_de_Sorte)
        Assert.Equal(3, t.Count)
    End Sub

    <Fact>
    Public Sub FindsDrawById()
        Dim t = TwoDraws().Registro_de_Loteria
        ' Find returns the table's own second row object, and an unknown ID gives Nothing rather
        ' than an error.
        Assert.Same(t(1), t.FindByID_de_Sorte(-2))
        Assert.Null(t.FindByID_de_Sorte(7))
    End Sub

    <Fact>
    Public Sub EmptyFieldIsNullAndThrowsOnRead()
        Dim t As New Datos_LoteriaDataSet.Registro_de_LoteriaDataTable()
        ' Nothing for Mes is stored as a null, so reading the typed property throws an exception
        ' whose message names the column in quotes.
        Dim r = t.AddRegistro_de_LoteriaRow("03/03/2026", "Martes", 3, Nothing, 2026, 1, 2, "1", "2", "3", "4")
        Assert.True(r.IsMesNull())
        Dim e = Assert.Throws(Of StrongTypingException)(Function() r.Mes)
        Assert.Contains("'Mes'", e.Message)
        r.Mes = "Marzo"
        Assert.False(r.IsMesNull())
        r.SetMesNull()
        Assert.True(r.IsMesNull())
    End Sub

    <Fact>
    Public Sub RefusesLongTextAndDuplicateId()
        Dim ds = TwoDraws()
        Dim t = ds.Registro_de_Loteria
        ' A 256-character first field is rejected with ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() t.AddRegistro_de_LoteriaRow(New String("x"c, 256), "Martes", 3, "Marzo", 2026, 1, 2, "1", "2", "3", "4"))
        Dim dup = t.NewRegistro_de_LoteriaRow()
        ' Reusing ID -1 clashes with the first row and raises ConstraintException.
        dup.ID_de_Sorte = -1
        Assert.Throws(Of ConstraintException)(Sub() t.AddRegistro_de_LoteriaRow(dup))
        ' Neither failed add left a row behind.
        Assert.Equal(Expected, Draws(ds))
    End Sub

    <Fact>
    Public Sub ChangesAndRemovesDraw()
        Dim t = TwoDraws().Registro_de_Loteria
        Dim a = t.FindByID_de_Sorte(-1)
        ' The found row is the table's row itself, so the edit is seen through t(0).
        a._4 = "99"
        Assert.Equal("99", t(0)._4)
        t.RemoveRegistro_de_LoteriaRow(a)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindByID_de_Sorte(-1))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim t As New Datos_LoteriaDataSet.Registro_de_LoteriaDataTable()
        Dim seen As New List(Of String)
        Dim rows As New List(Of Datos_LoteriaDataSet.Registro_de_LoteriaRow)
        ' Builds a handler that records the event name with its action and keeps the row it was
        ' given.
        Dim note = Function(name As String) New Datos_LoteriaDataSet.Registro_de_LoteriaRowChangeEventHandler(
            Sub(s, e)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler t.Registro_de_LoteriaRowChanging, note("Changing")
        AddHandler t.Registro_de_LoteriaRowChanged, note("Changed")
        AddHandler t.Registro_de_LoteriaRowDeleting, note("Deleting")
        AddHandler t.Registro_de_LoteriaRowDeleted, note("Deleted")
        Dim r = t.AddRegistro_de_LoteriaRow("03/03/2026", "Martes", 3, "Marzo", 2026, 1, 2, "1", "2", "3", "4")
        r.Delete()
        ' Adding raises Changing then Changed with action Add, and deleting raises Deleting then
        ' Deleted with action Delete.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(x) Assert.Same(r, x))
    End Sub

    <Fact>
    Public Sub ClonesSchemaAndCopiesDraws()
        Dim ds = TwoDraws()
        Dim clone = Assert.IsType(Of Datos_LoteriaDataSet)(ds.Clone())
        ' The clone carries only the schema: its table is reachable by the spaced name and the
        ' typed property, but holds no rows, while Copy keeps both rows.
        Assert.Same(clone.Tables("Registro de Loteria"), clone.Registro_de_Loteria)
        Assert.Equal(0, clone.Registro_de_Loteria.Count)
        Assert.Equal(Expected, Draws(Assert.IsType(Of Datos_LoteriaDataSet)(ds.Copy())))
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXml()
        Dim path = IO.Path.GetTempFileName()
        Try
            TwoDraws().WriteXml(path)
            Dim read As New Datos_LoteriaDataSet()
            read.ReadXml(path)
            Assert.Equal(Expected, Draws(read))
        Finally
            ' Runs even when an assertion fails, so the temp file is always removed.
            File.Delete(path)
        End Try
        Dim serializer As New XmlSerializer(GetType(Datos_LoteriaDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, TwoDraws())
        Assert.Equal(Expected, Draws(serializer.Deserialize(New StringReader(text.ToString()))))
        Dim xs As New XmlSchemaSet()
        Datos_LoteriaDataSet.GetTypedDataSetSchema(xs)
        ' A second call leaves the set at one schema.
        Datos_LoteriaDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim ds = TwoDraws()
        ' The round trip is run both with the schema in the stream and without it.
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinds so deserialization reads from the start.
        stream.Position = 0
        Assert.Equal(Expected, Draws(Assert.IsType(Of Datos_LoteriaDataSet)(formatter.Deserialize(stream))))
    End Sub
End Class
