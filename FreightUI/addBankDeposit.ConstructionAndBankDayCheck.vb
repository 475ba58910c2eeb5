' Part of the bank deposit form, holding the account, bank and petty cash state its save code
' reads, plus a check that decides whether a deposit on the chosen day may go ahead.
' checkPettyCashBank refreshes the petty cash balance, stops if that day is closed, then calls
' selectLastDayBank, which moves the date picker to the latest petty cash or float day. If that
' day is before the chosen date, the user decides whether to carry the balance forward.
Imports LansaVex.Banking
Imports System.Deployment.Application
Imports LansaVex

Partial Public Class addBankDeposit
    Inherits System.Windows.Forms.Form

    Dim transid As Integer = 0

    ''' <summary>
    ''' Built once when the form instance is created, from the user id current at that moment.
    ''' </summary>
    Dim auser As New User(ModMain.myuserid)

    Dim DrAccountID As Integer = 0
    Dim DrAccountItemID As Integer = 0
    Dim CrAccountID As Integer = 0
    Dim CrAccountItemID As Integer = 0
    Dim bnkAccountItemId As Integer = 0
    Dim bnkAccountID As Integer = 0
    Dim cashAccountItemID As Integer = 0
    Dim cashAccountID As Integer = 0

    Dim DrtransferID As Integer = 0

    Dim AccountName As String = ""
    Dim DrAccountName As String = ""

    Dim bankBankID As Integer = 0

    Dim accountItemName As String = ""
    Dim DraccountItemName As String = ""

    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""

    Dim transferAccount As String = ""

    Dim DraccType As String = ""

    Dim accType As String = ""

    Dim checkBankID As Integer = 0
    Dim SavingsBankID As Integer = 0

    Dim PettyCashAccountItemID As Integer = 0

    Dim FAssetID As Integer = 0
    Dim dayClosed As Boolean = False
    Dim reset As Boolean = False

    Dim CashCurrencyId As Integer = 1


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Any update type other than "Opening Balance" keeps the designer height.
    ''' </summary>
    Public Sub New(ByVal UpdType As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        updateType = UpdType
        If updateType = "Opening Balance" Then
            Me.Height = 311
        End If
    End Sub

    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            ' With no active MDI child, reading its Name throws NullReferenceException, which the
            ' Catch treats as "nothing to replace". Any other exception is ignored and the form is
            ' not shown.
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            Me.ResumeLayout()
        End Try

    End Sub


    ''' <summary>
    ''' Returns True when saving may go ahead. It returns False when the day is closed or the user
    ''' declines the carry forward. Any exception shows its message and also returns False.
    ''' </summary>
    Private Function checkPettyCashBank() As Boolean
        Try

            PettyCashBalance()
            ' Captured before selectLastDayBank moves the picker, so it keeps the date the user
            ' chose.
            todayDate = Me.dtpDate.Value.Date
            Dim closeDay1 As New daystartamount
            dayClosed = closeDay1.PettyCashDayClose(dtpDate.Value.Date)
            If dayClosed = True Then
                MsgBox("Petty cash for this day closed")
                Return False
            End If
            ' Sets da2 and moves dtpDate to it, so the comparison below uses the last recorded
            ' day.
            selectLastDayBank()

            If da2 < todayDate Then
                Dim errR = MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" & vbCrLf & "Current Balance: " & pettycashBal & " all previous days will be closed.", vbYesNo + vbQuestion, "Petty Cash Balance")
                ' Yes puts the picker back on the chosen date. No leaves it on da2.
                If errR = vbYes Then
                    Me.dtpDate.Value = todayDate
                    Return True
                Else
                    Return False
                End If
            Else

                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Petty Cash Balance")
            Return False

        End Try
    End Function

    Private Sub selectLastDayBank()
        ' Any error is ignored, so da, da1 and da2 keep their earlier values.
        Try
            Dim selectLastPettyCashDay As New daystartamount()
            da = selectLastPettyCashDay.selectpettycashLastDay(1).pettycashday
            da1 = selectLastPettyCashDay.selectLastFloat().pettycashday

            ' The fixed sentinel date means no float day exists, so the picker date stands in.
            If da1 = CDate("01-01-1990") Then
                da1 = Me.dtpDate.Value.Date
            End If

            ' da2 is the later of the two days. Last petty cash day 5 and float day 8 give da2 =
            ' 8.
            If da < da1 Then
                da2 = da1
            Else
                da2 = da
            End If

            ' Every branch leaves the picker on da2, since in the first branch todayDate equals
            ' da2.
            If da2 = todayDate Then
                Me.dtpDate.Value = todayDate
            ElseIf da2 < todayDate Then
                Me.dtpDate.Value = da2
            ElseIf da2 > todayDate Then
                Me.dtpDate.Value = da2
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
