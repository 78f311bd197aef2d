<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.a1 = New System.Windows.Forms.Button
        Me.a5 = New System.Windows.Forms.Button
        Me.a4 = New System.Windows.Forms.Button
        Me.a3 = New System.Windows.Forms.Button
        Me.a2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.t1 = New System.Windows.Forms.TextBox
        Me.b2 = New System.Windows.Forms.Button
        Me.b3 = New System.Windows.Forms.Button
        Me.b4 = New System.Windows.Forms.Button
        Me.b5 = New System.Windows.Forms.Button
        Me.b1 = New System.Windows.Forms.Button
        Me.c2 = New System.Windows.Forms.Button
        Me.c3 = New System.Windows.Forms.Button
        Me.c4 = New System.Windows.Forms.Button
        Me.c5 = New System.Windows.Forms.Button
        Me.c1 = New System.Windows.Forms.Button
        Me.d2 = New System.Windows.Forms.Button
        Me.d3 = New System.Windows.Forms.Button
        Me.d4 = New System.Windows.Forms.Button
        Me.d5 = New System.Windows.Forms.Button
        Me.d1 = New System.Windows.Forms.Button
        Me.e2 = New System.Windows.Forms.Button
        Me.e3 = New System.Windows.Forms.Button
        Me.e4 = New System.Windows.Forms.Button
        Me.e5 = New System.Windows.Forms.Button
        Me.e1 = New System.Windows.Forms.Button
        Me.f2 = New System.Windows.Forms.Button
        Me.f3 = New System.Windows.Forms.Button
        Me.f4 = New System.Windows.Forms.Button
        Me.f5 = New System.Windows.Forms.Button
        Me.f1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.t2 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.t6 = New System.Windows.Forms.TextBox
        Me.rtbLoad = New System.Windows.Forms.RichTextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button7 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Chartreuse
        Me.Button1.Location = New System.Drawing.Point(16, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 56)
        Me.Button1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Chartreuse
        Me.Button2.Location = New System.Drawing.Point(144, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 56)
        Me.Button2.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Chartreuse
        Me.Button3.Location = New System.Drawing.Point(272, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 56)
        Me.Button3.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Chartreuse
        Me.Button4.Location = New System.Drawing.Point(400, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 56)
        Me.Button4.TabIndex = 3
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Chartreuse
        Me.Button5.Location = New System.Drawing.Point(528, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 56)
        Me.Button5.TabIndex = 4
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Chartreuse
        Me.Button6.Location = New System.Drawing.Point(656, 16)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 56)
        Me.Button6.TabIndex = 5
        '
        'a1
        '
        Me.a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.a1.Location = New System.Drawing.Point(16, 103)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(120, 56)
        Me.a1.TabIndex = 6
        Me.a1.Text = "200"
        '
        'a5
        '
        Me.a5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.a5.Location = New System.Drawing.Point(16, 391)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(120, 56)
        Me.a5.TabIndex = 7
        Me.a5.Text = "1000"
        '
        'a4
        '
        Me.a4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.a4.Location = New System.Drawing.Point(16, 319)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(120, 56)
        Me.a4.TabIndex = 8
        Me.a4.Text = "800"
        '
        'a3
        '
        Me.a3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.a3.Location = New System.Drawing.Point(16, 247)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(120, 56)
        Me.a3.TabIndex = 9
        Me.a3.Text = "600"
        '
        'a2
        '
        Me.a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.a2.Location = New System.Drawing.Point(16, 175)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(120, 56)
        Me.a2.TabIndex = 10
        Me.a2.Text = "400"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(24, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(744, 8)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.Blue
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.Lime
        Me.t1.Location = New System.Drawing.Point(16, 473)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(120, 44)
        Me.t1.TabIndex = 12
        Me.t1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'b2
        '
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.b2.Location = New System.Drawing.Point(144, 175)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(120, 56)
        Me.b2.TabIndex = 17
        Me.b2.Text = "400"
        '
        'b3
        '
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.b3.Location = New System.Drawing.Point(144, 247)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(120, 56)
        Me.b3.TabIndex = 16
        Me.b3.Text = "600"
        '
        'b4
        '
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.b4.Location = New System.Drawing.Point(144, 319)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(120, 56)
        Me.b4.TabIndex = 15
        Me.b4.Text = "800"
        '
        'b5
        '
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.b5.Location = New System.Drawing.Point(144, 391)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(120, 56)
        Me.b5.TabIndex = 14
        Me.b5.Text = "1000"
        '
        'b1
        '
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.b1.Location = New System.Drawing.Point(144, 103)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(120, 56)
        Me.b1.TabIndex = 13
        Me.b1.Text = "200"
        '
        'c2
        '
        Me.c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c2.Location = New System.Drawing.Point(272, 175)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(120, 56)
        Me.c2.TabIndex = 22
        Me.c2.Text = "400"
        '
        'c3
        '
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c3.Location = New System.Drawing.Point(272, 247)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(120, 56)
        Me.c3.TabIndex = 21
        Me.c3.Text = "600"
        '
        'c4
        '
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c4.Location = New System.Drawing.Point(272, 319)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(120, 56)
        Me.c4.TabIndex = 20
        Me.c4.Text = "800"
        '
        'c5
        '
        Me.c5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c5.Location = New System.Drawing.Point(272, 391)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(120, 56)
        Me.c5.TabIndex = 19
        Me.c5.Text = "1000"
        '
        'c1
        '
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c1.Location = New System.Drawing.Point(272, 103)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(120, 56)
        Me.c1.TabIndex = 18
        Me.c1.Text = "200"
        '
        'd2
        '
        Me.d2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d2.Location = New System.Drawing.Point(400, 175)
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(120, 56)
        Me.d2.TabIndex = 27
        Me.d2.Text = "400"
        '
        'd3
        '
        Me.d3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d3.Location = New System.Drawing.Point(400, 247)
        Me.d3.Name = "d3"
        Me.d3.Size = New System.Drawing.Size(120, 56)
        Me.d3.TabIndex = 26
        Me.d3.Text = "600"
        '
        'd4
        '
        Me.d4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d4.Location = New System.Drawing.Point(400, 319)
        Me.d4.Name = "d4"
        Me.d4.Size = New System.Drawing.Size(120, 56)
        Me.d4.TabIndex = 25
        Me.d4.Text = "800"
        '
        'd5
        '
        Me.d5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d5.Location = New System.Drawing.Point(400, 391)
        Me.d5.Name = "d5"
        Me.d5.Size = New System.Drawing.Size(120, 56)
        Me.d5.TabIndex = 24
        Me.d5.Text = "1000"
        '
        'd1
        '
        Me.d1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d1.Location = New System.Drawing.Point(400, 103)
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(120, 56)
        Me.d1.TabIndex = 23
        Me.d1.Text = "200"
        '
        'e2
        '
        Me.e2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.e2.Location = New System.Drawing.Point(528, 175)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(120, 56)
        Me.e2.TabIndex = 32
        Me.e2.Text = "400"
        '
        'e3
        '
        Me.e3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.e3.Location = New System.Drawing.Point(528, 247)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(120, 56)
        Me.e3.TabIndex = 31
        Me.e3.Text = "600"
        '
        'e4
        '
        Me.e4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.e4.Location = New System.Drawing.Point(528, 319)
        Me.e4.Name = "e4"
        Me.e4.Size = New System.Drawing.Size(120, 56)
        Me.e4.TabIndex = 30
        Me.e4.Text = "800"
        '
        'e5
        '
        Me.e5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.e5.Location = New System.Drawing.Point(528, 391)
        Me.e5.Name = "e5"
        Me.e5.Size = New System.Drawing.Size(120, 56)
        Me.e5.TabIndex = 29
        Me.e5.Text = "1000"
        '
        'e1
        '
        Me.e1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.e1.Location = New System.Drawing.Point(528, 103)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(120, 56)
        Me.e1.TabIndex = 28
        Me.e1.Text = "200"
        '
        'f2
        '
        Me.f2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.f2.Location = New System.Drawing.Point(656, 175)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(120, 56)
        Me.f2.TabIndex = 37
        Me.f2.Text = "400"
        '
        'f3
        '
        Me.f3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.f3.Location = New System.Drawing.Point(656, 247)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(120, 56)
        Me.f3.TabIndex = 36
        Me.f3.Text = "600"
        '
        'f4
        '
        Me.f4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.f4.Location = New System.Drawing.Point(656, 319)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(120, 56)
        Me.f4.TabIndex = 35
        Me.f4.Text = "800"
        '
        'f5
        '
        Me.f5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.f5.Location = New System.Drawing.Point(656, 391)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(120, 56)
        Me.f5.TabIndex = 34
        Me.f5.Text = "1000"
        '
        'f1
        '
        Me.f1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.f1.Location = New System.Drawing.Point(656, 103)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(120, 56)
        Me.f1.TabIndex = 33
        Me.f1.Text = "200"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(384, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(24, 25)
        Me.Panel1.TabIndex = 47
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.Blue
        Me.t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.Lime
        Me.t2.Location = New System.Drawing.Point(144, 473)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(120, 44)
        Me.t2.TabIndex = 48
        Me.t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't3
        '
        Me.t3.BackColor = System.Drawing.Color.Blue
        Me.t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.ForeColor = System.Drawing.Color.Lime
        Me.t3.Location = New System.Drawing.Point(272, 473)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(120, 44)
        Me.t3.TabIndex = 50
        Me.t3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't4
        '
        Me.t4.BackColor = System.Drawing.Color.Blue
        Me.t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.ForeColor = System.Drawing.Color.Lime
        Me.t4.Location = New System.Drawing.Point(400, 473)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(120, 44)
        Me.t4.TabIndex = 52
        Me.t4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't5
        '
        Me.t5.BackColor = System.Drawing.Color.Blue
        Me.t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.ForeColor = System.Drawing.Color.Lime
        Me.t5.Location = New System.Drawing.Point(528, 473)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(120, 44)
        Me.t5.TabIndex = 54
        Me.t5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label6.Location = New System.Drawing.Point(656, 452)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 18)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "SIX"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        't6
        '
        Me.t6.BackColor = System.Drawing.Color.Blue
        Me.t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6.ForeColor = System.Drawing.Color.Lime
        Me.t6.Location = New System.Drawing.Point(656, 472)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(120, 44)
        Me.t6.TabIndex = 56
        Me.t6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rtbLoad
        '
        Me.rtbLoad.Location = New System.Drawing.Point(784, 80)
        Me.rtbLoad.Name = "rtbLoad"
        Me.rtbLoad.Size = New System.Drawing.Size(8, 8)
        Me.rtbLoad.TabIndex = 58
        Me.rtbLoad.Text = "RichTextBox1"
        Me.rtbLoad.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.MediumTurquoise
        Me.LinkLabel1.Location = New System.Drawing.Point(546, 535)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(227, 13)
        Me.LinkLabel1.TabIndex = 59
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Jeoparty II v.2.8.0   ©2009 Jordan Ellis"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.Location = New System.Drawing.Point(528, 452)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 18)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "FIVE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(400, 452)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 18)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "FOUR"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label3.Location = New System.Drawing.Point(272, 452)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 18)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "THREE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(144, 452)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 18)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "TWO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label5.Location = New System.Drawing.Point(16, 452)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 18)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "ONE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(196, 1175)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(404, 204)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 65
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2500
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(272, 523)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(248, 25)
        Me.Button7.TabIndex = 66
        Me.Button7.Text = "Final Jeoparty"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(792, 551)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.rtbLoad)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.t4)
        Me.Controls.Add(Me.t3)
        Me.Controls.Add(Me.t2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.f2)
        Me.Controls.Add(Me.f3)
        Me.Controls.Add(Me.f4)
        Me.Controls.Add(Me.f5)
        Me.Controls.Add(Me.f1)
        Me.Controls.Add(Me.e2)
        Me.Controls.Add(Me.e3)
        Me.Controls.Add(Me.e4)
        Me.Controls.Add(Me.e5)
        Me.Controls.Add(Me.e1)
        Me.Controls.Add(Me.d2)
        Me.Controls.Add(Me.d3)
        Me.Controls.Add(Me.d4)
        Me.Controls.Add(Me.d5)
        Me.Controls.Add(Me.d1)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.t1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jeoparty!"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents a1 As System.Windows.Forms.Button
    Friend WithEvents a5 As System.Windows.Forms.Button
    Friend WithEvents a4 As System.Windows.Forms.Button
    Friend WithEvents a3 As System.Windows.Forms.Button
    Friend WithEvents a2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents c2 As System.Windows.Forms.Button
    Friend WithEvents c3 As System.Windows.Forms.Button
    Friend WithEvents c4 As System.Windows.Forms.Button
    Friend WithEvents c5 As System.Windows.Forms.Button
    Friend WithEvents c1 As System.Windows.Forms.Button
    Friend WithEvents d2 As System.Windows.Forms.Button
    Friend WithEvents d3 As System.Windows.Forms.Button
    Friend WithEvents d4 As System.Windows.Forms.Button
    Friend WithEvents d5 As System.Windows.Forms.Button
    Friend WithEvents d1 As System.Windows.Forms.Button
    Friend WithEvents e2 As System.Windows.Forms.Button
    Friend WithEvents e3 As System.Windows.Forms.Button
    Friend WithEvents e4 As System.Windows.Forms.Button
    Friend WithEvents e5 As System.Windows.Forms.Button
    Friend WithEvents e1 As System.Windows.Forms.Button
    Friend WithEvents f2 As System.Windows.Forms.Button
    Friend WithEvents f3 As System.Windows.Forms.Button
    Friend WithEvents f4 As System.Windows.Forms.Button
    Friend WithEvents f5 As System.Windows.Forms.Button
    Friend WithEvents f1 As System.Windows.Forms.Button
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents rtbLoad As System.Windows.Forms.RichTextBox

End Class
