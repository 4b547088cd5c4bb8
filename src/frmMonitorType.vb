Public Class frmMonitorType
    Private Sub frmMonitorType_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        'Press ok with either Black & White or with colour selected
        If radioBW.Checked = True Then
            'Display warning
            'Show BW program
            Me.Hide()
            ' The repair form only appears here. Its timer stays off until the warning form's
            ' start button is pressed.
            frmRepairingBW.Show()
            frmReadMeBW.Show()
            frmMain.Hide()

        Else
            Me.Hide()
            frmRepairingColour.Show()
            frmReadMeColour.Show()
            frmMain.Hide()
        End If
        ' This makes the main button's next click stop the repair rather than open this dialog
        ' again.
        frmMain.cmdStart.Text = "Stop!"
        ' Ends ShowDialog with OK; under Mono a hidden dialog alone leaves the main window disabled.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
