<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Yes_Button = New System.Windows.Forms.Button()
        Me.No_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 60)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Some entries are missing or invalid. They are marked in color, and their tabs with *." & _
            "  Save this presentation as incomplete?"
        '
        'Yes_Button
        '
        Me.Yes_Button.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Yes_Button.Location = New System.Drawing.Point(184, 76)
        Me.Yes_Button.Name = "Yes_Button"
        Me.Yes_Button.Size = New System.Drawing.Size(70, 23)
        Me.Yes_Button.TabIndex = 1
        Me.Yes_Button.Text = "Yes"
        '
        'No_Button
        '
        Me.No_Button.DialogResult = System.Windows.Forms.DialogResult.No
        Me.No_Button.Location = New System.Drawing.Point(262, 76)
        Me.No_Button.Name = "No_Button"
        Me.No_Button.Size = New System.Drawing.Size(70, 23)
        Me.No_Button.TabIndex = 2
        Me.No_Button.Text = "No"
        '
        'Dialog1
        '
        Me.AcceptButton = Me.Yes_Button
        Me.CancelButton = Me.No_Button
        Me.ClientSize = New System.Drawing.Size(344, 111)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Yes_Button)
        Me.Controls.Add(Me.No_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Errors Found"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Yes_Button As System.Windows.Forms.Button
    Friend WithEvents No_Button As System.Windows.Forms.Button
End Class
