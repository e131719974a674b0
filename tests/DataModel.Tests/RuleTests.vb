' The rules that jobs J2 and J5 rest on, as InitClass sets them on a typed table.
Public Class RuleTests

    ''' <summary>
    ''' Returns a row not yet added, with only its ID and description set; every other column stays
    ''' DBNull.
    ''' </summary>
    Private Function NewBrand(id As String) As ims20090AcStockBrandDM.AcStockBrandRow
        Dim ds As New ims20090AcStockBrandDM()
        Dim row = ds.AcStockBrand.NewAcStockBrandRow()
        row.AcStockBrandID = id
        row.AcStockBrandDesc = "Brand " & id
        Return row
    End Function

    <Fact>
    Public Sub ReadingADBNullValueRaisesStrongTypingException()
        Dim row = NewBrand("B1")
        Assert.True(row.IsCreateDateNull())
        ' CreateDate was never set, so the typed getter throws instead of returning a default.
        Assert.Throws(Of StrongTypingException)(Function() row.CreateDate)
        row.CreateDate = #2024-05-01#
        Assert.Equal(#2024-05-01#, row.CreateDate)
    End Sub

    <Fact>
    Public Sub ThePrimaryKeyRefusesASecondRowWithTheSameKey()
        Dim ds As New ims20090AcStockBrandDM()
        ds.AcStockBrand.AddAcStockBrandRow("B1", "First", "u", Date.Today, "u", Date.Today, 1, "", "")
        ' The second add reuses key "B1", so the primary key refuses it, and the first row stays
        ' as the only one.
        Assert.Throws(Of ConstraintException)(Sub() ds.AcStockBrand.AddAcStockBrandRow("B1", "Second", "u", Date.Today, "u", Date.Today, 1, "", ""))
        Assert.Equal(1, ds.AcStockBrand.Count)
        ' FindBy gives Nothing for a key that no row holds.
        Assert.Null(ds.AcStockBrand.FindByAcStockBrandID("B2"))
    End Sub

    <Fact>
    Public Sub AColumnRefusesAStringLongerThanItsMaxLength()
        Dim ds As New ims20090AcStockBrandDM()
        Dim row = ds.AcStockBrand.AddAcStockBrandRow("B1", "First", "u", Date.Today, "u", Date.Today, 1, "", "")
        ' 21 characters are refused and 20 accepted, so the ID column's MaxLength is 20.
        Assert.Throws(Of ArgumentException)(Sub() row.AcStockBrandID = New String("x"c, 21))
        row.AcStockBrandID = New String("x"c, 20)
    End Sub

    <Fact>
    Public Sub AFileTakesAnyMasterDocumentIDTheMasterTakes()
        Dim ds As New ims22160AcMemberPointAdjustmentMDM()
        ' A 40-character ID must fit the master's ID column and the file's reference to it.
        Dim id As New String("M"c, 40)
        ds.AcMemberPointAdjustmentM.AddAcMemberPointAdjustmentMRow(id, "DOC-1", Date.Today, "HQ", "", "u", Date.Today, "u", Date.Today, 1, "", "", "", "", "", "", "C1", "", "")
        ds.AcMemberPointAdjustmentFile.AddAcMemberPointAdjustmentFileRow("F1", id, 1, "scan.pdf", "Scan", New Byte() {1}, "u", Date.Today, "u", Date.Today, 1)
        Assert.Equal(id, ds.AcMemberPointAdjustmentFile.FindByAcMemberPointAdjustmentFileID("F1").AcMemberPointAdjustmentMID)
    End Sub

    <Fact>
    Public Sub ARequiredColumnRefusesARowWithoutAValue()
        Dim ds As New ims20090AcStockBrandDM()
        Dim row = ds.AcStockBrand.NewAcStockBrandRow()
        row.AcStockBrandID = "B1"
        ' Only the ID is set, so a column that allows no nulls is left empty and the add is
        ' refused.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.AcStockBrand.AddAcStockBrandRow(row))
    End Sub

End Class
