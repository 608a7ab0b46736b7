Imports FirmYield3

<TestFixture>
Public Class StartTests
    Inherits FormTest

    <Test>
    Public Sub MainMenuLoadRemovesSuppliersWithoutReservoirsAndReservoirsWithoutSupplier()
        AddSupplier(1, "Lonely Water")
        AddSupplier(2, "Paired Water")
        ' Supplier 99 has no row and Lonely Water has no reservoir, so only Paired Water and
        ' Paired Lake should survive.
        AddReservoir("Orphan Pond", 99, 100, 1, days:=0)
        AddReservoir("Paired Lake", 2, 100, 1, days:=0)

        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        ' Showing the menu runs its load, which does the removing. Column "1" in the counts below
        ' counts every row of a table.
        menu.Show()

        Assert.AreEqual(1, Count("tblPublicWaterSuppliers", "1", 1))
        Assert.AreEqual(1, Count("tblPublicWaterSuppliers", "PublicWaterSupplierID", 2))
        Assert.AreEqual(1, Count("tblMainReservoirTable", "1", 1))
        Assert.AreEqual(1, Count("tblMainReservoirTable", "ReservoirName", "Paired Lake"))
    End Sub
End Class
