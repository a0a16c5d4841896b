''' <summary>
''' Tests the typed dataset and its single table by building rows through the typed add methods and
''' checking typed reads and the five-column key lookup. They also check constraint failures, null
''' accessors, row events, and copying through Clone, Copy, XML and formatter data. Filled supplies
''' a two-row fixture whose second row has a null Titulo. AssertSameRows depends on that exact
''' layout to prove that the rows, their order and the null all survive each round trip.
''' </summary>
Public Class REP_VTAS_CTESDataSetTests

    ''' <summary>
    ''' Every row uses this Guid, so rows can differ in key only through the other four key columns.
    ''' </summary>
    Private Shared ReadOnly Libro As New Guid("6f1c2a3b-4d5e-4f60-8a9b-0c1d2e3f4a5b")

    ''' <summary>
    ''' The two rows differ in every key column except Libro_Id. Titulo is nulled on the second row
    ''' right after it is added, and AssertSameRows relies on that.
    ''' </summary>
    Private Shared Function Filled() As REP_VTAS_CTESDataSet
        Dim ds As New REP_VTAS_CTESDataSet()
        ds.REP_VTAS_CTES.AddREP_VTAS_CTESRow(1, 10D, "A", "Novela", "Tapa dura", Libro, "Rayuela", 5D, 100, 60)
        ds.REP_VTAS_CTES.AddREP_VTAS_CTESRow(2, 20D, "B", "Ensayo", "Rustica", Libro, "Ficciones", 6D, 7, 3).SetTituloNull()
        Return ds
    End Function

    ''' <summary>
    ''' ItemArray is compared by position, so row order must be kept. The checks on Titulo for rows
    ''' 0 and 1 mean this helper fits only tables built by Filled.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As REP_VTAS_CTESDataSet.REP_VTAS_CTESDataTable, actual As REP_VTAS_CTESDataSet.REP_VTAS_CTESDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i = 0 To expected.Count - 1
            Assert.Equal(expected(i).ItemArray, actual(i).ItemArray)
        Next
        Assert.Equal("Rayuela", actual(0).Titulo)
        Assert.True(actual(1).IsTituloNull())
    End Sub

    ''' <summary>
    ''' Writes the value to a string with XmlSerializer and reads it back as the same type. It is
    ''' used for both the whole dataset and a lone table.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    <Fact>
    Public Sub RowsAddedByValuesOrByRowComeBackTyped()
        Dim ds As New REP_VTAS_CTESDataSet()
        Dim t = ds.REP_VTAS_CTES
        ' The typed property and the lookup by table name return the same table object.
        Assert.Same(t, ds.Tables("REP_VTAS_CTES"))
        Dim first = t.AddREP_VTAS_CTESRow(1, 10D, "A", "Novela", "Tapa dura", Libro, "Rayuela", 5D, 100, 60)
        ' Desc1, Desc2, Titulo, vp and vc are left unset here, and the row is still accepted
        ' because only key columns are required.
        Dim second = t.NewREP_VTAS_CTESRow()
        second.ClienteSuc = 2 : second.Cliente_Id = 20D : second.CodTipo = "B" : second.Libro_Id = Libro : second.Autor_Id = 6D
        t.AddREP_VTAS_CTESRow(second)

        Assert.Equal(2, t.Count)
        Dim r = t(0)
        Assert.Equal(New Object() {1, 10D, "A", "Novela", "Tapa dura", Libro, "Rayuela", 5D, 100, 60},
                     New Object() {r.ClienteSuc, r.Cliente_Id, r.CodTipo, r.Desc1, r.Desc2, r.Libro_Id, r.Titulo, r.Autor_Id, r.vp, r.vc})
        Dim seen As New List(Of REP_VTAS_CTESDataSet.REP_VTAS_CTESRow)
        For Each row As REP_VTAS_CTESDataSet.REP_VTAS_CTESRow In t
            seen.Add(row)
        Next
        ' Enumerating the table yields the typed rows in the order they were added.
        Assert.Equal({first, second}, seen)
    End Sub

    <Fact>
    Public Sub FindByTheFivePartKey()
        Dim t = Filled().REP_VTAS_CTES
        ' The lookup needs all five parts to match. Changing only Autor_Id from 6 to 5 finds
        ' nothing, even though the first row has Autor_Id 5.
        Assert.Same(t(1), t.FindByClienteSucCliente_IdCodTipoLibro_IdAutor_Id(2, 20D, "B", Libro, 6D))
        Assert.Null(t.FindByClienteSucCliente_IdCodTipoLibro_IdAutor_Id(2, 20D, "B", Libro, 5D))
    End Sub

    <Fact>
    Public Sub KeyIsUniqueAndItsColumnsAreRequired()
        Dim t = Filled().REP_VTAS_CTES
        ' The new row repeats the first row's five key values while its other columns differ,
        ' which breaks the key's uniqueness.
        Assert.Throws(Of ConstraintException)(Sub() t.AddREP_VTAS_CTESRow(1, 10D, "A", "Otra", "Otra", Libro, "Otro", 5D, 1, 1))
        Dim noCodTipo = t.NewREP_VTAS_CTESRow()
        noCodTipo.ClienteSuc = 3 : noCodTipo.Cliente_Id = 30D : noCodTipo.Libro_Id = Libro : noCodTipo.Autor_Id = 7D
        ' CodTipo is a key column, so leaving it unset is rejected on add. The count check below
        ' shows that neither failed add leaves a row behind.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddREP_VTAS_CTESRow(noCodTipo))
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub NullableFieldsAreSetAndReadAsNull()
        Dim r = Filled().REP_VTAS_CTES(0)
        Assert.False(r.IsDesc1Null() OrElse r.IsDesc2Null() OrElse r.IsTituloNull() OrElse r.IsvpNull() OrElse r.IsvcNull())
        r.SetDesc1Null() : r.SetDesc2Null() : r.SetTituloNull() : r.SetvpNull() : r.SetvcNull()
        Assert.True(r.IsDesc1Null() AndAlso r.IsDesc2Null() AndAlso r.IsTituloNull() AndAlso r.IsvpNull() AndAlso r.IsvcNull())
        Dim reads As New Dictionary(Of String, Func(Of Object)) From {
            {"Desc1", Function() r.Desc1}, {"Desc2", Function() r.Desc2}, {"Titulo", Function() r.Titulo},
            {"vp", Function() r.vp}, {"vc", Function() r.vc}}
        For Each read In reads
            ' Reading a null column through its typed property throws, and the message names the
            ' column in single quotes.
            Assert.Contains($"'{read.Key}'", Assert.Throws(Of StrongTypingException)(read.Value).Message)
        Next
    End Sub

    <Fact>
    Public Sub RemoveTakesTheRowOut()
        Dim t = Filled().REP_VTAS_CTES
        Dim r = t(0)
        t.RemoveREP_VTAS_CTESRow(r)
        Assert.Equal(1, t.Count)
        ' Remove detaches the row instead of marking it deleted, so Find no longer returns it.
        Assert.Equal(DataRowState.Detached, r.RowState)
        Assert.Null(t.FindByClienteSucCliente_IdCodTipoLibro_IdAutor_Id(1, 10D, "A", Libro, 5D))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim t = New REP_VTAS_CTESDataSet().REP_VTAS_CTES
        Dim r = t.NewREP_VTAS_CTESRow()
        Dim seen As New List(Of String)
        ' Each handler records its event name, the action, and whether the sender is the table and
        ' the event row is this same typed row.
        Dim log = Function(name As String) New REP_VTAS_CTESDataSet.REP_VTAS_CTESRowChangeEventHandler(
            Sub(sender, e) seen.Add($"{name} {e.Action} {sender Is t AndAlso e.Row Is r}"))
        AddHandler t.REP_VTAS_CTESRowChanging, log("Changing")
        AddHandler t.REP_VTAS_CTESRowChanged, log("Changed")
        AddHandler t.REP_VTAS_CTESRowDeleting, log("Deleting")
        AddHandler t.REP_VTAS_CTESRowDeleted, log("Deleted")
        r.ClienteSuc = 1 : r.Cliente_Id = 10D : r.CodTipo = "A" : r.Libro_Id = Libro : r.Autor_Id = 5D
        t.AddREP_VTAS_CTESRow(r)
        r.Delete()
        ' Adding raises Changing then Changed with Add. Delete on the added row raises Deleting
        ' then Deleted with Delete.
        Assert.Equal({"Changing Add True", "Changed Add True", "Deleting Delete True", "Deleted Delete True"}, seen)
    End Sub

    <Fact>
    Public Sub CloneIsEmptyAndTypedCopyHasTheRows()
        Dim ds = Filled()
        ' The mode is set before Clone so the test can show that the clone carries it over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the schema and the mode but no rows, while Copy below brings the rows
        ' along.
        Dim cln = CType(ds.Clone(), REP_VTAS_CTESDataSet)
        Assert.Equal(0, cln.REP_VTAS_CTES.Count)
        Assert.Same(cln.Tables("REP_VTAS_CTES"), cln.REP_VTAS_CTES)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        AssertSameRows(ds.REP_VTAS_CTES, CType(ds.Copy(), REP_VTAS_CTESDataSet).REP_VTAS_CTES)
    End Sub

    <Fact>
    Public Sub WriteXmlWithSchemaReadsBack()
        Dim ds = Filled()
        Dim writer As New StringWriter()
        ' WriteSchema embeds the schema in the XML, so a fresh typed dataset reading it gets back
        ' the rows and the null Titulo.
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim back As New REP_VTAS_CTESDataSet()
        back.ReadXml(New StringReader(writer.ToString()))
        AssertSameRows(ds.REP_VTAS_CTES, back.REP_VTAS_CTES)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripsDataSetAndTable(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        AssertSameRows(ds.REP_VTAS_CTES, XmlRoundTrip(ds).REP_VTAS_CTES)
        ' Copy on the table returns the typed table, so the lone table can go through
        ' XmlSerializer by itself.
        Dim alone = CType(ds.REP_VTAS_CTES.Copy(), REP_VTAS_CTESDataSet.REP_VTAS_CTESDataTable)
        AssertSameRows(ds.REP_VTAS_CTES, XmlRoundTrip(alone))
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedOnce()
        Dim xs As New XmlSchemaSet()
        REP_VTAS_CTESDataSet.GetTypedDataSetSchema(xs)
        REP_VTAS_CTESDataSet.GetTypedDataSetSchema(xs)
        REP_VTAS_CTESDataSet.REP_VTAS_CTESDataTable.GetTypedTableSchema(xs)
        ' Repeated requests for the dataset and table schemas add one schema to the set in total.
        Assert.Equal(1, xs.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterDataRestoresTheTypedDataSet(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        Dim context As New StreamingContext(StreamingContextStates.All)
        Dim info As New SerializationInfo(GetType(REP_VTAS_CTESDataSet), New FormatterConverter())
        ds.GetObjectData(info, context)
        ' The non-public constructor taking SerializationInfo and StreamingContext rebuilds the
        ' dataset from the data GetObjectData wrote, in each schema mode.
        Dim back = CType(Activator.CreateInstance(GetType(REP_VTAS_CTESDataSet), BindingFlags.Instance Or BindingFlags.NonPublic,
                                                  Nothing, New Object() {info, context}, Nothing), REP_VTAS_CTESDataSet)
        AssertSameRows(ds.REP_VTAS_CTES, back.REP_VTAS_CTES)
    End Sub
End Class
