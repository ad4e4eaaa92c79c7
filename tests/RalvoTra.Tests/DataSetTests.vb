Imports System.Data
Imports System.Data.Odbc
Imports System.IO
Imports System.Xml.Schema
Imports RalvoTra.ZalrinexLinearisationsProdReleaseDataSetTableAdapters

''' <summary>The typed DataSet in memory, and the two TableAdapter inserts into the test copy of the product database.</summary>
Public Class DataSetTests

    ''' <summary>
    ''' The connection string comes from the program's settings; the caller owns the open connection
    ''' and disposes it.
    ''' </summary>
    Private Shared Function OpenDatabase() As OdbcConnection
        Dim connection As New OdbcConnection(Global.RalvoTra.My.MySettings.Default.ZalrinexLinearisationsProdReleaseConnectionString)
        connection.Open()
        Return connection
    End Function

    <Fact>
    Public Sub NewDataSetHoldsTheTablesOfTheDatabase()
        Dim names As New List(Of String)
        ' The database is SQLite reached through ODBC; sqlite_sequence is SQLite's internal table
        ' for autoincrement counters and is left out.
        Using connection = OpenDatabase(), reader = New OdbcCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name <> 'sqlite_sequence' ORDER BY name", connection).ExecuteReader()
            While reader.Read()
                names.Add(reader.GetString(0))
            End While
        End Using
        Dim ds As New ZalrinexLinearisationsProdReleaseDataSet
        Assert.Equal(8, names.Count)
        ' Ordinal comparison matches SQLite's default binary order for ORDER BY name, so both
        ' lists line up element by element.
        Assert.Equal(names, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName).OrderBy(Function(n) n, StringComparer.Ordinal))
        ' The table whose name contains a space is exposed by a property with an underscore in its
        ' place.
        Assert.Same(ds.Tables("Paste Errors"), ds.Paste_Errors)
    End Sub

    <Fact>
    Public Sub AddedTypedRowRaisesTheTypedRowChangedEvent()
        Dim ds As New ZalrinexLinearisationsProdReleaseDataSet
        Dim seen As ZalrinexLinearisationsProdReleaseDataSet.InstrumentRowChangeEvent = Nothing
        AddHandler ds.Instrument.InstrumentRowChanged, Sub(s, e) seen = e
        Dim row = ds.Instrument.NewInstrumentRow()
        row.InstrumentName = "Propane"
        ds.Instrument.AddInstrumentRow(row)
        Assert.Same(row, seen.Row)
        Assert.Equal(DataRowAction.Add, seen.Action)
    End Sub

    <Fact>
    Public Sub TypedTableSchemaAddsTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet
        Dim type = ZalrinexLinearisationsProdReleaseDataSet.LinearisationDataTable.GetTypedTableSchema(xs)
        ' A second call on the same set must not add the DataSet's schema again.
        ZalrinexLinearisationsProdReleaseDataSet.LinearisationDataTable.GetTypedTableSchema(xs)
        Assert.Equal("LinearisationDataTable", type.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
        Assert.Equal(1, xs.Count)
        Dim text As New StringWriter
        xs.Schemas().Cast(Of XmlSchema)().Single().Write(text)
        Assert.Contains("name=""Linearisation""", text.ToString())
    End Sub

    ''' <summary>Insert with a distinct value per parameter; one row more, and it reads back with those values.</summary>
    <Theory>
    <InlineData(GetType(LinearisationTableAdapter), "Linearisation", "LinearisationName")>
    <InlineData(GetType(CompensationTableAdapter), "Compensation", "CompensationName")>
    Public Sub InsertAddsOneRowThatReadsBack(adapterType As Type, table As String, nameColumn As String)
        Dim insert = adapterType.GetMethod("Insert")
        Dim parameters = insert.GetParameters()
        ' Each parameter gets a value by its type: strings a unique text, Integer? its index,
        ' Single? its index + 0.25, and anything else its index + 0.125 as a Double; for example,
        ' a Single? in position 3 gets 3.25.
        Dim values = parameters.Select(Function(p, i) If(p.ParameterType Is GetType(String), CObj("Test " & Guid.NewGuid().ToString("N")),
            If(p.ParameterType Is GetType(Integer?), CObj(i), If(p.ParameterType Is GetType(Single?), CObj(i + 0.25F), CObj(i + 0.125))))).ToArray()
        Using connection = OpenDatabase()
            Dim count = New OdbcCommand("SELECT COUNT(*) FROM " & table, connection)
            Dim before = CInt(count.ExecuteScalar())
            Assert.Equal(1, CInt(insert.Invoke(Activator.CreateInstance(adapterType), values)))
            Assert.Equal(before + 1, CInt(count.ExecuteScalar()))
            ' The row is looked up by values(0), so the first Insert parameter must be the name
            ' column; the GUID makes that name unique.
            Dim query As New OdbcCommand("SELECT * FROM " & table & " WHERE " & nameColumn & " = ?", connection)
            query.Parameters.AddWithValue(nameColumn, values(0))
            Using reader = query.ExecuteReader()
                Assert.True(reader.Read())
                For i = 0 To parameters.Length - 1
                    ' Column names must match the parameter names, and each column is converted to
                    ' the type of the value sent before comparing.
                    Assert.Equal(values(i), Convert.ChangeType(reader(parameters(i).Name), values(i).GetType()))
                Next
                ' Exactly one row carries the unique name.
                Assert.False(reader.Read())
            End Using
        End Using
    End Sub

End Class
