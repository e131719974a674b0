Imports System.IO

' Opens a stock-brand data model, adds two brands, finds one by its key and reloads the model from XML.
Module Program
    Sub Main()
        Dim model As New ims20090AcStockBrandDM()
        model.AcStockBrand.AddAcStockBrandRow("NIKE", "Nike", "admin", Date.Today, "admin", Date.Today, 1, "", "")
        model.AcStockBrand.AddAcStockBrandRow("PUMA", "Puma", "admin", Date.Today, "admin", Date.Today, 1, "", "")

        Dim found = model.AcStockBrand.FindByAcStockBrandID("PUMA")
        Console.WriteLine("Found: " & found.AcStockBrandID & " " & found.AcStockBrandDesc)

        Dim xml As New MemoryStream()
        model.WriteXml(xml, XmlWriteMode.WriteSchema)
        xml.Position = 0
        Dim reloaded As New ims20090AcStockBrandDM()
        reloaded.ReadXml(xml, XmlReadMode.ReadSchema)
        For Each brand In reloaded.AcStockBrand
            Console.WriteLine("Reloaded: " & brand.AcStockBrandID & " " & brand.AcStockBrandDesc)
        Next
    End Sub
End Module
