' Rules of LansaVex that need no database.
Public Class LansaVexRulesTests

    <Fact>
    Public Sub AmountInWords_SpellsMoneyByCurrency()
        Dim w As New AmountInWords
        ' The currency symbol picks the unit and fraction names; e.g. 2.01 gives the singular one
        ' pesewa.
        Assert.Equal("twelve dollars and fifty cents", w.Words_Money(12.5D, "$"))
        Assert.Equal("two ghana cedis and one pesewa", w.Words_Money(2.01D, "GHc"))
        Assert.Equal("eighteen pounds sterling and one penny", w.Words_Money(18.01D, "£"))
        Assert.Equal("zero dollars and seventy five cents", w.Words_Money(0.75D, "$"))
        ' With no currency the two parts are given bare, joined by "and".
        Assert.Equal("twelve and fifty", w.Words_Money(12.5D))
        ' A symbol that is not handled gives an empty result.
        Assert.Equal("", w.Words_Money(3D, "EUR"))
    End Sub

    <Fact>
    Public Sub AmountInWords_GroupsThousandsAndMillions()
        Dim w As New AmountInWords
        ' Each group is spelled with its scale, and groups are separated by commas with no "and"
        ' inside a group.
        Assert.Equal("one million, two hundred thirty four thousand, five hundred sixty seven", w.Words_1_all(1234567D))
        Assert.Equal("one thousand, nine hundred ninety nine", w.Words_1_all(1999D))
    End Sub

    <Fact>
    Public Sub WorkingDays_LeaveOutTheWeekend()
        ' 14 December 2026 is a Monday, and both ends count: Monday to Friday gives 5, Friday 18
        ' to Monday 21 gives 2, and Tuesday 15 to Saturday 19 gives 4.
        Assert.Equal(5, conn.CalculateWorkingDaysBetween(#12/14/2026#, #12/18/2026#))
        Assert.Equal(2, conn.CalculateWorkingDaysBetween(#12/18/2026#, #12/21/2026#))
        Assert.Equal(4, conn.CalculateWorkingDaysBetween(#12/15/2026#, #12/19/2026#))
    End Sub

    ' Clearing stages count days leaving out Sundays and Mondays; an unset date counts from 2001.
    <Fact>
    Public Sub ClearingDaysSpent_LeaveOutSundaysAndMondays()
        Dim h As New norrarix
        ' Friday 18 to Tuesday 22 keeps Friday, Saturday and Tuesday, which is 3.
        Assert.Equal(3, h.GettingWorkingDaysBetween(#12/18/2026#, #12/22/2026#))
        ' An unset start date gives the same count as 1 January 2001.
        Assert.Equal(h.GettingWorkingDaysBetween(#1/1/2001#, #12/22/2026#), h.GettingWorkingDaysBetween(Nothing, #12/22/2026#))
    End Sub

    <Fact>
    Public Sub ClientInvoice_AmountsDueTakeOffPaymentsDiscountAndCredit()
        Dim inv As New clientinvoice(pinvoiceamount:=1000D, ptotalamountpaid:=400D, pDiscount:=50D,
                                     pCurrency:=New freightcurrency(pexchangerate:=2D),
                                     pCredit:=New clientcreditpayment(pamountpaid:=100D))
        ' 1000 less the 50 discount is 950, which is 475 in the currency at rate 2.
        Assert.Equal(950D, inv.totalamount)
        Assert.Equal(475D, inv.totalamountcurrency)
        ' 950 less the 400 paid leaves 550, and taking off the 100 credit leaves 450.
        Assert.Equal(550D, inv.InvoiceAmountDue)
        Assert.Equal(450D, inv.TotalAmountDue)
    End Sub

    ' Demurrage: days in port past the free days, restarting from the latest demurrage payment.
    Private Function Shipment(freeDays As Integer) As norrarix
        ' ETA is 1 January and clearing is 21 January, with free days set by the caller; no
        ' demurrage payment is dated.
        Dim om As New OceanMaster(peta:=#1/1/2026#)
        om.FreeDemurrageDays = freeDays
        Dim h As New norrarix(poceanmaster:=om)
        h.ShipLine = New trackingshippingline
        h.Exm = New trackingRelExam
        h.rel = New trackingrelease
        h.DateCleared = #1/21/2026#
        Return h
    End Function

    <Fact>
    Public Sub Demurrage_CountsPastFreeDaysFromEtaUntilAPaymentRestartsIt()
        Dim h As norrarix = Shipment(14)
        ' 21 January − 1 January gives 20 days in port, and 20 − 14 free days gives 6 in
        ' demurrage.
        Assert.Equal(20, h.DaysInPort)
        Assert.Equal(6, h.DaysInDemurrage)

        h.ShipLine.DateDemurragePaid = #1/10/2026#
        ' The payment on 10 January restarts the count, so 21 − 10 = 11, while the first period
        ' still reads 6.
        Assert.Equal(11, h.DaysInDemurrage)
        Assert.Equal(6, h.FirstDaysInDemurrage)

        h.DateCleared = Nothing
        ' Without a clearing date, both counts run to today.
        Assert.Equal(CInt(DateDiff(DateInterval.Day, #1/1/2026#, Today)), h.DaysInPort)
        Assert.Equal(CInt(DateDiff(DateInterval.Day, #1/10/2026#, Today)), h.DaysInDemurrage)
    End Sub

    <Fact>
    Public Sub Demurrage_ExamAndDeliveryPaymentsCoverTheDaysSinceThePaymentBefore()
        Dim h As norrarix = Shipment(14)
        h.ShipLine.DateDemurragePaid = #1/10/2026#
        h.Exm.ExamDemurragePaidDate = #1/15/2026#
        h.rel.DelDemurragePaidDate = #1/18/2026#
        ' The exam payment covers 15 − 10 = 5 days after the shipping line payment and the
        ' delivery payment 18 − 15 = 3; the open count runs from the latest payment, 21 − 18 = 3.
        Assert.Equal(5, h.ExamDaysInDemurrage)
        Assert.Equal(3, h.RelDaysInDemurrage)
        Assert.Equal(3, h.DaysInDemurrage)
    End Sub

    ' Warehouse charge per item: locations x cost per unit x shelf quantity over the items received.
    <Fact>
    Public Sub WarehouseItemRate_SpreadsTheShelfCostOverTheItemsReceived()
        Dim shelf As New warehouseshelf(pWarehouseShelfType:=New WarehouseShelfType, pShelfTypeQty:=3)
        shelf.WarehouseShelfType.CostPerUnit = 10D
        Dim pkg As New package
        pkg.Shelf = shelf
        pkg.NoOfLocations = 2
        pkg.NoOfItemsInPkg = 4
        pkg.NoOfItemsCollected = 2
        Dim it As New item
        it.package = pkg
        ' 3 shelf units × 10 × 2 locations = 60; the rate, a string, is 60 / 6 = 10 with 4 items
        ' and 2 collected, and 60 / 8 = 7.5 once 4 are collected.
        Assert.Equal("10", New outgoingitem(pitem:=it).PackageItemRate)
        pkg.NoOfItemsCollected = 4
        Assert.Equal("7.5", New outgoingitem(pitem:=it).PackageItemRate)
    End Sub

End Class
