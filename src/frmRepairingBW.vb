Public Class frmRepairingBW

    ''' <summary>
    ''' Anything but white becomes white; at 70 ms ticks a black-white cycle takes 140 ms.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If Me.BackColor = Color.White Then
            Me.BackColor = Color.Black
        Else
            Me.BackColor = Color.White
        End If

    End Sub

    Private Sub frmRepairingBW_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Timer1.Enabled = True Then
            Dim answer As Integer
            answer = MsgBox("Are you sure that you want to stop the repair?", vbYesNo, "Question...")
            If answer = vbNo Then
                e.Cancel = True
            Else
                frmMain.cmdStart.Text = "Start"
                Timer1.Enabled = False
                Me.BackColor = Color.Black ' When the form closes always set form back to black
            End If

        Else
            ' While stopped, the user may not close it, so it stays open for the warning's start;
            ' an application exit or Windows shutdown still closes it.
            e.Cancel = (e.CloseReason = System.Windows.Forms.CloseReason.UserClosing)

        End If

    End Sub

End Class
