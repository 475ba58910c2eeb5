Partial Class dsManagement
    Partial Public Class dtClearedByMonthDataTable
    End Class

    Partial Class dtClearedByQuarterDataTable
    End Class


End Class
