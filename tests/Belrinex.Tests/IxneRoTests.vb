Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization

Public Class IxneRoTests
    ''' <summary>
    ''' Base date for the test data; each date in Full is a different number of days after it, so a
    ''' mismatched date column cannot pass by accident.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 9, 1)

    ' All 42 values of one admission, each different, in the order of AddAdmissionsRow and of the columns.
    Private Shared ReadOnly Full As Object() = {
        1001, 7, "s3", "s4", "s5", Day.AddDays(6), "s7", "s8", Day.AddDays(9), "s10", Day.AddDays(11), "s12",
        "s13", "s14", "s15", "s16", "s17", "s18", "s19", "s20", "s21", "s22", "s23", "s24", "s25", "s26", "s27",
        Day.AddDays(28), "s29", "s30", "s31", "s32", "s33", "s34", Day.AddDays(35), "s36", "s37", "s38", "s39",
        "s40", "s41", Day.AddDays(42)}

    ''' <summary>
    ''' Passes the 42 values of Full to AddAdmissionsRow in order and returns the added row, so
    ''' callers can read the AdmID the table assigned to it; Full itself holds no AdmID.
    ''' </summary>
    Private Shared Function AddFull(data As IxneRo) As IxneRo.AdmissionsRow
        Dim v As Object() = Full
        Return data.Admissions.AddAdmissionsRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10),
            v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22), v(23), v(24), v(25),
            v(26), v(27), v(28), v(29), v(30), v(31), v(32), v(33), v(34), v(35), v(36), v(37), v(38), v(39), v(40),
            v(41))
    End Function

    ' Reads every field of the row through its typed property, by the column's name.
    Private Shared Sub AssertFull(row As IxneRo.AdmissionsRow)
        ' Full(i) is checked against column i + 1 because column 0 holds AdmID, which the table
        ' numbers itself; for example, Full(0), 1001, is read through column 1.
        For i As Integer = 0 To Full.Length - 1
            Dim name As String = row.Table.Columns(i + 1).ColumnName
            ' CallByName calls the row's typed property getter named after the column, so the
            ' value comes through the generated accessor and not the untyped item indexer.
            Dim value As Object = CallByName(row, name, CallType.Get)
            ' Comparing the types first makes a type mismatch fail with the types shown, instead
            ' of Equals just returning False.
            Assert.Equal(Full(i).GetType(), value.GetType())
            ' The failure message names the column and the value actually read.
            Assert.True(Full(i).Equals(value), name & ": " & value.ToString())
        Next
    End Sub

    ' A set with the full admission (-1), one with only PerID 1002 (-2) and one name.
    Private Shared Function Sample() As IxneRo
        ' The order of adds fixes the keys: the full admission gets -1 and the partial one gets
        ' -2, which AssertSample relies on.
        Dim data As New IxneRo()
        AddFull(data)
        ' Only PerID is set on this row, so every other field stays null; AssertSample checks that
        ' MADEL still reads as null.
        Dim row As IxneRo.AdmissionsRow = data.Admissions.NewAdmissionsRow()
        row.PerID = 1002
        data.Admissions.AddAdmissionsRow(row)
        data.PersonalData.AddPersonalDataRow("Sara Ali")
        Return data
    End Function

    ''' <summary>
    ''' Shared by the XML file, XmlSerializer, Copy and BinaryFormatter round trips; rows are found
    ''' by AdmID, so the check depends on the keys surviving the trip and not on row order.
    ''' </summary>
    Private Shared Sub AssertSample(data As IxneRo)
        Assert.Equal(2, data.Admissions.Count)
        AssertFull(data.Admissions.FindByAdmID(-1))
        Dim second As IxneRo.AdmissionsRow = data.Admissions.FindByAdmID(-2)
        Assert.Equal(1002, second.PerID)
        Assert.True(second.IsMADELNull())
        ' The sample holds a single name, so index 0 is that row.
        Assert.Equal("Sara Ali", data.PersonalData(0).NAM)
    End Sub

    <Fact>
    Public Sub RecordsAdmissionsWithSelfNumberedKeys()
        Dim data As New IxneRo()
        Dim first As IxneRo.AdmissionsRow = AddFull(data)
        Dim second As IxneRo.AdmissionsRow = data.Admissions.NewAdmissionsRow()
        second.PerID = 1002
        second.MADEL = "88"
        second.DATAMAST = Day
        data.Admissions.AddAdmissionsRow(second)
        Dim third As IxneRo.AdmissionsRow = AddFull(data)

        ' Keys are given at add time in the order -1, -2, -3, whether the row came through the
        ' long AddAdmissionsRow overload or through NewAdmissionsRow.
        Assert.Equal({-1, -2, -3}, {first.AdmID, second.AdmID, third.AdmID})
        AssertFull(first)
        Assert.Equal(1002, second.PerID)
        Assert.Equal("88", second.MADEL)
        Assert.Equal(Day, second.DATAMAST)
    End Sub

    <Fact>
    Public Sub FindsAdmissionByNumber()
        Dim data As IxneRo = Sample()
        Assert.Equal(1002, data.Admissions.FindByAdmID(-2).PerID)
        ' FindByAdmID returns the same row instance as the indexer, not a copy.
        Assert.Same(data.Admissions(0), data.Admissions.FindByAdmID(-1))
        ' A key with no row gives Nothing rather than an exception.
        Assert.Null(data.Admissions.FindByAdmID(-3))
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreToldAndSet()
        Dim data As IxneRo = Sample()
        Dim row As IxneRo.AdmissionsRow = data.Admissions.FindByAdmID(-2)
        Assert.True(row.IsGenraLIDNull())
        Assert.True(row.IsDATAWTHKANull())
        Assert.False(row.IsPerIDNull())
        Dim full As IxneRo.AdmissionsRow = data.Admissions.FindByAdmID(-1)
        full.SetMADELNull()
        full.SetDATATRSHEH2Null()
        Assert.True(full.IsMADELNull())
        Assert.True(full.IsDATATRSHEH2Null())
        ' NOTRSHEH2 stays set, so SetDATATRSHEH2Null clears only its own column.
        Assert.False(full.IsNOTRSHEH2Null())
    End Sub

    <Fact>
    Public Sub TableChecks_RefuseEmptyReadsLongTextAndDuplicateKeys()
        Dim data As IxneRo = Sample()
        Dim row As IxneRo.AdmissionsRow = data.Admissions.FindByAdmID(-2)
        ' Reading a null field through its typed property throws, and the message names both the
        ' column and the table.
        Dim empty As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.DATAWTHKA)
        Assert.Contains("'DATAWTHKA' in table 'Admissions'", empty.Message)

        ' 255 characters is the longest value MADEL takes; one more is rejected with
        ' ArgumentException and the stored value keeps its length of 255.
        row.MADEL = New String("x"c, 255)
        Assert.Throws(Of ArgumentException)(Sub() row.MADEL = New String("x"c, 256))
        Assert.Equal(255, row.MADEL.Length)

        Dim twin As IxneRo.AdmissionsRow = data.Admissions.NewAdmissionsRow()
        ' Giving the new row the key of the full admission makes the add break the primary key, so
        ' the table throws and keeps its two rows.
        twin.AdmID = -1
        Assert.Throws(Of ConstraintException)(Sub() data.Admissions.AddAdmissionsRow(twin))
        Assert.Equal(2, data.Admissions.Count)
    End Sub

    <Fact>
    Public Sub EditAndRemoveRaiseTypedEvents()
        Dim data As New IxneRo()
        Dim row As IxneRo.AdmissionsRow = Nothing
        Dim seen As New List(Of String)
        ' The lambda captures the variable row and not its value, so the comparison runs when each
        ' event fires, after row is assigned further down, and comes out True.
        Dim note = Sub(kind As String, e As IxneRo.AdmissionsRowChangeEvent) _
            seen.Add(kind & " " & e.Action.ToString() & " " & (e.Row Is row).ToString())
        AddHandler data.Admissions.AdmissionsRowChanging, Sub(s, e) note("Changing", e)
        AddHandler data.Admissions.AdmissionsRowChanged, Sub(s, e) note("Changed", e)
        AddHandler data.Admissions.AdmissionsRowDeleting, Sub(s, e) note("Deleting", e)
        AddHandler data.Admissions.AdmissionsRowDeleted, Sub(s, e) note("Deleted", e)

        row = data.Admissions.NewAdmissionsRow()
        row.PerID = 5
        data.Admissions.AddAdmissionsRow(row)
        ' Editing a row that is already in the table raises the Change pair of events.
        row.MADEL = "80"
        Assert.Equal("80", data.Admissions.FindByAdmID(-1).MADEL)
        ' Removing the row raises the Delete pair of events and leaves the table empty, so the key
        ' -1 is no longer found.
        data.Admissions.RemoveAdmissionsRow(row)

        Assert.Equal({"Changing Add True", "Changed Add True", "Changing Change True", "Changed Change True",
                      "Deleting Delete True", "Deleted Delete True"}, seen)
        Assert.Equal(0, data.Admissions.Count)
        Assert.Null(data.Admissions.FindByAdmID(-1))
    End Sub

    <Fact>
    Public Sub PersonalDataRecordsEmptiesAndRemovesNames()
        Dim data As New IxneRo()
        Dim seen As New List(Of String)
        Dim rows As New List(Of IxneRo.PersonalDataRow)
        ' Records the action and also the row each event carried, so the test can later check that
        ' every event referred to the same row.
        Dim note = Sub(kind As String, e As IxneRo.PersonalDataRowChangeEvent)
                       seen.Add(kind & " " & e.Action.ToString())
                       rows.Add(e.Row)
                   End Sub
        AddHandler data.PersonalData.PersonalDataRowChanging, Sub(s, e) note("Changing", e)
        AddHandler data.PersonalData.PersonalDataRowChanged, Sub(s, e) note("Changed", e)
        AddHandler data.PersonalData.PersonalDataRowDeleting, Sub(s, e) note("Deleting", e)
        AddHandler data.PersonalData.PersonalDataRowDeleted, Sub(s, e) note("Deleted", e)

        Dim person As IxneRo.PersonalDataRow = data.PersonalData.AddPersonalDataRow("Omar")
        Assert.Equal("Omar", data.PersonalData(0).NAM)
        Assert.False(person.IsNAMNull())
        ' Setting the name to null counts as a change and raises Changing and Changed.
        person.SetNAMNull()
        Assert.True(person.IsNAMNull())
        data.PersonalData.RemovePersonalDataRow(person)

        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete",
                      "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(person, r))
        Assert.Equal(0, data.PersonalData.Count)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlFile()
        ' A fresh file name per run keeps runs from sharing a file, and the Finally deletes the
        ' file even when an assertion fails.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            ' The schema is written inline with the data before the file is loaded into a new set.
            Sample().WriteXml(path, XmlWriteMode.WriteSchema)
            Dim loaded As New IxneRo()
            loaded.ReadXml(path)
            AssertSample(loaded)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub SendsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim data As IxneRo = Sample()
        ' Both modes are set before serializing, so each mode makes its own round trip through
        ' XmlSerializer.
        data.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(IxneRo))
        Dim text As New StringWriter()
        serializer.Serialize(text, data)
        Dim back As IxneRo = CType(serializer.Deserialize(New StringReader(text.ToString())), IxneRo)
        AssertSample(back)
    End Sub

    <Fact>
    Public Sub SchemaIsAddedToASetOnce()
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        IxneRo.GetTypedDataSetSchema(schemas)
        ' The second call must not add the schema again; the count under the namespace stays 1.
        IxneRo.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/IxneRo.xsd").Count)
        ' The table schema is taken once into a fresh schema set and once into the shared set, and
        ' the shared count must still be 1 afterwards.
        Dim admissions = IxneRo.AdmissionsDataTable.GetTypedTableSchema(New Xml.Schema.XmlSchemaSet())
        Dim personal = IxneRo.PersonalDataDataTable.GetTypedTableSchema(schemas)
        ' The second attribute of each table schema holds the name of its table class as a fixed
        ' value.
        Assert.Equal("AdmissionsDataTable", CType(admissions.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        Assert.Equal("PersonalDataDataTable", CType(personal.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/IxneRo.xsd").Count)
    End Sub

    <Fact>
    Public Sub ClonesAndCopies()
        Dim data As IxneRo = Sample()
        ' Clone copies the structure but no rows: the columns, the key and MaxLength carry over,
        ' but the row count is 0.
        Dim clone As IxneRo = CType(data.Clone(), IxneRo)
        Assert.Equal(0, clone.Admissions.Count)
        Assert.Equal(43, clone.Admissions.Columns.Count)
        Assert.Same(clone.Admissions.AdmIDColumn, clone.Admissions.PrimaryKey.Single())
        Assert.Equal(255, clone.Admissions.MADELColumn.MaxLength)
        Dim fresh As IxneRo.AdmissionsRow = clone.Admissions.NewAdmissionsRow()
        clone.Admissions.AddAdmissionsRow(fresh)
        Assert.Equal(-3, fresh.AdmID) ' the clone goes on numbering where the set stands
        ' A cloned table is still the typed table, so its AddPersonalDataRow works.
        Dim table As IxneRo.PersonalDataDataTable = CType(data.PersonalData.Clone(), IxneRo.PersonalDataDataTable)
        Assert.Equal("Nadia", table.AddPersonalDataRow("Nadia").NAM)
        ' Copy brings the rows as well, so the full sample check passes on it.
        AssertSample(CType(data.Copy(), IxneRo))
    End Sub

#Disable Warning SYSLIB0011
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub SendsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim data As IxneRo = Sample()
        data.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, data)
        ' The stream is rewound after writing; without this, Deserialize would start reading at
        ' the end of the data.
        stream.Position = 0
        AssertSample(CType(formatter.Deserialize(stream), IxneRo))
    End Sub
#Enable Warning SYSLIB0011
End Class
