' Records two admissions and a name in an IxneRo, saves the set to the XML file
' given as the argument, loads it into a new IxneRo and prints what came back.
Module Program
    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project examples/Admissions -- <file.xml>")
            Return 2
        End If
        Dim path As String = args(0)

        Dim data As New IxneRo()
        Dim d As New Date(2026, 9, 1)
        data.Admissions.AddAdmissionsRow(1001, 7, "AG-1", "92.5", "W-17", d, "Baghdad", "M-3", d, "Z-8", d,
            "accepted", "2024", "Baghdad", "91", "Karkh", "2025", "Baghdad", "93", "Karkh", "2026", "Baghdad",
            "94", "Karkh", "2026", "Science", "T-1", d, "2026", "Engineering", "Civil", "Morning", "1", "T-2", d,
            "2027", "Engineering", "Civil", "Morning", "2", "T-3", d)
        Dim second As IxneRo.AdmissionsRow = data.Admissions.NewAdmissionsRow()
        second.PerID = 1002
        second.GenraLID = 7
        data.Admissions.AddAdmissionsRow(second)
        data.PersonalData.AddPersonalDataRow("Sara Ali")
        data.WriteXml(path, XmlWriteMode.WriteSchema)

        Dim loaded As New IxneRo()
        loaded.ReadXml(path)
        For Each row As IxneRo.AdmissionsRow In loaded.Admissions
            Dim madel As String = If(row.IsMADELNull(), "(empty)", row.MADEL)
            Console.WriteLine("Admission {0}: PerID {1}, MADEL {2}", row.AdmID, row.PerID, madel)
        Next
        For Each person As IxneRo.PersonalDataRow In loaded.PersonalData
            Console.WriteLine("Name: {0}", person.NAM)
        Next
        Return 0
    End Function
End Module
