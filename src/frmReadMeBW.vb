''' <summary>
''' Read-me shown beside the black-and-white repair window; the checkbox enables or disables its
''' start button, which brings back the main window and switches on the repair timer, while closing
''' it hides the repair window and resets the main button to "Start".
''' </summary>
Public Class frmReadMeBW

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        frmMain.Show()
        Me.Hide()
        frmRepairingBW.Timer1.Enabled = True

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            cmdStart.Enabled = True
        Else
            cmdStart.Enabled = False
        End If

    End Sub

    Private Sub frmReadMeBW_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        frmMain.Show()
        frmRepairingBW.Hide()
        frmMain.cmdStart.Text = "Start"
    End Sub
End Class
