<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frmFeatues
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblFeatures As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblFeatures = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblFeatures
        '
        Me.lblFeatures.Location = New System.Drawing.Point(8, 8)
        Me.lblFeatures.Name = "lblFeatures"
        Me.lblFeatures.Size = New System.Drawing.Size(400, 120)
        Me.lblFeatures.TabIndex = 0
        Me.lblFeatures.Text = "- Comments for each mission: save, load/reload, open a text or rich text file, cut, copy, paste, delete and undo." & ControlChars.CrLf & _
            "- Import a GTASAsf: the mission is found from the save's text and the save is backed up for it." & ControlChars.CrLf & _
            "- Export a mission's backed-up save as a GTASAsf." & ControlChars.CrLf & _
            "- Commented items / Backuped items: check and count the missions that have comments or a backup." & ControlChars.CrLf & _
            "- Clear checked items."
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Location = New System.Drawing.Point(168, 136)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'frmFeatues
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(416, 168)
        Me.Controls.Add(Me.lblFeatures)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFeatues"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Features"
        Me.ResumeLayout(False)

    End Sub

End Class
