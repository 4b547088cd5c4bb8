''' <summary>
''' Main window whose button toggles a repair session: with the caption "Start" it opens the
''' monitor-type dialog, otherwise it asks for confirmation, hides both repair windows, stops their
''' timers and resets their backgrounds to black.
''' </summary>
Public Class frmMain

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://toolhome.example/")
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMonitorType.ShowDialog()
    End Sub

    Private Sub cmdStart_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' The caption is the only run state; the monitor-type dialog sets it to "Stop!" and
        ' closing the black-and-white read-me sets it back to "Start".
        If cmdStart.Text = "Start" Then
            frmMonitorType.ShowDialog()
        Else
            Dim answer As MsgBoxResult = MsgBox("Are you sure that you want to stop the repair?", MsgBoxStyle.YesNo, "Question...")
            If answer = MsgBoxResult.Yes Then
                frmRepairingBW.Hide()
                frmRepairingColour.Hide()
                cmdStart.Text = "Start"
                frmRepairingBW.Timer1.Enabled = False
                frmRepairingColour.Timer1.Enabled = False
                frmRepairingBW.BackColor = Color.Black
                frmRepairingColour.BackColor = Color.Black

            End If
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole process, so hidden forms close too.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        End


    End Sub
End Class
