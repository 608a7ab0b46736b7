Imports FirmYield3

<TestFixture>
Public Class RemoveReservoirTests
    Inherits FormTest

    ''' <summary>
    ''' Button5 on the main menu opens the delete screen, the reservoir is chosen by ID, and press
    ''' names the button clicked. Controls(press) only finds a button that is a direct child of the
    ''' form. Either button must close the screen and return to the visible menu.
    ''' </summary>
    Private Shared Sub Remove(ByVal resID As Integer, ByVal press As String)
        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        menu.Show()
        menu.Button5.PerformClick()
        Dim form As frmDeleteReservoir = Shown(Of frmDeleteReservoir)()
        form.cboResName.SelectedValue = resID
        CType(form.Controls(press), Button).PerformClick()
        Assert.IsTrue(form.IsDisposed)
        Assert.IsTrue(menu.Visible)
    End Sub

    ''' <summary>
    ''' Sums the rows of one reservoir over all five tables. A reservoir stored with days:=3 gives 1
    ''' + 12 + 3 + 3 + 3 = 22, and a deleted one gives 0.
    ''' </summary>
    Private Shared Function Rows(ByVal resID As Integer) As Integer
        Return Count("tblMainReservoirTable", "Reservoir_ID", resID) + Count("tblWaterUse", "ResID", resID) +
            Count("tblBathyHpsoInterp", "Reservoir_ID", resID) + Count("tblDailyClimate", "ReservoirID", resID) +
            Count("tblDailyStreamflow", "ResID", resID)
    End Function

    <Test>
    Public Sub DeleteRemovesTheReservoirsRowsAndItsSupplierWithItsLastReservoir()
        AddSupplier(1, "Pair Water")
        AddSupplier(2, "Lone Water")
        Dim first As Integer = AddReservoir("First", 1, 100, 1, days:=3)
        Dim second As Integer = AddReservoir("Second", 1, 100, 1, days:=3)
        Dim lone As Integer = AddReservoir("Lone", 2, 100, 1, days:=3)
        Assert.AreEqual(1 + 12 + 3 + 3 + 3, Rows(first))

        ' Pair Water keeps Second, so its supplier row stays. Removing Lone below takes Lone
        ' Water's only reservoir, and its supplier row goes with it.
        Remove(first, "btnDelete")
        Assert.AreEqual(0, Rows(first))
        Assert.AreEqual(1 + 12 + 3 + 3 + 3, Rows(second))
        Assert.AreEqual(1, Count("tblPublicWaterSuppliers", "PublicWaterSupplierID", 1))

        Remove(lone, "btnDelete")
        Assert.AreEqual(0, Rows(lone))
        Assert.AreEqual(0, Count("tblPublicWaterSuppliers", "PublicWaterSupplierID", 2))
        Assert.AreEqual(1, Count("tblPublicWaterSuppliers", "PublicWaterSupplierID", 1))
    End Sub

    <Test>
    Public Sub DeleteTakesTheReservoirShownAndDoesNothingWhenNoneIsLeft()
        AddSupplier(1, "Pair Water")
        Dim first As Integer = AddReservoir("First", 1, 100, 1, days:=3)
        Dim second As Integer = AddReservoir("Second", 1, 100, 1, days:=3)
        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        menu.Show()
        ' No reservoir is chosen; each pass deletes whichever the screen shows. First goes, then
        ' Second, then, with none left, the click leaves the screen open. Rows(0) is 0 because no
        ' reservoir has ID 0.
        For Each resID As Integer In {first, second, 0}
            menu.Button5.PerformClick()
            Dim form As frmDeleteReservoir = Shown(Of frmDeleteReservoir)()
            form.btnDelete.PerformClick()
            Assert.AreEqual(resID = 0, form.Visible)
            Assert.AreEqual(0, Rows(resID))
        Next
        ' Column "1" counts all supplier rows, so Pair Water is gone once both of its reservoirs
        ' are.
        Assert.AreEqual(0, Count("tblPublicWaterSuppliers", "1", 1))
    End Sub

    <Test>
    Public Sub CancelDeletesNothing()
        AddSupplier(2, "Lone Water")
        Dim lone As Integer = AddReservoir("Lone", 2, 100, 1, days:=3)
        ' Button2 is the button that closes the screen without deleting anything.
        Remove(lone, "Button2")
        Assert.AreEqual(1 + 12 + 3 + 3 + 3, Rows(lone))
        Assert.AreEqual(1, Count("tblPublicWaterSuppliers", "PublicWaterSupplierID", 2))
    End Sub
End Class
