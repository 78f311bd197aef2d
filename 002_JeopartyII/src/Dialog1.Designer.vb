<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.btnA1 = New System.Windows.Forms.Button()
        Me.btnA2 = New System.Windows.Forms.Button()
        Me.btnA3 = New System.Windows.Forms.Button()
        Me.btnA4 = New System.Windows.Forms.Button()
        Me.btnA5 = New System.Windows.Forms.Button()
        Me.btnB5 = New System.Windows.Forms.Button()
        Me.btnB4 = New System.Windows.Forms.Button()
        Me.btnB3 = New System.Windows.Forms.Button()
        Me.btnB2 = New System.Windows.Forms.Button()
        Me.btnB1 = New System.Windows.Forms.Button()
        Me.btnC5 = New System.Windows.Forms.Button()
        Me.btnC4 = New System.Windows.Forms.Button()
        Me.btnC3 = New System.Windows.Forms.Button()
        Me.btnC2 = New System.Windows.Forms.Button()
        Me.btnC1 = New System.Windows.Forms.Button()
        Me.btnD5 = New System.Windows.Forms.Button()
        Me.btnD4 = New System.Windows.Forms.Button()
        Me.btnD3 = New System.Windows.Forms.Button()
        Me.btnD2 = New System.Windows.Forms.Button()
        Me.btnD1 = New System.Windows.Forms.Button()
        Me.btnE5 = New System.Windows.Forms.Button()
        Me.btnE4 = New System.Windows.Forms.Button()
        Me.btnE3 = New System.Windows.Forms.Button()
        Me.btnE2 = New System.Windows.Forms.Button()
        Me.btnE1 = New System.Windows.Forms.Button()
        Me.btnF5 = New System.Windows.Forms.Button()
        Me.btnF4 = New System.Windows.Forms.Button()
        Me.btnF3 = New System.Windows.Forms.Button()
        Me.btnF2 = New System.Windows.Forms.Button()
        Me.btnF1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.t6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.time = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdoDisable = New System.Windows.Forms.RadioButton()
        Me.rdoSubtract = New System.Windows.Forms.RadioButton()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rdoUIshowonmouse = New System.Windows.Forms.RadioButton()
        Me.rdoUIshowalways = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rdoUIdisable = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(286, 473)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'btnA1
        '
        Me.btnA1.BackColor = System.Drawing.Color.LightGray
        Me.btnA1.Location = New System.Drawing.Point(115, 140)
        Me.btnA1.Name = "btnA1"
        Me.btnA1.Size = New System.Drawing.Size(30, 20)
        Me.btnA1.TabIndex = 1
        Me.btnA1.UseVisualStyleBackColor = False
        '
        'btnA2
        '
        Me.btnA2.BackColor = System.Drawing.Color.LightGray
        Me.btnA2.Location = New System.Drawing.Point(115, 166)
        Me.btnA2.Name = "btnA2"
        Me.btnA2.Size = New System.Drawing.Size(30, 20)
        Me.btnA2.TabIndex = 2
        Me.btnA2.UseVisualStyleBackColor = False
        '
        'btnA3
        '
        Me.btnA3.BackColor = System.Drawing.Color.LightGray
        Me.btnA3.Location = New System.Drawing.Point(115, 192)
        Me.btnA3.Name = "btnA3"
        Me.btnA3.Size = New System.Drawing.Size(30, 20)
        Me.btnA3.TabIndex = 3
        Me.btnA3.UseVisualStyleBackColor = False
        '
        'btnA4
        '
        Me.btnA4.BackColor = System.Drawing.Color.LightGray
        Me.btnA4.Location = New System.Drawing.Point(115, 218)
        Me.btnA4.Name = "btnA4"
        Me.btnA4.Size = New System.Drawing.Size(30, 20)
        Me.btnA4.TabIndex = 4
        Me.btnA4.UseVisualStyleBackColor = False
        '
        'btnA5
        '
        Me.btnA5.BackColor = System.Drawing.Color.LightGray
        Me.btnA5.Location = New System.Drawing.Point(115, 244)
        Me.btnA5.Name = "btnA5"
        Me.btnA5.Size = New System.Drawing.Size(30, 20)
        Me.btnA5.TabIndex = 5
        Me.btnA5.UseVisualStyleBackColor = False
        '
        'btnB5
        '
        Me.btnB5.BackColor = System.Drawing.Color.LightGray
        Me.btnB5.Location = New System.Drawing.Point(151, 244)
        Me.btnB5.Name = "btnB5"
        Me.btnB5.Size = New System.Drawing.Size(30, 20)
        Me.btnB5.TabIndex = 10
        Me.btnB5.UseVisualStyleBackColor = False
        '
        'btnB4
        '
        Me.btnB4.BackColor = System.Drawing.Color.LightGray
        Me.btnB4.Location = New System.Drawing.Point(151, 218)
        Me.btnB4.Name = "btnB4"
        Me.btnB4.Size = New System.Drawing.Size(30, 20)
        Me.btnB4.TabIndex = 9
        Me.btnB4.UseVisualStyleBackColor = False
        '
        'btnB3
        '
        Me.btnB3.BackColor = System.Drawing.Color.LightGray
        Me.btnB3.Location = New System.Drawing.Point(151, 192)
        Me.btnB3.Name = "btnB3"
        Me.btnB3.Size = New System.Drawing.Size(30, 20)
        Me.btnB3.TabIndex = 8
        Me.btnB3.UseVisualStyleBackColor = False
        '
        'btnB2
        '
        Me.btnB2.BackColor = System.Drawing.Color.LightGray
        Me.btnB2.Location = New System.Drawing.Point(151, 166)
        Me.btnB2.Name = "btnB2"
        Me.btnB2.Size = New System.Drawing.Size(30, 20)
        Me.btnB2.TabIndex = 7
        Me.btnB2.UseVisualStyleBackColor = False
        '
        'btnB1
        '
        Me.btnB1.BackColor = System.Drawing.Color.LightGray
        Me.btnB1.Location = New System.Drawing.Point(151, 140)
        Me.btnB1.Name = "btnB1"
        Me.btnB1.Size = New System.Drawing.Size(30, 20)
        Me.btnB1.TabIndex = 6
        Me.btnB1.UseVisualStyleBackColor = False
        '
        'btnC5
        '
        Me.btnC5.BackColor = System.Drawing.Color.LightGray
        Me.btnC5.Location = New System.Drawing.Point(187, 244)
        Me.btnC5.Name = "btnC5"
        Me.btnC5.Size = New System.Drawing.Size(30, 20)
        Me.btnC5.TabIndex = 15
        Me.btnC5.UseVisualStyleBackColor = False
        '
        'btnC4
        '
        Me.btnC4.BackColor = System.Drawing.Color.LightGray
        Me.btnC4.Location = New System.Drawing.Point(187, 218)
        Me.btnC4.Name = "btnC4"
        Me.btnC4.Size = New System.Drawing.Size(30, 20)
        Me.btnC4.TabIndex = 14
        Me.btnC4.UseVisualStyleBackColor = False
        '
        'btnC3
        '
        Me.btnC3.BackColor = System.Drawing.Color.LightGray
        Me.btnC3.Location = New System.Drawing.Point(187, 192)
        Me.btnC3.Name = "btnC3"
        Me.btnC3.Size = New System.Drawing.Size(30, 20)
        Me.btnC3.TabIndex = 13
        Me.btnC3.UseVisualStyleBackColor = False
        '
        'btnC2
        '
        Me.btnC2.BackColor = System.Drawing.Color.LightGray
        Me.btnC2.Location = New System.Drawing.Point(187, 166)
        Me.btnC2.Name = "btnC2"
        Me.btnC2.Size = New System.Drawing.Size(30, 20)
        Me.btnC2.TabIndex = 12
        Me.btnC2.UseVisualStyleBackColor = False
        '
        'btnC1
        '
        Me.btnC1.BackColor = System.Drawing.Color.LightGray
        Me.btnC1.Location = New System.Drawing.Point(187, 140)
        Me.btnC1.Name = "btnC1"
        Me.btnC1.Size = New System.Drawing.Size(30, 20)
        Me.btnC1.TabIndex = 11
        Me.btnC1.UseVisualStyleBackColor = False
        '
        'btnD5
        '
        Me.btnD5.BackColor = System.Drawing.Color.LightGray
        Me.btnD5.Location = New System.Drawing.Point(227, 244)
        Me.btnD5.Name = "btnD5"
        Me.btnD5.Size = New System.Drawing.Size(30, 20)
        Me.btnD5.TabIndex = 20
        Me.btnD5.UseVisualStyleBackColor = False
        '
        'btnD4
        '
        Me.btnD4.BackColor = System.Drawing.Color.LightGray
        Me.btnD4.Location = New System.Drawing.Point(227, 218)
        Me.btnD4.Name = "btnD4"
        Me.btnD4.Size = New System.Drawing.Size(30, 20)
        Me.btnD4.TabIndex = 19
        Me.btnD4.UseVisualStyleBackColor = False
        '
        'btnD3
        '
        Me.btnD3.BackColor = System.Drawing.Color.LightGray
        Me.btnD3.Location = New System.Drawing.Point(227, 192)
        Me.btnD3.Name = "btnD3"
        Me.btnD3.Size = New System.Drawing.Size(30, 20)
        Me.btnD3.TabIndex = 18
        Me.btnD3.UseVisualStyleBackColor = False
        '
        'btnD2
        '
        Me.btnD2.BackColor = System.Drawing.Color.LightGray
        Me.btnD2.Location = New System.Drawing.Point(227, 166)
        Me.btnD2.Name = "btnD2"
        Me.btnD2.Size = New System.Drawing.Size(30, 20)
        Me.btnD2.TabIndex = 17
        Me.btnD2.UseVisualStyleBackColor = False
        '
        'btnD1
        '
        Me.btnD1.BackColor = System.Drawing.Color.LightGray
        Me.btnD1.Location = New System.Drawing.Point(227, 140)
        Me.btnD1.Name = "btnD1"
        Me.btnD1.Size = New System.Drawing.Size(30, 20)
        Me.btnD1.TabIndex = 16
        Me.btnD1.UseVisualStyleBackColor = False
        '
        'btnE5
        '
        Me.btnE5.BackColor = System.Drawing.Color.LightGray
        Me.btnE5.Location = New System.Drawing.Point(263, 244)
        Me.btnE5.Name = "btnE5"
        Me.btnE5.Size = New System.Drawing.Size(30, 20)
        Me.btnE5.TabIndex = 25
        Me.btnE5.UseVisualStyleBackColor = False
        '
        'btnE4
        '
        Me.btnE4.BackColor = System.Drawing.Color.LightGray
        Me.btnE4.Location = New System.Drawing.Point(263, 218)
        Me.btnE4.Name = "btnE4"
        Me.btnE4.Size = New System.Drawing.Size(30, 20)
        Me.btnE4.TabIndex = 24
        Me.btnE4.UseVisualStyleBackColor = False
        '
        'btnE3
        '
        Me.btnE3.BackColor = System.Drawing.Color.LightGray
        Me.btnE3.Location = New System.Drawing.Point(263, 192)
        Me.btnE3.Name = "btnE3"
        Me.btnE3.Size = New System.Drawing.Size(30, 20)
        Me.btnE3.TabIndex = 23
        Me.btnE3.UseVisualStyleBackColor = False
        '
        'btnE2
        '
        Me.btnE2.BackColor = System.Drawing.Color.LightGray
        Me.btnE2.Location = New System.Drawing.Point(263, 166)
        Me.btnE2.Name = "btnE2"
        Me.btnE2.Size = New System.Drawing.Size(30, 20)
        Me.btnE2.TabIndex = 22
        Me.btnE2.UseVisualStyleBackColor = False
        '
        'btnE1
        '
        Me.btnE1.BackColor = System.Drawing.Color.LightGray
        Me.btnE1.Location = New System.Drawing.Point(263, 140)
        Me.btnE1.Name = "btnE1"
        Me.btnE1.Size = New System.Drawing.Size(30, 20)
        Me.btnE1.TabIndex = 21
        Me.btnE1.UseVisualStyleBackColor = False
        '
        'btnF5
        '
        Me.btnF5.BackColor = System.Drawing.Color.LightGray
        Me.btnF5.Location = New System.Drawing.Point(299, 244)
        Me.btnF5.Name = "btnF5"
        Me.btnF5.Size = New System.Drawing.Size(30, 20)
        Me.btnF5.TabIndex = 30
        Me.btnF5.UseVisualStyleBackColor = False
        '
        'btnF4
        '
        Me.btnF4.BackColor = System.Drawing.Color.LightGray
        Me.btnF4.Location = New System.Drawing.Point(299, 218)
        Me.btnF4.Name = "btnF4"
        Me.btnF4.Size = New System.Drawing.Size(30, 20)
        Me.btnF4.TabIndex = 29
        Me.btnF4.UseVisualStyleBackColor = False
        '
        'btnF3
        '
        Me.btnF3.BackColor = System.Drawing.Color.LightGray
        Me.btnF3.Location = New System.Drawing.Point(299, 192)
        Me.btnF3.Name = "btnF3"
        Me.btnF3.Size = New System.Drawing.Size(30, 20)
        Me.btnF3.TabIndex = 28
        Me.btnF3.UseVisualStyleBackColor = False
        '
        'btnF2
        '
        Me.btnF2.BackColor = System.Drawing.Color.LightGray
        Me.btnF2.Location = New System.Drawing.Point(299, 166)
        Me.btnF2.Name = "btnF2"
        Me.btnF2.Size = New System.Drawing.Size(30, 20)
        Me.btnF2.TabIndex = 27
        Me.btnF2.UseVisualStyleBackColor = False
        '
        'btnF1
        '
        Me.btnF1.BackColor = System.Drawing.Color.LightGray
        Me.btnF1.Location = New System.Drawing.Point(299, 140)
        Me.btnF1.Name = "btnF1"
        Me.btnF1.Size = New System.Drawing.Size(30, 20)
        Me.btnF1.TabIndex = 26
        Me.btnF1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(161, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 16)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Set Team Points"
        '
        't1
        '
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.Location = New System.Drawing.Point(34, 34)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(45, 22)
        Me.t1.TabIndex = 35
        Me.t1.Text = "88888"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(85, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "2"
        '
        't2
        '
        Me.t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.Location = New System.Drawing.Point(104, 34)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(45, 22)
        Me.t2.TabIndex = 42
        Me.t2.Text = "88888"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(155, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "3"
        '
        't3
        '
        Me.t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.Location = New System.Drawing.Point(174, 34)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(45, 22)
        Me.t3.TabIndex = 44
        Me.t3.Text = "88888"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(225, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "4"
        '
        't4
        '
        Me.t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.Location = New System.Drawing.Point(244, 34)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(45, 22)
        Me.t4.TabIndex = 46
        Me.t4.Text = "88888"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(295, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "5"
        '
        't5
        '
        Me.t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.Location = New System.Drawing.Point(314, 34)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(45, 22)
        Me.t5.TabIndex = 48
        Me.t5.Text = "88888"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(365, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "6"
        '
        't6
        '
        Me.t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6.Location = New System.Drawing.Point(384, 34)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(45, 22)
        Me.t6.TabIndex = 50
        Me.t6.Text = "88888"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(149, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(147, 16)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Set Automatic Timer"
        '
        'time
        '
        Me.time.Location = New System.Drawing.Point(170, 301)
        Me.time.Name = "time"
        Me.time.Size = New System.Drawing.Size(38, 20)
        Me.time.TabIndex = 53
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(214, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 16)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "seconds"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(116, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(213, 16)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Activate / Deactivate Prompts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(179, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 16)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Subtraction"
        '
        'rdoDisable
        '
        Me.rdoDisable.AutoSize = True
        Me.rdoDisable.Location = New System.Drawing.Point(96, 88)
        Me.rdoDisable.Name = "rdoDisable"
        Me.rdoDisable.Size = New System.Drawing.Size(117, 17)
        Me.rdoDisable.TabIndex = 57
        Me.rdoDisable.Text = "Disable Subtraction"
        Me.rdoDisable.UseVisualStyleBackColor = True
        '
        'rdoSubtract
        '
        Me.rdoSubtract.AutoSize = True
        Me.rdoSubtract.Location = New System.Drawing.Point(234, 88)
        Me.rdoSubtract.Name = "rdoSubtract"
        Me.rdoSubtract.Size = New System.Drawing.Size(115, 17)
        Me.rdoSubtract.TabIndex = 58
        Me.rdoSubtract.Text = "Enable Subtraction"
        Me.rdoSubtract.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(111, 357)
        Me.TrackBar1.Maximum = 20
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(223, 45)
        Me.TrackBar1.TabIndex = 59
        Me.TrackBar1.Value = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(139, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 16)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Set Category Font Size"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(119, 393)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 12)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(314, 393)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 12)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "20"
        '
        'rdoUIshowonmouse
        '
        Me.rdoUIshowonmouse.AutoSize = True
        Me.rdoUIshowonmouse.Location = New System.Drawing.Point(160, 3)
        Me.rdoUIshowonmouse.Name = "rdoUIshowonmouse"
        Me.rdoUIshowonmouse.Size = New System.Drawing.Size(128, 17)
        Me.rdoUIshowonmouse.TabIndex = 65
        Me.rdoUIshowonmouse.Text = "Show on Mouse Over"
        Me.rdoUIshowonmouse.UseVisualStyleBackColor = True
        '
        'rdoUIshowalways
        '
        Me.rdoUIshowalways.AutoSize = True
        Me.rdoUIshowalways.Checked = True
        Me.rdoUIshowalways.Location = New System.Drawing.Point(61, 3)
        Me.rdoUIshowalways.Name = "rdoUIshowalways"
        Me.rdoUIshowalways.Size = New System.Drawing.Size(88, 17)
        Me.rdoUIshowalways.TabIndex = 64
        Me.rdoUIshowalways.TabStop = True
        Me.rdoUIshowalways.Text = "Show Always"
        Me.rdoUIshowalways.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(132, 419)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(181, 16)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "Question / Point Interface"
        '
        'rdoUIdisable
        '
        Me.rdoUIdisable.AutoSize = True
        Me.rdoUIdisable.Location = New System.Drawing.Point(299, 3)
        Me.rdoUIdisable.Name = "rdoUIdisable"
        Me.rdoUIdisable.Size = New System.Drawing.Size(60, 17)
        Me.rdoUIdisable.TabIndex = 66
        Me.rdoUIdisable.Text = "Disable"
        Me.rdoUIdisable.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoUIdisable)
        Me.Panel1.Controls.Add(Me.rdoUIshowalways)
        Me.Panel1.Controls.Add(Me.rdoUIshowonmouse)
        Me.Panel1.Location = New System.Drawing.Point(12, 438)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 32)
        Me.Panel1.TabIndex = 67
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(444, 514)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.rdoSubtract)
        Me.Controls.Add(Me.rdoDisable)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.time)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.t4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.t3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.t2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.t1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnF5)
        Me.Controls.Add(Me.btnF4)
        Me.Controls.Add(Me.btnF3)
        Me.Controls.Add(Me.btnF2)
        Me.Controls.Add(Me.btnF1)
        Me.Controls.Add(Me.btnE5)
        Me.Controls.Add(Me.btnE4)
        Me.Controls.Add(Me.btnE3)
        Me.Controls.Add(Me.btnE2)
        Me.Controls.Add(Me.btnE1)
        Me.Controls.Add(Me.btnD5)
        Me.Controls.Add(Me.btnD4)
        Me.Controls.Add(Me.btnD3)
        Me.Controls.Add(Me.btnD2)
        Me.Controls.Add(Me.btnD1)
        Me.Controls.Add(Me.btnC5)
        Me.Controls.Add(Me.btnC4)
        Me.Controls.Add(Me.btnC3)
        Me.Controls.Add(Me.btnC2)
        Me.Controls.Add(Me.btnC1)
        Me.Controls.Add(Me.btnB5)
        Me.Controls.Add(Me.btnB4)
        Me.Controls.Add(Me.btnB3)
        Me.Controls.Add(Me.btnB2)
        Me.Controls.Add(Me.btnB1)
        Me.Controls.Add(Me.btnA5)
        Me.Controls.Add(Me.btnA4)
        Me.Controls.Add(Me.btnA3)
        Me.Controls.Add(Me.btnA2)
        Me.Controls.Add(Me.btnA1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Jeoparty II Options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents btnA1 As System.Windows.Forms.Button
    Friend WithEvents btnA2 As System.Windows.Forms.Button
    Friend WithEvents btnA3 As System.Windows.Forms.Button
    Friend WithEvents btnA4 As System.Windows.Forms.Button
    Friend WithEvents btnA5 As System.Windows.Forms.Button
    Friend WithEvents btnB5 As System.Windows.Forms.Button
    Friend WithEvents btnB4 As System.Windows.Forms.Button
    Friend WithEvents btnB3 As System.Windows.Forms.Button
    Friend WithEvents btnB2 As System.Windows.Forms.Button
    Friend WithEvents btnB1 As System.Windows.Forms.Button
    Friend WithEvents btnC5 As System.Windows.Forms.Button
    Friend WithEvents btnC4 As System.Windows.Forms.Button
    Friend WithEvents btnC3 As System.Windows.Forms.Button
    Friend WithEvents btnC2 As System.Windows.Forms.Button
    Friend WithEvents btnC1 As System.Windows.Forms.Button
    Friend WithEvents btnD5 As System.Windows.Forms.Button
    Friend WithEvents btnD4 As System.Windows.Forms.Button
    Friend WithEvents btnD3 As System.Windows.Forms.Button
    Friend WithEvents btnD2 As System.Windows.Forms.Button
    Friend WithEvents btnD1 As System.Windows.Forms.Button
    Friend WithEvents btnE5 As System.Windows.Forms.Button
    Friend WithEvents btnE4 As System.Windows.Forms.Button
    Friend WithEvents btnE3 As System.Windows.Forms.Button
    Friend WithEvents btnE2 As System.Windows.Forms.Button
    Friend WithEvents btnE1 As System.Windows.Forms.Button
    Friend WithEvents btnF5 As System.Windows.Forms.Button
    Friend WithEvents btnF4 As System.Windows.Forms.Button
    Friend WithEvents btnF3 As System.Windows.Forms.Button
    Friend WithEvents btnF2 As System.Windows.Forms.Button
    Friend WithEvents btnF1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents time As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoDisable As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSubtract As System.Windows.Forms.RadioButton
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents rdoUIshowonmouse As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUIshowalways As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rdoUIdisable As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
