Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

''' <summary>
''' Tests for the typed member register; each test builds its own data set, so only the Picture
''' bytes are shared between tests.
''' </summary>
Public Class MemberRegisterTests

    ''' <summary>
    ''' AddFull stores these bytes, and later tests compare PICTURE against them after lookups,
    ''' copies and round trips, so their contents must stay unchanged.
    ''' </summary>
    Private Shared ReadOnly Picture As Byte() = {1, 2, 3, 255}

    ''' <summary>
    ''' Uses the typed AddtbMEMBERRow overload that takes one value per column in column order, with
    ''' the picture bytes last, and returns the row it created and added.
    ''' </summary>
    Private Shared Function AddFull(ds As ChurchDataDataSet, id As String) As ChurchDataDataSet.tbMEMBERRow
        Return ds.tbMEMBER.AddtbMEMBERRow(id, "Ama Mensah", "F", "1980-02-01", "Ho", "Volta", "H12", "0244000000",
            "Teacher", "Married", "2001-05-06", "2002-07-08", "Rev. Owusu", "G1", "T2", "15", "Bethel", "Wednesday", Picture)
    End Function

    ''' <summary>
    ''' NewtbMEMBERRow gives a row that fits the table's schema but is not yet in it; only the key
    ''' and name are set before adding, so every other column stays null, which the blank-phone and
    ''' XML checks rely on.
    ''' </summary>
    Private Shared Function NameOnly(ds As ChurchDataDataSet, id As String) As ChurchDataDataSet.tbMEMBERRow
        Dim row = ds.tbMEMBER.NewtbMEMBERRow()
        row.MEMBERID = id
        row.FULLNAME = "Kofi Boateng"
        ds.tbMEMBER.AddtbMEMBERRow(row)
        Return row
    End Function

    ' Record members
    <Fact>
    Public Sub RecordsMembersWithAllDetailsOrANewRow()
        Dim ds As New ChurchDataDataSet()
        AddFull(ds, "M001")
        NameOnly(ds, "M002")
        Assert.Equal(2, ds.tbMEMBER.Count)
        ' Index 0 is the first row added, since rows are listed in the order they were added, as
        ' the name list below also confirms.
        Dim first = ds.tbMEMBER(0)
        Assert.Equal({"M001", "Ama Mensah", "F", "1980-02-01", "Ho", "Volta", "H12", "0244000000", "Teacher", "Married",
                      "2001-05-06", "2002-07-08", "Rev. Owusu", "G1", "T2", "15", "Bethel", "Wednesday"},
                     {first.MEMBERID, first.FULLNAME, first.GENDER, first.DATEOFBIRTH, first.HOMETOWN, first.REGION1, first.HNO,
                      first.PHONE, first.OCCUPATION, first.MARRITAL, first.DATECONV, first.DATEBAPT, first.WHOBAPT,
                      first.GROUPNUM, first.TITHEGROUP, first.TITHENUM, first.HOMECELLGROUP, first.HOMECELLMEETING})
        Assert.Equal(Picture, first.PICTURE)
        Dim names As New List(Of String)
        For Each member As ChurchDataDataSet.tbMEMBERRow In ds.tbMEMBER
            names.Add(member.FULLNAME)
        Next
        Assert.Equal({"Ama Mensah", "Kofi Boateng"}, names)
    End Sub

    ' Find a member
    <Fact>
    Public Sub FindsAMemberByID()
        Dim ds As New ChurchDataDataSet()
        Dim added = NameOnly(ds, "M002")
        Assert.Same(added, ds.tbMEMBER.FindByMEMBERID("M002"))
        Assert.Null(ds.tbMEMBER.FindByMEMBERID("M999"))
    End Sub

    <Fact>
    Public Sub RefusesATakenOrMissingIDAndOverlongText()
        Dim ds As New ChurchDataDataSet()
        AddFull(ds, "M001")
        ' A second add with the same key breaks the unique MEMBERID constraint.
        Assert.Throws(Of ConstraintException)(Sub() AddFull(ds, "M001"))
        ' A fresh row's MEMBERID is null, which the key column refuses.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tbMEMBER.AddtbMEMBERRow(ds.tbMEMBER.NewtbMEMBERRow()))
        ' A 51-character string is longer than the PHONE column allows, so the assignment itself
        ' throws.
        Assert.Throws(Of ArgumentException)(Sub() ds.tbMEMBER(0).PHONE = New String("9"c, 51))
        ' A count of 1 shows that none of the refused operations left a row behind.
        Assert.Equal(1, ds.tbMEMBER.Count)
    End Sub

    ' Blank details
    <Fact>
    Public Sub BlankDetailsAreMarkedAndRefuseToBeRead()
        Dim ds As New ChurchDataDataSet()
        Dim row = AddFull(ds, "M001")
        Assert.False(row.IsPHONENull())
        ' After SetPHONENull, IsPHONENull reports true, and the typed getter throws a
        ' StrongTypingException naming the column instead of returning a value.
        row.SetPHONENull()
        Assert.True(row.IsPHONENull())
        Assert.Contains("'PHONE'", Assert.Throws(Of StrongTypingException)(Function() row.PHONE).Message)
    End Sub

    ' Edit and remove
    <Fact>
    Public Sub EditAndRemoveRaiseTypedRowEvents()
        Dim ds As New ChurchDataDataSet()
        Dim row = AddFull(ds, "M001")
        Dim seen As New List(Of String)
        ' Builds a handler that tags each event with a name and its action; checking e.Row against
        ' row shows the events pass the typed row itself.
        Dim record = Function(name As String) New ChurchDataDataSet.tbMEMBERRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(row, e.Row)
                seen.Add(name & " " & e.Action.ToString())
            End Sub)
        Dim table = ds.tbMEMBER
        AddHandler table.tbMEMBERRowChanging, record("changing")
        AddHandler table.tbMEMBERRowChanged, record("changed")
        AddHandler table.tbMEMBERRowDeleting, record("deleting")
        AddHandler table.tbMEMBERRowDeleted, record("deleted")
        ' One property assignment raises exactly one changing and one changed event, both with
        ' action Change.
        row.OCCUPATION = "Nurse"
        Assert.Equal({"changing Change", "changed Change"}, seen)
        seen.Clear()
        ' Removing raises deleting and then deleted, both with action Delete, and the table count
        ' drops to 0.
        table.RemovetbMEMBERRow(row)
        Assert.Equal({"deleting Delete", "deleted Delete"}, seen)
        Assert.Equal(0, table.Count)
    End Sub

    ' Save and load as XML
    <Fact>
    Public Sub SavesAndLoadsTheRegisterAsXml()
        Dim ds As New ChurchDataDataSet()
        AddFull(ds, "M001")
        NameOnly(ds, "M002")
        ' A GUID file name keeps separate runs from colliding, and Finally deletes the file even
        ' when an assertion fails.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            ' WriteSchema stores the schema in the file, so the loaded set gets PICTURE back as
            ' bytes and the second member's blank phone still reads as null.
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim loaded As New ChurchDataDataSet()
            loaded.ReadXml(path)
            Assert.Equal(2, loaded.tbMEMBER.Count)
            Assert.Equal(Picture, loaded.tbMEMBER.FindByMEMBERID("M001").PICTURE)
            Dim second = loaded.tbMEMBER.FindByMEMBERID("M002")
            Assert.Equal("Kofi Boateng", second.FULLNAME)
            Assert.True(second.IsPHONENull())
        Finally
            File.Delete(path)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one serialize-then-deserialize delegate under the given SchemaSerializationMode, then
    ''' checks that a full member's name, key lookup and picture survive in the returned set.
    ''' </summary>
    Private Shared Sub AssertMembersSurvive(mode As SchemaSerializationMode, roundTrip As Func(Of ChurchDataDataSet, Object))
        Dim ds As New ChurchDataDataSet()
        ds.SchemaSerializationMode = mode
        AddFull(ds, "M001")
        ' The delegate returns Object, so the result is cast back to the typed set; a result of
        ' another type fails here.
        Dim back = CType(roundTrip(ds), ChurchDataDataSet)
        Assert.Equal("Ama Mensah", back.tbMEMBER.FindByMEMBERID("M001").FULLNAME)
        Assert.Equal(Picture, back.tbMEMBER(0).PICTURE)
    End Sub

    ''' <summary>
    ''' Runs once for each schema mode, so the round trip is checked both with and without the
    ''' schema in the output.
    ''' </summary>
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTheMembers(mode As SchemaSerializationMode)
        Dim serializer As New XmlSerializer(GetType(ChurchDataDataSet))
        AssertMembersSurvive(mode, Function(ds)
                                       Dim text As New StringWriter()
                                       serializer.Serialize(text, ds)
                                       Return serializer.Deserialize(New StringReader(text.ToString()))
                                   End Function)
    End Sub

    ' Schema for XML tools
    <Fact>
    Public Sub TypedSchemasAreAddedToASchemaSetOnce()
        ' The set is passed to GetTypedDataSetSchema twice and to the table schema once, yet the
        ' count stays 1, so repeated calls do not add the namespace's schema again.
        Dim xs As New XmlSchemaSet()
        Dim type = ChurchDataDataSet.GetTypedDataSetSchema(xs)
        ChurchDataDataSet.GetTypedDataSetSchema(xs)
        ChurchDataDataSet.tbMEMBERDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/ChurchDataDataSet.xsd"))
        ' The returned type's particle is a sequence whose first item is a wildcard element bound
        ' to the data set's schema namespace.
        Assert.Equal("http://tempuri.org/ChurchDataDataSet.xsd", CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
    End Sub

    ' Copy and pass on
    <Fact>
    Public Sub CopiesAndClonesStayTyped()
        Dim ds As New ChurchDataDataSet()
        AddFull(ds, "M001")
        ' Copy takes both the schema and the rows, so renaming in the copy leaves the source row
        ' unchanged; Clone takes only the schema and so has no rows.
        Dim copy = CType(ds.Copy(), ChurchDataDataSet)
        copy.tbMEMBER(0).FULLNAME = "Changed"
        Assert.Equal("Ama Mensah", ds.tbMEMBER(0).FULLNAME)
        Dim clone = CType(ds.Clone(), ChurchDataDataSet)
        Assert.Equal(0, clone.tbMEMBER.Count)
        ' Same instance shows that the clone's typed property points at the table held in its
        ' Tables collection.
        Assert.Same(clone.Tables("tbMEMBER"), clone.tbMEMBER)
        Dim tableCopy = Assert.IsType(Of ChurchDataDataSet.tbMEMBERDataTable)(ds.tbMEMBER.Copy())
        Assert.Equal("M001", tableCopy(0).MEMBERID)
    End Sub

    ''' <summary>
    ''' Runs once for each schema mode, with the data set written to and read back from a memory
    ''' stream.
    ''' </summary>
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsTheMembers(mode As SchemaSerializationMode)
        Dim formatter As New BinaryFormatter()
        AssertMembersSurvive(mode, Function(ds)
                                       Dim stream As New MemoryStream()
                                       formatter.Serialize(stream, ds)
                                       ' Serialize leaves the stream position at the end, so
                                       ' without rewinding to 0 Deserialize would find no data to
                                       ' read.
                                       stream.Position = 0
                                       Return formatter.Deserialize(stream)
                                   End Function)
    End Sub

    <Fact>
    Public Sub RemovingTheTableClearsTheTypedProperty()
        Dim ds As New ChurchDataDataSet()
        ' Once the table is removed by name, the typed property returns Nothing, so code that
        ' reads tbMEMBER after tables may have been removed must handle null.
        ds.Tables.Remove("tbMEMBER")
        Assert.Null(ds.tbMEMBER)
    End Sub
End Class
