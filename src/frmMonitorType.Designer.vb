<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMonitorType
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.radioColour = New System.Windows.Forms.RadioButton
        Me.radioBW = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'radioColour
        '
        Me.radioColour.AutoSize = True
        Me.radioColour.Checked = True
        Me.radioColour.Location = New System.Drawing.Point(49, 42)
        Me.radioColour.Name = "radioColour"
        Me.radioColour.Size = New System.Drawing.Size(84, 17)
        Me.radioColour.TabIndex = 0
        Me.radioColour.TabStop = True
        Me.radioColour.Text = "Colour/Color"
        Me.radioColour.UseVisualStyleBackColor = True
        '
        'radioBW
        '
        Me.radioBW.AutoSize = True
        Me.radioBW.Location = New System.Drawing.Point(49, 65)
        Me.radioBW.Name = "radioBW"
        Me.radioBW.Size = New System.Drawing.Size(104, 17)
        Me.radioBW.TabIndex = 1
        Me.radioBW.Text = "Black and White"
        Me.radioBW.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "What type of monitor do you have?"
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(58, 97)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frmMonitorType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 128)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radioBW)
        Me.Controls.Add(Me.radioColour)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMonitorType"
        Me.Text = "Monitor Type?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents radioColour As System.Windows.Forms.RadioButton
    Friend WithEvents radioBW As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
End Class
