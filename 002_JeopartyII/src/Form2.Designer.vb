<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UIpanel As System.Windows.Forms.Panel
    Friend WithEvents UIpoints As System.Windows.Forms.TextBox
    Friend WithEvents UIteam6 As System.Windows.Forms.Label
    Friend WithEvents UIteam5 As System.Windows.Forms.Label
    Friend WithEvents UIteam4 As System.Windows.Forms.Label
    Friend WithEvents UIteam3 As System.Windows.Forms.Label
    Friend WithEvents UIteam2 As System.Windows.Forms.Label
    Friend WithEvents UIteam1 As System.Windows.Forms.Label
    Friend WithEvents UIcorrect As System.Windows.Forms.Label
    Friend WithEvents UInoanswer As System.Windows.Forms.Label
    Friend WithEvents UIincorrect As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UIpanel = New System.Windows.Forms.Panel
        Me.UInoanswer = New System.Windows.Forms.Label
        Me.UIincorrect = New System.Windows.Forms.Label
        Me.UIcorrect = New System.Windows.Forms.Label
        Me.UIteam6 = New System.Windows.Forms.Label
        Me.UIteam5 = New System.Windows.Forms.Label
        Me.UIteam4 = New System.Windows.Forms.Label
        Me.UIteam3 = New System.Windows.Forms.Label
        Me.UIteam2 = New System.Windows.Forms.Label
        Me.UIteam1 = New System.Windows.Forms.Label
        Me.UIpoints = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.UIpanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(2000, 2000)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(800, 580)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'UIpanel
        '
        Me.UIpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIpanel.Controls.Add(Me.UInoanswer)
        Me.UIpanel.Controls.Add(Me.UIincorrect)
        Me.UIpanel.Controls.Add(Me.UIcorrect)
        Me.UIpanel.Controls.Add(Me.UIteam6)
        Me.UIpanel.Controls.Add(Me.UIteam5)
        Me.UIpanel.Controls.Add(Me.UIteam4)
        Me.UIpanel.Controls.Add(Me.UIteam3)
        Me.UIpanel.Controls.Add(Me.UIteam2)
        Me.UIpanel.Controls.Add(Me.UIteam1)
        Me.UIpanel.Controls.Add(Me.UIpoints)
        Me.UIpanel.Location = New System.Drawing.Point(12, 496)
        Me.UIpanel.Name = "UIpanel"
        Me.UIpanel.Size = New System.Drawing.Size(80, 62)
        Me.UIpanel.TabIndex = 1
        '
        'UInoanswer
        '
        Me.UInoanswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UInoanswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UInoanswer.ForeColor = System.Drawing.Color.White
        Me.UInoanswer.Location = New System.Drawing.Point(47, 42)
        Me.UInoanswer.Name = "UInoanswer"
        Me.UInoanswer.Size = New System.Drawing.Size(30, 17)
        Me.UInoanswer.TabIndex = 9
        Me.UInoanswer.Text = "NA"
        Me.UInoanswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIincorrect
        '
        Me.UIincorrect.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIincorrect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIincorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIincorrect.Location = New System.Drawing.Point(25, 42)
        Me.UIincorrect.Name = "UIincorrect"
        Me.UIincorrect.Size = New System.Drawing.Size(20, 17)
        Me.UIincorrect.TabIndex = 8
        Me.UIincorrect.Text = "I"
        Me.UIincorrect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIcorrect
        '
        Me.UIcorrect.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIcorrect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIcorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIcorrect.Location = New System.Drawing.Point(3, 42)
        Me.UIcorrect.Name = "UIcorrect"
        Me.UIcorrect.Size = New System.Drawing.Size(20, 17)
        Me.UIcorrect.TabIndex = 2
        Me.UIcorrect.Text = "C"
        Me.UIcorrect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIteam6
        '
        Me.UIteam6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIteam6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIteam6.ForeColor = System.Drawing.Color.White
        Me.UIteam6.Location = New System.Drawing.Point(67, 4)
        Me.UIteam6.Name = "UIteam6"
        Me.UIteam6.Size = New System.Drawing.Size(10, 12)
        Me.UIteam6.TabIndex = 7
        Me.UIteam6.Text = "6"
        Me.UIteam6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIteam5
        '
        Me.UIteam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIteam5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIteam5.ForeColor = System.Drawing.Color.White
        Me.UIteam5.Location = New System.Drawing.Point(54, 4)
        Me.UIteam5.Name = "UIteam5"
        Me.UIteam5.Size = New System.Drawing.Size(10, 12)
        Me.UIteam5.TabIndex = 6
        Me.UIteam5.Text = "5"
        Me.UIteam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIteam4
        '
        Me.UIteam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIteam4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIteam4.ForeColor = System.Drawing.Color.White
        Me.UIteam4.Location = New System.Drawing.Point(42, 4)
        Me.UIteam4.Name = "UIteam4"
        Me.UIteam4.Size = New System.Drawing.Size(10, 12)
        Me.UIteam4.TabIndex = 5
        Me.UIteam4.Text = "4"
        Me.UIteam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIteam3
        '
        Me.UIteam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIteam3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIteam3.ForeColor = System.Drawing.Color.White
        Me.UIteam3.Location = New System.Drawing.Point(29, 4)
        Me.UIteam3.Name = "UIteam3"
        Me.UIteam3.Size = New System.Drawing.Size(10, 12)
        Me.UIteam3.TabIndex = 4
        Me.UIteam3.Text = "3"
        Me.UIteam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIteam2
        '
        Me.UIteam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIteam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIteam2.ForeColor = System.Drawing.Color.White
        Me.UIteam2.Location = New System.Drawing.Point(16, 4)
        Me.UIteam2.Name = "UIteam2"
        Me.UIteam2.Size = New System.Drawing.Size(10, 12)
        Me.UIteam2.TabIndex = 3
        Me.UIteam2.Text = "2"
        Me.UIteam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIteam1
        '
        Me.UIteam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIteam1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIteam1.ForeColor = System.Drawing.Color.White
        Me.UIteam1.Location = New System.Drawing.Point(3, 4)
        Me.UIteam1.Name = "UIteam1"
        Me.UIteam1.Size = New System.Drawing.Size(10, 12)
        Me.UIteam1.TabIndex = 2
        Me.UIteam1.Text = "1"
        Me.UIteam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UIpoints
        '
        Me.UIpoints.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIpoints.Enabled = False
        Me.UIpoints.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIpoints.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UIpoints.Location = New System.Drawing.Point(3, 19)
        Me.UIpoints.Name = "UIpoints"
        Me.UIpoints.Size = New System.Drawing.Size(74, 20)
        Me.UIpoints.TabIndex = 2
        Me.UIpoints.Text = "88888"
        Me.UIpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(12, 496)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(80, 62)
        Me.Panel1.TabIndex = 2
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(800, 580)
        Me.WebBrowser1.TabIndex = 3
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(800, 580)
        Me.Controls.Add(Me.UIpanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form2"
        Me.UIpanel.ResumeLayout(False)
        Me.UIpanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
