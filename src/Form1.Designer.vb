Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.dsgjtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.yidong1 = New System.Windows.Forms.Label()
        Me.ydbeijing = New System.Windows.Forms.Panel()
        Me.yidong6 = New System.Windows.Forms.Label()
        Me.ydwz6 = New System.Windows.Forms.Label()
        Me.ydwz5 = New System.Windows.Forms.Label()
        Me.ydwz4 = New System.Windows.Forms.Label()
        Me.ydwz3 = New System.Windows.Forms.Label()
        Me.ydwz2 = New System.Windows.Forms.Label()
        Me.ydwz1 = New System.Windows.Forms.Label()
        Me.yidong5 = New System.Windows.Forms.Label()
        Me.yidong4 = New System.Windows.Forms.Label()
        Me.yidong3 = New System.Windows.Forms.Label()
        Me.yidong2 = New System.Windows.Forms.Label()
        Me.yidong = New System.Windows.Forms.Label()
        Me.beikuan = New System.Windows.Forms.TabControl()
        Me.beikuan1 = New System.Windows.Forms.TabPage()
        Me.zhuTab = New System.Windows.Forms.TabControl()
        Me.zhuTab1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.guanbi3 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.scjtxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cookies = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tishi2 = New System.Windows.Forms.Label()
        Me.guanbi2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.qita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.fuzhisx = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.zcqk = New System.Windows.Forms.ToolStripMenuItem()
        Me.zcjg = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.bdqzll = New System.Windows.Forms.ToolStripMenuItem()
        Me.qzjgg = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.djsc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ckscj = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiugaisc = New System.Windows.Forms.ToolStripMenuItem()
        Me.qkongsc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcjs = New System.Windows.Forms.ToolStripMenuItem()
        Me.hangyitxt = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.spcjs = New System.Windows.Forms.ToolStripMenuItem()
        Me.spctxt = New System.Windows.Forms.ToolStripTextBox()
        Me.youkuan2 = New System.Windows.Forms.TabControl()
        Me.youkuan1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtishitxt = New System.Windows.Forms.Label()
        Me.beitxt1 = New System.Windows.Forms.Label()
        Me.sdtianjia = New System.Windows.Forms.Button()
        Me.TxtFile1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.shaodeng1 = New System.Windows.Forms.PictureBox()
        Me.baymcji = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.yi14 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.yi9 = New System.Windows.Forms.RadioButton()
        Me.yi1 = New System.Windows.Forms.RadioButton()
        Me.yi5 = New System.Windows.Forms.RadioButton()
        Me.jtsc1 = New System.Windows.Forms.ComboBox()
        Me.yi3 = New System.Windows.Forms.RadioButton()
        Me.yi10 = New System.Windows.Forms.RadioButton()
        Me.yi13 = New System.Windows.Forms.RadioButton()
        Me.yi11 = New System.Windows.Forms.RadioButton()
        Me.yi2 = New System.Windows.Forms.RadioButton()
        Me.yi12 = New System.Windows.Forms.RadioButton()
        Me.yi4 = New System.Windows.Forms.RadioButton()
        Me.yi7 = New System.Windows.Forms.RadioButton()
        Me.yi8 = New System.Windows.Forms.RadioButton()
        Me.yi6 = New System.Windows.Forms.RadioButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.qk1 = New System.Windows.Forms.RadioButton()
        Me.beitxt2 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.guolv5 = New System.Windows.Forms.TextBox()
        Me.guolv4 = New System.Windows.Forms.TextBox()
        Me.guolv3 = New System.Windows.Forms.ComboBox()
        Me.guolv2 = New System.Windows.Forms.TextBox()
        Me.guolv1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.wei8 = New System.Windows.Forms.RadioButton()
        Me.wei7 = New System.Windows.Forms.RadioButton()
        Me.wei11 = New System.Windows.Forms.RadioButton()
        Me.wei9 = New System.Windows.Forms.RadioButton()
        Me.wei10 = New System.Windows.Forms.RadioButton()
        Me.shaodeng2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.weibaymcji = New System.Windows.Forms.Button()
        Me.wei2 = New System.Windows.Forms.RadioButton()
        Me.wei3 = New System.Windows.Forms.RadioButton()
        Me.wei4 = New System.Windows.Forms.RadioButton()
        Me.wei5 = New System.Windows.Forms.RadioButton()
        Me.wei6 = New System.Windows.Forms.RadioButton()
        Me.wei1 = New System.Windows.Forms.RadioButton()
        Me.jtsc2 = New System.Windows.Forms.ComboBox()
        Me.qk2 = New System.Windows.Forms.RadioButton()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.daochu4 = New System.Windows.Forms.CheckBox()
        Me.beitxt4 = New System.Windows.Forms.Label()
        Me.daochu5 = New System.Windows.Forms.CheckBox()
        Me.daochu3 = New System.Windows.Forms.CheckBox()
        Me.daochu2 = New System.Windows.Forms.CheckBox()
        Me.daochu1 = New System.Windows.Forms.CheckBox()
        Me.daochu = New System.Windows.Forms.ComboBox()
        Me.daochu6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.guolv11 = New System.Windows.Forms.TextBox()
        Me.guolv10 = New System.Windows.Forms.TextBox()
        Me.guolv9 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.guolv6 = New System.Windows.Forms.ComboBox()
        Me.guolv8 = New System.Windows.Forms.TextBox()
        Me.guolv7 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.beitxt3 = New System.Windows.Forms.Label()
        Me.zhuTab2 = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.jiaock1 = New System.Windows.Forms.Panel()
        Me.jiaocheng10 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng6 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng9 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng8 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng7 = New System.Windows.Forms.PictureBox()
        Me.jiaochengx = New System.Windows.Forms.Label()
        Me.jiaock0 = New System.Windows.Forms.Panel()
        Me.jiaocheng5 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng1 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng4 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng3 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng2 = New System.Windows.Forms.PictureBox()
        Me.jiaocheng = New System.Windows.Forms.Label()
        Me.jiaochengtu = New System.Windows.Forms.PictureBox()
        Me.zhuTab3 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.zhuTab4 = New System.Windows.Forms.TabPage()
        Me.dingshikuan = New System.Windows.Forms.GroupBox()
        Me.dingshibiao = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.dingshitiao = New System.Windows.Forms.Label()
        Me.zhuTab5 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.zhucetu = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.zhuce = New System.Windows.Forms.Button()
        Me.TxtPassword1 = New System.Windows.Forms.TextBox()
        Me.qkcz1 = New System.Windows.Forms.Button()
        Me.TxtUser = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtqqhao = New System.Windows.Forms.TextBox()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.zhucepd = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.zhucetiao = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.denglutu = New System.Windows.Forms.PictureBox()
        Me.denglvtiao = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.denglua = New System.Windows.Forms.TextBox()
        Me.denglub = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.denglu = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.tgljie3 = New System.Windows.Forms.RadioButton()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.tgljie1 = New System.Windows.Forms.RadioButton()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.shoudongkaitong = New System.Windows.Forms.Label()
        Me.zhifudianji = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.zhuTab6 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.bbgximg = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.banbentxt = New System.Windows.Forms.Label()
        Me.gengxin3 = New System.Windows.Forms.Button()
        Me.labegengxin = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.zuixiao = New System.Windows.Forms.Label()
        Me.guanbi = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label43 = New System.Windows.Forms.Label()
        Me.chushitirm = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.leida = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.caogentxt = New System.Windows.Forms.Panel()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ding9 = New System.Windows.Forms.Label()
        Me.ding3 = New System.Windows.Forms.Label()
        Me.ding2 = New System.Windows.Forms.PictureBox()
        Me.ding5 = New System.Windows.Forms.Label()
        Me.ding4 = New System.Windows.Forms.PictureBox()
        Me.ding6 = New System.Windows.Forms.PictureBox()
        Me.ding8 = New System.Windows.Forms.PictureBox()
        Me.ding7 = New System.Windows.Forms.Label()
        Me.dingbut = New System.Windows.Forms.Panel()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ydbeijing.SuspendLayout()
        Me.beikuan.SuspendLayout()
        Me.beikuan1.SuspendLayout()
        Me.zhuTab.SuspendLayout()
        Me.zhuTab1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.youkuan1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.shaodeng1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.shaodeng2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.zhuTab2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.jiaock1.SuspendLayout()
        CType(Me.jiaocheng10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.jiaock0.SuspendLayout()
        CType(Me.jiaocheng5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaocheng2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jiaochengtu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.zhuTab3.SuspendLayout()
        Me.zhuTab4.SuspendLayout()
        Me.dingshikuan.SuspendLayout()
        CType(Me.dingshibiao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.zhuTab5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.zhucetu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.denglutu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.zhuTab6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.bbgximg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.caogentxt.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.ding2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ding4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ding6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ding8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dingbut.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1000, 630)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'dsgjtimer
        '
        Me.dsgjtimer.Interval = 1000
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(37, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 17)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "草根域名备案批量查询工具"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1.png")
        Me.ImageList1.Images.SetKeyName(1, "2.png")
        '
        'yidong1
        '
        Me.yidong1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.yidong1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong1.Location = New System.Drawing.Point(45, 37)
        Me.yidong1.Name = "yidong1"
        Me.yidong1.Size = New System.Drawing.Size(107, 3)
        Me.yidong1.TabIndex = 0
        Me.yidong1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydbeijing
        '
        Me.ydbeijing.BackColor = System.Drawing.Color.White
        Me.ydbeijing.Controls.Add(Me.yidong6)
        Me.ydbeijing.Controls.Add(Me.ydwz6)
        Me.ydbeijing.Controls.Add(Me.ydwz5)
        Me.ydbeijing.Controls.Add(Me.ydwz4)
        Me.ydbeijing.Controls.Add(Me.ydwz3)
        Me.ydbeijing.Controls.Add(Me.ydwz2)
        Me.ydbeijing.Controls.Add(Me.ydwz1)
        Me.ydbeijing.Controls.Add(Me.yidong5)
        Me.ydbeijing.Controls.Add(Me.yidong4)
        Me.ydbeijing.Controls.Add(Me.yidong3)
        Me.ydbeijing.Controls.Add(Me.yidong2)
        Me.ydbeijing.Controls.Add(Me.yidong1)
        Me.ydbeijing.Controls.Add(Me.yidong)
        Me.ydbeijing.Controls.Add(Me.beikuan)
        Me.ydbeijing.Location = New System.Drawing.Point(12, 83)
        Me.ydbeijing.Name = "ydbeijing"
        Me.ydbeijing.Size = New System.Drawing.Size(964, 579)
        Me.ydbeijing.TabIndex = 26
        '
        'yidong6
        '
        Me.yidong6.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.yidong6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong6.Location = New System.Drawing.Point(612, 37)
        Me.yidong6.Name = "yidong6"
        Me.yidong6.Size = New System.Drawing.Size(107, 3)
        Me.yidong6.TabIndex = 13
        Me.yidong6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydwz6
        '
        Me.ydwz6.Location = New System.Drawing.Point(611, 11)
        Me.ydwz6.Name = "ydwz6"
        Me.ydwz6.Size = New System.Drawing.Size(107, 26)
        Me.ydwz6.TabIndex = 12
        Me.ydwz6.Text = "版本更新"
        Me.ydwz6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydwz5
        '
        Me.ydwz5.Location = New System.Drawing.Point(496, 11)
        Me.ydwz5.Name = "ydwz5"
        Me.ydwz5.Size = New System.Drawing.Size(107, 26)
        Me.ydwz5.TabIndex = 10
        Me.ydwz5.Text = "登陆/注册/会员"
        Me.ydwz5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydwz4
        '
        Me.ydwz4.Location = New System.Drawing.Point(396, 11)
        Me.ydwz4.Name = "ydwz4"
        Me.ydwz4.Size = New System.Drawing.Size(94, 26)
        Me.ydwz4.TabIndex = 9
        Me.ydwz4.Text = "定时关机"
        Me.ydwz4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydwz3
        '
        Me.ydwz3.Location = New System.Drawing.Point(284, 11)
        Me.ydwz3.Name = "ydwz3"
        Me.ydwz3.Size = New System.Drawing.Size(94, 26)
        Me.ydwz3.TabIndex = 8
        Me.ydwz3.Text = "草根工具"
        Me.ydwz3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydwz2
        '
        Me.ydwz2.Location = New System.Drawing.Point(171, 11)
        Me.ydwz2.Name = "ydwz2"
        Me.ydwz2.Size = New System.Drawing.Size(94, 26)
        Me.ydwz2.TabIndex = 7
        Me.ydwz2.Text = "软件教程"
        Me.ydwz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ydwz1
        '
        Me.ydwz1.Location = New System.Drawing.Point(45, 11)
        Me.ydwz1.Name = "ydwz1"
        Me.ydwz1.Size = New System.Drawing.Size(94, 26)
        Me.ydwz1.TabIndex = 6
        Me.ydwz1.Text = "备案查询"
        Me.ydwz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yidong5
        '
        Me.yidong5.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.yidong5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong5.Location = New System.Drawing.Point(496, 37)
        Me.yidong5.Name = "yidong5"
        Me.yidong5.Size = New System.Drawing.Size(107, 3)
        Me.yidong5.TabIndex = 4
        Me.yidong5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yidong4
        '
        Me.yidong4.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.yidong4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong4.Location = New System.Drawing.Point(383, 37)
        Me.yidong4.Name = "yidong4"
        Me.yidong4.Size = New System.Drawing.Size(107, 3)
        Me.yidong4.TabIndex = 3
        Me.yidong4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yidong3
        '
        Me.yidong3.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.yidong3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong3.Location = New System.Drawing.Point(271, 37)
        Me.yidong3.Name = "yidong3"
        Me.yidong3.Size = New System.Drawing.Size(107, 3)
        Me.yidong3.TabIndex = 2
        Me.yidong3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yidong2
        '
        Me.yidong2.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.yidong2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong2.Location = New System.Drawing.Point(158, 37)
        Me.yidong2.Name = "yidong2"
        Me.yidong2.Size = New System.Drawing.Size(107, 3)
        Me.yidong2.TabIndex = 1
        Me.yidong2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yidong
        '
        Me.yidong.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.yidong.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.yidong.Location = New System.Drawing.Point(45, 53)
        Me.yidong.Name = "yidong"
        Me.yidong.Size = New System.Drawing.Size(848, 3)
        Me.yidong.TabIndex = 5
        Me.yidong.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'beikuan
        '
        Me.beikuan.Controls.Add(Me.beikuan1)
        Me.beikuan.ItemSize = New System.Drawing.Size(60, 1)
        Me.beikuan.Location = New System.Drawing.Point(-100, 38)
        Me.beikuan.Name = "beikuan"
        Me.beikuan.SelectedIndex = 0
        Me.beikuan.Size = New System.Drawing.Size(1141, 561)
        Me.beikuan.TabIndex = 11
        '
        'beikuan1
        '
        Me.beikuan1.BackColor = System.Drawing.Color.White
        Me.beikuan1.Controls.Add(Me.zhuTab)
        Me.beikuan1.Location = New System.Drawing.Point(4, 5)
        Me.beikuan1.Name = "beikuan1"
        Me.beikuan1.Padding = New System.Windows.Forms.Padding(3)
        Me.beikuan1.Size = New System.Drawing.Size(1133, 552)
        Me.beikuan1.TabIndex = 0
        '
        'zhuTab
        '
        Me.zhuTab.Controls.Add(Me.zhuTab1)
        Me.zhuTab.Controls.Add(Me.zhuTab2)
        Me.zhuTab.Controls.Add(Me.zhuTab3)
        Me.zhuTab.Controls.Add(Me.zhuTab4)
        Me.zhuTab.Controls.Add(Me.zhuTab5)
        Me.zhuTab.Controls.Add(Me.zhuTab6)
        Me.zhuTab.Location = New System.Drawing.Point(100, 24)
        Me.zhuTab.Name = "zhuTab"
        Me.zhuTab.SelectedIndex = 0
        Me.zhuTab.Size = New System.Drawing.Size(1007, 532)
        Me.zhuTab.TabIndex = 0
        '
        'zhuTab1
        '
        Me.zhuTab1.BackColor = System.Drawing.Color.White
        Me.zhuTab1.Controls.Add(Me.GroupBox2)
        Me.zhuTab1.Controls.Add(Me.Button1)
        Me.zhuTab1.Controls.Add(Me.cookies)
        Me.zhuTab1.Controls.Add(Me.GroupBox1)
        Me.zhuTab1.Controls.Add(Me.DataGridView1)
        Me.zhuTab1.Controls.Add(Me.youkuan2)
        Me.zhuTab1.Controls.Add(Me.youkuan1)
        Me.zhuTab1.Location = New System.Drawing.Point(4, 22)
        Me.zhuTab1.Name = "zhuTab1"
        Me.zhuTab1.Padding = New System.Windows.Forms.Padding(3)
        Me.zhuTab1.Size = New System.Drawing.Size(999, 506)
        Me.zhuTab1.TabIndex = 0
        Me.zhuTab1.Text = "zhuTab1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.guanbi3)
        Me.GroupBox2.Controls.Add(Me.Panel14)
        Me.GroupBox2.Location = New System.Drawing.Point(191, 83)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(329, 349)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'guanbi3
        '
        Me.guanbi3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.guanbi3.Font = New System.Drawing.Font("宋体", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.guanbi3.Location = New System.Drawing.Point(293, 52)
        Me.guanbi3.Name = "guanbi3"
        Me.guanbi3.Size = New System.Drawing.Size(32, 36)
        Me.guanbi3.TabIndex = 53
        Me.guanbi3.Text = "X"
        Me.guanbi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label12)
        Me.Panel14.Controls.Add(Me.Button2)
        Me.Panel14.Controls.Add(Me.scjtxt)
        Me.Panel14.Location = New System.Drawing.Point(23, 17)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(268, 319)
        Me.Panel14.TabIndex = 52
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(60, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 19)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "修改查看收藏夹域名"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(20, 281)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(238, 30)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "确 定 保 存"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'scjtxt
        '
        Me.scjtxt.AllowDrop = True
        Me.scjtxt.Location = New System.Drawing.Point(20, 35)
        Me.scjtxt.Multiline = True
        Me.scjtxt.Name = "scjtxt"
        Me.scjtxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.scjtxt.Size = New System.Drawing.Size(238, 240)
        Me.scjtxt.TabIndex = 2
        Me.scjtxt.Text = "收藏夹没有域名"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(773, 396)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 38)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "查 询 备 案"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cookies
        '
        Me.cookies.Location = New System.Drawing.Point(892, 397)
        Me.cookies.Name = "cookies"
        Me.cookies.Size = New System.Drawing.Size(95, 35)
        Me.cookies.TabIndex = 2
        Me.cookies.Text = "清 空 缓 存"
        Me.cookies.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tishi2)
        Me.GroupBox1.Controls.Add(Me.guanbi2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(526, 274)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 130)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'tishi2
        '
        Me.tishi2.AutoSize = True
        Me.tishi2.Location = New System.Drawing.Point(29, 17)
        Me.tishi2.Name = "tishi2"
        Me.tishi2.Size = New System.Drawing.Size(341, 12)
        Me.tishi2.TabIndex = 2
        Me.tishi2.Text = "可以查询：备案接入商，网站名，百度V认证，360安全，QQ安全"
        '
        'guanbi2
        '
        Me.guanbi2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.guanbi2.Font = New System.Drawing.Font("宋体", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.guanbi2.Location = New System.Drawing.Point(65, 17)
        Me.guanbi2.Name = "guanbi2"
        Me.guanbi2.Size = New System.Drawing.Size(32, 36)
        Me.guanbi2.TabIndex = 1
        Me.guanbi2.Text = "X"
        Me.guanbi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Location = New System.Drawing.Point(27, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(545, 331)
        Me.Panel1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(37, 23)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(641, 411)
        Me.WebBrowser1.TabIndex = 33
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.qita})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.Location = New System.Drawing.Point(13, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(698, 446)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "域名"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "性质"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "备案号（点击排序|其他右击操作）"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.ToolTipText = "点击每列的头部，可以排序。选中内容后按下Ctrl+v键可复制，支持多选！"
        '
        'Column4
        '
        Me.Column4.HeaderText = "审核时间"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column6.HeaderText = ""
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column6.Text = "域名详情"
        Me.Column6.UseColumnTextForButtonValue = True
        '
        'qita
        '
        Me.qita.HeaderText = ""
        Me.qita.Name = "qita"
        Me.qita.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fuzhisx, Me.ToolStripSeparator5, Me.zcqk, Me.ToolStripSeparator4, Me.bdqzll, Me.ToolStripSeparator3, Me.djsc, Me.ToolStripSeparator1, Me.mcjs, Me.hangyitxt, Me.ToolStripSeparator2, Me.spcjs, Me.spctxt})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(336, 215)
        '
        'fuzhisx
        '
        Me.fuzhisx.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.fuzhisx.Name = "fuzhisx"
        Me.fuzhisx.Size = New System.Drawing.Size(335, 22)
        Me.fuzhisx.Text = "复制所选"
        Me.fuzhisx.ToolTipText = "提示：Ctrl+鼠标单击 可多选"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(332, 6)
        '
        'zcqk
        '
        Me.zcqk.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.zcjg})
        Me.zcqk.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zcqk.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.zcqk.Name = "zcqk"
        Me.zcqk.Size = New System.Drawing.Size(335, 22)
        Me.zcqk.Text = "点击 查注册"
        '
        'zcjg
        '
        Me.zcjg.Enabled = False
        Me.zcjg.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zcjg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.zcjg.Name = "zcjg"
        Me.zcjg.Size = New System.Drawing.Size(124, 22)
        Me.zcjg.Text = "等待查询"
        Me.zcjg.ToolTipText = "查看其他后缀注册信息"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(332, 6)
        '
        'bdqzll
        '
        Me.bdqzll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.qzjgg})
        Me.bdqzll.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.bdqzll.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.bdqzll.Name = "bdqzll"
        Me.bdqzll.Size = New System.Drawing.Size(335, 22)
        Me.bdqzll.Text = "点击 查权重"
        '
        'qzjgg
        '
        Me.qzjgg.Enabled = False
        Me.qzjgg.Name = "qzjgg"
        Me.qzjgg.Size = New System.Drawing.Size(124, 22)
        Me.qzjgg.Text = "等待查询"
        Me.qzjgg.ToolTipText = "查看更多详细"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(332, 6)
        '
        'djsc
        '
        Me.djsc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ckscj, Me.xiugaisc, Me.qkongsc})
        Me.djsc.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.djsc.Name = "djsc"
        Me.djsc.Size = New System.Drawing.Size(335, 22)
        Me.djsc.Text = "点击收藏"
        '
        'ckscj
        '
        Me.ckscj.Name = "ckscj"
        Me.ckscj.Size = New System.Drawing.Size(136, 22)
        Me.ckscj.Text = "查看收藏夹"
        '
        'xiugaisc
        '
        Me.xiugaisc.Name = "xiugaisc"
        Me.xiugaisc.Size = New System.Drawing.Size(136, 22)
        Me.xiugaisc.Text = "修改收藏夹"
        '
        'qkongsc
        '
        Me.qkongsc.Name = "qkongsc"
        Me.qkongsc.Size = New System.Drawing.Size(136, 22)
        Me.qkongsc.Text = "清空收藏夹"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(332, 6)
        '
        'mcjs
        '
        Me.mcjs.Enabled = False
        Me.mcjs.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.mcjs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mcjs.Name = "mcjs"
        Me.mcjs.Size = New System.Drawing.Size(335, 22)
        Me.mcjs.Text = "名词解释："
        '
        'hangyitxt
        '
        Me.hangyitxt.AutoSize = False
        Me.hangyitxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.hangyitxt.Name = "hangyitxt"
        Me.hangyitxt.Size = New System.Drawing.Size(300, 22)
        Me.hangyitxt.Text = "无解释"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(332, 6)
        '
        'spcjs
        '
        Me.spcjs.Enabled = False
        Me.spcjs.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.spcjs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.spcjs.Name = "spcjs"
        Me.spcjs.Size = New System.Drawing.Size(335, 22)
        Me.spcjs.Text = "商品词解释："
        '
        'spctxt
        '
        Me.spctxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.spctxt.Name = "spctxt"
        Me.spctxt.Size = New System.Drawing.Size(300, 23)
        Me.spctxt.Text = "无解释"
        '
        'youkuan2
        '
        Me.youkuan2.Location = New System.Drawing.Point(727, 331)
        Me.youkuan2.Name = "youkuan2"
        Me.youkuan2.SelectedIndex = 0
        Me.youkuan2.Size = New System.Drawing.Size(200, 174)
        Me.youkuan2.TabIndex = 39
        '
        'youkuan1
        '
        Me.youkuan1.Controls.Add(Me.TabPage1)
        Me.youkuan1.Controls.Add(Me.TabPage2)
        Me.youkuan1.Controls.Add(Me.TabPage7)
        Me.youkuan1.Location = New System.Drawing.Point(717, 15)
        Me.youkuan1.Name = "youkuan1"
        Me.youkuan1.SelectedIndex = 0
        Me.youkuan1.Size = New System.Drawing.Size(249, 344)
        Me.youkuan1.TabIndex = 37
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(241, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "手动输入域名"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txtishitxt)
        Me.Panel2.Controls.Add(Me.beitxt1)
        Me.Panel2.Controls.Add(Me.sdtianjia)
        Me.Panel2.Controls.Add(Me.TxtFile1)
        Me.Panel2.Location = New System.Drawing.Point(5, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(262, 313)
        Me.Panel2.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label14.Font = New System.Drawing.Font("宋体", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(158, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 36)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "X"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtishitxt
        '
        Me.txtishitxt.Location = New System.Drawing.Point(7, 154)
        Me.txtishitxt.Name = "txtishitxt"
        Me.txtishitxt.Size = New System.Drawing.Size(184, 48)
        Me.txtishitxt.TabIndex = 56
        Me.txtishitxt.Text = "一行一个域名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支持拉拽带域名的TXT文本到此处"
        '
        'beitxt1
        '
        Me.beitxt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.beitxt1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.beitxt1.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.beitxt1.ForeColor = System.Drawing.Color.White
        Me.beitxt1.Location = New System.Drawing.Point(3, 0)
        Me.beitxt1.Name = "beitxt1"
        Me.beitxt1.Size = New System.Drawing.Size(259, 24)
        Me.beitxt1.TabIndex = 55
        Me.beitxt1.Text = "手动输入查询域名"
        Me.beitxt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sdtianjia
        '
        Me.sdtianjia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sdtianjia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sdtianjia.Location = New System.Drawing.Point(9, 261)
        Me.sdtianjia.Name = "sdtianjia"
        Me.sdtianjia.Size = New System.Drawing.Size(238, 30)
        Me.sdtianjia.TabIndex = 50
        Me.sdtianjia.Text = "确 定 添 加"
        Me.sdtianjia.UseVisualStyleBackColor = True
        '
        'TxtFile1
        '
        Me.TxtFile1.AllowDrop = True
        Me.TxtFile1.Location = New System.Drawing.Point(5, 28)
        Me.TxtFile1.Multiline = True
        Me.TxtFile1.Name = "TxtFile1"
        Me.TxtFile1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtFile1.Size = New System.Drawing.Size(205, 228)
        Me.TxtFile1.TabIndex = 1
        Me.TxtFile1.Text = "taobao.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alibaba.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "google.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "baidu.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hao1" & _
            "23.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(241, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "下载备案域名"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.shaodeng1)
        Me.Panel3.Controls.Add(Me.baymcji)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.qk1)
        Me.Panel3.Controls.Add(Me.beitxt2)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Location = New System.Drawing.Point(6, 13)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(329, 353)
        Me.Panel3.TabIndex = 33
        '
        'shaodeng1
        '
        Me.shaodeng1.BackColor = System.Drawing.Color.White
        Me.shaodeng1.Image = CType(resources.GetObject("shaodeng1.Image"), System.Drawing.Image)
        Me.shaodeng1.Location = New System.Drawing.Point(164, 272)
        Me.shaodeng1.Name = "shaodeng1"
        Me.shaodeng1.Size = New System.Drawing.Size(24, 24)
        Me.shaodeng1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.shaodeng1.TabIndex = 92
        Me.shaodeng1.TabStop = False
        Me.shaodeng1.Visible = False
        '
        'baymcji
        '
        Me.baymcji.Cursor = System.Windows.Forms.Cursors.Hand
        Me.baymcji.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.baymcji.Location = New System.Drawing.Point(12, 272)
        Me.baymcji.Name = "baymcji"
        Me.baymcji.Size = New System.Drawing.Size(207, 30)
        Me.baymcji.TabIndex = 49
        Me.baymcji.Text = "确 定 筛 选"
        Me.baymcji.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.yi14)
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.yi9)
        Me.Panel8.Controls.Add(Me.yi1)
        Me.Panel8.Controls.Add(Me.yi5)
        Me.Panel8.Controls.Add(Me.jtsc1)
        Me.Panel8.Controls.Add(Me.yi3)
        Me.Panel8.Controls.Add(Me.yi10)
        Me.Panel8.Controls.Add(Me.yi13)
        Me.Panel8.Controls.Add(Me.yi11)
        Me.Panel8.Controls.Add(Me.yi2)
        Me.Panel8.Controls.Add(Me.yi12)
        Me.Panel8.Controls.Add(Me.yi4)
        Me.Panel8.Controls.Add(Me.yi7)
        Me.Panel8.Controls.Add(Me.yi8)
        Me.Panel8.Controls.Add(Me.yi6)
        Me.Panel8.Controls.Add(Me.ListBox1)
        Me.Panel8.Location = New System.Drawing.Point(6, 27)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(259, 172)
        Me.Panel8.TabIndex = 99
        '
        'yi14
        '
        Me.yi14.AutoSize = True
        Me.yi14.Location = New System.Drawing.Point(121, 100)
        Me.yi14.Name = "yi14"
        Me.yi14.Size = New System.Drawing.Size(59, 16)
        Me.yi14.TabIndex = 98
        Me.yi14.Text = "全声母"
        Me.yi14.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Silver
        Me.Label9.Location = New System.Drawing.Point(-2, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = ".."
        '
        'yi9
        '
        Me.yi9.AutoSize = True
        Me.yi9.Location = New System.Drawing.Point(186, 40)
        Me.yi9.Name = "yi9"
        Me.yi9.Size = New System.Drawing.Size(59, 16)
        Me.yi9.TabIndex = 97
        Me.yi9.Text = "高反链"
        Me.yi9.UseVisualStyleBackColor = True
        '
        'yi1
        '
        Me.yi1.AutoSize = True
        Me.yi1.Checked = True
        Me.yi1.Location = New System.Drawing.Point(2, 40)
        Me.yi1.Name = "yi1"
        Me.yi1.Size = New System.Drawing.Size(47, 16)
        Me.yi1.TabIndex = 46
        Me.yi1.TabStop = True
        Me.yi1.Text = "高PR"
        Me.yi1.UseVisualStyleBackColor = True
        '
        'yi5
        '
        Me.yi5.AutoSize = True
        Me.yi5.Location = New System.Drawing.Point(3, 100)
        Me.yi5.Name = "yi5"
        Me.yi5.Size = New System.Drawing.Size(47, 16)
        Me.yi5.TabIndex = 52
        Me.yi5.Text = "拼音"
        Me.yi5.UseVisualStyleBackColor = True
        '
        'jtsc1
        '
        Me.jtsc1.FormattingEnabled = True
        Me.jtsc1.Items.AddRange(New Object() {"今天删除已经备案域名", "明天删除", "后天删除", "昨天删除", "前天删除", "大前天删除已经备案域名"})
        Me.jtsc1.Location = New System.Drawing.Point(4, 9)
        Me.jtsc1.Name = "jtsc1"
        Me.jtsc1.Size = New System.Drawing.Size(223, 20)
        Me.jtsc1.TabIndex = 47
        Me.jtsc1.Text = "今天删除已备案域名"
        '
        'yi3
        '
        Me.yi3.AutoSize = True
        Me.yi3.Location = New System.Drawing.Point(121, 40)
        Me.yi3.Name = "yi3"
        Me.yi3.Size = New System.Drawing.Size(59, 16)
        Me.yi3.TabIndex = 45
        Me.yi3.Text = "高外链"
        Me.yi3.UseVisualStyleBackColor = True
        '
        'yi10
        '
        Me.yi10.AutoSize = True
        Me.yi10.Location = New System.Drawing.Point(60, 70)
        Me.yi10.Name = "yi10"
        Me.yi10.Size = New System.Drawing.Size(59, 16)
        Me.yi10.TabIndex = 95
        Me.yi10.Text = "高年龄"
        Me.yi10.UseVisualStyleBackColor = True
        '
        'yi13
        '
        Me.yi13.AutoSize = True
        Me.yi13.Location = New System.Drawing.Point(60, 100)
        Me.yi13.Name = "yi13"
        Me.yi13.Size = New System.Drawing.Size(59, 16)
        Me.yi13.TabIndex = 96
        Me.yi13.Text = "纯字母"
        Me.yi13.UseVisualStyleBackColor = True
        '
        'yi11
        '
        Me.yi11.AutoSize = True
        Me.yi11.Location = New System.Drawing.Point(121, 70)
        Me.yi11.Name = "yi11"
        Me.yi11.Size = New System.Drawing.Size(65, 16)
        Me.yi11.TabIndex = 94
        Me.yi11.Text = "高Alexa"
        Me.yi11.UseVisualStyleBackColor = True
        '
        'yi2
        '
        Me.yi2.AutoSize = True
        Me.yi2.Location = New System.Drawing.Point(2, 70)
        Me.yi2.Name = "yi2"
        Me.yi2.Size = New System.Drawing.Size(59, 16)
        Me.yi2.TabIndex = 43
        Me.yi2.Text = "高权重"
        Me.yi2.UseVisualStyleBackColor = True
        '
        'yi12
        '
        Me.yi12.AutoSize = True
        Me.yi12.Location = New System.Drawing.Point(186, 70)
        Me.yi12.Name = "yi12"
        Me.yi12.Size = New System.Drawing.Size(53, 16)
        Me.yi12.TabIndex = 93
        Me.yi12.Text = "百度V"
        Me.yi12.UseVisualStyleBackColor = True
        '
        'yi4
        '
        Me.yi4.AutoSize = True
        Me.yi4.Location = New System.Drawing.Point(60, 40)
        Me.yi4.Name = "yi4"
        Me.yi4.Size = New System.Drawing.Size(59, 16)
        Me.yi4.TabIndex = 44
        Me.yi4.Text = "高收录"
        Me.yi4.UseVisualStyleBackColor = True
        '
        'yi7
        '
        Me.yi7.AutoSize = True
        Me.yi7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.yi7.Location = New System.Drawing.Point(153, 130)
        Me.yi7.Name = "yi7"
        Me.yi7.Size = New System.Drawing.Size(95, 16)
        Me.yi7.TabIndex = 50
        Me.yi7.Text = "全部备案域名"
        Me.yi7.UseVisualStyleBackColor = True
        '
        'yi8
        '
        Me.yi8.AutoSize = True
        Me.yi8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.yi8.Location = New System.Drawing.Point(3, 130)
        Me.yi8.Name = "yi8"
        Me.yi8.Size = New System.Drawing.Size(95, 16)
        Me.yi8.TabIndex = 54
        Me.yi8.Text = "万网备案域名"
        Me.yi8.UseVisualStyleBackColor = True
        '
        'yi6
        '
        Me.yi6.AutoSize = True
        Me.yi6.Location = New System.Drawing.Point(186, 100)
        Me.yi6.Name = "yi6"
        Me.yi6.Size = New System.Drawing.Size(47, 16)
        Me.yi6.TabIndex = 51
        Me.yi6.Text = "数字"
        Me.yi6.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(71, 136)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(10, 4)
        Me.ListBox1.TabIndex = 35
        '
        'qk1
        '
        Me.qk1.AutoSize = True
        Me.qk1.Location = New System.Drawing.Point(60, 272)
        Me.qk1.Name = "qk1"
        Me.qk1.Size = New System.Drawing.Size(29, 16)
        Me.qk1.TabIndex = 56
        Me.qk1.TabStop = True
        Me.qk1.Text = "1"
        Me.qk1.UseVisualStyleBackColor = True
        '
        'beitxt2
        '
        Me.beitxt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.beitxt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.beitxt2.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.beitxt2.ForeColor = System.Drawing.Color.White
        Me.beitxt2.Location = New System.Drawing.Point(0, 0)
        Me.beitxt2.Name = "beitxt2"
        Me.beitxt2.Size = New System.Drawing.Size(259, 24)
        Me.beitxt2.TabIndex = 55
        Me.beitxt2.Text = "最近6天删除已经备案 带属性域名"
        Me.beitxt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.guolv5)
        Me.Panel9.Controls.Add(Me.guolv4)
        Me.Panel9.Controls.Add(Me.guolv3)
        Me.Panel9.Controls.Add(Me.guolv2)
        Me.Panel9.Controls.Add(Me.guolv1)
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.Location = New System.Drawing.Point(4, 199)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(254, 67)
        Me.Panel9.TabIndex = 33
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(216, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "复位"
        '
        'guolv5
        '
        Me.guolv5.Location = New System.Drawing.Point(160, 33)
        Me.guolv5.Name = "guolv5"
        Me.guolv5.Size = New System.Drawing.Size(50, 21)
        Me.guolv5.TabIndex = 8
        '
        'guolv4
        '
        Me.guolv4.Location = New System.Drawing.Point(106, 33)
        Me.guolv4.Name = "guolv4"
        Me.guolv4.Size = New System.Drawing.Size(50, 21)
        Me.guolv4.TabIndex = 6
        '
        'guolv3
        '
        Me.guolv3.FormattingEnabled = True
        Me.guolv3.Items.AddRange(New Object() {".com", ".net", ".cn", "可手动输入"})
        Me.guolv3.Location = New System.Drawing.Point(3, 36)
        Me.guolv3.Name = "guolv3"
        Me.guolv3.Size = New System.Drawing.Size(64, 20)
        Me.guolv3.TabIndex = 4
        Me.guolv3.Text = "后缀"
        '
        'guolv2
        '
        Me.guolv2.Location = New System.Drawing.Point(73, 8)
        Me.guolv2.Name = "guolv2"
        Me.guolv2.Size = New System.Drawing.Size(137, 21)
        Me.guolv2.TabIndex = 2
        '
        'guolv1
        '
        Me.guolv1.FormattingEnabled = True
        Me.guolv1.Items.AddRange(New Object() {"包含", "开头", "结尾"})
        Me.guolv1.Location = New System.Drawing.Point(3, 8)
        Me.guolv1.Name = "guolv1"
        Me.guolv1.Size = New System.Drawing.Size(64, 20)
        Me.guolv1.TabIndex = 1
        Me.guolv1.Text = "包含"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(71, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "长度"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(143, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "--------"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.wei8)
        Me.GroupBox3.Controls.Add(Me.wei7)
        Me.GroupBox3.Controls.Add(Me.wei11)
        Me.GroupBox3.Controls.Add(Me.wei9)
        Me.GroupBox3.Controls.Add(Me.wei10)
        Me.GroupBox3.Controls.Add(Me.shaodeng2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.weibaymcji)
        Me.GroupBox3.Controls.Add(Me.wei2)
        Me.GroupBox3.Controls.Add(Me.wei3)
        Me.GroupBox3.Controls.Add(Me.wei4)
        Me.GroupBox3.Controls.Add(Me.wei5)
        Me.GroupBox3.Controls.Add(Me.wei6)
        Me.GroupBox3.Controls.Add(Me.wei1)
        Me.GroupBox3.Controls.Add(Me.jtsc2)
        Me.GroupBox3.Controls.Add(Me.qk2)
        Me.GroupBox3.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 236)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(64, 30)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        '
        'wei8
        '
        Me.wei8.AutoSize = True
        Me.wei8.Location = New System.Drawing.Point(147, 84)
        Me.wei8.Name = "wei8"
        Me.wei8.Size = New System.Drawing.Size(59, 16)
        Me.wei8.TabIndex = 98
        Me.wei8.Text = "高外链"
        Me.wei8.UseVisualStyleBackColor = True
        '
        'wei7
        '
        Me.wei7.AutoSize = True
        Me.wei7.Location = New System.Drawing.Point(73, 84)
        Me.wei7.Name = "wei7"
        Me.wei7.Size = New System.Drawing.Size(59, 16)
        Me.wei7.TabIndex = 97
        Me.wei7.TabStop = True
        Me.wei7.Text = "高年龄"
        Me.wei7.UseVisualStyleBackColor = True
        '
        'wei11
        '
        Me.wei11.AutoSize = True
        Me.wei11.Location = New System.Drawing.Point(147, 106)
        Me.wei11.Name = "wei11"
        Me.wei11.Size = New System.Drawing.Size(65, 16)
        Me.wei11.TabIndex = 96
        Me.wei11.TabStop = True
        Me.wei11.Text = "高Alexa"
        Me.wei11.UseVisualStyleBackColor = True
        '
        'wei9
        '
        Me.wei9.AutoSize = True
        Me.wei9.Location = New System.Drawing.Point(8, 106)
        Me.wei9.Name = "wei9"
        Me.wei9.Size = New System.Drawing.Size(59, 16)
        Me.wei9.TabIndex = 95
        Me.wei9.TabStop = True
        Me.wei9.Text = "纯字母"
        Me.wei9.UseVisualStyleBackColor = True
        '
        'wei10
        '
        Me.wei10.AutoSize = True
        Me.wei10.Location = New System.Drawing.Point(73, 106)
        Me.wei10.Name = "wei10"
        Me.wei10.Size = New System.Drawing.Size(59, 16)
        Me.wei10.TabIndex = 94
        Me.wei10.TabStop = True
        Me.wei10.Text = "全声母"
        Me.wei10.UseVisualStyleBackColor = True
        '
        'shaodeng2
        '
        Me.shaodeng2.BackColor = System.Drawing.Color.White
        Me.shaodeng2.Image = CType(resources.GetObject("shaodeng2.Image"), System.Drawing.Image)
        Me.shaodeng2.Location = New System.Drawing.Point(164, 153)
        Me.shaodeng2.Name = "shaodeng2"
        Me.shaodeng2.Size = New System.Drawing.Size(24, 24)
        Me.shaodeng2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.shaodeng2.TabIndex = 93
        Me.shaodeng2.TabStop = False
        Me.shaodeng2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 24)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "未备案 带属性域名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'weibaymcji
        '
        Me.weibaymcji.Cursor = System.Windows.Forms.Cursors.Hand
        Me.weibaymcji.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.weibaymcji.Location = New System.Drawing.Point(16, 148)
        Me.weibaymcji.Name = "weibaymcji"
        Me.weibaymcji.Size = New System.Drawing.Size(196, 30)
        Me.weibaymcji.TabIndex = 69
        Me.weibaymcji.Text = "确 定 筛 选"
        Me.weibaymcji.UseVisualStyleBackColor = True
        '
        'wei2
        '
        Me.wei2.AutoSize = True
        Me.wei2.Location = New System.Drawing.Point(8, 84)
        Me.wei2.Name = "wei2"
        Me.wei2.Size = New System.Drawing.Size(59, 16)
        Me.wei2.TabIndex = 68
        Me.wei2.TabStop = True
        Me.wei2.Text = "高权重"
        Me.wei2.UseVisualStyleBackColor = True
        '
        'wei3
        '
        Me.wei3.AutoSize = True
        Me.wei3.Location = New System.Drawing.Point(147, 62)
        Me.wei3.Name = "wei3"
        Me.wei3.Size = New System.Drawing.Size(59, 16)
        Me.wei3.TabIndex = 67
        Me.wei3.TabStop = True
        Me.wei3.Text = "高反链"
        Me.wei3.UseVisualStyleBackColor = True
        '
        'wei4
        '
        Me.wei4.AutoSize = True
        Me.wei4.Location = New System.Drawing.Point(73, 62)
        Me.wei4.Name = "wei4"
        Me.wei4.Size = New System.Drawing.Size(59, 16)
        Me.wei4.TabIndex = 66
        Me.wei4.TabStop = True
        Me.wei4.Text = "高收录"
        Me.wei4.UseVisualStyleBackColor = True
        '
        'wei5
        '
        Me.wei5.AutoSize = True
        Me.wei5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.wei5.Location = New System.Drawing.Point(8, 128)
        Me.wei5.Name = "wei5"
        Me.wei5.Size = New System.Drawing.Size(47, 16)
        Me.wei5.TabIndex = 65
        Me.wei5.TabStop = True
        Me.wei5.Text = "拼音"
        Me.wei5.UseVisualStyleBackColor = True
        '
        'wei6
        '
        Me.wei6.AutoSize = True
        Me.wei6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.wei6.Location = New System.Drawing.Point(147, 128)
        Me.wei6.Name = "wei6"
        Me.wei6.Size = New System.Drawing.Size(47, 16)
        Me.wei6.TabIndex = 64
        Me.wei6.TabStop = True
        Me.wei6.Text = "数字"
        Me.wei6.UseVisualStyleBackColor = True
        '
        'wei1
        '
        Me.wei1.AutoSize = True
        Me.wei1.Location = New System.Drawing.Point(8, 62)
        Me.wei1.Name = "wei1"
        Me.wei1.Size = New System.Drawing.Size(47, 16)
        Me.wei1.TabIndex = 63
        Me.wei1.TabStop = True
        Me.wei1.Text = "高PR"
        Me.wei1.UseVisualStyleBackColor = True
        '
        'jtsc2
        '
        Me.jtsc2.FormattingEnabled = True
        Me.jtsc2.Items.AddRange(New Object() {"今天删除未备案域名", "明天", "后天", "昨天", "前天", "大前天删除未备案域名"})
        Me.jtsc2.Location = New System.Drawing.Point(8, 39)
        Me.jtsc2.Name = "jtsc2"
        Me.jtsc2.Size = New System.Drawing.Size(204, 20)
        Me.jtsc2.TabIndex = 59
        Me.jtsc2.Text = "今天删除未备案域名"
        '
        'qk2
        '
        Me.qk2.AutoSize = True
        Me.qk2.Location = New System.Drawing.Point(73, 157)
        Me.qk2.Name = "qk2"
        Me.qk2.Size = New System.Drawing.Size(14, 13)
        Me.qk2.TabIndex = 71
        Me.qk2.TabStop = True
        Me.qk2.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.Panel10)
        Me.TabPage7.Controls.Add(Me.beitxt3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(241, 318)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "结果导出"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.Label8)
        Me.Panel10.Controls.Add(Me.daochu4)
        Me.Panel10.Controls.Add(Me.beitxt4)
        Me.Panel10.Controls.Add(Me.daochu5)
        Me.Panel10.Controls.Add(Me.daochu3)
        Me.Panel10.Controls.Add(Me.daochu2)
        Me.Panel10.Controls.Add(Me.daochu1)
        Me.Panel10.Controls.Add(Me.daochu)
        Me.Panel10.Controls.Add(Me.daochu6)
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.Button3)
        Me.Panel10.Controls.Add(Me.guolv11)
        Me.Panel10.Controls.Add(Me.guolv10)
        Me.Panel10.Controls.Add(Me.guolv9)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.guolv6)
        Me.Panel10.Controls.Add(Me.guolv8)
        Me.Panel10.Controls.Add(Me.guolv7)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Location = New System.Drawing.Point(0, 41)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(249, 288)
        Me.Panel10.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(216, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "复位"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(18, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "查看导出"
        Me.Label8.Visible = False
        '
        'daochu4
        '
        Me.daochu4.AutoSize = True
        Me.daochu4.Location = New System.Drawing.Point(151, 213)
        Me.daochu4.Name = "daochu4"
        Me.daochu4.Size = New System.Drawing.Size(72, 16)
        Me.daochu4.TabIndex = 57
        Me.daochu4.Text = "审核时间"
        Me.daochu4.UseVisualStyleBackColor = True
        '
        'beitxt4
        '
        Me.beitxt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.beitxt4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.beitxt4.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.beitxt4.ForeColor = System.Drawing.Color.White
        Me.beitxt4.Location = New System.Drawing.Point(-2, 154)
        Me.beitxt4.Name = "beitxt4"
        Me.beitxt4.Size = New System.Drawing.Size(259, 24)
        Me.beitxt4.TabIndex = 59
        Me.beitxt4.Text = "选 择 导 出"
        Me.beitxt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'daochu5
        '
        Me.daochu5.AutoSize = True
        Me.daochu5.Location = New System.Drawing.Point(201, 186)
        Me.daochu5.Name = "daochu5"
        Me.daochu5.Size = New System.Drawing.Size(48, 16)
        Me.daochu5.TabIndex = 58
        Me.daochu5.Text = "其他"
        Me.daochu5.UseVisualStyleBackColor = True
        '
        'daochu3
        '
        Me.daochu3.AutoSize = True
        Me.daochu3.Location = New System.Drawing.Point(92, 213)
        Me.daochu3.Name = "daochu3"
        Me.daochu3.Size = New System.Drawing.Size(60, 16)
        Me.daochu3.TabIndex = 56
        Me.daochu3.Text = "备案号"
        Me.daochu3.UseVisualStyleBackColor = True
        '
        'daochu2
        '
        Me.daochu2.AutoSize = True
        Me.daochu2.Location = New System.Drawing.Point(150, 188)
        Me.daochu2.Name = "daochu2"
        Me.daochu2.Size = New System.Drawing.Size(48, 16)
        Me.daochu2.TabIndex = 55
        Me.daochu2.Text = "性质"
        Me.daochu2.UseVisualStyleBackColor = True
        '
        'daochu1
        '
        Me.daochu1.AutoSize = True
        Me.daochu1.Checked = True
        Me.daochu1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.daochu1.Location = New System.Drawing.Point(92, 188)
        Me.daochu1.Name = "daochu1"
        Me.daochu1.Size = New System.Drawing.Size(48, 16)
        Me.daochu1.TabIndex = 54
        Me.daochu1.Text = "域名"
        Me.daochu1.UseVisualStyleBackColor = True
        '
        'daochu
        '
        Me.daochu.FormattingEnabled = True
        Me.daochu.Items.AddRange(New Object() {"复制:", "导出TXT:", "导出报表:"})
        Me.daochu.Location = New System.Drawing.Point(4, 189)
        Me.daochu.Name = "daochu"
        Me.daochu.Size = New System.Drawing.Size(80, 20)
        Me.daochu.TabIndex = 53
        Me.daochu.Text = "复制："
        '
        'daochu6
        '
        Me.daochu6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.daochu6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.daochu6.Location = New System.Drawing.Point(4, 239)
        Me.daochu6.Name = "daochu6"
        Me.daochu6.Size = New System.Drawing.Size(242, 30)
        Me.daochu6.TabIndex = 52
        Me.daochu6.Text = "确 定 导 出"
        Me.daochu6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(128, 101)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(118, 30)
        Me.Button4.TabIndex = 51
        Me.Button4.Text = "返 回"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(3, 101)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 30)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "确 定 筛 选"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'guolv11
        '
        Me.guolv11.Location = New System.Drawing.Point(196, 68)
        Me.guolv11.Name = "guolv11"
        Me.guolv11.Size = New System.Drawing.Size(50, 21)
        Me.guolv11.TabIndex = 12
        '
        'guolv10
        '
        Me.guolv10.Location = New System.Drawing.Point(141, 68)
        Me.guolv10.Name = "guolv10"
        Me.guolv10.Size = New System.Drawing.Size(50, 21)
        Me.guolv10.TabIndex = 11
        '
        'guolv9
        '
        Me.guolv9.FormattingEnabled = True
        Me.guolv9.Items.AddRange(New Object() {".com", ".net", ".cn", "可手动输入"})
        Me.guolv9.Location = New System.Drawing.Point(3, 69)
        Me.guolv9.Name = "guolv9"
        Me.guolv9.Size = New System.Drawing.Size(98, 20)
        Me.guolv9.TabIndex = 10
        Me.guolv9.Text = "后缀"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(105, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "长度"
        '
        'guolv6
        '
        Me.guolv6.FormattingEnabled = True
        Me.guolv6.Items.AddRange(New Object() {"所有域名", "有备案", "无备案"})
        Me.guolv6.Location = New System.Drawing.Point(3, 6)
        Me.guolv6.Name = "guolv6"
        Me.guolv6.Size = New System.Drawing.Size(243, 20)
        Me.guolv6.TabIndex = 4
        Me.guolv6.Text = "所有域名"
        '
        'guolv8
        '
        Me.guolv8.Location = New System.Drawing.Point(107, 36)
        Me.guolv8.Name = "guolv8"
        Me.guolv8.Size = New System.Drawing.Size(105, 21)
        Me.guolv8.TabIndex = 2
        '
        'guolv7
        '
        Me.guolv7.FormattingEnabled = True
        Me.guolv7.Items.AddRange(New Object() {"域名包含", "    开头", "    结尾", "  不包含"})
        Me.guolv7.Location = New System.Drawing.Point(3, 37)
        Me.guolv7.Name = "guolv7"
        Me.guolv7.Size = New System.Drawing.Size(98, 20)
        Me.guolv7.TabIndex = 0
        Me.guolv7.Text = "域名中包含"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(160, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "--------"
        '
        'beitxt3
        '
        Me.beitxt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.beitxt3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.beitxt3.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.beitxt3.ForeColor = System.Drawing.Color.White
        Me.beitxt3.Location = New System.Drawing.Point(-21, 14)
        Me.beitxt3.Name = "beitxt3"
        Me.beitxt3.Size = New System.Drawing.Size(259, 24)
        Me.beitxt3.TabIndex = 56
        Me.beitxt3.Text = "导 出 前 筛 选"
        Me.beitxt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zhuTab2
        '
        Me.zhuTab2.BackColor = System.Drawing.Color.White
        Me.zhuTab2.Controls.Add(Me.Panel12)
        Me.zhuTab2.Location = New System.Drawing.Point(4, 22)
        Me.zhuTab2.Name = "zhuTab2"
        Me.zhuTab2.Padding = New System.Windows.Forms.Padding(3)
        Me.zhuTab2.Size = New System.Drawing.Size(999, 506)
        Me.zhuTab2.TabIndex = 1
        Me.zhuTab2.Text = "zhuTab2"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.jiaock1)
        Me.Panel12.Controls.Add(Me.jiaock0)
        Me.Panel12.Controls.Add(Me.jiaochengtu)
        Me.Panel12.Location = New System.Drawing.Point(6, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(879, 484)
        Me.Panel12.TabIndex = 0
        '
        'jiaock1
        '
        Me.jiaock1.Controls.Add(Me.jiaocheng10)
        Me.jiaock1.Controls.Add(Me.jiaocheng6)
        Me.jiaock1.Controls.Add(Me.jiaocheng9)
        Me.jiaock1.Controls.Add(Me.jiaocheng8)
        Me.jiaock1.Controls.Add(Me.jiaocheng7)
        Me.jiaock1.Controls.Add(Me.jiaochengx)
        Me.jiaock1.Location = New System.Drawing.Point(762, 2)
        Me.jiaock1.Name = "jiaock1"
        Me.jiaock1.Size = New System.Drawing.Size(97, 498)
        Me.jiaock1.TabIndex = 7
        '
        'jiaocheng10
        '
        Me.jiaocheng10.Image = CType(resources.GetObject("jiaocheng10.Image"), System.Drawing.Image)
        Me.jiaocheng10.Location = New System.Drawing.Point(5, 371)
        Me.jiaocheng10.Name = "jiaocheng10"
        Me.jiaocheng10.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng10.TabIndex = 6
        Me.jiaocheng10.TabStop = False
        '
        'jiaocheng6
        '
        Me.jiaocheng6.Image = CType(resources.GetObject("jiaocheng6.Image"), System.Drawing.Image)
        Me.jiaocheng6.Location = New System.Drawing.Point(5, 10)
        Me.jiaocheng6.Name = "jiaocheng6"
        Me.jiaocheng6.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng6.TabIndex = 1
        Me.jiaocheng6.TabStop = False
        '
        'jiaocheng9
        '
        Me.jiaocheng9.Image = CType(resources.GetObject("jiaocheng9.Image"), System.Drawing.Image)
        Me.jiaocheng9.Location = New System.Drawing.Point(5, 281)
        Me.jiaocheng9.Name = "jiaocheng9"
        Me.jiaocheng9.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng9.TabIndex = 4
        Me.jiaocheng9.TabStop = False
        '
        'jiaocheng8
        '
        Me.jiaocheng8.Image = CType(resources.GetObject("jiaocheng8.Image"), System.Drawing.Image)
        Me.jiaocheng8.Location = New System.Drawing.Point(5, 191)
        Me.jiaocheng8.Name = "jiaocheng8"
        Me.jiaocheng8.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng8.TabIndex = 3
        Me.jiaocheng8.TabStop = False
        '
        'jiaocheng7
        '
        Me.jiaocheng7.Image = CType(resources.GetObject("jiaocheng7.Image"), System.Drawing.Image)
        Me.jiaocheng7.Location = New System.Drawing.Point(5, 101)
        Me.jiaocheng7.Name = "jiaocheng7"
        Me.jiaocheng7.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng7.TabIndex = 2
        Me.jiaocheng7.TabStop = False
        '
        'jiaochengx
        '
        Me.jiaochengx.BackColor = System.Drawing.Color.Gainsboro
        Me.jiaochengx.Location = New System.Drawing.Point(3, 5)
        Me.jiaochengx.Name = "jiaochengx"
        Me.jiaochengx.Size = New System.Drawing.Size(84, 90)
        Me.jiaochengx.TabIndex = 5
        Me.jiaochengx.Text = "1"
        Me.jiaochengx.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'jiaock0
        '
        Me.jiaock0.Controls.Add(Me.jiaocheng5)
        Me.jiaock0.Controls.Add(Me.jiaocheng1)
        Me.jiaock0.Controls.Add(Me.jiaocheng4)
        Me.jiaock0.Controls.Add(Me.jiaocheng3)
        Me.jiaock0.Controls.Add(Me.jiaocheng2)
        Me.jiaock0.Controls.Add(Me.jiaocheng)
        Me.jiaock0.Location = New System.Drawing.Point(3, 3)
        Me.jiaock0.Name = "jiaock0"
        Me.jiaock0.Size = New System.Drawing.Size(97, 498)
        Me.jiaock0.TabIndex = 6
        '
        'jiaocheng5
        '
        Me.jiaocheng5.Image = CType(resources.GetObject("jiaocheng5.Image"), System.Drawing.Image)
        Me.jiaocheng5.Location = New System.Drawing.Point(5, 371)
        Me.jiaocheng5.Name = "jiaocheng5"
        Me.jiaocheng5.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng5.TabIndex = 6
        Me.jiaocheng5.TabStop = False
        '
        'jiaocheng1
        '
        Me.jiaocheng1.Image = CType(resources.GetObject("jiaocheng1.Image"), System.Drawing.Image)
        Me.jiaocheng1.Location = New System.Drawing.Point(5, 10)
        Me.jiaocheng1.Name = "jiaocheng1"
        Me.jiaocheng1.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng1.TabIndex = 1
        Me.jiaocheng1.TabStop = False
        '
        'jiaocheng4
        '
        Me.jiaocheng4.Image = CType(resources.GetObject("jiaocheng4.Image"), System.Drawing.Image)
        Me.jiaocheng4.Location = New System.Drawing.Point(5, 281)
        Me.jiaocheng4.Name = "jiaocheng4"
        Me.jiaocheng4.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng4.TabIndex = 4
        Me.jiaocheng4.TabStop = False
        '
        'jiaocheng3
        '
        Me.jiaocheng3.Image = CType(resources.GetObject("jiaocheng3.Image"), System.Drawing.Image)
        Me.jiaocheng3.Location = New System.Drawing.Point(5, 191)
        Me.jiaocheng3.Name = "jiaocheng3"
        Me.jiaocheng3.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng3.TabIndex = 3
        Me.jiaocheng3.TabStop = False
        '
        'jiaocheng2
        '
        Me.jiaocheng2.Image = CType(resources.GetObject("jiaocheng2.Image"), System.Drawing.Image)
        Me.jiaocheng2.Location = New System.Drawing.Point(5, 101)
        Me.jiaocheng2.Name = "jiaocheng2"
        Me.jiaocheng2.Size = New System.Drawing.Size(80, 70)
        Me.jiaocheng2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaocheng2.TabIndex = 2
        Me.jiaocheng2.TabStop = False
        '
        'jiaocheng
        '
        Me.jiaocheng.BackColor = System.Drawing.Color.Gainsboro
        Me.jiaocheng.Location = New System.Drawing.Point(3, 5)
        Me.jiaocheng.Name = "jiaocheng"
        Me.jiaocheng.Size = New System.Drawing.Size(84, 90)
        Me.jiaocheng.TabIndex = 5
        Me.jiaocheng.Text = "1"
        Me.jiaocheng.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'jiaochengtu
        '
        Me.jiaochengtu.Image = CType(resources.GetObject("jiaochengtu.Image"), System.Drawing.Image)
        Me.jiaochengtu.Location = New System.Drawing.Point(346, 145)
        Me.jiaochengtu.Name = "jiaochengtu"
        Me.jiaochengtu.Size = New System.Drawing.Size(243, 114)
        Me.jiaochengtu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.jiaochengtu.TabIndex = 0
        Me.jiaochengtu.TabStop = False
        '
        'zhuTab3
        '
        Me.zhuTab3.BackColor = System.Drawing.Color.White
        Me.zhuTab3.Controls.Add(Me.WebBrowser2)
        Me.zhuTab3.Location = New System.Drawing.Point(4, 22)
        Me.zhuTab3.Name = "zhuTab3"
        Me.zhuTab3.Padding = New System.Windows.Forms.Padding(3)
        Me.zhuTab3.Size = New System.Drawing.Size(999, 506)
        Me.zhuTab3.TabIndex = 2
        Me.zhuTab3.Text = "zhuTab3"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(993, 500)
        Me.WebBrowser2.TabIndex = 0
        '
        'zhuTab4
        '
        Me.zhuTab4.BackColor = System.Drawing.Color.White
        Me.zhuTab4.Controls.Add(Me.dingshikuan)
        Me.zhuTab4.Location = New System.Drawing.Point(4, 22)
        Me.zhuTab4.Name = "zhuTab4"
        Me.zhuTab4.Padding = New System.Windows.Forms.Padding(3)
        Me.zhuTab4.Size = New System.Drawing.Size(999, 506)
        Me.zhuTab4.TabIndex = 3
        Me.zhuTab4.Text = "zhuTab4"
        '
        'dingshikuan
        '
        Me.dingshikuan.Controls.Add(Me.dingshibiao)
        Me.dingshikuan.Controls.Add(Me.Label53)
        Me.dingshikuan.Controls.Add(Me.ComboBox5)
        Me.dingshikuan.Controls.Add(Me.ComboBox9)
        Me.dingshikuan.Controls.Add(Me.Button8)
        Me.dingshikuan.Controls.Add(Me.Button9)
        Me.dingshikuan.Controls.Add(Me.RadioButton2)
        Me.dingshikuan.Controls.Add(Me.RadioButton1)
        Me.dingshikuan.Controls.Add(Me.ComboBox6)
        Me.dingshikuan.Controls.Add(Me.dingshitiao)
        Me.dingshikuan.Location = New System.Drawing.Point(311, 54)
        Me.dingshikuan.Name = "dingshikuan"
        Me.dingshikuan.Size = New System.Drawing.Size(370, 240)
        Me.dingshikuan.TabIndex = 43
        Me.dingshikuan.TabStop = False
        '
        'dingshibiao
        '
        Me.dingshibiao.BackColor = System.Drawing.Color.Transparent
        Me.dingshibiao.Image = CType(resources.GetObject("dingshibiao.Image"), System.Drawing.Image)
        Me.dingshibiao.Location = New System.Drawing.Point(125, 0)
        Me.dingshibiao.Name = "dingshibiao"
        Me.dingshibiao.Size = New System.Drawing.Size(24, 24)
        Me.dingshibiao.TabIndex = 46
        Me.dingshibiao.TabStop = False
        '
        'Label53
        '
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label53.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(72, 209)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(213, 19)
        Me.Label53.TabIndex = 45
        Me.Label53.Text = "."
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"0时", "1时", "2时", "3时", "4时", "5时", "6时", "7时", "8时", "9时", "10时", "11时", "12时", "13时", "14时", "15时", "16时", "17时", "18时", "19时", "20时", "21时", "22时", "23时"})
        Me.ComboBox5.Location = New System.Drawing.Point(157, 73)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(56, 25)
        Me.ComboBox5.TabIndex = 39
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"关机", "注销", "重启"})
        Me.ComboBox9.Location = New System.Drawing.Point(280, 77)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox9.TabIndex = 44
        Me.ComboBox9.Text = "关机"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.Location = New System.Drawing.Point(188, 161)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(97, 30)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "取消"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.Location = New System.Drawing.Point(75, 161)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(97, 30)
        Me.Button9.TabIndex = 42
        Me.Button9.Text = "确定"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(78, 114)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton2.TabIndex = 41
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "不设置时间"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(78, 77)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton1.TabIndex = 40
        Me.RadioButton1.Text = "操作时间："
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"0分", "1分", "2分", "3分", "4分", "5分", "6分", "7分", "8分", "9分", "10分", "11分", "12分", "13分", "14分", "15分", "16分", "17分", "18分", "19分", "20分", "21分", "22分", "23分", "24分", "25分", "26分", "27分", "28分", "29分", "30分", "31分", "32分", "33分", "34分", "35分", "36分", "37分", "38分", "39分", "40分", "41分", "42分", "43分", "44分", "45分", "46分", "47分", "48分", "49分", "50分", "51分", "52分", "53分", "54分", "55分", "56分", "57分", "58分", "59分"})
        Me.ComboBox6.Location = New System.Drawing.Point(219, 73)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(55, 25)
        Me.ComboBox6.TabIndex = 38
        '
        'dingshitiao
        '
        Me.dingshitiao.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.dingshitiao.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dingshitiao.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.dingshitiao.ForeColor = System.Drawing.Color.White
        Me.dingshitiao.Location = New System.Drawing.Point(0, 19)
        Me.dingshitiao.Name = "dingshitiao"
        Me.dingshitiao.Size = New System.Drawing.Size(370, 24)
        Me.dingshitiao.TabIndex = 26
        Me.dingshitiao.Text = "定时关机"
        Me.dingshitiao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zhuTab5
        '
        Me.zhuTab5.BackColor = System.Drawing.Color.White
        Me.zhuTab5.Controls.Add(Me.Panel4)
        Me.zhuTab5.Location = New System.Drawing.Point(4, 22)
        Me.zhuTab5.Name = "zhuTab5"
        Me.zhuTab5.Padding = New System.Windows.Forms.Padding(3)
        Me.zhuTab5.Size = New System.Drawing.Size(999, 506)
        Me.zhuTab5.TabIndex = 4
        Me.zhuTab5.Text = "zhuTab5"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox12)
        Me.Panel4.Controls.Add(Me.GroupBox11)
        Me.Panel4.Controls.Add(Me.GroupBox7)
        Me.Panel4.Controls.Add(Me.GroupBox10)
        Me.Panel4.Location = New System.Drawing.Point(20, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(949, 394)
        Me.Panel4.TabIndex = 43
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.Panel5)
        Me.GroupBox12.Controls.Add(Me.TextBox23)
        Me.GroupBox12.Location = New System.Drawing.Point(144, 0)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(796, 384)
        Me.GroupBox12.TabIndex = 18
        Me.GroupBox12.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TabControl2)
        Me.Panel5.Location = New System.Drawing.Point(6, 10)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(784, 368)
        Me.Panel5.TabIndex = 27
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(-11, -30)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(810, 431)
        Me.TabControl2.TabIndex = 26
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.zhucetu)
        Me.TabPage4.Controls.Add(Me.Panel6)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.zhucetiao)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(802, 405)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "TabPage4"
        '
        'zhucetu
        '
        Me.zhucetu.BackColor = System.Drawing.Color.Transparent
        Me.zhucetu.Image = CType(resources.GetObject("zhucetu.Image"), System.Drawing.Image)
        Me.zhucetu.Location = New System.Drawing.Point(304, 26)
        Me.zhucetu.Name = "zhucetu"
        Me.zhucetu.Size = New System.Drawing.Size(24, 24)
        Me.zhucetu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zhucetu.TabIndex = 47
        Me.zhucetu.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.zhuce)
        Me.Panel6.Controls.Add(Me.TxtPassword1)
        Me.Panel6.Controls.Add(Me.qkcz1)
        Me.Panel6.Controls.Add(Me.TxtUser)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.txtqqhao)
        Me.Panel6.Controls.Add(Me.TxtPassword)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.zhucepd)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Location = New System.Drawing.Point(192, 56)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(407, 230)
        Me.Panel6.TabIndex = 27
        '
        'zhuce
        '
        Me.zhuce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zhuce.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zhuce.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zhuce.Location = New System.Drawing.Point(45, 174)
        Me.zhuce.Name = "zhuce"
        Me.zhuce.Size = New System.Drawing.Size(100, 38)
        Me.zhuce.TabIndex = 0
        Me.zhuce.Text = "开始注册"
        Me.zhuce.UseVisualStyleBackColor = True
        '
        'TxtPassword1
        '
        Me.TxtPassword1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPassword1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtPassword1.Location = New System.Drawing.Point(120, 93)
        Me.TxtPassword1.Name = "TxtPassword1"
        Me.TxtPassword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword1.Size = New System.Drawing.Size(136, 23)
        Me.TxtPassword1.TabIndex = 4
        '
        'qkcz1
        '
        Me.qkcz1.BackColor = System.Drawing.Color.White
        Me.qkcz1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.qkcz1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qkcz1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.qkcz1.Location = New System.Drawing.Point(208, 174)
        Me.qkcz1.Name = "qkcz1"
        Me.qkcz1.Size = New System.Drawing.Size(102, 38)
        Me.qkcz1.TabIndex = 54
        Me.qkcz1.Text = "清空重置"
        Me.qkcz1.UseVisualStyleBackColor = False
        '
        'TxtUser
        '
        Me.TxtUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtUser.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtUser.Location = New System.Drawing.Point(120, 37)
        Me.TxtUser.Name = "TxtUser"
        Me.TxtUser.Size = New System.Drawing.Size(136, 23)
        Me.TxtUser.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(55, 101)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 12)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "确认密码："
        '
        'txtqqhao
        '
        Me.txtqqhao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtqqhao.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtqqhao.Location = New System.Drawing.Point(120, 123)
        Me.txtqqhao.Name = "txtqqhao"
        Me.txtqqhao.Size = New System.Drawing.Size(136, 23)
        Me.txtqqhao.TabIndex = 51
        '
        'TxtPassword
        '
        Me.TxtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPassword.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtPassword.Location = New System.Drawing.Point(120, 64)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(136, 23)
        Me.TxtPassword.TabIndex = 3
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(55, 128)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 12)
        Me.Label42.TabIndex = 52
        Me.Label42.Text = "密保QQ号："
        '
        'zhucepd
        '
        Me.zhucepd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zhucepd.ForeColor = System.Drawing.Color.Maroon
        Me.zhucepd.Location = New System.Drawing.Point(-8, 149)
        Me.zhucepd.Name = "zhucepd"
        Me.zhucepd.Size = New System.Drawing.Size(391, 13)
        Me.zhucepd.TabIndex = 55
        Me.zhucepd.Text = "..."
        Me.zhucepd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(3, 42)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(113, 12)
        Me.Label44.TabIndex = 48
        Me.Label44.Text = "登陆账号（邮箱）："
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(81, 67)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 12)
        Me.Label45.TabIndex = 49
        Me.Label45.Text = "密码："
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(288, 499)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(268, 17)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "草根提示：先[开始查询] 再[结果筛选] 最后[导出]"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label41.Location = New System.Drawing.Point(247, 520)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 17)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "清 空 "
        '
        'zhucetiao
        '
        Me.zhucetiao.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.zhucetiao.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.zhucetiao.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zhucetiao.ForeColor = System.Drawing.Color.White
        Me.zhucetiao.Location = New System.Drawing.Point(198, 22)
        Me.zhucetiao.Name = "zhucetiao"
        Me.zhucetiao.Size = New System.Drawing.Size(329, 31)
        Me.zhucetiao.TabIndex = 26
        Me.zhucetiao.Text = "注册会员"
        Me.zhucetiao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.denglutu)
        Me.TabPage5.Controls.Add(Me.denglvtiao)
        Me.TabPage5.Controls.Add(Me.Panel7)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(802, 405)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "TabPage5"
        '
        'denglutu
        '
        Me.denglutu.BackColor = System.Drawing.Color.Transparent
        Me.denglutu.Image = CType(resources.GetObject("denglutu.Image"), System.Drawing.Image)
        Me.denglutu.Location = New System.Drawing.Point(304, 26)
        Me.denglutu.Name = "denglutu"
        Me.denglutu.Size = New System.Drawing.Size(24, 24)
        Me.denglutu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.denglutu.TabIndex = 49
        Me.denglutu.TabStop = False
        '
        'denglvtiao
        '
        Me.denglvtiao.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.denglvtiao.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.denglvtiao.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.denglvtiao.ForeColor = System.Drawing.Color.White
        Me.denglvtiao.Location = New System.Drawing.Point(198, 22)
        Me.denglvtiao.Name = "denglvtiao"
        Me.denglvtiao.Size = New System.Drawing.Size(329, 31)
        Me.denglvtiao.TabIndex = 48
        Me.denglvtiao.Text = "登陆会员"
        Me.denglvtiao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.denglua)
        Me.Panel7.Controls.Add(Me.denglub)
        Me.Panel7.Controls.Add(Me.Label47)
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.denglu)
        Me.Panel7.Controls.Add(Me.Label48)
        Me.Panel7.Controls.Add(Me.Label49)
        Me.Panel7.Location = New System.Drawing.Point(192, 56)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(358, 230)
        Me.Panel7.TabIndex = 28
        '
        'denglua
        '
        Me.denglua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.denglua.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.denglua.Location = New System.Drawing.Point(120, 37)
        Me.denglua.Name = "denglua"
        Me.denglua.Size = New System.Drawing.Size(136, 23)
        Me.denglua.TabIndex = 2
        '
        'denglub
        '
        Me.denglub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.denglub.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.denglub.Location = New System.Drawing.Point(120, 95)
        Me.denglub.Name = "denglub"
        Me.denglub.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.denglub.Size = New System.Drawing.Size(136, 23)
        Me.denglub.TabIndex = 3
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Location = New System.Drawing.Point(3, 138)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(352, 13)
        Me.Label47.TabIndex = 55
        Me.Label47.Text = "..."
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(208, 174)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(102, 38)
        Me.Button7.TabIndex = 54
        Me.Button7.Text = "清空重置"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'denglu
        '
        Me.denglu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.denglu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.denglu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.denglu.Location = New System.Drawing.Point(45, 174)
        Me.denglu.Name = "denglu"
        Me.denglu.Size = New System.Drawing.Size(100, 38)
        Me.denglu.TabIndex = 0
        Me.denglu.Text = "开始登录"
        Me.denglu.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(3, 42)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(113, 12)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = "登陆账号（邮箱）："
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(81, 98)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 12)
        Me.Label49.TabIndex = 49
        Me.Label49.Text = "密码："
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Controls.Add(Me.PictureBox17)
        Me.TabPage6.Controls.Add(Me.PictureBox18)
        Me.TabPage6.Controls.Add(Me.shoudongkaitong)
        Me.TabPage6.Controls.Add(Me.zhifudianji)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(802, 405)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "TabPage6"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label37.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(226, 99)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(132, 17)
        Me.Label37.TabIndex = 71
        Me.Label37.Text = "③ 推广  获得正式会员 "
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.tgljie3)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.tgljie1)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.Label73)
        Me.GroupBox6.Controls.Add(Me.Label76)
        Me.GroupBox6.Controls.Add(Me.ListView3)
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 110)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(766, 260)
        Me.GroupBox6.TabIndex = 72
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(403, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 29)
        Me.Button6.TabIndex = 82
        Me.Button6.Text = "复制推广地址"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'tgljie3
        '
        Me.tgljie3.AutoSize = True
        Me.tgljie3.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.tgljie3.ForeColor = System.Drawing.Color.Maroon
        Me.tgljie3.Location = New System.Drawing.Point(85, 110)
        Me.tgljie3.Name = "tgljie3"
        Me.tgljie3.Size = New System.Drawing.Size(161, 16)
        Me.tgljie3.TabIndex = 74
        Me.tgljie3.Text = "推广地址：请先注册/登录"
        Me.tgljie3.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Red
        Me.Label69.Location = New System.Drawing.Point(18, 53)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(154, 15)
        Me.Label69.TabIndex = 78
        Me.Label69.Text = "② 选择您喜欢的推广网址："
        '
        'tgljie1
        '
        Me.tgljie1.AutoSize = True
        Me.tgljie1.Checked = True
        Me.tgljie1.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.tgljie1.ForeColor = System.Drawing.Color.Maroon
        Me.tgljie1.Location = New System.Drawing.Point(85, 83)
        Me.tgljie1.Name = "tgljie1"
        Me.tgljie1.Size = New System.Drawing.Size(161, 16)
        Me.tgljie1.TabIndex = 73
        Me.tgljie1.TabStop = True
        Me.tgljie1.Text = "推广地址：请先注册/登录"
        Me.tgljie1.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label82.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Maroon
        Me.Label82.Location = New System.Drawing.Point(499, 53)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(260, 106)
        Me.Label82.TabIndex = 66
        Me.Label82.Text = "      你自己" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ↓↓推广↓↓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      张三    李四    王五   赵六" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "↓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & _
            "充值一年会员"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(499, 19)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(144, 17)
        Me.Label73.TabIndex = 77
        Me.Label73.Text = "③奖励办法： 一比一奖励" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label76.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(498, 185)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(212, 68)
        Me.Label76.TabIndex = 74
        Me.Label76.Text = "例如:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "您的下线[李四]充值成为一年会员" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "那么系统自动给你开通一年会员的奖励" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  (一" & _
            "般邀请10人注册，会有1人充值)"
        '
        'ListView3
        '
        Me.ListView3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListView3.Location = New System.Drawing.Point(13, 139)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(480, 114)
        Me.ListView3.TabIndex = 69
        Me.ListView3.UseCompatibleStateImageBehavior = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label80.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(18, 19)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(343, 17)
        Me.Label80.TabIndex = 68
        Me.Label80.Text = "① 游戏规则：获取推广链接,发布到网络任意处 （邀请人注册）"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(456, 49)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox17.TabIndex = 70
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(514, 23)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(27, 22)
        Me.PictureBox18.TabIndex = 69
        Me.PictureBox18.TabStop = False
        '
        'shoudongkaitong
        '
        Me.shoudongkaitong.AutoSize = True
        Me.shoudongkaitong.Cursor = System.Windows.Forms.Cursors.Hand
        Me.shoudongkaitong.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.shoudongkaitong.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.shoudongkaitong.Location = New System.Drawing.Point(226, 57)
        Me.shoudongkaitong.Name = "shoudongkaitong"
        Me.shoudongkaitong.Size = New System.Drawing.Size(219, 17)
        Me.shoudongkaitong.TabIndex = 68
        Me.shoudongkaitong.Text = "② 联系：QQ100000001 手动开通会员"
        '
        'zhifudianji
        '
        Me.zhifudianji.AutoSize = True
        Me.zhifudianji.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zhifudianji.Font = New System.Drawing.Font("微软雅黑", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zhifudianji.ForeColor = System.Drawing.Color.Maroon
        Me.zhifudianji.Location = New System.Drawing.Point(226, 15)
        Me.zhifudianji.Name = "zhifudianji"
        Me.zhifudianji.Size = New System.Drawing.Size(276, 17)
        Me.zhifudianji.TabIndex = 67
        Me.zhifudianji.Text = "①【无需等待】软件自动开通 正式会员：点击进入"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Location = New System.Drawing.Point(0, 42)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(1, 52)
        Me.TextBox23.TabIndex = 19
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label50)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 35)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(153, 60)
        Me.GroupBox11.TabIndex = 17
        Me.GroupBox11.TabStop = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label50.Location = New System.Drawing.Point(3, 11)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(138, 44)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "注册会员"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 167)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(145, 60)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(3, 11)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(138, 44)
        Me.Label51.TabIndex = 7
        Me.Label51.Text = "正式会员获取"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 101)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(145, 60)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label52.Location = New System.Drawing.Point(3, 11)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(138, 44)
        Me.Label52.TabIndex = 7
        Me.Label52.Text = "登录会员"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zhuTab6
        '
        Me.zhuTab6.BackColor = System.Drawing.Color.White
        Me.zhuTab6.Controls.Add(Me.GroupBox4)
        Me.zhuTab6.Location = New System.Drawing.Point(4, 22)
        Me.zhuTab6.Name = "zhuTab6"
        Me.zhuTab6.Padding = New System.Windows.Forms.Padding(3)
        Me.zhuTab6.Size = New System.Drawing.Size(999, 506)
        Me.zhuTab6.TabIndex = 5
        Me.zhuTab6.Text = "zhuTab6"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.bbgximg)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Panel13)
        Me.GroupBox4.Location = New System.Drawing.Point(112, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(370, 240)
        Me.GroupBox4.TabIndex = 78
        Me.GroupBox4.TabStop = False
        '
        'bbgximg
        '
        Me.bbgximg.BackColor = System.Drawing.Color.Transparent
        Me.bbgximg.Image = CType(resources.GetObject("bbgximg.Image"), System.Drawing.Image)
        Me.bbgximg.Location = New System.Drawing.Point(132, 23)
        Me.bbgximg.Name = "bbgximg"
        Me.bbgximg.Size = New System.Drawing.Size(16, 18)
        Me.bbgximg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bbgximg.TabIndex = 79
        Me.bbgximg.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(0, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(370, 24)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "版本更新"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.banbentxt)
        Me.Panel13.Controls.Add(Me.gengxin3)
        Me.Panel13.Controls.Add(Me.labegengxin)
        Me.Panel13.Controls.Add(Me.Label11)
        Me.Panel13.Controls.Add(Me.ProgressBar2)
        Me.Panel13.Location = New System.Drawing.Point(71, 79)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(234, 135)
        Me.Panel13.TabIndex = 78
        '
        'banbentxt
        '
        Me.banbentxt.Location = New System.Drawing.Point(-29, -28)
        Me.banbentxt.Name = "banbentxt"
        Me.banbentxt.Size = New System.Drawing.Size(289, 175)
        Me.banbentxt.TabIndex = 79
        Me.banbentxt.Text = "当前已是最新版本，无需更新！"
        Me.banbentxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gengxin3
        '
        Me.gengxin3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gengxin3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gengxin3.Location = New System.Drawing.Point(13, 94)
        Me.gengxin3.Name = "gengxin3"
        Me.gengxin3.Size = New System.Drawing.Size(216, 30)
        Me.gengxin3.TabIndex = 78
        Me.gengxin3.Text = "确 定 10秒 更 新"
        Me.gengxin3.UseVisualStyleBackColor = True
        '
        'labegengxin
        '
        Me.labegengxin.AutoSize = True
        Me.labegengxin.Location = New System.Drawing.Point(29, 13)
        Me.labegengxin.Name = "labegengxin"
        Me.labegengxin.Size = New System.Drawing.Size(185, 12)
        Me.labegengxin.TabIndex = 76
        Me.labegengxin.Text = "本工具发现最新版本，是否更新？"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 12)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = ".."
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(16, 52)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(203, 12)
        Me.ProgressBar2.TabIndex = 74
        '
        'zuixiao
        '
        Me.zuixiao.AutoSize = True
        Me.zuixiao.BackColor = System.Drawing.Color.Transparent
        Me.zuixiao.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zuixiao.ForeColor = System.Drawing.Color.White
        Me.zuixiao.Location = New System.Drawing.Point(927, 12)
        Me.zuixiao.Name = "zuixiao"
        Me.zuixiao.Size = New System.Drawing.Size(26, 21)
        Me.zuixiao.TabIndex = 27
        Me.zuixiao.Text = "一"
        '
        'guanbi
        '
        Me.guanbi.AutoSize = True
        Me.guanbi.BackColor = System.Drawing.Color.Transparent
        Me.guanbi.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.guanbi.ForeColor = System.Drawing.Color.White
        Me.guanbi.Location = New System.Drawing.Point(968, 9)
        Me.guanbi.Name = "guanbi"
        Me.guanbi.Size = New System.Drawing.Size(24, 25)
        Me.guanbi.TabIndex = 28
        Me.guanbi.Text = "X"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 400
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(189, 15)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 12)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "..."
        '
        'chushitirm
        '
        Me.chushitirm.Enabled = True
        Me.chushitirm.Interval = 1000
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(669, 50)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 92
        Me.PictureBox14.TabStop = False
        '
        'leida
        '
        Me.leida.BackColor = System.Drawing.Color.Transparent
        Me.leida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.leida.Image = CType(resources.GetObject("leida.Image"), System.Drawing.Image)
        Me.leida.Location = New System.Drawing.Point(698, 55)
        Me.leida.Name = "leida"
        Me.leida.Size = New System.Drawing.Size(255, 40)
        Me.leida.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.leida.TabIndex = 91
        Me.leida.TabStop = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label55.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(235, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(89, 30)
        Me.Label55.TabIndex = 44
        Me.Label55.Text = "..."
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label96.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.LightGray
        Me.Label96.Location = New System.Drawing.Point(239, 1)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(29, 12)
        Me.Label96.TabIndex = 113
        Me.Label96.Text = "搜狗"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Silver
        Me.Label95.Location = New System.Drawing.Point(342, 1)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(77, 12)
        Me.Label95.TabIndex = 112
        Me.Label95.Text = "草根备案工具"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label93.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.LightGray
        Me.Label93.Location = New System.Drawing.Point(271, 1)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(65, 12)
        Me.Label93.TabIndex = 110
        Me.Label93.Text = "google一下"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label91.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.LightGray
        Me.Label91.Location = New System.Drawing.Point(177, 1)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(29, 12)
        Me.Label91.TabIndex = 108
        Me.Label91.Text = "百度"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label92.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.LightGray
        Me.Label92.Location = New System.Drawing.Point(210, 1)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(23, 12)
        Me.Label92.TabIndex = 109
        Me.Label92.Text = "360"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Silver
        Me.Label94.Location = New System.Drawing.Point(2, 1)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(179, 12)
        Me.Label94.TabIndex = 111
        Me.Label94.Text = "草根专注域名工具十年 您可以："
        '
        'caogentxt
        '
        Me.caogentxt.Controls.Add(Me.Label96)
        Me.caogentxt.Controls.Add(Me.Label95)
        Me.caogentxt.Controls.Add(Me.Label93)
        Me.caogentxt.Controls.Add(Me.Label91)
        Me.caogentxt.Controls.Add(Me.Label92)
        Me.caogentxt.Controls.Add(Me.Label94)
        Me.caogentxt.Location = New System.Drawing.Point(41, 58)
        Me.caogentxt.Name = "caogentxt"
        Me.caogentxt.Size = New System.Drawing.Size(427, 19)
        Me.caogentxt.TabIndex = 114
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Items.AddRange(New Object() {"备案查询", "备案查询工具 ", "备案查询软件", "备案批量查询", "备案批量查询工具", "备案批量查询软件", "网站备案查询", "网站备案查询工具 ", "网站备案查询软件", "网站备案批量查询", "网站备案批量查询工具", "网站备案批量查询软件", "工信部域名备案查询", "工信部备案查询", "工信部域名备案批量查询", "工信部备案批量查询", "域名备案查询", "域名备案查询工具 ", "域名备案查询软件", "域名备案批" & _
                "量查询", "域名备案批量查询工具", "域名备案批量查询软件", "域名接入商查询", "域名接入商查询工具", "域名接入商查询软件", "域名接入商批量查询", "网站接入商查询", "网站接入商查询工具", "网站接入商查询软件", "网站接入商批量查询"})
        Me.ListBox2.Location = New System.Drawing.Point(53, 19)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(102, 28)
        Me.ListBox2.TabIndex = 115
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 12
        Me.ListBox3.Items.AddRange(New Object() {"草根备案查询", "草根备案查询工具 ", "草根备案查询软件", "草根备案批量查询", "草根网站备案查询", "草根工信部备案查询", "草根域名备案查询", "草根域名备案查询工具 ", "草根域名备案查询软件", "草根域名备案批量查询"})
        Me.ListBox3.Location = New System.Drawing.Point(53, 53)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(102, 28)
        Me.ListBox3.TabIndex = 116
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.ListBox3)
        Me.Panel11.Controls.Add(Me.ListBox2)
        Me.Panel11.Location = New System.Drawing.Point(977, 18)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(12, 11)
        Me.Panel11.TabIndex = 117
        '
        'ding9
        '
        Me.ding9.AutoSize = True
        Me.ding9.BackColor = System.Drawing.Color.Transparent
        Me.ding9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ding9.Font = New System.Drawing.Font("宋体", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ding9.ForeColor = System.Drawing.Color.White
        Me.ding9.Location = New System.Drawing.Point(303, 13)
        Me.ding9.Name = "ding9"
        Me.ding9.Size = New System.Drawing.Size(97, 12)
        Me.ding9.TabIndex = 118
        Me.ding9.Text = "注册/登录/开通"
        '
        'ding3
        '
        Me.ding3.AutoSize = True
        Me.ding3.BackColor = System.Drawing.Color.Transparent
        Me.ding3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ding3.Font = New System.Drawing.Font("宋体", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ding3.ForeColor = System.Drawing.Color.White
        Me.ding3.Location = New System.Drawing.Point(28, 13)
        Me.ding3.Name = "ding3"
        Me.ding3.Size = New System.Drawing.Size(57, 12)
        Me.ding3.TabIndex = 125
        Me.ding3.Text = "访问官网"
        '
        'ding2
        '
        Me.ding2.BackColor = System.Drawing.Color.Transparent
        Me.ding2.Image = CType(resources.GetObject("ding2.Image"), System.Drawing.Image)
        Me.ding2.Location = New System.Drawing.Point(0, 1)
        Me.ding2.Name = "ding2"
        Me.ding2.Size = New System.Drawing.Size(27, 27)
        Me.ding2.TabIndex = 124
        Me.ding2.TabStop = False
        '
        'ding5
        '
        Me.ding5.AutoSize = True
        Me.ding5.BackColor = System.Drawing.Color.Transparent
        Me.ding5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ding5.Font = New System.Drawing.Font("宋体", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ding5.ForeColor = System.Drawing.Color.White
        Me.ding5.Location = New System.Drawing.Point(125, 13)
        Me.ding5.Name = "ding5"
        Me.ding5.Size = New System.Drawing.Size(57, 12)
        Me.ding5.TabIndex = 119
        Me.ding5.Text = "使用教程"
        '
        'ding4
        '
        Me.ding4.BackColor = System.Drawing.Color.Transparent
        Me.ding4.Image = CType(resources.GetObject("ding4.Image"), System.Drawing.Image)
        Me.ding4.Location = New System.Drawing.Point(98, 1)
        Me.ding4.Name = "ding4"
        Me.ding4.Size = New System.Drawing.Size(27, 27)
        Me.ding4.TabIndex = 123
        Me.ding4.TabStop = False
        '
        'ding6
        '
        Me.ding6.BackColor = System.Drawing.Color.Transparent
        Me.ding6.Image = CType(resources.GetObject("ding6.Image"), System.Drawing.Image)
        Me.ding6.Location = New System.Drawing.Point(188, 1)
        Me.ding6.Name = "ding6"
        Me.ding6.Size = New System.Drawing.Size(27, 27)
        Me.ding6.TabIndex = 122
        Me.ding6.TabStop = False
        '
        'ding8
        '
        Me.ding8.BackColor = System.Drawing.Color.Transparent
        Me.ding8.Image = CType(resources.GetObject("ding8.Image"), System.Drawing.Image)
        Me.ding8.Location = New System.Drawing.Point(278, 1)
        Me.ding8.Name = "ding8"
        Me.ding8.Size = New System.Drawing.Size(27, 25)
        Me.ding8.TabIndex = 121
        Me.ding8.TabStop = False
        '
        'ding7
        '
        Me.ding7.AutoSize = True
        Me.ding7.BackColor = System.Drawing.Color.Transparent
        Me.ding7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ding7.Font = New System.Drawing.Font("宋体", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ding7.ForeColor = System.Drawing.Color.White
        Me.ding7.Location = New System.Drawing.Point(214, 14)
        Me.ding7.Name = "ding7"
        Me.ding7.Size = New System.Drawing.Size(57, 12)
        Me.ding7.TabIndex = 120
        Me.ding7.Text = "问题处理"
        '
        'dingbut
        '
        Me.dingbut.Controls.Add(Me.ding9)
        Me.dingbut.Controls.Add(Me.ding3)
        Me.dingbut.Controls.Add(Me.ding2)
        Me.dingbut.Controls.Add(Me.ding5)
        Me.dingbut.Controls.Add(Me.ding4)
        Me.dingbut.Controls.Add(Me.ding6)
        Me.dingbut.Controls.Add(Me.ding8)
        Me.dingbut.Controls.Add(Me.ding7)
        Me.dingbut.Location = New System.Drawing.Point(438, 9)
        Me.dingbut.Name = "dingbut"
        Me.dingbut.Size = New System.Drawing.Size(404, 32)
        Me.dingbut.TabIndex = 126
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(1137, 673)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.dingbut)
        Me.Controls.Add(Me.guanbi)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.caogentxt)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.leida)
        Me.Controls.Add(Me.zuixiao)
        Me.Controls.Add(Me.ydbeijing)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.95R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "草根域名备案批量查询工具"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ydbeijing.ResumeLayout(False)
        Me.beikuan.ResumeLayout(False)
        Me.beikuan1.ResumeLayout(False)
        Me.zhuTab.ResumeLayout(False)
        Me.zhuTab1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        Me.youkuan1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.shaodeng1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.shaodeng2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.zhuTab2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.jiaock1.ResumeLayout(False)
        CType(Me.jiaocheng10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.jiaock0.ResumeLayout(False)
        CType(Me.jiaocheng5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaocheng2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jiaochengtu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.zhuTab3.ResumeLayout(False)
        Me.zhuTab4.ResumeLayout(False)
        Me.dingshikuan.ResumeLayout(False)
        Me.dingshikuan.PerformLayout()
        CType(Me.dingshibiao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.zhuTab5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.zhucetu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.denglutu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.zhuTab6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.bbgximg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.caogentxt.ResumeLayout(False)
        Me.caogentxt.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        CType(Me.ding2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ding4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ding6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ding8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dingbut.ResumeLayout(False)
        Me.dingbut.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
