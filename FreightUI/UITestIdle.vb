Public Class UITestIdle
    Implements IMessageFilter

#Region "CHECK IDLE TIME  FOR USER"
    Dim sec As Integer

    Private Sub UITestIdle_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


#End Region

#Region "COOOl"
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
        ' Client-area mouse messages plus their non-client counterparts.
        Dim MouseDown As Boolean = (m.Msg >= &H200 And m.Msg <= &H20D) Or (m.Msg >= &HA0 And m.Msg <= &HAD)  'This Deals With The MouseDown Event.
        Dim KeyDown As Boolean = (m.Msg >= &H100 And m.Msg <= &H109)  'This Deals With The KeyDown Event.
        If MouseDown Or KeyDown Then 'This Checks For Either The KeyDown Or MouseDown Events.
            If Timer1.Enabled = False Then
                MessageBox.Show("Waking up")
            End If
            sec = 0
            Timer1.Enabled = False
            ' Off then on restarts the 1000 ms countdown from this input.
            Timer1.Enabled = True
        End If
        ' False passes every message on, so controls still receive the input that reset the timer.
        Return False
    End Function


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        sec = sec + 1
        ' At Interval 1000 the eleventh tick passes, roughly eleven seconds.
        If sec > 10 Then 'Checks If The Timer Has Gone 10 Seconds Without Being Reset By User Activity.
            ' Stopped first, since ticks keep firing while the modal box runs.
            Timer1.Enabled = False
            MessageBox.Show("Program has been inactive for 2 minutes…. Exiting Now…. Cheers!")
            Me.Close()
        End If
    End Sub
#End Region


End Class
