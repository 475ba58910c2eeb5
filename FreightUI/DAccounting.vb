Partial Class DAccounting
    Partial Class dtDayBookShipperRefundsDataTable

    End Class

    Partial Class dtDayBookShipperInvoicesDataTable

    End Class
End Class
