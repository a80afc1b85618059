' Paid-status dialog that closes on any key, on its button, or when TimerClose fires. TimerClose's
' interval is PayFormStaySec seconds, set at load unless OrderBackTime is zero. Timer1 writes the
' remaining count into the title and stops itself once TimerClose is off.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles
Imports System.Windows

Public Class FormPaidStatus

    ''' <summary>
    ''' The title is re-captured in Load once the form's text is set, and the countdown is appended
    ''' to it.
    ''' </summary>
    Private myTxt As String = Me.Text + "  "
    Private i As Integer = 0
    Private Sub FormPaidStatus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Me.Close()
    End Sub

    Private Sub FormPaidStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        myTxt = Me.Text + "  "
        Try
            If My.Settings.OrderBackTime = 0 Then
            Else
                ' Seconds become milliseconds; for example, 5 becomes 5000.
                TimerClose.Interval = Convert.ToInt32(My.Settings.PayFormStaySec * 1000)
                TimerClose.Enabled = True
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        ' Both timers stop before closing so Timer1 does not tick on a closing form.
        TimerClose.Enabled = False
        Me.Timer1.Enabled = False

        Me.Close()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not TimerClose.Enabled Then
            Me.Timer1.Enabled = False
            Exit Sub
        End If
        ' Counts down from PayFormStaySec by one per tick; with 5, the titles read 5, 4, 3 and so
        ' on.
        Me.Text = myTxt + CStr(My.Settings.PayFormStaySec - i)
        i = i + 1

    End Sub
End Class
