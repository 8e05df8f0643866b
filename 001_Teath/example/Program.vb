''' <summary>
''' Creates a RenlaRex, adds two patients to its Search table and finds one by its ID.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New RenlaRex()
        ds.Search.AddSearchRow("Sami", "Adel", "Haddad", "401", "30", "ذكر", Today, Today.AddDays(7), "11 ", "", 50, 100, "حشوة", 150, "", "", "")
        ds.Search.AddSearchRow("Lina", "Omar", "Khoury", "402", "25", "أنثى", Today, Today.AddDays(14), "", "51 ", 80, 0, "خلع", 80, "", "", "")
        Dim patient As RenlaRex.SearchRow = ds.Search.FindByID(1)
        Console.WriteLine(patient.FName & " " & patient.Famlly & ": " & patient.BakDatee.ToShortDateString())
    End Sub
End Module
