' Example: a photo and its reception in LINKDBDataSet, found again through the key and the relation.
Imports sample

Module Example
    Sub Main()
        Dim ds As New LINKDBDataSet
        ds.tblPICT.AddtblPICTRow("R0001", 1, "pict0001.jpg", "正面")

        Dim reception = ds.tblUKETUKE.NewtblUKETUKERow()
        reception.受付ID = "R0001"
        reception.受付日時 = #12/15/2026 10:30:00 AM#
        reception.遺族名 = "山田"
        reception.名前 = "ポチ"
        ds.tblUKETUKE.AddtblUKETUKERow(reception)

        Dim found = ds.tblUKETUKE.FindBy受付ID("R0001")
        Console.WriteLine("受付 {0}: {1} {2} ({3:yyyy/MM/dd HH:mm})", found.受付ID, found.遺族名, found.名前, found.受付日時)

        Dim photo = ds.tblPICT.FindBy写真ID受付ID(1, "R0001")
        For Each row In photo.GettblUKETUKERows()
            Console.WriteLine("写真 {0} → 受付 {1} ({2})", photo.写真ファイル名, row.受付ID, row.名前)
        Next
    End Sub
End Module
