''' <summary>
''' Acts as a gate before the colour repair: ticking the checkbox enables Start, which brings back
''' the main form and starts frmRepairingColour's colour-cycling timer, while closing this form
''' restores the main form instead.
''' </summary>
Public Class frmReadMeColour

    Private Sub frmReadMeColour_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.Show()
        frmRepairingColour.Hide()
        ' Closing here means no repair started, so the main button caption goes back to Start.
        frmMain.cmdStart.Text = "Start"

    End Sub

    Private Sub cmdStart_Click(sender As System.Object, e As System.EventArgs) Handles cmdStart.Click
        frmMain.Show()
        Me.Hide()
        ' Each tick then steps frmRepairingColour's background through green, red and blue.
        frmRepairingColour.Timer1.Enabled = True


    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Start stays disabled until the box is ticked.
        If CheckBox1.Checked = True Then
            cmdStart.Enabled = True
        Else
            cmdStart.Enabled = False
        End If
    End Sub
End Class
