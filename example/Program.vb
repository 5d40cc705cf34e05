Imports System.Data

' Records two members, looks them up, and saves the register as XML and reads it back.
Module Program

    Sub Main()
        Dim register As New ChurchDataDataSet()
        Dim members = register.tbMEMBER

        ' A member with every detail, a photo included.
        members.AddtbMEMBERRow("M001", "Ama Mensah", "F", "1980-02-01", "Ho", "Volta", "H12", "0244 000 000",
            "Teacher", "Married", "2001-05-06", "2002-07-08", "Rev. Owusu", "G1", "T2", "15", "Bethel", "Wednesday",
            New Byte() {137, 80, 78, 71})

        ' A member with only an ID and a name; every other detail stays blank.
        Dim kofi = members.NewtbMEMBERRow()
        kofi.MEMBERID = "M002"
        kofi.FULLNAME = "Kofi Boateng"
        members.AddtbMEMBERRow(kofi)
        Console.WriteLine("Members recorded: {0}", members.Count)

        ' MEMBERID is the register's unique key: a taken ID is refused.
        Try
            Dim copy = members.NewtbMEMBERRow()
            copy.MEMBERID = "M001"
            copy.FULLNAME = "Someone Else"
            members.AddtbMEMBERRow(copy)
        Catch ex As ConstraintException
            Console.WriteLine("Refused: {0}", ex.Message)
        End Try

        For Each id In {"M001", "M002"}
            Dim member = members.FindByMEMBERID(id)
            Console.WriteLine("{0}: {1}, phone {2}", id, member.FULLNAME,
                              If(member.IsPHONENull(), "(blank)", member.PHONE))
        Next

        ' Save the register with its schema, then load it into a new data set.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "members.xml")
        register.WriteXml(path, XmlWriteMode.WriteSchema)
        Console.WriteLine("Saved to {0}", path)

        Dim loaded As New ChurchDataDataSet()
        loaded.ReadXml(path)
        Console.WriteLine("Members read back: {0}", loaded.tbMEMBER.Count)
        For Each member As ChurchDataDataSet.tbMEMBERRow In loaded.tbMEMBER
            Console.WriteLine("  {0} {1}", member.MEMBERID, member.FULLNAME)
        Next
    End Sub
End Module
