Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.rtfAs5 = New System.Windows.Forms.PictureBox
        Me.rtfAa5 = New System.Windows.Forms.PictureBox
        Me.rtfAs4 = New System.Windows.Forms.PictureBox
        Me.rtfAa4 = New System.Windows.Forms.PictureBox
        Me.rtfAs3 = New System.Windows.Forms.PictureBox
        Me.rtfAa3 = New System.Windows.Forms.PictureBox
        Me.rtfAs2 = New System.Windows.Forms.PictureBox
        Me.rtfAa2 = New System.Windows.Forms.PictureBox
        Me.rtfAs1 = New System.Windows.Forms.PictureBox
        Me.rtfAa1 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtAa5 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtAa4 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtAa3 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtAa2 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtAa1 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtAs5 = New System.Windows.Forms.TextBox
        Me.txtApoints5 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtAs4 = New System.Windows.Forms.TextBox
        Me.txtApoints4 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtAs3 = New System.Windows.Forms.TextBox
        Me.txtApoints3 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtAs2 = New System.Windows.Forms.TextBox
        Me.txtApoints2 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtAs1 = New System.Windows.Forms.TextBox
        Me.txtApoints1 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtAcat = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.chkAdd1 = New System.Windows.Forms.CheckBox
        Me.chkAdd5 = New System.Windows.Forms.CheckBox
        Me.chkAdd4 = New System.Windows.Forms.CheckBox
        Me.chkAdd3 = New System.Windows.Forms.CheckBox
        Me.chkAdd2 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.rtfBs5 = New System.Windows.Forms.PictureBox
        Me.rtfBa5 = New System.Windows.Forms.PictureBox
        Me.rtfBs4 = New System.Windows.Forms.PictureBox
        Me.rtfBa4 = New System.Windows.Forms.PictureBox
        Me.rtfBs3 = New System.Windows.Forms.PictureBox
        Me.rtfBa3 = New System.Windows.Forms.PictureBox
        Me.rtfBs2 = New System.Windows.Forms.PictureBox
        Me.rtfBa2 = New System.Windows.Forms.PictureBox
        Me.rtfBs1 = New System.Windows.Forms.PictureBox
        Me.rtfBa1 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtBa5 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtBa4 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtBa3 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtBa2 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtBa1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtBs5 = New System.Windows.Forms.TextBox
        Me.txtBpoints5 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtBs4 = New System.Windows.Forms.TextBox
        Me.txtBpoints4 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBs3 = New System.Windows.Forms.TextBox
        Me.txtBpoints3 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtBs2 = New System.Windows.Forms.TextBox
        Me.txtBpoints2 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtBs1 = New System.Windows.Forms.TextBox
        Me.txtBpoints1 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtBcat = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.chkBdd1 = New System.Windows.Forms.CheckBox
        Me.chkBdd5 = New System.Windows.Forms.CheckBox
        Me.chkBdd4 = New System.Windows.Forms.CheckBox
        Me.chkBdd3 = New System.Windows.Forms.CheckBox
        Me.chkBdd2 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.rtfCs5 = New System.Windows.Forms.PictureBox
        Me.rtfCa5 = New System.Windows.Forms.PictureBox
        Me.rtfCs4 = New System.Windows.Forms.PictureBox
        Me.rtfCa4 = New System.Windows.Forms.PictureBox
        Me.rtfCs3 = New System.Windows.Forms.PictureBox
        Me.rtfCa3 = New System.Windows.Forms.PictureBox
        Me.rtfCs2 = New System.Windows.Forms.PictureBox
        Me.rtfCa2 = New System.Windows.Forms.PictureBox
        Me.rtfCs1 = New System.Windows.Forms.PictureBox
        Me.rtfCa1 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtCa5 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtCa4 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtCa3 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtCa2 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtCa1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCs5 = New System.Windows.Forms.TextBox
        Me.txtCpoints5 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCs4 = New System.Windows.Forms.TextBox
        Me.txtCpoints4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCs3 = New System.Windows.Forms.TextBox
        Me.txtCpoints3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCs2 = New System.Windows.Forms.TextBox
        Me.txtCpoints2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCs1 = New System.Windows.Forms.TextBox
        Me.txtCpoints1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCcat = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkCdd1 = New System.Windows.Forms.CheckBox
        Me.chkCdd5 = New System.Windows.Forms.CheckBox
        Me.chkCdd4 = New System.Windows.Forms.CheckBox
        Me.chkCdd3 = New System.Windows.Forms.CheckBox
        Me.chkCdd2 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.rtfDs5 = New System.Windows.Forms.PictureBox
        Me.rtfDa5 = New System.Windows.Forms.PictureBox
        Me.rtfDs4 = New System.Windows.Forms.PictureBox
        Me.rtfDa4 = New System.Windows.Forms.PictureBox
        Me.rtfDs3 = New System.Windows.Forms.PictureBox
        Me.rtfDa3 = New System.Windows.Forms.PictureBox
        Me.rtfDs2 = New System.Windows.Forms.PictureBox
        Me.rtfDa2 = New System.Windows.Forms.PictureBox
        Me.rtfDs1 = New System.Windows.Forms.PictureBox
        Me.rtfDa1 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtDa5 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtDa4 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtDa3 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtDa2 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtDa1 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtDs5 = New System.Windows.Forms.TextBox
        Me.txtDpoints5 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtDs4 = New System.Windows.Forms.TextBox
        Me.txtDpoints4 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtDs3 = New System.Windows.Forms.TextBox
        Me.txtDpoints3 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtDs2 = New System.Windows.Forms.TextBox
        Me.txtDpoints2 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtDs1 = New System.Windows.Forms.TextBox
        Me.txtDpoints1 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtDcat = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.chkDdd1 = New System.Windows.Forms.CheckBox
        Me.chkDdd5 = New System.Windows.Forms.CheckBox
        Me.chkDdd4 = New System.Windows.Forms.CheckBox
        Me.chkDdd3 = New System.Windows.Forms.CheckBox
        Me.chkDdd2 = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.rtfEs5 = New System.Windows.Forms.PictureBox
        Me.rtfEa5 = New System.Windows.Forms.PictureBox
        Me.rtfEs4 = New System.Windows.Forms.PictureBox
        Me.rtfEa4 = New System.Windows.Forms.PictureBox
        Me.rtfEs3 = New System.Windows.Forms.PictureBox
        Me.rtfEa3 = New System.Windows.Forms.PictureBox
        Me.rtfEs2 = New System.Windows.Forms.PictureBox
        Me.rtfEa2 = New System.Windows.Forms.PictureBox
        Me.rtfEs1 = New System.Windows.Forms.PictureBox
        Me.rtfEa1 = New System.Windows.Forms.PictureBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtEa5 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtEa4 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtEa3 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtEa2 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtEa1 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtEs5 = New System.Windows.Forms.TextBox
        Me.txtEpoints5 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtEs4 = New System.Windows.Forms.TextBox
        Me.txtEpoints4 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtEs3 = New System.Windows.Forms.TextBox
        Me.txtEpoints3 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtEs2 = New System.Windows.Forms.TextBox
        Me.txtEpoints2 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtEs1 = New System.Windows.Forms.TextBox
        Me.txtEpoints1 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtEcat = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.chkEdd1 = New System.Windows.Forms.CheckBox
        Me.chkEdd5 = New System.Windows.Forms.CheckBox
        Me.chkEdd4 = New System.Windows.Forms.CheckBox
        Me.chkEdd3 = New System.Windows.Forms.CheckBox
        Me.chkEdd2 = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.rtfFs5 = New System.Windows.Forms.PictureBox
        Me.rtfFa5 = New System.Windows.Forms.PictureBox
        Me.rtfFs4 = New System.Windows.Forms.PictureBox
        Me.rtfFa4 = New System.Windows.Forms.PictureBox
        Me.rtfFs3 = New System.Windows.Forms.PictureBox
        Me.rtfFa3 = New System.Windows.Forms.PictureBox
        Me.rtfFs2 = New System.Windows.Forms.PictureBox
        Me.rtfFa2 = New System.Windows.Forms.PictureBox
        Me.rtfFs1 = New System.Windows.Forms.PictureBox
        Me.rtfFa1 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtFa5 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.txtFa4 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtFa3 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtFa2 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtFa1 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtFs5 = New System.Windows.Forms.TextBox
        Me.txtFpoints5 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtFs4 = New System.Windows.Forms.TextBox
        Me.txtFpoints4 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtFs3 = New System.Windows.Forms.TextBox
        Me.txtFpoints3 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtFs2 = New System.Windows.Forms.TextBox
        Me.txtFpoints2 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtFs1 = New System.Windows.Forms.TextBox
        Me.txtFpoints1 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtFcat = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.chkFdd1 = New System.Windows.Forms.CheckBox
        Me.chkFdd5 = New System.Windows.Forms.CheckBox
        Me.chkFdd4 = New System.Windows.Forms.CheckBox
        Me.chkFdd3 = New System.Windows.Forms.CheckBox
        Me.chkFdd2 = New System.Windows.Forms.CheckBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rtfGs = New System.Windows.Forms.PictureBox
        Me.rtfGa = New System.Windows.Forms.PictureBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.txtGcat = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.txtGs = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.txtGa = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.rtbLoad = New System.Windows.Forms.RichTextBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.btn4 = New System.Windows.Forms.Button
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.rtfAs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfAa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.rtfBs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfBa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.rtfCs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfCa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.rtfDs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfDa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.rtfEs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfEa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.rtfFs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfFa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.rtfGs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtfGa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(13, 58)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(766, 470)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.rtfAs5)
        Me.TabPage1.Controls.Add(Me.rtfAa5)
        Me.TabPage1.Controls.Add(Me.rtfAs4)
        Me.TabPage1.Controls.Add(Me.rtfAa4)
        Me.TabPage1.Controls.Add(Me.rtfAs3)
        Me.TabPage1.Controls.Add(Me.rtfAa3)
        Me.TabPage1.Controls.Add(Me.rtfAs2)
        Me.TabPage1.Controls.Add(Me.rtfAa2)
        Me.TabPage1.Controls.Add(Me.rtfAs1)
        Me.TabPage1.Controls.Add(Me.rtfAa1)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.txtAa5)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.txtAa4)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.txtAa3)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.txtAa2)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.txtAa1)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txtAs5)
        Me.TabPage1.Controls.Add(Me.txtApoints5)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.txtAs4)
        Me.TabPage1.Controls.Add(Me.txtApoints4)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.txtAs3)
        Me.TabPage1.Controls.Add(Me.txtApoints3)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.txtAs2)
        Me.TabPage1.Controls.Add(Me.txtApoints2)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.txtAs1)
        Me.TabPage1.Controls.Add(Me.txtApoints1)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.txtAcat)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.chkAdd1)
        Me.TabPage1.Controls.Add(Me.chkAdd5)
        Me.TabPage1.Controls.Add(Me.chkAdd4)
        Me.TabPage1.Controls.Add(Me.chkAdd3)
        Me.TabPage1.Controls.Add(Me.chkAdd2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(758, 441)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  Category 1  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'rtfAs5
        '
        Me.rtfAs5.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfAs5.Location = New System.Drawing.Point(728, 363)
        Me.rtfAs5.Name = "rtfAs5"
        Me.rtfAs5.Size = New System.Drawing.Size(21, 48)
        Me.rtfAs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfAs5.TabIndex = 100
        Me.rtfAs5.TabStop = False
        '
        'rtfAa5
        '
        Me.rtfAa5.Image = My.Resources.Resources.edit_ico2
        Me.rtfAa5.Location = New System.Drawing.Point(728, 411)
        Me.rtfAa5.Name = "rtfAa5"
        Me.rtfAa5.Size = New System.Drawing.Size(21, 21)
        Me.rtfAa5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfAa5.TabIndex = 99
        Me.rtfAa5.TabStop = False
        '
        'rtfAs4
        '
        Me.rtfAs4.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfAs4.Location = New System.Drawing.Point(728, 290)
        Me.rtfAs4.Name = "rtfAs4"
        Me.rtfAs4.Size = New System.Drawing.Size(21, 48)
        Me.rtfAs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfAs4.TabIndex = 98
        Me.rtfAs4.TabStop = False
        '
        'rtfAa4
        '
        Me.rtfAa4.Image = My.Resources.Resources.edit_ico2
        Me.rtfAa4.Location = New System.Drawing.Point(728, 338)
        Me.rtfAa4.Name = "rtfAa4"
        Me.rtfAa4.Size = New System.Drawing.Size(21, 21)
        Me.rtfAa4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfAa4.TabIndex = 97
        Me.rtfAa4.TabStop = False
        '
        'rtfAs3
        '
        Me.rtfAs3.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfAs3.Location = New System.Drawing.Point(728, 217)
        Me.rtfAs3.Name = "rtfAs3"
        Me.rtfAs3.Size = New System.Drawing.Size(21, 48)
        Me.rtfAs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfAs3.TabIndex = 96
        Me.rtfAs3.TabStop = False
        '
        'rtfAa3
        '
        Me.rtfAa3.Image = My.Resources.Resources.edit_ico2
        Me.rtfAa3.Location = New System.Drawing.Point(728, 265)
        Me.rtfAa3.Name = "rtfAa3"
        Me.rtfAa3.Size = New System.Drawing.Size(21, 21)
        Me.rtfAa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfAa3.TabIndex = 95
        Me.rtfAa3.TabStop = False
        '
        'rtfAs2
        '
        Me.rtfAs2.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfAs2.Location = New System.Drawing.Point(728, 144)
        Me.rtfAs2.Name = "rtfAs2"
        Me.rtfAs2.Size = New System.Drawing.Size(21, 48)
        Me.rtfAs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfAs2.TabIndex = 94
        Me.rtfAs2.TabStop = False
        '
        'rtfAa2
        '
        Me.rtfAa2.Image = My.Resources.Resources.edit_ico2
        Me.rtfAa2.Location = New System.Drawing.Point(728, 192)
        Me.rtfAa2.Name = "rtfAa2"
        Me.rtfAa2.Size = New System.Drawing.Size(21, 21)
        Me.rtfAa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfAa2.TabIndex = 93
        Me.rtfAa2.TabStop = False
        '
        'rtfAs1
        '
        Me.rtfAs1.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfAs1.Location = New System.Drawing.Point(728, 71)
        Me.rtfAs1.Name = "rtfAs1"
        Me.rtfAs1.Size = New System.Drawing.Size(21, 48)
        Me.rtfAs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfAs1.TabIndex = 92
        Me.rtfAs1.TabStop = False
        '
        'rtfAa1
        '
        Me.rtfAa1.Image = My.Resources.Resources.edit_ico2
        Me.rtfAa1.Location = New System.Drawing.Point(728, 119)
        Me.rtfAa1.Name = "rtfAa1"
        Me.rtfAa1.Size = New System.Drawing.Size(21, 21)
        Me.rtfAa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfAa1.TabIndex = 91
        Me.rtfAa1.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label71.Location = New System.Drawing.Point(182, 415)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(45, 12)
        Me.Label71.TabIndex = 90
        Me.Label71.Text = "Answer >"
        '
        'txtAa5
        '
        Me.txtAa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa5.Location = New System.Drawing.Point(233, 411)
        Me.txtAa5.Multiline = True
        Me.txtAa5.Name = "txtAa5"
        Me.txtAa5.Size = New System.Drawing.Size(496, 21)
        Me.txtAa5.TabIndex = 15
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label70.Location = New System.Drawing.Point(182, 342)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 12)
        Me.Label70.TabIndex = 88
        Me.Label70.Text = "Answer >"
        '
        'txtAa4
        '
        Me.txtAa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa4.Location = New System.Drawing.Point(233, 338)
        Me.txtAa4.Multiline = True
        Me.txtAa4.Name = "txtAa4"
        Me.txtAa4.Size = New System.Drawing.Size(496, 21)
        Me.txtAa4.TabIndex = 12
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label69.Location = New System.Drawing.Point(182, 269)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(45, 12)
        Me.Label69.TabIndex = 86
        Me.Label69.Text = "Answer >"
        '
        'txtAa3
        '
        Me.txtAa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa3.Location = New System.Drawing.Point(233, 265)
        Me.txtAa3.Multiline = True
        Me.txtAa3.Name = "txtAa3"
        Me.txtAa3.Size = New System.Drawing.Size(496, 21)
        Me.txtAa3.TabIndex = 9
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label68.Location = New System.Drawing.Point(182, 196)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 12)
        Me.Label68.TabIndex = 84
        Me.Label68.Text = "Answer >"
        '
        'txtAa2
        '
        Me.txtAa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa2.Location = New System.Drawing.Point(233, 192)
        Me.txtAa2.Multiline = True
        Me.txtAa2.Name = "txtAa2"
        Me.txtAa2.Size = New System.Drawing.Size(496, 21)
        Me.txtAa2.TabIndex = 6
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label67.Location = New System.Drawing.Point(182, 123)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 12)
        Me.Label67.TabIndex = 82
        Me.Label67.Text = "Answer >"
        '
        'txtAa1
        '
        Me.txtAa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa1.Location = New System.Drawing.Point(233, 119)
        Me.txtAa1.Multiline = True
        Me.txtAa1.Name = "txtAa1"
        Me.txtAa1.Size = New System.Drawing.Size(496, 21)
        Me.txtAa1.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(53, 398)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 12)
        Me.Label23.TabIndex = 75
        Me.Label23.Text = "^ Points        Statement >"
        '
        'txtAs5
        '
        Me.txtAs5.Location = New System.Drawing.Point(161, 363)
        Me.txtAs5.Multiline = True
        Me.txtAs5.Name = "txtAs5"
        Me.txtAs5.Size = New System.Drawing.Size(568, 48)
        Me.txtAs5.TabIndex = 14
        '
        'txtApoints5
        '
        Me.txtApoints5.Location = New System.Drawing.Point(55, 375)
        Me.txtApoints5.Name = "txtApoints5"
        Me.txtApoints5.Size = New System.Drawing.Size(100, 22)
        Me.txtApoints5.TabIndex = 13
        Me.txtApoints5.Text = "1000"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(19, 371)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 30)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "5"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(53, 325)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 12)
        Me.Label25.TabIndex = 71
        Me.Label25.Text = "^ Points        Statement >"
        '
        'txtAs4
        '
        Me.txtAs4.Location = New System.Drawing.Point(161, 290)
        Me.txtAs4.Multiline = True
        Me.txtAs4.Name = "txtAs4"
        Me.txtAs4.Size = New System.Drawing.Size(568, 48)
        Me.txtAs4.TabIndex = 11
        '
        'txtApoints4
        '
        Me.txtApoints4.Location = New System.Drawing.Point(55, 302)
        Me.txtApoints4.Name = "txtApoints4"
        Me.txtApoints4.Size = New System.Drawing.Size(100, 22)
        Me.txtApoints4.TabIndex = 10
        Me.txtApoints4.Text = "800"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(19, 298)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 30)
        Me.Label26.TabIndex = 68
        Me.Label26.Text = "4"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(53, 253)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 12)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "^ Points        Statement >"
        '
        'txtAs3
        '
        Me.txtAs3.Location = New System.Drawing.Point(161, 217)
        Me.txtAs3.Multiline = True
        Me.txtAs3.Name = "txtAs3"
        Me.txtAs3.Size = New System.Drawing.Size(568, 48)
        Me.txtAs3.TabIndex = 8
        '
        'txtApoints3
        '
        Me.txtApoints3.Location = New System.Drawing.Point(55, 230)
        Me.txtApoints3.Name = "txtApoints3"
        Me.txtApoints3.Size = New System.Drawing.Size(100, 22)
        Me.txtApoints3.TabIndex = 7
        Me.txtApoints3.Text = "600"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(19, 226)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 30)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "3"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(53, 180)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 12)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "^ Points        Statement >"
        '
        'txtAs2
        '
        Me.txtAs2.Location = New System.Drawing.Point(161, 144)
        Me.txtAs2.Multiline = True
        Me.txtAs2.Name = "txtAs2"
        Me.txtAs2.Size = New System.Drawing.Size(568, 48)
        Me.txtAs2.TabIndex = 5
        '
        'txtApoints2
        '
        Me.txtApoints2.Location = New System.Drawing.Point(55, 157)
        Me.txtApoints2.Name = "txtApoints2"
        Me.txtApoints2.Size = New System.Drawing.Size(100, 22)
        Me.txtApoints2.TabIndex = 4
        Me.txtApoints2.Text = "400"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(19, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 30)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "2"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(53, 107)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 12)
        Me.Label31.TabIndex = 59
        Me.Label31.Text = "^ Points        Statement >"
        '
        'txtAs1
        '
        Me.txtAs1.Location = New System.Drawing.Point(161, 71)
        Me.txtAs1.Multiline = True
        Me.txtAs1.Name = "txtAs1"
        Me.txtAs1.Size = New System.Drawing.Size(568, 48)
        Me.txtAs1.TabIndex = 2
        '
        'txtApoints1
        '
        Me.txtApoints1.Location = New System.Drawing.Point(55, 84)
        Me.txtApoints1.Name = "txtApoints1"
        Me.txtApoints1.Size = New System.Drawing.Size(100, 22)
        Me.txtApoints1.TabIndex = 1
        Me.txtApoints1.Text = "200"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(19, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 30)
        Me.Label32.TabIndex = 56
        Me.Label32.Text = "1"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAcat
        '
        Me.txtAcat.Location = New System.Drawing.Point(124, 29)
        Me.txtAcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAcat.Name = "txtAcat"
        Me.txtAcat.Size = New System.Drawing.Size(625, 22)
        Me.txtAcat.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(10, 32)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(106, 16)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Category Title"
        '
        'chkAdd1
        '
        Me.chkAdd1.AutoSize = True
        Me.chkAdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdd1.Location = New System.Drawing.Point(81, 70)
        Me.chkAdd1.Name = "chkAdd1"
        Me.chkAdd1.Size = New System.Drawing.Size(76, 16)
        Me.chkAdd1.TabIndex = 76
        Me.chkAdd1.Text = "Daily Double"
        Me.chkAdd1.UseVisualStyleBackColor = True
        '
        'chkAdd5
        '
        Me.chkAdd5.AutoSize = True
        Me.chkAdd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdd5.Location = New System.Drawing.Point(81, 361)
        Me.chkAdd5.Name = "chkAdd5"
        Me.chkAdd5.Size = New System.Drawing.Size(76, 16)
        Me.chkAdd5.TabIndex = 80
        Me.chkAdd5.Text = "Daily Double"
        Me.chkAdd5.UseVisualStyleBackColor = True
        '
        'chkAdd4
        '
        Me.chkAdd4.AutoSize = True
        Me.chkAdd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdd4.Location = New System.Drawing.Point(81, 288)
        Me.chkAdd4.Name = "chkAdd4"
        Me.chkAdd4.Size = New System.Drawing.Size(76, 16)
        Me.chkAdd4.TabIndex = 79
        Me.chkAdd4.Text = "Daily Double"
        Me.chkAdd4.UseVisualStyleBackColor = True
        '
        'chkAdd3
        '
        Me.chkAdd3.AutoSize = True
        Me.chkAdd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdd3.Location = New System.Drawing.Point(81, 216)
        Me.chkAdd3.Name = "chkAdd3"
        Me.chkAdd3.Size = New System.Drawing.Size(76, 16)
        Me.chkAdd3.TabIndex = 78
        Me.chkAdd3.Text = "Daily Double"
        Me.chkAdd3.UseVisualStyleBackColor = True
        '
        'chkAdd2
        '
        Me.chkAdd2.AutoSize = True
        Me.chkAdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdd2.Location = New System.Drawing.Point(81, 143)
        Me.chkAdd2.Name = "chkAdd2"
        Me.chkAdd2.Size = New System.Drawing.Size(76, 16)
        Me.chkAdd2.TabIndex = 77
        Me.chkAdd2.Text = "Daily Double"
        Me.chkAdd2.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.rtfBs5)
        Me.TabPage2.Controls.Add(Me.rtfBa5)
        Me.TabPage2.Controls.Add(Me.rtfBs4)
        Me.TabPage2.Controls.Add(Me.rtfBa4)
        Me.TabPage2.Controls.Add(Me.rtfBs3)
        Me.TabPage2.Controls.Add(Me.rtfBa3)
        Me.TabPage2.Controls.Add(Me.rtfBs2)
        Me.TabPage2.Controls.Add(Me.rtfBa2)
        Me.TabPage2.Controls.Add(Me.rtfBs1)
        Me.TabPage2.Controls.Add(Me.rtfBa1)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.txtBa5)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.txtBa4)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.txtBa3)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Controls.Add(Me.txtBa2)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.txtBa1)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtBs5)
        Me.TabPage2.Controls.Add(Me.txtBpoints5)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.txtBs4)
        Me.TabPage2.Controls.Add(Me.txtBpoints4)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtBs3)
        Me.TabPage2.Controls.Add(Me.txtBpoints3)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.txtBs2)
        Me.TabPage2.Controls.Add(Me.txtBpoints2)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.txtBs1)
        Me.TabPage2.Controls.Add(Me.txtBpoints1)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.txtBcat)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.chkBdd1)
        Me.TabPage2.Controls.Add(Me.chkBdd5)
        Me.TabPage2.Controls.Add(Me.chkBdd4)
        Me.TabPage2.Controls.Add(Me.chkBdd3)
        Me.TabPage2.Controls.Add(Me.chkBdd2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(758, 441)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Category 2  "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'rtfBs5
        '
        Me.rtfBs5.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfBs5.Location = New System.Drawing.Point(728, 363)
        Me.rtfBs5.Name = "rtfBs5"
        Me.rtfBs5.Size = New System.Drawing.Size(21, 48)
        Me.rtfBs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfBs5.TabIndex = 110
        Me.rtfBs5.TabStop = False
        '
        'rtfBa5
        '
        Me.rtfBa5.Image = My.Resources.Resources.edit_ico2
        Me.rtfBa5.Location = New System.Drawing.Point(728, 411)
        Me.rtfBa5.Name = "rtfBa5"
        Me.rtfBa5.Size = New System.Drawing.Size(21, 21)
        Me.rtfBa5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfBa5.TabIndex = 109
        Me.rtfBa5.TabStop = False
        '
        'rtfBs4
        '
        Me.rtfBs4.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfBs4.Location = New System.Drawing.Point(728, 290)
        Me.rtfBs4.Name = "rtfBs4"
        Me.rtfBs4.Size = New System.Drawing.Size(21, 48)
        Me.rtfBs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfBs4.TabIndex = 108
        Me.rtfBs4.TabStop = False
        '
        'rtfBa4
        '
        Me.rtfBa4.Image = My.Resources.Resources.edit_ico2
        Me.rtfBa4.Location = New System.Drawing.Point(728, 338)
        Me.rtfBa4.Name = "rtfBa4"
        Me.rtfBa4.Size = New System.Drawing.Size(21, 21)
        Me.rtfBa4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfBa4.TabIndex = 107
        Me.rtfBa4.TabStop = False
        '
        'rtfBs3
        '
        Me.rtfBs3.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfBs3.Location = New System.Drawing.Point(728, 217)
        Me.rtfBs3.Name = "rtfBs3"
        Me.rtfBs3.Size = New System.Drawing.Size(21, 48)
        Me.rtfBs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfBs3.TabIndex = 106
        Me.rtfBs3.TabStop = False
        '
        'rtfBa3
        '
        Me.rtfBa3.Image = My.Resources.Resources.edit_ico2
        Me.rtfBa3.Location = New System.Drawing.Point(728, 265)
        Me.rtfBa3.Name = "rtfBa3"
        Me.rtfBa3.Size = New System.Drawing.Size(21, 21)
        Me.rtfBa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfBa3.TabIndex = 105
        Me.rtfBa3.TabStop = False
        '
        'rtfBs2
        '
        Me.rtfBs2.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfBs2.Location = New System.Drawing.Point(728, 144)
        Me.rtfBs2.Name = "rtfBs2"
        Me.rtfBs2.Size = New System.Drawing.Size(21, 48)
        Me.rtfBs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfBs2.TabIndex = 104
        Me.rtfBs2.TabStop = False
        '
        'rtfBa2
        '
        Me.rtfBa2.Image = My.Resources.Resources.edit_ico2
        Me.rtfBa2.Location = New System.Drawing.Point(728, 192)
        Me.rtfBa2.Name = "rtfBa2"
        Me.rtfBa2.Size = New System.Drawing.Size(21, 21)
        Me.rtfBa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfBa2.TabIndex = 103
        Me.rtfBa2.TabStop = False
        '
        'rtfBs1
        '
        Me.rtfBs1.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfBs1.Location = New System.Drawing.Point(728, 71)
        Me.rtfBs1.Name = "rtfBs1"
        Me.rtfBs1.Size = New System.Drawing.Size(21, 48)
        Me.rtfBs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfBs1.TabIndex = 102
        Me.rtfBs1.TabStop = False
        '
        'rtfBa1
        '
        Me.rtfBa1.Image = My.Resources.Resources.edit_ico2
        Me.rtfBa1.Location = New System.Drawing.Point(728, 119)
        Me.rtfBa1.Name = "rtfBa1"
        Me.rtfBa1.Size = New System.Drawing.Size(21, 21)
        Me.rtfBa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfBa1.TabIndex = 101
        Me.rtfBa1.TabStop = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label76.Location = New System.Drawing.Point(182, 415)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 12)
        Me.Label76.TabIndex = 92
        Me.Label76.Text = "Answer >"
        '
        'txtBa5
        '
        Me.txtBa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBa5.Location = New System.Drawing.Point(233, 411)
        Me.txtBa5.Multiline = True
        Me.txtBa5.Name = "txtBa5"
        Me.txtBa5.Size = New System.Drawing.Size(496, 21)
        Me.txtBa5.TabIndex = 15
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label75.Location = New System.Drawing.Point(182, 342)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(45, 12)
        Me.Label75.TabIndex = 90
        Me.Label75.Text = "Answer >"
        '
        'txtBa4
        '
        Me.txtBa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBa4.Location = New System.Drawing.Point(233, 338)
        Me.txtBa4.Multiline = True
        Me.txtBa4.Name = "txtBa4"
        Me.txtBa4.Size = New System.Drawing.Size(496, 21)
        Me.txtBa4.TabIndex = 12
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label74.Location = New System.Drawing.Point(182, 269)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(45, 12)
        Me.Label74.TabIndex = 88
        Me.Label74.Text = "Answer >"
        '
        'txtBa3
        '
        Me.txtBa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBa3.Location = New System.Drawing.Point(233, 265)
        Me.txtBa3.Multiline = True
        Me.txtBa3.Name = "txtBa3"
        Me.txtBa3.Size = New System.Drawing.Size(496, 21)
        Me.txtBa3.TabIndex = 9
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label73.Location = New System.Drawing.Point(182, 196)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(45, 12)
        Me.Label73.TabIndex = 86
        Me.Label73.Text = "Answer >"
        '
        'txtBa2
        '
        Me.txtBa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBa2.Location = New System.Drawing.Point(233, 192)
        Me.txtBa2.Multiline = True
        Me.txtBa2.Name = "txtBa2"
        Me.txtBa2.Size = New System.Drawing.Size(496, 21)
        Me.txtBa2.TabIndex = 6
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label72.Location = New System.Drawing.Point(182, 123)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 12)
        Me.Label72.TabIndex = 84
        Me.Label72.Text = "Answer >"
        '
        'txtBa1
        '
        Me.txtBa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBa1.Location = New System.Drawing.Point(233, 119)
        Me.txtBa1.Multiline = True
        Me.txtBa1.Name = "txtBa1"
        Me.txtBa1.Size = New System.Drawing.Size(496, 21)
        Me.txtBa1.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(53, 398)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 12)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "^ Points        Statement >"
        '
        'txtBs5
        '
        Me.txtBs5.Location = New System.Drawing.Point(161, 363)
        Me.txtBs5.Multiline = True
        Me.txtBs5.Name = "txtBs5"
        Me.txtBs5.Size = New System.Drawing.Size(568, 48)
        Me.txtBs5.TabIndex = 14
        '
        'txtBpoints5
        '
        Me.txtBpoints5.Location = New System.Drawing.Point(55, 375)
        Me.txtBpoints5.Name = "txtBpoints5"
        Me.txtBpoints5.Size = New System.Drawing.Size(100, 22)
        Me.txtBpoints5.TabIndex = 13
        Me.txtBpoints5.Text = "1000"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(19, 371)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 30)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "5"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(53, 325)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 12)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "^ Points        Statement >"
        '
        'txtBs4
        '
        Me.txtBs4.Location = New System.Drawing.Point(161, 290)
        Me.txtBs4.Multiline = True
        Me.txtBs4.Name = "txtBs4"
        Me.txtBs4.Size = New System.Drawing.Size(568, 48)
        Me.txtBs4.TabIndex = 11
        '
        'txtBpoints4
        '
        Me.txtBpoints4.Location = New System.Drawing.Point(55, 302)
        Me.txtBpoints4.Name = "txtBpoints4"
        Me.txtBpoints4.Size = New System.Drawing.Size(100, 22)
        Me.txtBpoints4.TabIndex = 10
        Me.txtBpoints4.Text = "800"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 298)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 30)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(53, 253)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 12)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "^ Points        Statement >"
        '
        'txtBs3
        '
        Me.txtBs3.Location = New System.Drawing.Point(161, 217)
        Me.txtBs3.Multiline = True
        Me.txtBs3.Name = "txtBs3"
        Me.txtBs3.Size = New System.Drawing.Size(568, 48)
        Me.txtBs3.TabIndex = 8
        '
        'txtBpoints3
        '
        Me.txtBpoints3.Location = New System.Drawing.Point(55, 230)
        Me.txtBpoints3.Name = "txtBpoints3"
        Me.txtBpoints3.Size = New System.Drawing.Size(100, 22)
        Me.txtBpoints3.TabIndex = 7
        Me.txtBpoints3.Text = "600"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(19, 226)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 30)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(53, 180)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 12)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "^ Points        Statement >"
        '
        'txtBs2
        '
        Me.txtBs2.Location = New System.Drawing.Point(161, 144)
        Me.txtBs2.Multiline = True
        Me.txtBs2.Name = "txtBs2"
        Me.txtBs2.Size = New System.Drawing.Size(568, 48)
        Me.txtBs2.TabIndex = 5
        '
        'txtBpoints2
        '
        Me.txtBpoints2.Location = New System.Drawing.Point(55, 157)
        Me.txtBpoints2.Name = "txtBpoints2"
        Me.txtBpoints2.Size = New System.Drawing.Size(100, 22)
        Me.txtBpoints2.TabIndex = 4
        Me.txtBpoints2.Text = "400"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(19, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 30)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(53, 107)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 12)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "^ Points        Statement >"
        '
        'txtBs1
        '
        Me.txtBs1.Location = New System.Drawing.Point(161, 71)
        Me.txtBs1.Multiline = True
        Me.txtBs1.Name = "txtBs1"
        Me.txtBs1.Size = New System.Drawing.Size(568, 48)
        Me.txtBs1.TabIndex = 2
        '
        'txtBpoints1
        '
        Me.txtBpoints1.Location = New System.Drawing.Point(55, 84)
        Me.txtBpoints1.Name = "txtBpoints1"
        Me.txtBpoints1.Size = New System.Drawing.Size(100, 22)
        Me.txtBpoints1.TabIndex = 1
        Me.txtBpoints1.Text = "200"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(19, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 30)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBcat
        '
        Me.txtBcat.Location = New System.Drawing.Point(124, 29)
        Me.txtBcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBcat.Name = "txtBcat"
        Me.txtBcat.Size = New System.Drawing.Size(625, 22)
        Me.txtBcat.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 32)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 16)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "Category Title"
        '
        'chkBdd1
        '
        Me.chkBdd1.AutoSize = True
        Me.chkBdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBdd1.Location = New System.Drawing.Point(81, 70)
        Me.chkBdd1.Name = "chkBdd1"
        Me.chkBdd1.Size = New System.Drawing.Size(76, 16)
        Me.chkBdd1.TabIndex = 49
        Me.chkBdd1.Text = "Daily Double"
        Me.chkBdd1.UseVisualStyleBackColor = True
        '
        'chkBdd5
        '
        Me.chkBdd5.AutoSize = True
        Me.chkBdd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBdd5.Location = New System.Drawing.Point(81, 361)
        Me.chkBdd5.Name = "chkBdd5"
        Me.chkBdd5.Size = New System.Drawing.Size(76, 16)
        Me.chkBdd5.TabIndex = 53
        Me.chkBdd5.Text = "Daily Double"
        Me.chkBdd5.UseVisualStyleBackColor = True
        '
        'chkBdd4
        '
        Me.chkBdd4.AutoSize = True
        Me.chkBdd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBdd4.Location = New System.Drawing.Point(81, 288)
        Me.chkBdd4.Name = "chkBdd4"
        Me.chkBdd4.Size = New System.Drawing.Size(76, 16)
        Me.chkBdd4.TabIndex = 52
        Me.chkBdd4.Text = "Daily Double"
        Me.chkBdd4.UseVisualStyleBackColor = True
        '
        'chkBdd3
        '
        Me.chkBdd3.AutoSize = True
        Me.chkBdd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBdd3.Location = New System.Drawing.Point(81, 216)
        Me.chkBdd3.Name = "chkBdd3"
        Me.chkBdd3.Size = New System.Drawing.Size(76, 16)
        Me.chkBdd3.TabIndex = 51
        Me.chkBdd3.Text = "Daily Double"
        Me.chkBdd3.UseVisualStyleBackColor = True
        '
        'chkBdd2
        '
        Me.chkBdd2.AutoSize = True
        Me.chkBdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBdd2.Location = New System.Drawing.Point(81, 143)
        Me.chkBdd2.Name = "chkBdd2"
        Me.chkBdd2.Size = New System.Drawing.Size(76, 16)
        Me.chkBdd2.TabIndex = 50
        Me.chkBdd2.Text = "Daily Double"
        Me.chkBdd2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.rtfCs5)
        Me.TabPage3.Controls.Add(Me.rtfCa5)
        Me.TabPage3.Controls.Add(Me.rtfCs4)
        Me.TabPage3.Controls.Add(Me.rtfCa4)
        Me.TabPage3.Controls.Add(Me.rtfCs3)
        Me.TabPage3.Controls.Add(Me.rtfCa3)
        Me.TabPage3.Controls.Add(Me.rtfCs2)
        Me.TabPage3.Controls.Add(Me.rtfCa2)
        Me.TabPage3.Controls.Add(Me.rtfCs1)
        Me.TabPage3.Controls.Add(Me.rtfCa1)
        Me.TabPage3.Controls.Add(Me.Label81)
        Me.TabPage3.Controls.Add(Me.txtCa5)
        Me.TabPage3.Controls.Add(Me.Label80)
        Me.TabPage3.Controls.Add(Me.txtCa4)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.txtCa3)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.txtCa2)
        Me.TabPage3.Controls.Add(Me.Label77)
        Me.TabPage3.Controls.Add(Me.txtCa1)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.txtCs5)
        Me.TabPage3.Controls.Add(Me.txtCpoints5)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.txtCs4)
        Me.TabPage3.Controls.Add(Me.txtCpoints4)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.txtCs3)
        Me.TabPage3.Controls.Add(Me.txtCpoints3)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.txtCs2)
        Me.TabPage3.Controls.Add(Me.txtCpoints2)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.txtCs1)
        Me.TabPage3.Controls.Add(Me.txtCpoints1)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.txtCcat)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.chkCdd1)
        Me.TabPage3.Controls.Add(Me.chkCdd5)
        Me.TabPage3.Controls.Add(Me.chkCdd4)
        Me.TabPage3.Controls.Add(Me.chkCdd3)
        Me.TabPage3.Controls.Add(Me.chkCdd2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(758, 441)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "  Category 3  "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'rtfCs5
        '
        Me.rtfCs5.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfCs5.Location = New System.Drawing.Point(728, 363)
        Me.rtfCs5.Name = "rtfCs5"
        Me.rtfCs5.Size = New System.Drawing.Size(21, 48)
        Me.rtfCs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfCs5.TabIndex = 110
        Me.rtfCs5.TabStop = False
        '
        'rtfCa5
        '
        Me.rtfCa5.Image = My.Resources.Resources.edit_ico2
        Me.rtfCa5.Location = New System.Drawing.Point(728, 411)
        Me.rtfCa5.Name = "rtfCa5"
        Me.rtfCa5.Size = New System.Drawing.Size(21, 21)
        Me.rtfCa5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfCa5.TabIndex = 109
        Me.rtfCa5.TabStop = False
        '
        'rtfCs4
        '
        Me.rtfCs4.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfCs4.Location = New System.Drawing.Point(728, 290)
        Me.rtfCs4.Name = "rtfCs4"
        Me.rtfCs4.Size = New System.Drawing.Size(21, 48)
        Me.rtfCs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfCs4.TabIndex = 108
        Me.rtfCs4.TabStop = False
        '
        'rtfCa4
        '
        Me.rtfCa4.Image = My.Resources.Resources.edit_ico2
        Me.rtfCa4.Location = New System.Drawing.Point(728, 338)
        Me.rtfCa4.Name = "rtfCa4"
        Me.rtfCa4.Size = New System.Drawing.Size(21, 21)
        Me.rtfCa4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfCa4.TabIndex = 107
        Me.rtfCa4.TabStop = False
        '
        'rtfCs3
        '
        Me.rtfCs3.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfCs3.Location = New System.Drawing.Point(728, 217)
        Me.rtfCs3.Name = "rtfCs3"
        Me.rtfCs3.Size = New System.Drawing.Size(21, 48)
        Me.rtfCs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfCs3.TabIndex = 106
        Me.rtfCs3.TabStop = False
        '
        'rtfCa3
        '
        Me.rtfCa3.Image = My.Resources.Resources.edit_ico2
        Me.rtfCa3.Location = New System.Drawing.Point(728, 265)
        Me.rtfCa3.Name = "rtfCa3"
        Me.rtfCa3.Size = New System.Drawing.Size(21, 21)
        Me.rtfCa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfCa3.TabIndex = 105
        Me.rtfCa3.TabStop = False
        '
        'rtfCs2
        '
        Me.rtfCs2.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfCs2.Location = New System.Drawing.Point(728, 144)
        Me.rtfCs2.Name = "rtfCs2"
        Me.rtfCs2.Size = New System.Drawing.Size(21, 48)
        Me.rtfCs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfCs2.TabIndex = 104
        Me.rtfCs2.TabStop = False
        '
        'rtfCa2
        '
        Me.rtfCa2.Image = My.Resources.Resources.edit_ico2
        Me.rtfCa2.Location = New System.Drawing.Point(728, 192)
        Me.rtfCa2.Name = "rtfCa2"
        Me.rtfCa2.Size = New System.Drawing.Size(21, 21)
        Me.rtfCa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfCa2.TabIndex = 103
        Me.rtfCa2.TabStop = False
        '
        'rtfCs1
        '
        Me.rtfCs1.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfCs1.Location = New System.Drawing.Point(728, 71)
        Me.rtfCs1.Name = "rtfCs1"
        Me.rtfCs1.Size = New System.Drawing.Size(21, 48)
        Me.rtfCs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfCs1.TabIndex = 102
        Me.rtfCs1.TabStop = False
        '
        'rtfCa1
        '
        Me.rtfCa1.Image = My.Resources.Resources.edit_ico2
        Me.rtfCa1.Location = New System.Drawing.Point(728, 119)
        Me.rtfCa1.Name = "rtfCa1"
        Me.rtfCa1.Size = New System.Drawing.Size(21, 21)
        Me.rtfCa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfCa1.TabIndex = 101
        Me.rtfCa1.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label81.Location = New System.Drawing.Point(182, 415)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 12)
        Me.Label81.TabIndex = 92
        Me.Label81.Text = "Answer >"
        '
        'txtCa5
        '
        Me.txtCa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCa5.Location = New System.Drawing.Point(233, 411)
        Me.txtCa5.Multiline = True
        Me.txtCa5.Name = "txtCa5"
        Me.txtCa5.Size = New System.Drawing.Size(496, 21)
        Me.txtCa5.TabIndex = 15
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label80.Location = New System.Drawing.Point(182, 342)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 12)
        Me.Label80.TabIndex = 90
        Me.Label80.Text = "Answer >"
        '
        'txtCa4
        '
        Me.txtCa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCa4.Location = New System.Drawing.Point(233, 338)
        Me.txtCa4.Multiline = True
        Me.txtCa4.Name = "txtCa4"
        Me.txtCa4.Size = New System.Drawing.Size(496, 21)
        Me.txtCa4.TabIndex = 12
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label79.Location = New System.Drawing.Point(182, 269)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 12)
        Me.Label79.TabIndex = 88
        Me.Label79.Text = "Answer >"
        '
        'txtCa3
        '
        Me.txtCa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCa3.Location = New System.Drawing.Point(233, 265)
        Me.txtCa3.Multiline = True
        Me.txtCa3.Name = "txtCa3"
        Me.txtCa3.Size = New System.Drawing.Size(496, 21)
        Me.txtCa3.TabIndex = 9
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label78.Location = New System.Drawing.Point(182, 196)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 12)
        Me.Label78.TabIndex = 86
        Me.Label78.Text = "Answer >"
        '
        'txtCa2
        '
        Me.txtCa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCa2.Location = New System.Drawing.Point(233, 192)
        Me.txtCa2.Multiline = True
        Me.txtCa2.Name = "txtCa2"
        Me.txtCa2.Size = New System.Drawing.Size(496, 21)
        Me.txtCa2.TabIndex = 6
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label77.Location = New System.Drawing.Point(182, 123)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 12)
        Me.Label77.TabIndex = 84
        Me.Label77.Text = "Answer >"
        '
        'txtCa1
        '
        Me.txtCa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCa1.Location = New System.Drawing.Point(233, 119)
        Me.txtCa1.Multiline = True
        Me.txtCa1.Name = "txtCa1"
        Me.txtCa1.Size = New System.Drawing.Size(496, 21)
        Me.txtCa1.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(53, 398)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "^ Points        Statement >"
        '
        'txtCs5
        '
        Me.txtCs5.Location = New System.Drawing.Point(161, 363)
        Me.txtCs5.Multiline = True
        Me.txtCs5.Name = "txtCs5"
        Me.txtCs5.Size = New System.Drawing.Size(568, 48)
        Me.txtCs5.TabIndex = 14
        '
        'txtCpoints5
        '
        Me.txtCpoints5.Location = New System.Drawing.Point(55, 375)
        Me.txtCpoints5.Name = "txtCpoints5"
        Me.txtCpoints5.Size = New System.Drawing.Size(100, 22)
        Me.txtCpoints5.TabIndex = 13
        Me.txtCpoints5.Text = "1000"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 371)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 30)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "5"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 325)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 12)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "^ Points        Statement >"
        '
        'txtCs4
        '
        Me.txtCs4.Location = New System.Drawing.Point(161, 290)
        Me.txtCs4.Multiline = True
        Me.txtCs4.Name = "txtCs4"
        Me.txtCs4.Size = New System.Drawing.Size(568, 48)
        Me.txtCs4.TabIndex = 11
        '
        'txtCpoints4
        '
        Me.txtCpoints4.Location = New System.Drawing.Point(55, 302)
        Me.txtCpoints4.Name = "txtCpoints4"
        Me.txtCpoints4.Size = New System.Drawing.Size(100, 22)
        Me.txtCpoints4.TabIndex = 10
        Me.txtCpoints4.Text = "800"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 298)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 30)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(53, 253)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "^ Points        Statement >"
        '
        'txtCs3
        '
        Me.txtCs3.Location = New System.Drawing.Point(161, 217)
        Me.txtCs3.Multiline = True
        Me.txtCs3.Name = "txtCs3"
        Me.txtCs3.Size = New System.Drawing.Size(568, 48)
        Me.txtCs3.TabIndex = 8
        '
        'txtCpoints3
        '
        Me.txtCpoints3.Location = New System.Drawing.Point(55, 230)
        Me.txtCpoints3.Name = "txtCpoints3"
        Me.txtCpoints3.Size = New System.Drawing.Size(100, 22)
        Me.txtCpoints3.TabIndex = 7
        Me.txtCpoints3.Text = "600"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 30)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(53, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "^ Points        Statement >"
        '
        'txtCs2
        '
        Me.txtCs2.Location = New System.Drawing.Point(161, 144)
        Me.txtCs2.Multiline = True
        Me.txtCs2.Name = "txtCs2"
        Me.txtCs2.Size = New System.Drawing.Size(568, 48)
        Me.txtCs2.TabIndex = 5
        '
        'txtCpoints2
        '
        Me.txtCpoints2.Location = New System.Drawing.Point(55, 157)
        Me.txtCpoints2.Name = "txtCpoints2"
        Me.txtCpoints2.Size = New System.Drawing.Size(100, 22)
        Me.txtCpoints2.TabIndex = 4
        Me.txtCpoints2.Text = "400"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 30)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(53, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "^ Points        Statement >"
        '
        'txtCs1
        '
        Me.txtCs1.Location = New System.Drawing.Point(161, 71)
        Me.txtCs1.Multiline = True
        Me.txtCs1.Name = "txtCs1"
        Me.txtCs1.Size = New System.Drawing.Size(568, 48)
        Me.txtCs1.TabIndex = 2
        '
        'txtCpoints1
        '
        Me.txtCpoints1.Location = New System.Drawing.Point(55, 84)
        Me.txtCpoints1.Name = "txtCpoints1"
        Me.txtCpoints1.Size = New System.Drawing.Size(100, 22)
        Me.txtCpoints1.TabIndex = 1
        Me.txtCpoints1.Text = "200"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCcat
        '
        Me.txtCcat.Location = New System.Drawing.Point(124, 29)
        Me.txtCcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCcat.Name = "txtCcat"
        Me.txtCcat.Size = New System.Drawing.Size(625, 22)
        Me.txtCcat.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Category Title"
        '
        'chkCdd1
        '
        Me.chkCdd1.AutoSize = True
        Me.chkCdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCdd1.Location = New System.Drawing.Point(81, 70)
        Me.chkCdd1.Name = "chkCdd1"
        Me.chkCdd1.Size = New System.Drawing.Size(76, 16)
        Me.chkCdd1.TabIndex = 22
        Me.chkCdd1.Text = "Daily Double"
        Me.chkCdd1.UseVisualStyleBackColor = True
        '
        'chkCdd5
        '
        Me.chkCdd5.AutoSize = True
        Me.chkCdd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCdd5.Location = New System.Drawing.Point(81, 361)
        Me.chkCdd5.Name = "chkCdd5"
        Me.chkCdd5.Size = New System.Drawing.Size(76, 16)
        Me.chkCdd5.TabIndex = 26
        Me.chkCdd5.Text = "Daily Double"
        Me.chkCdd5.UseVisualStyleBackColor = True
        '
        'chkCdd4
        '
        Me.chkCdd4.AutoSize = True
        Me.chkCdd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCdd4.Location = New System.Drawing.Point(81, 288)
        Me.chkCdd4.Name = "chkCdd4"
        Me.chkCdd4.Size = New System.Drawing.Size(76, 16)
        Me.chkCdd4.TabIndex = 25
        Me.chkCdd4.Text = "Daily Double"
        Me.chkCdd4.UseVisualStyleBackColor = True
        '
        'chkCdd3
        '
        Me.chkCdd3.AutoSize = True
        Me.chkCdd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCdd3.Location = New System.Drawing.Point(81, 216)
        Me.chkCdd3.Name = "chkCdd3"
        Me.chkCdd3.Size = New System.Drawing.Size(76, 16)
        Me.chkCdd3.TabIndex = 24
        Me.chkCdd3.Text = "Daily Double"
        Me.chkCdd3.UseVisualStyleBackColor = True
        '
        'chkCdd2
        '
        Me.chkCdd2.AutoSize = True
        Me.chkCdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCdd2.Location = New System.Drawing.Point(81, 143)
        Me.chkCdd2.Name = "chkCdd2"
        Me.chkCdd2.Size = New System.Drawing.Size(76, 16)
        Me.chkCdd2.TabIndex = 23
        Me.chkCdd2.Text = "Daily Double"
        Me.chkCdd2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.rtfDs5)
        Me.TabPage4.Controls.Add(Me.rtfDa5)
        Me.TabPage4.Controls.Add(Me.rtfDs4)
        Me.TabPage4.Controls.Add(Me.rtfDa4)
        Me.TabPage4.Controls.Add(Me.rtfDs3)
        Me.TabPage4.Controls.Add(Me.rtfDa3)
        Me.TabPage4.Controls.Add(Me.rtfDs2)
        Me.TabPage4.Controls.Add(Me.rtfDa2)
        Me.TabPage4.Controls.Add(Me.rtfDs1)
        Me.TabPage4.Controls.Add(Me.rtfDa1)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.txtDa5)
        Me.TabPage4.Controls.Add(Me.Label85)
        Me.TabPage4.Controls.Add(Me.txtDa4)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.txtDa3)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.txtDa2)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.txtDa1)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.txtDs5)
        Me.TabPage4.Controls.Add(Me.txtDpoints5)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.txtDs4)
        Me.TabPage4.Controls.Add(Me.txtDpoints4)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.txtDs3)
        Me.TabPage4.Controls.Add(Me.txtDpoints3)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.txtDs2)
        Me.TabPage4.Controls.Add(Me.txtDpoints2)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.txtDs1)
        Me.TabPage4.Controls.Add(Me.txtDpoints1)
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.txtDcat)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.chkDdd1)
        Me.TabPage4.Controls.Add(Me.chkDdd5)
        Me.TabPage4.Controls.Add(Me.chkDdd4)
        Me.TabPage4.Controls.Add(Me.chkDdd3)
        Me.TabPage4.Controls.Add(Me.chkDdd2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(758, 441)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "  Category 4  "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'rtfDs5
        '
        Me.rtfDs5.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfDs5.Location = New System.Drawing.Point(728, 363)
        Me.rtfDs5.Name = "rtfDs5"
        Me.rtfDs5.Size = New System.Drawing.Size(21, 48)
        Me.rtfDs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfDs5.TabIndex = 110
        Me.rtfDs5.TabStop = False
        '
        'rtfDa5
        '
        Me.rtfDa5.Image = My.Resources.Resources.edit_ico2
        Me.rtfDa5.Location = New System.Drawing.Point(728, 411)
        Me.rtfDa5.Name = "rtfDa5"
        Me.rtfDa5.Size = New System.Drawing.Size(21, 21)
        Me.rtfDa5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfDa5.TabIndex = 109
        Me.rtfDa5.TabStop = False
        '
        'rtfDs4
        '
        Me.rtfDs4.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfDs4.Location = New System.Drawing.Point(728, 290)
        Me.rtfDs4.Name = "rtfDs4"
        Me.rtfDs4.Size = New System.Drawing.Size(21, 48)
        Me.rtfDs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfDs4.TabIndex = 108
        Me.rtfDs4.TabStop = False
        '
        'rtfDa4
        '
        Me.rtfDa4.Image = My.Resources.Resources.edit_ico2
        Me.rtfDa4.Location = New System.Drawing.Point(728, 338)
        Me.rtfDa4.Name = "rtfDa4"
        Me.rtfDa4.Size = New System.Drawing.Size(21, 21)
        Me.rtfDa4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfDa4.TabIndex = 107
        Me.rtfDa4.TabStop = False
        '
        'rtfDs3
        '
        Me.rtfDs3.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfDs3.Location = New System.Drawing.Point(728, 217)
        Me.rtfDs3.Name = "rtfDs3"
        Me.rtfDs3.Size = New System.Drawing.Size(21, 48)
        Me.rtfDs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfDs3.TabIndex = 106
        Me.rtfDs3.TabStop = False
        '
        'rtfDa3
        '
        Me.rtfDa3.Image = My.Resources.Resources.edit_ico2
        Me.rtfDa3.Location = New System.Drawing.Point(728, 265)
        Me.rtfDa3.Name = "rtfDa3"
        Me.rtfDa3.Size = New System.Drawing.Size(21, 21)
        Me.rtfDa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfDa3.TabIndex = 105
        Me.rtfDa3.TabStop = False
        '
        'rtfDs2
        '
        Me.rtfDs2.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfDs2.Location = New System.Drawing.Point(728, 144)
        Me.rtfDs2.Name = "rtfDs2"
        Me.rtfDs2.Size = New System.Drawing.Size(21, 48)
        Me.rtfDs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfDs2.TabIndex = 104
        Me.rtfDs2.TabStop = False
        '
        'rtfDa2
        '
        Me.rtfDa2.Image = My.Resources.Resources.edit_ico2
        Me.rtfDa2.Location = New System.Drawing.Point(728, 192)
        Me.rtfDa2.Name = "rtfDa2"
        Me.rtfDa2.Size = New System.Drawing.Size(21, 21)
        Me.rtfDa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfDa2.TabIndex = 103
        Me.rtfDa2.TabStop = False
        '
        'rtfDs1
        '
        Me.rtfDs1.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfDs1.Location = New System.Drawing.Point(728, 71)
        Me.rtfDs1.Name = "rtfDs1"
        Me.rtfDs1.Size = New System.Drawing.Size(21, 48)
        Me.rtfDs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfDs1.TabIndex = 102
        Me.rtfDs1.TabStop = False
        '
        'rtfDa1
        '
        Me.rtfDa1.Image = My.Resources.Resources.edit_ico2
        Me.rtfDa1.Location = New System.Drawing.Point(728, 119)
        Me.rtfDa1.Name = "rtfDa1"
        Me.rtfDa1.Size = New System.Drawing.Size(21, 21)
        Me.rtfDa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfDa1.TabIndex = 101
        Me.rtfDa1.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label86.Location = New System.Drawing.Point(182, 415)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 12)
        Me.Label86.TabIndex = 92
        Me.Label86.Text = "Answer >"
        '
        'txtDa5
        '
        Me.txtDa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDa5.Location = New System.Drawing.Point(233, 411)
        Me.txtDa5.Multiline = True
        Me.txtDa5.Name = "txtDa5"
        Me.txtDa5.Size = New System.Drawing.Size(496, 21)
        Me.txtDa5.TabIndex = 15
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label85.Location = New System.Drawing.Point(182, 342)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 12)
        Me.Label85.TabIndex = 90
        Me.Label85.Text = "Answer >"
        '
        'txtDa4
        '
        Me.txtDa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDa4.Location = New System.Drawing.Point(233, 338)
        Me.txtDa4.Multiline = True
        Me.txtDa4.Name = "txtDa4"
        Me.txtDa4.Size = New System.Drawing.Size(496, 21)
        Me.txtDa4.TabIndex = 12
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label84.Location = New System.Drawing.Point(182, 269)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(45, 12)
        Me.Label84.TabIndex = 88
        Me.Label84.Text = "Answer >"
        '
        'txtDa3
        '
        Me.txtDa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDa3.Location = New System.Drawing.Point(233, 265)
        Me.txtDa3.Multiline = True
        Me.txtDa3.Name = "txtDa3"
        Me.txtDa3.Size = New System.Drawing.Size(496, 21)
        Me.txtDa3.TabIndex = 9
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label83.Location = New System.Drawing.Point(182, 196)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(45, 12)
        Me.Label83.TabIndex = 86
        Me.Label83.Text = "Answer >"
        '
        'txtDa2
        '
        Me.txtDa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDa2.Location = New System.Drawing.Point(233, 192)
        Me.txtDa2.Multiline = True
        Me.txtDa2.Name = "txtDa2"
        Me.txtDa2.Size = New System.Drawing.Size(496, 21)
        Me.txtDa2.TabIndex = 6
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label82.Location = New System.Drawing.Point(182, 123)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(45, 12)
        Me.Label82.TabIndex = 84
        Me.Label82.Text = "Answer >"
        '
        'txtDa1
        '
        Me.txtDa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDa1.Location = New System.Drawing.Point(233, 119)
        Me.txtDa1.Multiline = True
        Me.txtDa1.Name = "txtDa1"
        Me.txtDa1.Size = New System.Drawing.Size(496, 21)
        Me.txtDa1.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(53, 398)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 12)
        Me.Label34.TabIndex = 75
        Me.Label34.Text = "^ Points        Statement >"
        '
        'txtDs5
        '
        Me.txtDs5.Location = New System.Drawing.Point(161, 363)
        Me.txtDs5.Multiline = True
        Me.txtDs5.Name = "txtDs5"
        Me.txtDs5.Size = New System.Drawing.Size(568, 48)
        Me.txtDs5.TabIndex = 14
        '
        'txtDpoints5
        '
        Me.txtDpoints5.Location = New System.Drawing.Point(55, 375)
        Me.txtDpoints5.Name = "txtDpoints5"
        Me.txtDpoints5.Size = New System.Drawing.Size(100, 22)
        Me.txtDpoints5.TabIndex = 13
        Me.txtDpoints5.Text = "1000"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(19, 371)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 30)
        Me.Label35.TabIndex = 72
        Me.Label35.Text = "5"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(53, 325)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 12)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "^ Points        Statement >"
        '
        'txtDs4
        '
        Me.txtDs4.Location = New System.Drawing.Point(161, 290)
        Me.txtDs4.Multiline = True
        Me.txtDs4.Name = "txtDs4"
        Me.txtDs4.Size = New System.Drawing.Size(568, 48)
        Me.txtDs4.TabIndex = 11
        '
        'txtDpoints4
        '
        Me.txtDpoints4.Location = New System.Drawing.Point(55, 302)
        Me.txtDpoints4.Name = "txtDpoints4"
        Me.txtDpoints4.Size = New System.Drawing.Size(100, 22)
        Me.txtDpoints4.TabIndex = 10
        Me.txtDpoints4.Text = "800"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(19, 298)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 30)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "4"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(53, 253)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 12)
        Me.Label38.TabIndex = 67
        Me.Label38.Text = "^ Points        Statement >"
        '
        'txtDs3
        '
        Me.txtDs3.Location = New System.Drawing.Point(161, 217)
        Me.txtDs3.Multiline = True
        Me.txtDs3.Name = "txtDs3"
        Me.txtDs3.Size = New System.Drawing.Size(568, 48)
        Me.txtDs3.TabIndex = 8
        '
        'txtDpoints3
        '
        Me.txtDpoints3.Location = New System.Drawing.Point(55, 230)
        Me.txtDpoints3.Name = "txtDpoints3"
        Me.txtDpoints3.Size = New System.Drawing.Size(100, 22)
        Me.txtDpoints3.TabIndex = 7
        Me.txtDpoints3.Text = "600"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(19, 226)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 30)
        Me.Label39.TabIndex = 64
        Me.Label39.Text = "3"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(53, 180)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 12)
        Me.Label40.TabIndex = 63
        Me.Label40.Text = "^ Points        Statement >"
        '
        'txtDs2
        '
        Me.txtDs2.Location = New System.Drawing.Point(161, 144)
        Me.txtDs2.Multiline = True
        Me.txtDs2.Name = "txtDs2"
        Me.txtDs2.Size = New System.Drawing.Size(568, 48)
        Me.txtDs2.TabIndex = 5
        '
        'txtDpoints2
        '
        Me.txtDpoints2.Location = New System.Drawing.Point(55, 157)
        Me.txtDpoints2.Name = "txtDpoints2"
        Me.txtDpoints2.Size = New System.Drawing.Size(100, 22)
        Me.txtDpoints2.TabIndex = 4
        Me.txtDpoints2.Text = "400"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(19, 153)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(30, 30)
        Me.Label41.TabIndex = 60
        Me.Label41.Text = "2"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(53, 107)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 12)
        Me.Label42.TabIndex = 59
        Me.Label42.Text = "^ Points        Statement >"
        '
        'txtDs1
        '
        Me.txtDs1.Location = New System.Drawing.Point(161, 71)
        Me.txtDs1.Multiline = True
        Me.txtDs1.Name = "txtDs1"
        Me.txtDs1.Size = New System.Drawing.Size(568, 48)
        Me.txtDs1.TabIndex = 2
        '
        'txtDpoints1
        '
        Me.txtDpoints1.Location = New System.Drawing.Point(55, 84)
        Me.txtDpoints1.Name = "txtDpoints1"
        Me.txtDpoints1.Size = New System.Drawing.Size(100, 22)
        Me.txtDpoints1.TabIndex = 1
        Me.txtDpoints1.Text = "200"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(19, 80)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 30)
        Me.Label43.TabIndex = 56
        Me.Label43.Text = "1"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDcat
        '
        Me.txtDcat.Location = New System.Drawing.Point(124, 29)
        Me.txtDcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDcat.Name = "txtDcat"
        Me.txtDcat.Size = New System.Drawing.Size(625, 22)
        Me.txtDcat.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 32)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(106, 16)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Category Title"
        '
        'chkDdd1
        '
        Me.chkDdd1.AutoSize = True
        Me.chkDdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDdd1.Location = New System.Drawing.Point(81, 70)
        Me.chkDdd1.Name = "chkDdd1"
        Me.chkDdd1.Size = New System.Drawing.Size(76, 16)
        Me.chkDdd1.TabIndex = 76
        Me.chkDdd1.Text = "Daily Double"
        Me.chkDdd1.UseVisualStyleBackColor = True
        '
        'chkDdd5
        '
        Me.chkDdd5.AutoSize = True
        Me.chkDdd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDdd5.Location = New System.Drawing.Point(81, 361)
        Me.chkDdd5.Name = "chkDdd5"
        Me.chkDdd5.Size = New System.Drawing.Size(76, 16)
        Me.chkDdd5.TabIndex = 80
        Me.chkDdd5.Text = "Daily Double"
        Me.chkDdd5.UseVisualStyleBackColor = True
        '
        'chkDdd4
        '
        Me.chkDdd4.AutoSize = True
        Me.chkDdd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDdd4.Location = New System.Drawing.Point(81, 288)
        Me.chkDdd4.Name = "chkDdd4"
        Me.chkDdd4.Size = New System.Drawing.Size(76, 16)
        Me.chkDdd4.TabIndex = 79
        Me.chkDdd4.Text = "Daily Double"
        Me.chkDdd4.UseVisualStyleBackColor = True
        '
        'chkDdd3
        '
        Me.chkDdd3.AutoSize = True
        Me.chkDdd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDdd3.Location = New System.Drawing.Point(81, 216)
        Me.chkDdd3.Name = "chkDdd3"
        Me.chkDdd3.Size = New System.Drawing.Size(76, 16)
        Me.chkDdd3.TabIndex = 78
        Me.chkDdd3.Text = "Daily Double"
        Me.chkDdd3.UseVisualStyleBackColor = True
        '
        'chkDdd2
        '
        Me.chkDdd2.AutoSize = True
        Me.chkDdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDdd2.Location = New System.Drawing.Point(81, 143)
        Me.chkDdd2.Name = "chkDdd2"
        Me.chkDdd2.Size = New System.Drawing.Size(76, 16)
        Me.chkDdd2.TabIndex = 77
        Me.chkDdd2.Text = "Daily Double"
        Me.chkDdd2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.rtfEs5)
        Me.TabPage5.Controls.Add(Me.rtfEa5)
        Me.TabPage5.Controls.Add(Me.rtfEs4)
        Me.TabPage5.Controls.Add(Me.rtfEa4)
        Me.TabPage5.Controls.Add(Me.rtfEs3)
        Me.TabPage5.Controls.Add(Me.rtfEa3)
        Me.TabPage5.Controls.Add(Me.rtfEs2)
        Me.TabPage5.Controls.Add(Me.rtfEa2)
        Me.TabPage5.Controls.Add(Me.rtfEs1)
        Me.TabPage5.Controls.Add(Me.rtfEa1)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.txtEa5)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.txtEa4)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.txtEa3)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.txtEa2)
        Me.TabPage5.Controls.Add(Me.Label87)
        Me.TabPage5.Controls.Add(Me.txtEa1)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.txtEs5)
        Me.TabPage5.Controls.Add(Me.txtEpoints5)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.txtEs4)
        Me.TabPage5.Controls.Add(Me.txtEpoints4)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.txtEs3)
        Me.TabPage5.Controls.Add(Me.txtEpoints3)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.txtEs2)
        Me.TabPage5.Controls.Add(Me.txtEpoints2)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.txtEs1)
        Me.TabPage5.Controls.Add(Me.txtEpoints1)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.txtEcat)
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Controls.Add(Me.chkEdd1)
        Me.TabPage5.Controls.Add(Me.chkEdd5)
        Me.TabPage5.Controls.Add(Me.chkEdd4)
        Me.TabPage5.Controls.Add(Me.chkEdd3)
        Me.TabPage5.Controls.Add(Me.chkEdd2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(758, 441)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "  Category 5  "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'rtfEs5
        '
        Me.rtfEs5.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfEs5.Location = New System.Drawing.Point(728, 363)
        Me.rtfEs5.Name = "rtfEs5"
        Me.rtfEs5.Size = New System.Drawing.Size(21, 48)
        Me.rtfEs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfEs5.TabIndex = 110
        Me.rtfEs5.TabStop = False
        '
        'rtfEa5
        '
        Me.rtfEa5.Image = My.Resources.Resources.edit_ico2
        Me.rtfEa5.Location = New System.Drawing.Point(728, 411)
        Me.rtfEa5.Name = "rtfEa5"
        Me.rtfEa5.Size = New System.Drawing.Size(21, 21)
        Me.rtfEa5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfEa5.TabIndex = 109
        Me.rtfEa5.TabStop = False
        '
        'rtfEs4
        '
        Me.rtfEs4.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfEs4.Location = New System.Drawing.Point(728, 290)
        Me.rtfEs4.Name = "rtfEs4"
        Me.rtfEs4.Size = New System.Drawing.Size(21, 48)
        Me.rtfEs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfEs4.TabIndex = 108
        Me.rtfEs4.TabStop = False
        '
        'rtfEa4
        '
        Me.rtfEa4.Image = My.Resources.Resources.edit_ico2
        Me.rtfEa4.Location = New System.Drawing.Point(728, 338)
        Me.rtfEa4.Name = "rtfEa4"
        Me.rtfEa4.Size = New System.Drawing.Size(21, 21)
        Me.rtfEa4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfEa4.TabIndex = 107
        Me.rtfEa4.TabStop = False
        '
        'rtfEs3
        '
        Me.rtfEs3.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfEs3.Location = New System.Drawing.Point(728, 217)
        Me.rtfEs3.Name = "rtfEs3"
        Me.rtfEs3.Size = New System.Drawing.Size(21, 48)
        Me.rtfEs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfEs3.TabIndex = 106
        Me.rtfEs3.TabStop = False
        '
        'rtfEa3
        '
        Me.rtfEa3.Image = My.Resources.Resources.edit_ico2
        Me.rtfEa3.Location = New System.Drawing.Point(728, 265)
        Me.rtfEa3.Name = "rtfEa3"
        Me.rtfEa3.Size = New System.Drawing.Size(21, 21)
        Me.rtfEa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfEa3.TabIndex = 105
        Me.rtfEa3.TabStop = False
        '
        'rtfEs2
        '
        Me.rtfEs2.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfEs2.Location = New System.Drawing.Point(728, 144)
        Me.rtfEs2.Name = "rtfEs2"
        Me.rtfEs2.Size = New System.Drawing.Size(21, 48)
        Me.rtfEs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfEs2.TabIndex = 104
        Me.rtfEs2.TabStop = False
        '
        'rtfEa2
        '
        Me.rtfEa2.Image = My.Resources.Resources.edit_ico2
        Me.rtfEa2.Location = New System.Drawing.Point(728, 192)
        Me.rtfEa2.Name = "rtfEa2"
        Me.rtfEa2.Size = New System.Drawing.Size(21, 21)
        Me.rtfEa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfEa2.TabIndex = 103
        Me.rtfEa2.TabStop = False
        '
        'rtfEs1
        '
        Me.rtfEs1.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfEs1.Location = New System.Drawing.Point(728, 71)
        Me.rtfEs1.Name = "rtfEs1"
        Me.rtfEs1.Size = New System.Drawing.Size(21, 48)
        Me.rtfEs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfEs1.TabIndex = 102
        Me.rtfEs1.TabStop = False
        '
        'rtfEa1
        '
        Me.rtfEa1.Image = My.Resources.Resources.edit_ico2
        Me.rtfEa1.Location = New System.Drawing.Point(728, 119)
        Me.rtfEa1.Name = "rtfEa1"
        Me.rtfEa1.Size = New System.Drawing.Size(21, 21)
        Me.rtfEa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfEa1.TabIndex = 101
        Me.rtfEa1.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label91.Location = New System.Drawing.Point(182, 415)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 12)
        Me.Label91.TabIndex = 92
        Me.Label91.Text = "Answer >"
        '
        'txtEa5
        '
        Me.txtEa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEa5.Location = New System.Drawing.Point(233, 411)
        Me.txtEa5.Multiline = True
        Me.txtEa5.Name = "txtEa5"
        Me.txtEa5.Size = New System.Drawing.Size(496, 21)
        Me.txtEa5.TabIndex = 15
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label90.Location = New System.Drawing.Point(182, 342)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(45, 12)
        Me.Label90.TabIndex = 90
        Me.Label90.Text = "Answer >"
        '
        'txtEa4
        '
        Me.txtEa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEa4.Location = New System.Drawing.Point(233, 338)
        Me.txtEa4.Multiline = True
        Me.txtEa4.Name = "txtEa4"
        Me.txtEa4.Size = New System.Drawing.Size(496, 21)
        Me.txtEa4.TabIndex = 12
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label89.Location = New System.Drawing.Point(182, 269)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(45, 12)
        Me.Label89.TabIndex = 88
        Me.Label89.Text = "Answer >"
        '
        'txtEa3
        '
        Me.txtEa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEa3.Location = New System.Drawing.Point(233, 265)
        Me.txtEa3.Multiline = True
        Me.txtEa3.Name = "txtEa3"
        Me.txtEa3.Size = New System.Drawing.Size(496, 21)
        Me.txtEa3.TabIndex = 9
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label88.Location = New System.Drawing.Point(182, 196)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(45, 12)
        Me.Label88.TabIndex = 86
        Me.Label88.Text = "Answer >"
        '
        'txtEa2
        '
        Me.txtEa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEa2.Location = New System.Drawing.Point(233, 192)
        Me.txtEa2.Multiline = True
        Me.txtEa2.Name = "txtEa2"
        Me.txtEa2.Size = New System.Drawing.Size(496, 21)
        Me.txtEa2.TabIndex = 6
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label87.Location = New System.Drawing.Point(182, 123)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(45, 12)
        Me.Label87.TabIndex = 84
        Me.Label87.Text = "Answer >"
        '
        'txtEa1
        '
        Me.txtEa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEa1.Location = New System.Drawing.Point(233, 119)
        Me.txtEa1.Multiline = True
        Me.txtEa1.Name = "txtEa1"
        Me.txtEa1.Size = New System.Drawing.Size(496, 21)
        Me.txtEa1.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(53, 398)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 12)
        Me.Label45.TabIndex = 75
        Me.Label45.Text = "^ Points        Statement >"
        '
        'txtEs5
        '
        Me.txtEs5.Location = New System.Drawing.Point(161, 363)
        Me.txtEs5.Multiline = True
        Me.txtEs5.Name = "txtEs5"
        Me.txtEs5.Size = New System.Drawing.Size(568, 48)
        Me.txtEs5.TabIndex = 14
        '
        'txtEpoints5
        '
        Me.txtEpoints5.Location = New System.Drawing.Point(55, 375)
        Me.txtEpoints5.Name = "txtEpoints5"
        Me.txtEpoints5.Size = New System.Drawing.Size(100, 22)
        Me.txtEpoints5.TabIndex = 13
        Me.txtEpoints5.Text = "1000"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(19, 371)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 30)
        Me.Label46.TabIndex = 72
        Me.Label46.Text = "5"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(53, 325)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(104, 12)
        Me.Label47.TabIndex = 71
        Me.Label47.Text = "^ Points        Statement >"
        '
        'txtEs4
        '
        Me.txtEs4.Location = New System.Drawing.Point(161, 290)
        Me.txtEs4.Multiline = True
        Me.txtEs4.Name = "txtEs4"
        Me.txtEs4.Size = New System.Drawing.Size(568, 48)
        Me.txtEs4.TabIndex = 11
        '
        'txtEpoints4
        '
        Me.txtEpoints4.Location = New System.Drawing.Point(55, 302)
        Me.txtEpoints4.Name = "txtEpoints4"
        Me.txtEpoints4.Size = New System.Drawing.Size(100, 22)
        Me.txtEpoints4.TabIndex = 10
        Me.txtEpoints4.Text = "800"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(19, 298)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 30)
        Me.Label48.TabIndex = 68
        Me.Label48.Text = "4"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(53, 253)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(104, 12)
        Me.Label49.TabIndex = 67
        Me.Label49.Text = "^ Points        Statement >"
        '
        'txtEs3
        '
        Me.txtEs3.Location = New System.Drawing.Point(161, 217)
        Me.txtEs3.Multiline = True
        Me.txtEs3.Name = "txtEs3"
        Me.txtEs3.Size = New System.Drawing.Size(568, 48)
        Me.txtEs3.TabIndex = 8
        '
        'txtEpoints3
        '
        Me.txtEpoints3.Location = New System.Drawing.Point(55, 230)
        Me.txtEpoints3.Name = "txtEpoints3"
        Me.txtEpoints3.Size = New System.Drawing.Size(100, 22)
        Me.txtEpoints3.TabIndex = 7
        Me.txtEpoints3.Text = "600"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(19, 226)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 30)
        Me.Label50.TabIndex = 64
        Me.Label50.Text = "3"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(53, 180)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 12)
        Me.Label51.TabIndex = 63
        Me.Label51.Text = "^ Points        Statement >"
        '
        'txtEs2
        '
        Me.txtEs2.Location = New System.Drawing.Point(161, 144)
        Me.txtEs2.Multiline = True
        Me.txtEs2.Name = "txtEs2"
        Me.txtEs2.Size = New System.Drawing.Size(568, 48)
        Me.txtEs2.TabIndex = 5
        '
        'txtEpoints2
        '
        Me.txtEpoints2.Location = New System.Drawing.Point(55, 157)
        Me.txtEpoints2.Name = "txtEpoints2"
        Me.txtEpoints2.Size = New System.Drawing.Size(100, 22)
        Me.txtEpoints2.TabIndex = 4
        Me.txtEpoints2.Text = "400"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(19, 153)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 30)
        Me.Label52.TabIndex = 60
        Me.Label52.Text = "2"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(53, 107)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(104, 12)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "^ Points        Statement >"
        '
        'txtEs1
        '
        Me.txtEs1.Location = New System.Drawing.Point(161, 71)
        Me.txtEs1.Multiline = True
        Me.txtEs1.Name = "txtEs1"
        Me.txtEs1.Size = New System.Drawing.Size(568, 48)
        Me.txtEs1.TabIndex = 2
        '
        'txtEpoints1
        '
        Me.txtEpoints1.Location = New System.Drawing.Point(55, 84)
        Me.txtEpoints1.Name = "txtEpoints1"
        Me.txtEpoints1.Size = New System.Drawing.Size(100, 22)
        Me.txtEpoints1.TabIndex = 1
        Me.txtEpoints1.Text = "200"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(19, 80)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(30, 30)
        Me.Label54.TabIndex = 56
        Me.Label54.Text = "1"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtEcat
        '
        Me.txtEcat.Location = New System.Drawing.Point(124, 29)
        Me.txtEcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEcat.Name = "txtEcat"
        Me.txtEcat.Size = New System.Drawing.Size(625, 22)
        Me.txtEcat.TabIndex = 0
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(10, 32)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(106, 16)
        Me.Label55.TabIndex = 54
        Me.Label55.Text = "Category Title"
        '
        'chkEdd1
        '
        Me.chkEdd1.AutoSize = True
        Me.chkEdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEdd1.Location = New System.Drawing.Point(81, 70)
        Me.chkEdd1.Name = "chkEdd1"
        Me.chkEdd1.Size = New System.Drawing.Size(76, 16)
        Me.chkEdd1.TabIndex = 76
        Me.chkEdd1.Text = "Daily Double"
        Me.chkEdd1.UseVisualStyleBackColor = True
        '
        'chkEdd5
        '
        Me.chkEdd5.AutoSize = True
        Me.chkEdd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEdd5.Location = New System.Drawing.Point(81, 361)
        Me.chkEdd5.Name = "chkEdd5"
        Me.chkEdd5.Size = New System.Drawing.Size(76, 16)
        Me.chkEdd5.TabIndex = 80
        Me.chkEdd5.Text = "Daily Double"
        Me.chkEdd5.UseVisualStyleBackColor = True
        '
        'chkEdd4
        '
        Me.chkEdd4.AutoSize = True
        Me.chkEdd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEdd4.Location = New System.Drawing.Point(81, 288)
        Me.chkEdd4.Name = "chkEdd4"
        Me.chkEdd4.Size = New System.Drawing.Size(76, 16)
        Me.chkEdd4.TabIndex = 79
        Me.chkEdd4.Text = "Daily Double"
        Me.chkEdd4.UseVisualStyleBackColor = True
        '
        'chkEdd3
        '
        Me.chkEdd3.AutoSize = True
        Me.chkEdd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEdd3.Location = New System.Drawing.Point(81, 216)
        Me.chkEdd3.Name = "chkEdd3"
        Me.chkEdd3.Size = New System.Drawing.Size(76, 16)
        Me.chkEdd3.TabIndex = 78
        Me.chkEdd3.Text = "Daily Double"
        Me.chkEdd3.UseVisualStyleBackColor = True
        '
        'chkEdd2
        '
        Me.chkEdd2.AutoSize = True
        Me.chkEdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEdd2.Location = New System.Drawing.Point(81, 143)
        Me.chkEdd2.Name = "chkEdd2"
        Me.chkEdd2.Size = New System.Drawing.Size(76, 16)
        Me.chkEdd2.TabIndex = 77
        Me.chkEdd2.Text = "Daily Double"
        Me.chkEdd2.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.rtfFs5)
        Me.TabPage6.Controls.Add(Me.rtfFa5)
        Me.TabPage6.Controls.Add(Me.rtfFs4)
        Me.TabPage6.Controls.Add(Me.rtfFa4)
        Me.TabPage6.Controls.Add(Me.rtfFs3)
        Me.TabPage6.Controls.Add(Me.rtfFa3)
        Me.TabPage6.Controls.Add(Me.rtfFs2)
        Me.TabPage6.Controls.Add(Me.rtfFa2)
        Me.TabPage6.Controls.Add(Me.rtfFs1)
        Me.TabPage6.Controls.Add(Me.rtfFa1)
        Me.TabPage6.Controls.Add(Me.Label96)
        Me.TabPage6.Controls.Add(Me.txtFa5)
        Me.TabPage6.Controls.Add(Me.Label95)
        Me.TabPage6.Controls.Add(Me.txtFa4)
        Me.TabPage6.Controls.Add(Me.Label94)
        Me.TabPage6.Controls.Add(Me.txtFa3)
        Me.TabPage6.Controls.Add(Me.Label93)
        Me.TabPage6.Controls.Add(Me.txtFa2)
        Me.TabPage6.Controls.Add(Me.Label92)
        Me.TabPage6.Controls.Add(Me.txtFa1)
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.txtFs5)
        Me.TabPage6.Controls.Add(Me.txtFpoints5)
        Me.TabPage6.Controls.Add(Me.Label57)
        Me.TabPage6.Controls.Add(Me.Label58)
        Me.TabPage6.Controls.Add(Me.txtFs4)
        Me.TabPage6.Controls.Add(Me.txtFpoints4)
        Me.TabPage6.Controls.Add(Me.Label59)
        Me.TabPage6.Controls.Add(Me.Label60)
        Me.TabPage6.Controls.Add(Me.txtFs3)
        Me.TabPage6.Controls.Add(Me.txtFpoints3)
        Me.TabPage6.Controls.Add(Me.Label61)
        Me.TabPage6.Controls.Add(Me.Label62)
        Me.TabPage6.Controls.Add(Me.txtFs2)
        Me.TabPage6.Controls.Add(Me.txtFpoints2)
        Me.TabPage6.Controls.Add(Me.Label63)
        Me.TabPage6.Controls.Add(Me.Label64)
        Me.TabPage6.Controls.Add(Me.txtFs1)
        Me.TabPage6.Controls.Add(Me.txtFpoints1)
        Me.TabPage6.Controls.Add(Me.Label65)
        Me.TabPage6.Controls.Add(Me.txtFcat)
        Me.TabPage6.Controls.Add(Me.Label66)
        Me.TabPage6.Controls.Add(Me.chkFdd1)
        Me.TabPage6.Controls.Add(Me.chkFdd5)
        Me.TabPage6.Controls.Add(Me.chkFdd4)
        Me.TabPage6.Controls.Add(Me.chkFdd3)
        Me.TabPage6.Controls.Add(Me.chkFdd2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(758, 441)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "  Category 6  "
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'rtfFs5
        '
        Me.rtfFs5.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfFs5.Location = New System.Drawing.Point(728, 363)
        Me.rtfFs5.Name = "rtfFs5"
        Me.rtfFs5.Size = New System.Drawing.Size(21, 48)
        Me.rtfFs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfFs5.TabIndex = 110
        Me.rtfFs5.TabStop = False
        '
        'rtfFa5
        '
        Me.rtfFa5.Image = My.Resources.Resources.edit_ico2
        Me.rtfFa5.Location = New System.Drawing.Point(728, 411)
        Me.rtfFa5.Name = "rtfFa5"
        Me.rtfFa5.Size = New System.Drawing.Size(21, 21)
        Me.rtfFa5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfFa5.TabIndex = 109
        Me.rtfFa5.TabStop = False
        '
        'rtfFs4
        '
        Me.rtfFs4.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfFs4.Location = New System.Drawing.Point(728, 290)
        Me.rtfFs4.Name = "rtfFs4"
        Me.rtfFs4.Size = New System.Drawing.Size(21, 48)
        Me.rtfFs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfFs4.TabIndex = 108
        Me.rtfFs4.TabStop = False
        '
        'rtfFa4
        '
        Me.rtfFa4.Image = My.Resources.Resources.edit_ico2
        Me.rtfFa4.Location = New System.Drawing.Point(728, 338)
        Me.rtfFa4.Name = "rtfFa4"
        Me.rtfFa4.Size = New System.Drawing.Size(21, 21)
        Me.rtfFa4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfFa4.TabIndex = 107
        Me.rtfFa4.TabStop = False
        '
        'rtfFs3
        '
        Me.rtfFs3.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfFs3.Location = New System.Drawing.Point(728, 217)
        Me.rtfFs3.Name = "rtfFs3"
        Me.rtfFs3.Size = New System.Drawing.Size(21, 48)
        Me.rtfFs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfFs3.TabIndex = 106
        Me.rtfFs3.TabStop = False
        '
        'rtfFa3
        '
        Me.rtfFa3.Image = My.Resources.Resources.edit_ico2
        Me.rtfFa3.Location = New System.Drawing.Point(728, 265)
        Me.rtfFa3.Name = "rtfFa3"
        Me.rtfFa3.Size = New System.Drawing.Size(21, 21)
        Me.rtfFa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfFa3.TabIndex = 105
        Me.rtfFa3.TabStop = False
        '
        'rtfFs2
        '
        Me.rtfFs2.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfFs2.Location = New System.Drawing.Point(728, 144)
        Me.rtfFs2.Name = "rtfFs2"
        Me.rtfFs2.Size = New System.Drawing.Size(21, 48)
        Me.rtfFs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfFs2.TabIndex = 104
        Me.rtfFs2.TabStop = False
        '
        'rtfFa2
        '
        Me.rtfFa2.Image = My.Resources.Resources.edit_ico2
        Me.rtfFa2.Location = New System.Drawing.Point(728, 192)
        Me.rtfFa2.Name = "rtfFa2"
        Me.rtfFa2.Size = New System.Drawing.Size(21, 21)
        Me.rtfFa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfFa2.TabIndex = 103
        Me.rtfFa2.TabStop = False
        '
        'rtfFs1
        '
        Me.rtfFs1.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfFs1.Location = New System.Drawing.Point(728, 71)
        Me.rtfFs1.Name = "rtfFs1"
        Me.rtfFs1.Size = New System.Drawing.Size(21, 48)
        Me.rtfFs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfFs1.TabIndex = 102
        Me.rtfFs1.TabStop = False
        '
        'rtfFa1
        '
        Me.rtfFa1.Image = My.Resources.Resources.edit_ico2
        Me.rtfFa1.Location = New System.Drawing.Point(728, 119)
        Me.rtfFa1.Name = "rtfFa1"
        Me.rtfFa1.Size = New System.Drawing.Size(21, 21)
        Me.rtfFa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfFa1.TabIndex = 101
        Me.rtfFa1.TabStop = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label96.Location = New System.Drawing.Point(182, 415)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(45, 12)
        Me.Label96.TabIndex = 92
        Me.Label96.Text = "Answer >"
        '
        'txtFa5
        '
        Me.txtFa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFa5.Location = New System.Drawing.Point(233, 411)
        Me.txtFa5.Multiline = True
        Me.txtFa5.Name = "txtFa5"
        Me.txtFa5.Size = New System.Drawing.Size(496, 21)
        Me.txtFa5.TabIndex = 15
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label95.Location = New System.Drawing.Point(182, 342)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(45, 12)
        Me.Label95.TabIndex = 90
        Me.Label95.Text = "Answer >"
        '
        'txtFa4
        '
        Me.txtFa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFa4.Location = New System.Drawing.Point(233, 338)
        Me.txtFa4.Multiline = True
        Me.txtFa4.Name = "txtFa4"
        Me.txtFa4.Size = New System.Drawing.Size(496, 21)
        Me.txtFa4.TabIndex = 12
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label94.Location = New System.Drawing.Point(182, 269)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(45, 12)
        Me.Label94.TabIndex = 88
        Me.Label94.Text = "Answer >"
        '
        'txtFa3
        '
        Me.txtFa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFa3.Location = New System.Drawing.Point(233, 265)
        Me.txtFa3.Multiline = True
        Me.txtFa3.Name = "txtFa3"
        Me.txtFa3.Size = New System.Drawing.Size(496, 21)
        Me.txtFa3.TabIndex = 9
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label93.Location = New System.Drawing.Point(182, 196)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(45, 12)
        Me.Label93.TabIndex = 86
        Me.Label93.Text = "Answer >"
        '
        'txtFa2
        '
        Me.txtFa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFa2.Location = New System.Drawing.Point(233, 192)
        Me.txtFa2.Multiline = True
        Me.txtFa2.Name = "txtFa2"
        Me.txtFa2.Size = New System.Drawing.Size(496, 21)
        Me.txtFa2.TabIndex = 6
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label92.Location = New System.Drawing.Point(182, 123)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(45, 12)
        Me.Label92.TabIndex = 84
        Me.Label92.Text = "Answer >"
        '
        'txtFa1
        '
        Me.txtFa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFa1.Location = New System.Drawing.Point(233, 119)
        Me.txtFa1.Multiline = True
        Me.txtFa1.Name = "txtFa1"
        Me.txtFa1.Size = New System.Drawing.Size(496, 21)
        Me.txtFa1.TabIndex = 3
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(53, 398)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 12)
        Me.Label56.TabIndex = 75
        Me.Label56.Text = "^ Points        Statement >"
        '
        'txtFs5
        '
        Me.txtFs5.Location = New System.Drawing.Point(161, 363)
        Me.txtFs5.Multiline = True
        Me.txtFs5.Name = "txtFs5"
        Me.txtFs5.Size = New System.Drawing.Size(568, 48)
        Me.txtFs5.TabIndex = 14
        '
        'txtFpoints5
        '
        Me.txtFpoints5.Location = New System.Drawing.Point(55, 375)
        Me.txtFpoints5.Name = "txtFpoints5"
        Me.txtFpoints5.Size = New System.Drawing.Size(100, 22)
        Me.txtFpoints5.TabIndex = 13
        Me.txtFpoints5.Text = "1000"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(19, 371)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 30)
        Me.Label57.TabIndex = 72
        Me.Label57.Text = "5"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(53, 325)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(104, 12)
        Me.Label58.TabIndex = 71
        Me.Label58.Text = "^ Points        Statement >"
        '
        'txtFs4
        '
        Me.txtFs4.Location = New System.Drawing.Point(161, 290)
        Me.txtFs4.Multiline = True
        Me.txtFs4.Name = "txtFs4"
        Me.txtFs4.Size = New System.Drawing.Size(568, 48)
        Me.txtFs4.TabIndex = 11
        '
        'txtFpoints4
        '
        Me.txtFpoints4.Location = New System.Drawing.Point(55, 302)
        Me.txtFpoints4.Name = "txtFpoints4"
        Me.txtFpoints4.Size = New System.Drawing.Size(100, 22)
        Me.txtFpoints4.TabIndex = 10
        Me.txtFpoints4.Text = "800"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(19, 298)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 30)
        Me.Label59.TabIndex = 68
        Me.Label59.Text = "4"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(53, 253)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 12)
        Me.Label60.TabIndex = 67
        Me.Label60.Text = "^ Points        Statement >"
        '
        'txtFs3
        '
        Me.txtFs3.Location = New System.Drawing.Point(161, 217)
        Me.txtFs3.Multiline = True
        Me.txtFs3.Name = "txtFs3"
        Me.txtFs3.Size = New System.Drawing.Size(568, 48)
        Me.txtFs3.TabIndex = 8
        '
        'txtFpoints3
        '
        Me.txtFpoints3.Location = New System.Drawing.Point(55, 230)
        Me.txtFpoints3.Name = "txtFpoints3"
        Me.txtFpoints3.Size = New System.Drawing.Size(100, 22)
        Me.txtFpoints3.TabIndex = 7
        Me.txtFpoints3.Text = "600"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(19, 226)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 30)
        Me.Label61.TabIndex = 64
        Me.Label61.Text = "3"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(53, 180)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 12)
        Me.Label62.TabIndex = 63
        Me.Label62.Text = "^ Points        Statement >"
        '
        'txtFs2
        '
        Me.txtFs2.Location = New System.Drawing.Point(161, 144)
        Me.txtFs2.Multiline = True
        Me.txtFs2.Name = "txtFs2"
        Me.txtFs2.Size = New System.Drawing.Size(568, 48)
        Me.txtFs2.TabIndex = 5
        '
        'txtFpoints2
        '
        Me.txtFpoints2.Location = New System.Drawing.Point(55, 157)
        Me.txtFpoints2.Name = "txtFpoints2"
        Me.txtFpoints2.Size = New System.Drawing.Size(100, 22)
        Me.txtFpoints2.TabIndex = 4
        Me.txtFpoints2.Text = "400"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(19, 153)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 30)
        Me.Label63.TabIndex = 60
        Me.Label63.Text = "2"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(53, 107)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(104, 12)
        Me.Label64.TabIndex = 59
        Me.Label64.Text = "^ Points        Statement >"
        '
        'txtFs1
        '
        Me.txtFs1.Location = New System.Drawing.Point(161, 71)
        Me.txtFs1.Multiline = True
        Me.txtFs1.Name = "txtFs1"
        Me.txtFs1.Size = New System.Drawing.Size(568, 48)
        Me.txtFs1.TabIndex = 2
        '
        'txtFpoints1
        '
        Me.txtFpoints1.Location = New System.Drawing.Point(55, 84)
        Me.txtFpoints1.Name = "txtFpoints1"
        Me.txtFpoints1.Size = New System.Drawing.Size(100, 22)
        Me.txtFpoints1.TabIndex = 1
        Me.txtFpoints1.Text = "200"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(19, 80)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 30)
        Me.Label65.TabIndex = 56
        Me.Label65.Text = "1"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFcat
        '
        Me.txtFcat.Location = New System.Drawing.Point(124, 29)
        Me.txtFcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFcat.Name = "txtFcat"
        Me.txtFcat.Size = New System.Drawing.Size(625, 22)
        Me.txtFcat.TabIndex = 0
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(10, 32)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(106, 16)
        Me.Label66.TabIndex = 54
        Me.Label66.Text = "Category Title"
        '
        'chkFdd1
        '
        Me.chkFdd1.AutoSize = True
        Me.chkFdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFdd1.Location = New System.Drawing.Point(81, 70)
        Me.chkFdd1.Name = "chkFdd1"
        Me.chkFdd1.Size = New System.Drawing.Size(76, 16)
        Me.chkFdd1.TabIndex = 76
        Me.chkFdd1.Text = "Daily Double"
        Me.chkFdd1.UseVisualStyleBackColor = True
        '
        'chkFdd5
        '
        Me.chkFdd5.AutoSize = True
        Me.chkFdd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFdd5.Location = New System.Drawing.Point(81, 361)
        Me.chkFdd5.Name = "chkFdd5"
        Me.chkFdd5.Size = New System.Drawing.Size(76, 16)
        Me.chkFdd5.TabIndex = 80
        Me.chkFdd5.Text = "Daily Double"
        Me.chkFdd5.UseVisualStyleBackColor = True
        '
        'chkFdd4
        '
        Me.chkFdd4.AutoSize = True
        Me.chkFdd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFdd4.Location = New System.Drawing.Point(81, 288)
        Me.chkFdd4.Name = "chkFdd4"
        Me.chkFdd4.Size = New System.Drawing.Size(76, 16)
        Me.chkFdd4.TabIndex = 79
        Me.chkFdd4.Text = "Daily Double"
        Me.chkFdd4.UseVisualStyleBackColor = True
        '
        'chkFdd3
        '
        Me.chkFdd3.AutoSize = True
        Me.chkFdd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFdd3.Location = New System.Drawing.Point(81, 216)
        Me.chkFdd3.Name = "chkFdd3"
        Me.chkFdd3.Size = New System.Drawing.Size(76, 16)
        Me.chkFdd3.TabIndex = 78
        Me.chkFdd3.Text = "Daily Double"
        Me.chkFdd3.UseVisualStyleBackColor = True
        '
        'chkFdd2
        '
        Me.chkFdd2.AutoSize = True
        Me.chkFdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFdd2.Location = New System.Drawing.Point(81, 143)
        Me.chkFdd2.Name = "chkFdd2"
        Me.chkFdd2.Size = New System.Drawing.Size(76, 16)
        Me.chkFdd2.TabIndex = 77
        Me.chkFdd2.Text = "Daily Double"
        Me.chkFdd2.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(758, 441)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "  Final Prompt  "
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rtfGs)
        Me.GroupBox1.Controls.Add(Me.rtfGa)
        Me.GroupBox1.Controls.Add(Me.Label101)
        Me.GroupBox1.Controls.Add(Me.txtGcat)
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.txtGs)
        Me.GroupBox1.Controls.Add(Me.Label99)
        Me.GroupBox1.Controls.Add(Me.txtGa)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(738, 165)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Final Prompt"
        '
        'rtfGs
        '
        Me.rtfGs.Image = My.Resources.Resources.edit_ico_tall
        Me.rtfGs.Location = New System.Drawing.Point(710, 50)
        Me.rtfGs.Name = "rtfGs"
        Me.rtfGs.Size = New System.Drawing.Size(21, 48)
        Me.rtfGs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rtfGs.TabIndex = 104
        Me.rtfGs.TabStop = False
        '
        'rtfGa
        '
        Me.rtfGa.Image = My.Resources.Resources.edit_ico2
        Me.rtfGa.Location = New System.Drawing.Point(710, 104)
        Me.rtfGa.Name = "rtfGa"
        Me.rtfGa.Size = New System.Drawing.Size(21, 21)
        Me.rtfGa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.rtfGa.TabIndex = 103
        Me.rtfGa.TabStop = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(24, 138)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(708, 15)
        Me.Label101.TabIndex = 91
        Me.Label101.Text = "Note: You may disable the 'Final Jeoparty' segment of the game by leaving all thr" & _
            "ee Final Prompt fields blank."
        '
        'txtGcat
        '
        Me.txtGcat.Location = New System.Drawing.Point(67, 21)
        Me.txtGcat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGcat.Name = "txtGcat"
        Me.txtGcat.Size = New System.Drawing.Size(664, 22)
        Me.txtGcat.TabIndex = 87
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(6, 27)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 12)
        Me.Label100.TabIndex = 90
        Me.Label100.Text = "Category >"
        '
        'txtGs
        '
        Me.txtGs.Location = New System.Drawing.Point(67, 50)
        Me.txtGs.Multiline = True
        Me.txtGs.Name = "txtGs"
        Me.txtGs.Size = New System.Drawing.Size(644, 48)
        Me.txtGs.TabIndex = 83
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(6, 68)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(55, 12)
        Me.Label99.TabIndex = 85
        Me.Label99.Text = "Statement >"
        '
        'txtGa
        '
        Me.txtGa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGa.Location = New System.Drawing.Point(137, 104)
        Me.txtGa.Multiline = True
        Me.txtGa.Name = "txtGa"
        Me.txtGa.Size = New System.Drawing.Size(574, 21)
        Me.txtGa.TabIndex = 84
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label98.Location = New System.Drawing.Point(86, 110)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(45, 12)
        Me.Label98.TabIndex = 86
        Me.Label98.Text = "Answer >"
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(13, 4)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(185, 26)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "1. Open/Edit"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Enabled = False
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(399, 4)
        Me.btn3.Margin = New System.Windows.Forms.Padding(4)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(185, 26)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = "3. Save"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Enabled = False
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(206, 4)
        Me.btn2.Margin = New System.Windows.Forms.Padding(4)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(185, 26)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "2. Check"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'rtbLoad
        '
        Me.rtbLoad.Location = New System.Drawing.Point(784, 20)
        Me.rtbLoad.Name = "rtbLoad"
        Me.rtbLoad.Size = New System.Drawing.Size(10, 10)
        Me.rtbLoad.TabIndex = 7
        Me.rtbLoad.Text = ""
        Me.rtbLoad.Visible = False
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(689, 56)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(88, 20)
        Me.btnClear.TabIndex = 5
        Me.btnClear.Text = "Clear / Close"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(466, 532)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(308, 16)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Jeoparty II Editor v.2.8.0   ©2009 Sam Example"
        '
        'btn4
        '
        Me.btn4.Enabled = False
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(592, 4)
        Me.btn4.Margin = New System.Windows.Forms.Padding(4)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(185, 26)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "4. Print Answer Sheet"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(137, 33)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(643, 21)
        Me.txtTitle.TabIndex = 8
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(11, 36)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(120, 15)
        Me.Label97.TabIndex = 9
        Me.Label97.Text = "Presentation Title"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(34, 527)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(135, 21)
        Me.LinkLabel2.TabIndex = 11
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "HTML Help"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.a_note
        Me.PictureBox1.Location = New System.Drawing.Point(14, 527)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 551)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.rtbLoad)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jeoparty II Editor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.rtfAs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfAa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.rtfBs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfBa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.rtfCs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfCa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.rtfDs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfDa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.rtfEs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfEa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.rtfFs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfFa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.rtfGs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtfGa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
