Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList6 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList7 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList8 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList9 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.ImageList10 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList11 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList12 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.ImageList14 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.ImageList15 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Label64 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.ImageList17 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.ImageList18 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ImageList19 = New System.Windows.Forms.ImageList(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttivaFunzioniVocaliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PronunciaStatoDellaBatteriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngleseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.APropositoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ImageList20 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.ImageList21 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.ImageList22 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.Timer23 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.ImageList23 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer24 = New System.Windows.Forms.Timer(Me.components)
        Me.Label74 = New System.Windows.Forms.Label()
        Me.ImageList24 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.ImageList25 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer21 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.Timer22 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer26 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList27 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ImageList28 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList29 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList30 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList31 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer27 = New System.Windows.Forms.Timer(Me.components)
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.ImageList26 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList32 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer28 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.ImageList33 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList13 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer29 = New System.Windows.Forms.Timer(Me.components)
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.ImageList34 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Timer30 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(36, 568)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(92, 25)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "p0.gif")
        Me.ImageList1.Images.SetKeyName(1, "p1.gif")
        Me.ImageList1.Images.SetKeyName(2, "p2.gif")
        Me.ImageList1.Images.SetKeyName(3, "p3.gif")
        Me.ImageList1.Images.SetKeyName(4, "p4.gif")
        Me.ImageList1.Images.SetKeyName(5, "p5.gif")
        Me.ImageList1.Images.SetKeyName(6, "p6.gif")
        Me.ImageList1.Images.SetKeyName(7, "p7.gif")
        Me.ImageList1.Images.SetKeyName(8, "p8.gif")
        Me.ImageList1.Images.SetKeyName(9, "p9.gif")
        Me.ImageList1.Images.SetKeyName(10, "p10.bmp")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(164, 321)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(17, 69)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Digital-7", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(202, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 25)
        Me.Label1.TabIndex = 8
        Me.Label1.Tag = ""
        Me.Label1.Text = "N/A"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Digital-7", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(200, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 25)
        Me.Label2.TabIndex = 9
        Me.Label2.Tag = ""
        Me.Label2.Text = "N/A"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        Me.Label2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Digital-7", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(323, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 32)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "N/A"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.UseCompatibleTextRendering = True
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(58, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(320, 25)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "No City"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        Me.Label5.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(34, 512)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(90, 21)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Silver
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(41, 329)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 20)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "N/A"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Silver
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(104, 329)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "N/A"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.UseCompatibleTextRendering = True
        Me.Label7.Visible = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "0.png")
        Me.ImageList2.Images.SetKeyName(1, "1.png")
        Me.ImageList2.Images.SetKeyName(2, "2.png")
        Me.ImageList2.Images.SetKeyName(3, "3.png")
        Me.ImageList2.Images.SetKeyName(4, "4.png")
        Me.ImageList2.Images.SetKeyName(5, "5.png")
        Me.ImageList2.Images.SetKeyName(6, "6.png")
        Me.ImageList2.Images.SetKeyName(7, "7.png")
        Me.ImageList2.Images.SetKeyName(8, "8.png")
        Me.ImageList2.Images.SetKeyName(9, "9.png")
        Me.ImageList2.Images.SetKeyName(10, "10.png")
        Me.ImageList2.Images.SetKeyName(11, "11.png")
        Me.ImageList2.Images.SetKeyName(12, "12.png")
        Me.ImageList2.Images.SetKeyName(13, "13.png")
        Me.ImageList2.Images.SetKeyName(14, "14.png")
        Me.ImageList2.Images.SetKeyName(15, "15.png")
        Me.ImageList2.Images.SetKeyName(16, "16.png")
        Me.ImageList2.Images.SetKeyName(17, "1a.png")
        Me.ImageList2.Images.SetKeyName(18, "2a.png")
        Me.ImageList2.Images.SetKeyName(19, "3a.png")
        Me.ImageList2.Images.SetKeyName(20, "4a.png")
        Me.ImageList2.Images.SetKeyName(21, "5a.png")
        Me.ImageList2.Images.SetKeyName(22, "6a.png")
        Me.ImageList2.Images.SetKeyName(23, "7a.png")
        Me.ImageList2.Images.SetKeyName(24, "8a.png")
        Me.ImageList2.Images.SetKeyName(25, "9a.png")
        Me.ImageList2.Images.SetKeyName(26, "10a.png")
        Me.ImageList2.Images.SetKeyName(27, "11a.png")
        Me.ImageList2.Images.SetKeyName(28, "12a.png")
        Me.ImageList2.Images.SetKeyName(29, "13a.png")
        Me.ImageList2.Images.SetKeyName(30, "14a.png")
        Me.ImageList2.Images.SetKeyName(31, "15a.png")
        Me.ImageList2.Images.SetKeyName(32, "16a.png")
        Me.ImageList2.Images.SetKeyName(33, "1b.png")
        Me.ImageList2.Images.SetKeyName(34, "2b.png")
        Me.ImageList2.Images.SetKeyName(35, "3b.png")
        Me.ImageList2.Images.SetKeyName(36, "4b.png")
        Me.ImageList2.Images.SetKeyName(37, "5b.png")
        Me.ImageList2.Images.SetKeyName(38, "6b.png")
        Me.ImageList2.Images.SetKeyName(39, "7b.png")
        Me.ImageList2.Images.SetKeyName(40, "8b.png")
        Me.ImageList2.Images.SetKeyName(41, "9b.png")
        Me.ImageList2.Images.SetKeyName(42, "10b.png")
        Me.ImageList2.Images.SetKeyName(43, "11b.png")
        Me.ImageList2.Images.SetKeyName(44, "12b.png")
        Me.ImageList2.Images.SetKeyName(45, "13b.png")
        Me.ImageList2.Images.SetKeyName(46, "14b.png")
        Me.ImageList2.Images.SetKeyName(47, "15b.png")
        Me.ImageList2.Images.SetKeyName(48, "16b.png")
        Me.ImageList2.Images.SetKeyName(49, "p1.png")
        Me.ImageList2.Images.SetKeyName(50, "p2.png")
        Me.ImageList2.Images.SetKeyName(51, "p3.png")
        Me.ImageList2.Images.SetKeyName(52, "p4.png")
        Me.ImageList2.Images.SetKeyName(53, "p5.png")
        Me.ImageList2.Images.SetKeyName(54, "p6.png")
        Me.ImageList2.Images.SetKeyName(55, "p7.png")
        Me.ImageList2.Images.SetKeyName(56, "p8.png")
        Me.ImageList2.Images.SetKeyName(57, "p9.png")
        Me.ImageList2.Images.SetKeyName(58, "p10.png")
        Me.ImageList2.Images.SetKeyName(59, "p11.png")
        Me.ImageList2.Images.SetKeyName(60, "p12.png")
        Me.ImageList2.Images.SetKeyName(61, "p13.png")
        Me.ImageList2.Images.SetKeyName(62, "p14.png")
        Me.ImageList2.Images.SetKeyName(63, "p15.png")
        Me.ImageList2.Images.SetKeyName(64, "p16.png")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(350, 84)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(95, 95)
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(61, 57)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(86, 73)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(61, 254)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(86, 73)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Digital-7", 45.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(171, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 49)
        Me.Label9.TabIndex = 21
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(165, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(163, 21)
        Me.Label10.TabIndex = 22
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        Me.Label10.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(41, 403)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "CITY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        Me.Label3.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(431, 403)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 16)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Exit"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.UseCompatibleTextRendering = True
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(89, 402)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 18)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "FAV."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        Me.Label13.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Location = New System.Drawing.Point(207, 254)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(86, 73)
        Me.PictureBox11.TabIndex = 35
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Location = New System.Drawing.Point(353, 254)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(86, 73)
        Me.PictureBox12.TabIndex = 36
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Silver
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(40, 217)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 22)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "N/A"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.UseCompatibleTextRendering = True
        Me.Label14.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(223, 142)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 38
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(364, 402)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 18)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Update"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.UseCompatibleTextRendering = True
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Digital-7", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Silver
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(39, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 22)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "N/A"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Digital-7", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Silver
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(39, 176)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 22)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "N/A"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.UseCompatibleTextRendering = True
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Digital-7", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Silver
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(95, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 22)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "N/A"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.UseCompatibleTextRendering = True
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Digital-7", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Silver
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(95, 176)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 22)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "N/A"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.UseCompatibleTextRendering = True
        Me.Label20.Visible = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(32, 545)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(107, 15)
        Me.RichTextBox3.TabIndex = 45
        Me.RichTextBox3.Text = ""
        Me.RichTextBox3.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(310, 321)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(17, 69)
        Me.PictureBox15.TabIndex = 49
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(456, 321)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(17, 69)
        Me.PictureBox16.TabIndex = 50
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Silver
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.Location = New System.Drawing.Point(187, 329)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(55, 20)
        Me.Label55.TabIndex = 54
        Me.Label55.Text = "N/A"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.UseCompatibleTextRendering = True
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Silver
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.Location = New System.Drawing.Point(250, 329)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 20)
        Me.Label56.TabIndex = 55
        Me.Label56.Text = "N/A"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label56.UseCompatibleTextRendering = True
        Me.Label56.Visible = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Silver
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.Location = New System.Drawing.Point(333, 329)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 20)
        Me.Label57.TabIndex = 56
        Me.Label57.Text = "N/A"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.UseCompatibleTextRendering = True
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Silver
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Location = New System.Drawing.Point(396, 329)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 20)
        Me.Label58.TabIndex = 57
        Me.Label58.Text = "N/A"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label58.UseCompatibleTextRendering = True
        Me.Label58.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(349, 538)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(57, 30)
        Me.ListBox1.TabIndex = 60
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(40, 372)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 22)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "N/A"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.UseCompatibleTextRendering = True
        Me.Label21.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Silver
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(186, 372)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(118, 22)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "N/A"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.UseCompatibleTextRendering = True
        Me.Label23.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Silver
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(333, 372)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 22)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "N/A"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.UseCompatibleTextRendering = True
        Me.Label25.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(148, 247)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox7.TabIndex = 67
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(294, 247)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox8.TabIndex = 68
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(440, 247)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox9.TabIndex = 69
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Silver
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(57, 350)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(103, 22)
        Me.Label26.TabIndex = 70
        Me.Label26.Text = "N/A"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = True
        Me.Label26.Visible = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Silver
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(203, 350)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 22)
        Me.Label27.TabIndex = 71
        Me.Label27.Text = "N/A"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.UseCompatibleTextRendering = True
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Digital-7", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Silver
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(349, 350)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 22)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "N/A"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.UseCompatibleTextRendering = True
        Me.Label28.Visible = False
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "0.png")
        Me.ImageList5.Images.SetKeyName(1, "01.png")
        Me.ImageList5.Images.SetKeyName(2, "02.png")
        Me.ImageList5.Images.SetKeyName(3, "03.png")
        Me.ImageList5.Images.SetKeyName(4, "04.png")
        Me.ImageList5.Images.SetKeyName(5, "05.png")
        Me.ImageList5.Images.SetKeyName(6, "06.png")
        Me.ImageList5.Images.SetKeyName(7, "07.png")
        Me.ImageList5.Images.SetKeyName(8, "08.png")
        Me.ImageList5.Images.SetKeyName(9, "09.png")
        Me.ImageList5.Images.SetKeyName(10, "010.png")
        Me.ImageList5.Images.SetKeyName(11, "011.png")
        Me.ImageList5.Images.SetKeyName(12, "012.png")
        Me.ImageList5.Images.SetKeyName(13, "013.png")
        Me.ImageList5.Images.SetKeyName(14, "014.png")
        Me.ImageList5.Images.SetKeyName(15, "015.png")
        Me.ImageList5.Images.SetKeyName(16, "016.png")
        Me.ImageList5.Images.SetKeyName(17, "1.png")
        Me.ImageList5.Images.SetKeyName(18, "2.png")
        Me.ImageList5.Images.SetKeyName(19, "3.png")
        Me.ImageList5.Images.SetKeyName(20, "4.png")
        Me.ImageList5.Images.SetKeyName(21, "5.png")
        Me.ImageList5.Images.SetKeyName(22, "6.png")
        Me.ImageList5.Images.SetKeyName(23, "7.png")
        Me.ImageList5.Images.SetKeyName(24, "8.png")
        Me.ImageList5.Images.SetKeyName(25, "9.png")
        Me.ImageList5.Images.SetKeyName(26, "10.png")
        Me.ImageList5.Images.SetKeyName(27, "11.png")
        Me.ImageList5.Images.SetKeyName(28, "12.png")
        Me.ImageList5.Images.SetKeyName(29, "13.png")
        Me.ImageList5.Images.SetKeyName(30, "14.png")
        Me.ImageList5.Images.SetKeyName(31, "15.png")
        Me.ImageList5.Images.SetKeyName(32, "16.png")
        Me.ImageList5.Images.SetKeyName(33, "a1.png")
        Me.ImageList5.Images.SetKeyName(34, "a2.png")
        Me.ImageList5.Images.SetKeyName(35, "a3.png")
        Me.ImageList5.Images.SetKeyName(36, "a4.png")
        Me.ImageList5.Images.SetKeyName(37, "a5.png")
        Me.ImageList5.Images.SetKeyName(38, "a6.png")
        Me.ImageList5.Images.SetKeyName(39, "a7.png")
        Me.ImageList5.Images.SetKeyName(40, "a8.png")
        Me.ImageList5.Images.SetKeyName(41, "a9.png")
        Me.ImageList5.Images.SetKeyName(42, "a10.png")
        Me.ImageList5.Images.SetKeyName(43, "a11.png")
        Me.ImageList5.Images.SetKeyName(44, "a12.png")
        Me.ImageList5.Images.SetKeyName(45, "a13.png")
        Me.ImageList5.Images.SetKeyName(46, "a14.png")
        Me.ImageList5.Images.SetKeyName(47, "a15.png")
        Me.ImageList5.Images.SetKeyName(48, "a16.png")
        Me.ImageList5.Images.SetKeyName(49, "b1.png")
        Me.ImageList5.Images.SetKeyName(50, "b2.png")
        Me.ImageList5.Images.SetKeyName(51, "b3.png")
        Me.ImageList5.Images.SetKeyName(52, "b4.png")
        Me.ImageList5.Images.SetKeyName(53, "b5.png")
        Me.ImageList5.Images.SetKeyName(54, "b6.png")
        Me.ImageList5.Images.SetKeyName(55, "b7.png")
        Me.ImageList5.Images.SetKeyName(56, "b8.png")
        Me.ImageList5.Images.SetKeyName(57, "b9.png")
        Me.ImageList5.Images.SetKeyName(58, "b10.png")
        Me.ImageList5.Images.SetKeyName(59, "b11.png")
        Me.ImageList5.Images.SetKeyName(60, "b12.png")
        Me.ImageList5.Images.SetKeyName(61, "b13.png")
        Me.ImageList5.Images.SetKeyName(62, "b14.png")
        Me.ImageList5.Images.SetKeyName(63, "b15.png")
        Me.ImageList5.Images.SetKeyName(64, "b16.png")
        Me.ImageList5.Images.SetKeyName(65, "3d1.png")
        Me.ImageList5.Images.SetKeyName(66, "3d2.png")
        Me.ImageList5.Images.SetKeyName(67, "3d3.png")
        Me.ImageList5.Images.SetKeyName(68, "3d4.png")
        Me.ImageList5.Images.SetKeyName(69, "3d5.png")
        Me.ImageList5.Images.SetKeyName(70, "3d6.png")
        Me.ImageList5.Images.SetKeyName(71, "3d7.png")
        Me.ImageList5.Images.SetKeyName(72, "3d8.png")
        Me.ImageList5.Images.SetKeyName(73, "3d9.png")
        Me.ImageList5.Images.SetKeyName(74, "3d10.png")
        Me.ImageList5.Images.SetKeyName(75, "3d11.png")
        Me.ImageList5.Images.SetKeyName(76, "3d12.png")
        Me.ImageList5.Images.SetKeyName(77, "3d13.png")
        Me.ImageList5.Images.SetKeyName(78, "3d14.png")
        Me.ImageList5.Images.SetKeyName(79, "3d15.png")
        Me.ImageList5.Images.SetKeyName(80, "3d16.png")
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(390, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 25)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "N"
        Me.Label8.UseCompatibleTextRendering = True
        Me.Label8.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(434, 75)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 25)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "NE"
        Me.Label29.UseCompatibleTextRendering = True
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(450, 121)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 25)
        Me.Label30.TabIndex = 76
        Me.Label30.Text = "E"
        Me.Label30.UseCompatibleTextRendering = True
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(434, 168)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 25)
        Me.Label31.TabIndex = 77
        Me.Label31.Text = "SE"
        Me.Label31.UseCompatibleTextRendering = True
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(390, 182)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 25)
        Me.Label32.TabIndex = 78
        Me.Label32.Text = "S"
        Me.Label32.UseCompatibleTextRendering = True
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(338, 168)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(25, 25)
        Me.Label33.TabIndex = 79
        Me.Label33.Text = "SW"
        Me.Label33.UseCompatibleTextRendering = True
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(330, 121)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 25)
        Me.Label34.TabIndex = 80
        Me.Label34.Text = "W"
        Me.Label34.UseCompatibleTextRendering = True
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(338, 75)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 25)
        Me.Label35.TabIndex = 81
        Me.Label35.Text = "NW"
        Me.Label35.UseCompatibleTextRendering = True
        Me.Label35.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Location = New System.Drawing.Point(592, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(437, 349)
        Me.Panel1.TabIndex = 82
        Me.Panel1.Visible = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(11, 202)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(203, 30)
        Me.Label46.TabIndex = 42
        Me.Label46.Text = "EMPTY"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.UseCompatibleTextRendering = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(223, 202)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(203, 30)
        Me.Label47.TabIndex = 41
        Me.Label47.Text = "EMPTY"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.UseCompatibleTextRendering = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(11, 236)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(203, 30)
        Me.Label48.TabIndex = 40
        Me.Label48.Text = "EMPTY"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.UseCompatibleTextRendering = True
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Gray
        Me.Label49.Location = New System.Drawing.Point(223, 236)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(203, 30)
        Me.Label49.TabIndex = 39
        Me.Label49.Text = "EMPTY"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label49.UseCompatibleTextRendering = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Gray
        Me.Label50.Location = New System.Drawing.Point(11, 270)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(203, 30)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "EMPTY"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(223, 270)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(203, 30)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "EMPTY"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label51.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(223, 168)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(203, 30)
        Me.Label45.TabIndex = 34
        Me.Label45.Text = "EMPTY"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(11, 168)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(203, 30)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "EMPTY"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(223, 134)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(203, 30)
        Me.Label43.TabIndex = 32
        Me.Label43.Text = "EMPTY"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.UseCompatibleTextRendering = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(11, 134)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(203, 30)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "EMPTY"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(223, 100)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(203, 30)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "EMPTY"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Location = New System.Drawing.Point(11, 100)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(203, 30)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "EMPTY"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(223, 66)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(203, 30)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "EMPTY"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(11, 66)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(203, 30)
        Me.Label38.TabIndex = 27
        Me.Label38.Text = "EMPTY"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(23, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(212, 28)
        Me.Label36.TabIndex = 84
        Me.Label36.Text = "FAVOURITE "
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.UseCompatibleTextRendering = True
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Silver
        Me.PictureBox10.Location = New System.Drawing.Point(23, 37)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(136, 1)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 85
        Me.PictureBox10.TabStop = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label37.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(290, 6)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(131, 28)
        Me.Label37.TabIndex = 26
        Me.Label37.Text = "Back"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(250, 538)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 31)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "RGB"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Timer4
        '
        Me.Timer4.Interval = 1500
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(316, 689)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(136, 30)
        Me.ListBox2.TabIndex = 83
        Me.ListBox2.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(3, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(428, 18)
        Me.Label15.TabIndex = 85
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Location = New System.Drawing.Point(579, 479)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(435, 23)
        Me.Panel2.TabIndex = 86
        Me.Panel2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.PictureBox47)
        Me.Panel3.Controls.Add(Me.Label78)
        Me.Panel3.Controls.Add(Me.Label69)
        Me.Panel3.Controls.Add(Me.PictureBox32)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.PictureBox20)
        Me.Panel3.Controls.Add(Me.PictureBox18)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.PictureBox14)
        Me.Panel3.Location = New System.Drawing.Point(983, 521)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(118, 159)
        Me.Panel3.TabIndex = 87
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox47.Location = New System.Drawing.Point(0, 133)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(118, 1)
        Me.PictureBox47.TabIndex = 43
        Me.PictureBox47.TabStop = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label78.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.Location = New System.Drawing.Point(3, 140)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(113, 17)
        Me.Label78.TabIndex = 44
        Me.Label78.Text = "SHADOW: OFF"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.UseCompatibleTextRendering = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label69.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.Location = New System.Drawing.Point(3, 113)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(113, 17)
        Me.Label69.TabIndex = 42
        Me.Label69.Text = "OPACITY: OFF"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.UseCompatibleTextRendering = True
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox32.Location = New System.Drawing.Point(0, 105)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(118, 1)
        Me.PictureBox32.TabIndex = 41
        Me.PictureBox32.TabStop = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(3, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 17)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "SOUND: OFF"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label52.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.Location = New System.Drawing.Point(3, 59)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(113, 17)
        Me.Label52.TabIndex = 36
        Me.Label52.Text = "HINTS: OFF"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.UseCompatibleTextRendering = True
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox20.Location = New System.Drawing.Point(0, 50)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(118, 1)
        Me.PictureBox20.TabIndex = 40
        Me.PictureBox20.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox18.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(118, 1)
        Me.PictureBox18.TabIndex = 38
        Me.PictureBox18.TabStop = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label61.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Gray
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.Location = New System.Drawing.Point(3, 31)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(113, 17)
        Me.Label61.TabIndex = 39
        Me.Label61.Text = "CICLE: OFF"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label61.UseCompatibleTextRendering = True
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label53.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.Location = New System.Drawing.Point(3, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(113, 17)
        Me.Label53.TabIndex = 37
        Me.Label53.Text = "LIGHT: OFF"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.UseCompatibleTextRendering = True
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox14.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(116, 157)
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(134, 402)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 18)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "SET"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.UseCompatibleTextRendering = True
        Me.Label24.Visible = False
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(274, 142)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(14, 12)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 89
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(182, 141)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(17, 13)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 90
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'Timer6
        '
        Me.Timer6.Interval = 250
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label54.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Silver
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.Location = New System.Drawing.Point(38, 256)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 20)
        Me.Label54.TabIndex = 91
        Me.Label54.Text = "00"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.UseCompatibleTextRendering = True
        Me.Label54.Visible = False
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label59.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Silver
        Me.Label59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.Location = New System.Drawing.Point(184, 256)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(28, 20)
        Me.Label59.TabIndex = 92
        Me.Label59.Text = "00"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.UseCompatibleTextRendering = True
        Me.Label59.Visible = False
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label60.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Silver
        Me.Label60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.Location = New System.Drawing.Point(330, 256)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 20)
        Me.Label60.TabIndex = 93
        Me.Label60.Text = "00"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label60.UseCompatibleTextRendering = True
        Me.Label60.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(257, 141)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(13, 14)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 95
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(305, 141)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(8, 13)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 96
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'Timer7
        '
        Me.Timer7.Interval = 60000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(130, 597)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 22)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(112, 689)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(107, 77)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 98
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "web.bmp")
        Me.ImageList4.Images.SetKeyName(1, "web_c.gif")
        '
        'ImageList6
        '
        Me.ImageList6.ImageStream = CType(resources.GetObject("ImageList6.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList6.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList6.Images.SetKeyName(0, "beep1.png")
        '
        'ImageList7
        '
        Me.ImageList7.ImageStream = CType(resources.GetObject("ImageList7.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList7.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList7.Images.SetKeyName(0, "cicle_g.gif")
        Me.ImageList7.Images.SetKeyName(1, "cicle_c.gif")
        '
        'ImageList8
        '
        Me.ImageList8.ImageStream = CType(resources.GetObject("ImageList8.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList8.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList8.Images.SetKeyName(0, "tipp.bmp")
        Me.ImageList8.Images.SetKeyName(1, "tipp_c.gif")
        '
        'ImageList9
        '
        Me.ImageList9.ImageStream = CType(resources.GetObject("ImageList9.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList9.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList9.Images.SetKeyName(0, "update.gif")
        Me.ImageList9.Images.SetKeyName(1, "update_c.gif")
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(121, 626)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(7, 9)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 100
        Me.PictureBox24.TabStop = False
        '
        'ImageList10
        '
        Me.ImageList10.ImageStream = CType(resources.GetObject("ImageList10.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList10.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList10.Images.SetKeyName(0, "p0.gif")
        Me.ImageList10.Images.SetKeyName(1, "p1.png")
        Me.ImageList10.Images.SetKeyName(2, "p2.png")
        Me.ImageList10.Images.SetKeyName(3, "p3.png")
        Me.ImageList10.Images.SetKeyName(4, "p4.png")
        Me.ImageList10.Images.SetKeyName(5, "p5.png")
        Me.ImageList10.Images.SetKeyName(6, "p6.png")
        Me.ImageList10.Images.SetKeyName(7, "p7png.png")
        Me.ImageList10.Images.SetKeyName(8, "p8.png")
        Me.ImageList10.Images.SetKeyName(9, "p9.png")
        Me.ImageList10.Images.SetKeyName(10, "p10.png")
        '
        'Timer8
        '
        Me.Timer8.Interval = 1100
        '
        'ImageList11
        '
        Me.ImageList11.ImageStream = CType(resources.GetObject("ImageList11.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList11.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList11.Images.SetKeyName(0, "d0_c.gif")
        Me.ImageList11.Images.SetKeyName(1, "d1_c.gif")
        Me.ImageList11.Images.SetKeyName(2, "d2_c.gif")
        Me.ImageList11.Images.SetKeyName(3, "d3_c.gif")
        Me.ImageList11.Images.SetKeyName(4, "d4_c.gif")
        Me.ImageList11.Images.SetKeyName(5, "d5_c.gif")
        Me.ImageList11.Images.SetKeyName(6, "d6_c.gif")
        Me.ImageList11.Images.SetKeyName(7, "d7_c.gif")
        Me.ImageList11.Images.SetKeyName(8, "d8_c.gif")
        Me.ImageList11.Images.SetKeyName(9, "d9_c.gif")
        Me.ImageList11.Images.SetKeyName(10, "d10_c.gif")
        Me.ImageList11.Images.SetKeyName(11, "d11_c.gif")
        Me.ImageList11.Images.SetKeyName(12, "d12_c.gif")
        Me.ImageList11.Images.SetKeyName(13, "d13_c.gif")
        Me.ImageList11.Images.SetKeyName(14, "d14_c.gif")
        Me.ImageList11.Images.SetKeyName(15, "d15_c.gif")
        Me.ImageList11.Images.SetKeyName(16, "d16_c.gif")
        '
        'ImageList12
        '
        Me.ImageList12.ImageStream = CType(resources.GetObject("ImageList12.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList12.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList12.Images.SetKeyName(0, "v0_c.gif")
        Me.ImageList12.Images.SetKeyName(1, "v1_c.gif")
        Me.ImageList12.Images.SetKeyName(2, "v2_c.gif")
        Me.ImageList12.Images.SetKeyName(3, "v3_c.gif")
        Me.ImageList12.Images.SetKeyName(4, "v4_c.gif")
        Me.ImageList12.Images.SetKeyName(5, "v5_c.gif")
        Me.ImageList12.Images.SetKeyName(6, "v6_c.gif")
        Me.ImageList12.Images.SetKeyName(7, "v7_c.gif")
        Me.ImageList12.Images.SetKeyName(8, "v8_c.gif")
        Me.ImageList12.Images.SetKeyName(9, "v9_c.gif")
        Me.ImageList12.Images.SetKeyName(10, "v10_c.gif")
        Me.ImageList12.Images.SetKeyName(11, "v11_c.gif")
        Me.ImageList12.Images.SetKeyName(12, "v12_c.gif")
        Me.ImageList12.Images.SetKeyName(13, "v13_c.gif")
        Me.ImageList12.Images.SetKeyName(14, "v14_c.gif")
        Me.ImageList12.Images.SetKeyName(15, "v15_c.gif")
        Me.ImageList12.Images.SetKeyName(16, "v16_c.gif")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(139, 624)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 13)
        Me.Label62.TabIndex = 103
        Me.Label62.Text = "Label62"
        Me.Label62.Visible = False
        '
        'Timer9
        '
        Me.Timer9.Interval = 10
        '
        'Timer10
        '
        Me.Timer10.Interval = 500
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(9, 34)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(13, 18)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 104
        Me.PictureBox25.TabStop = False
        '
        'ImageList14
        '
        Me.ImageList14.ImageStream = CType(resources.GetObject("ImageList14.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList14.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList14.Images.SetKeyName(0, "picc.gif")
        Me.ImageList14.Images.SetKeyName(1, "gran.gif")
        Me.ImageList14.Images.SetKeyName(2, "picc_c.gif")
        Me.ImageList14.Images.SetKeyName(3, "gran_c.gif")
        '
        'Timer11
        '
        Me.Timer11.Interval = 250
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(9, 5)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(13, 18)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 107
        Me.PictureBox28.TabStop = False
        '
        'ImageList15
        '
        Me.ImageList15.ImageStream = CType(resources.GetObject("ImageList15.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList15.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList15.Images.SetKeyName(0, "1.gif")
        Me.ImageList15.Images.SetKeyName(1, "2.gif")
        Me.ImageList15.Images.SetKeyName(2, "3.gif")
        Me.ImageList15.Images.SetKeyName(3, "1c.gif")
        Me.ImageList15.Images.SetKeyName(4, "2c.gif")
        Me.ImageList15.Images.SetKeyName(5, "3c.gif")
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Digital-7", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.Location = New System.Drawing.Point(191, 402)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(152, 18)
        Me.Label63.TabIndex = 108
        Me.Label63.Text = "[DEMO VERSION]"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.UseCompatibleTextRendering = True
        Me.Label63.Visible = False
        '
        'Timer12
        '
        Me.Timer12.Interval = 500
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(37, 625)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(65, 67)
        Me.RichTextBox4.TabIndex = 110
        Me.RichTextBox4.Text = ""
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(130, 487)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(39, 20)
        Me.RichTextBox5.TabIndex = 111
        Me.RichTextBox5.Text = ""
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(145, 546)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(30, 10)
        Me.RichTextBox6.TabIndex = 112
        Me.RichTextBox6.Text = ""
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Location = New System.Drawing.Point(142, 516)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(20, 17)
        Me.RichTextBox7.TabIndex = 113
        Me.RichTextBox7.Text = ""
        '
        'Timer13
        '
        Me.Timer13.Interval = 500
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(275, 740)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 13)
        Me.Label64.TabIndex = 115
        Me.Label64.Text = "Label64"
        Me.Label64.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(245, 780)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(114, 13)
        Me.ProgressBar1.TabIndex = 116
        Me.ProgressBar1.Visible = False
        '
        'Timer14
        '
        Me.Timer14.Interval = 20000
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "down.gif")
        Me.ImageList16.Images.SetKeyName(1, "down_c.gif")
        '
        'Timer15
        '
        Me.Timer15.Enabled = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(142, 568)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(36, 24)
        Me.RichTextBox2.TabIndex = 117
        Me.RichTextBox2.Text = ""
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(390, 20)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(17, 16)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 118
        Me.PictureBox30.TabStop = False
        '
        'ImageList17
        '
        Me.ImageList17.ImageStream = CType(resources.GetObject("ImageList17.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList17.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList17.Images.SetKeyName(0, "Info.gif")
        Me.ImageList17.Images.SetKeyName(1, "Info_c.gif")
        '
        'Timer16
        '
        Me.Timer16.Interval = 1000
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(417, 20)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(17, 16)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox31.TabIndex = 119
        Me.PictureBox31.TabStop = False
        '
        'ImageList18
        '
        Me.ImageList18.ImageStream = CType(resources.GetObject("ImageList18.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList18.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList18.Images.SetKeyName(0, "it.gif")
        Me.ImageList18.Images.SetKeyName(1, "it_c.gif")
        Me.ImageList18.Images.SetKeyName(2, "en.gif")
        Me.ImageList18.Images.SetKeyName(3, "en_c.gif")
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightGray
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Digital-7", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(24, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(390, 34)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "VWeather ST Pro"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        Me.Label11.Visible = False
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.LightGray
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label65.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(17, 381)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(198, 20)
        Me.Label65.TabIndex = 122
        Me.Label65.Text = "AVVIA CON WINDOWS : OFF"
        Me.Label65.UseCompatibleTextRendering = True
        Me.Label65.Visible = False
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.LightGray
        Me.Label66.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(188, 381)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(234, 20)
        Me.Label66.TabIndex = 123
        Me.Label66.Text = "Copyright (c) BradeTix Software"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label66.UseCompatibleTextRendering = True
        Me.Label66.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Silver
        Me.PictureBox33.Location = New System.Drawing.Point(11, 375)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(415, 1)
        Me.PictureBox33.TabIndex = 124
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'Timer17
        '
        Me.Timer17.Interval = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.PictureBox33)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Location = New System.Drawing.Point(516, 559)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(437, 406)
        Me.Panel4.TabIndex = 126
        Me.Panel4.Visible = False
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.LightGray
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(14, 200)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(409, 34)
        Me.Label71.TabIndex = 127
        Me.Label71.Text = "check for available update..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "please wait"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.UseCompatibleTextRendering = True
        Me.Label71.Visible = False
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.LightGray
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label68.Font = New System.Drawing.Font("Digital-7", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(14, 338)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 34)
        Me.Label68.TabIndex = 126
        Me.Label68.Text = "exit"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.UseCompatibleTextRendering = True
        Me.Label68.Visible = False
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.LightGray
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Digital-7", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(356, 338)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(67, 34)
        Me.Label67.TabIndex = 125
        Me.Label67.Text = "Start"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label67.UseCompatibleTextRendering = True
        Me.Label67.Visible = False
        '
        'Timer18
        '
        Me.Timer18.Interval = 200
        '
        'Timer19
        '
        Me.Timer19.Interval = 1000
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(9, 61)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 17)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 127
        Me.PictureBox5.TabStop = False
        '
        'ImageList19
        '
        Me.ImageList19.ImageStream = CType(resources.GetObject("ImageList19.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList19.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList19.Images.SetKeyName(0, "ridu.gif")
        Me.ImageList19.Images.SetKeyName(1, "rid_c.gif")
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "VWeather ST Pro"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowStationToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem2, Me.LinguaToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(154, 132)
        '
        'ShowStationToolStripMenuItem
        '
        Me.ShowStationToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowStationToolStripMenuItem.Image = CType(resources.GetObject("ShowStationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShowStationToolStripMenuItem.Name = "ShowStationToolStripMenuItem"
        Me.ShowStationToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ShowStationToolStripMenuItem.Text = "Show station"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(150, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AttivaFunzioniVocaliToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem, Me.PronunciaStatoDellaBatteriaToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem2.Text = "Funzioni vocali"
        '
        'AttivaFunzioniVocaliToolStripMenuItem
        '
        Me.AttivaFunzioniVocaliToolStripMenuItem.Checked = True
        Me.AttivaFunzioniVocaliToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AttivaFunzioniVocaliToolStripMenuItem.Name = "AttivaFunzioniVocaliToolStripMenuItem"
        Me.AttivaFunzioniVocaliToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.AttivaFunzioniVocaliToolStripMenuItem.Text = "Attiva funzioni vocali"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Checked = True
        Me.ToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem3.Text = "Pronuncia orario"
        '
        'ToolStripMenuItem
        '
        Me.ToolStripMenuItem.Checked = True
        Me.ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem.Name = "ToolStripMenuItem"
        Me.ToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem.Text = "Pronuncia situazione meteo"
        '
        'PronunciaStatoDellaBatteriaToolStripMenuItem
        '
        Me.PronunciaStatoDellaBatteriaToolStripMenuItem.Checked = True
        Me.PronunciaStatoDellaBatteriaToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PronunciaStatoDellaBatteriaToolStripMenuItem.Name = "PronunciaStatoDellaBatteriaToolStripMenuItem"
        Me.PronunciaStatoDellaBatteriaToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.PronunciaStatoDellaBatteriaToolStripMenuItem.Text = "Pronuncia stato della batteria"
        '
        'LinguaToolStripMenuItem
        '
        Me.LinguaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItalianoToolStripMenuItem, Me.IngleseToolStripMenuItem})
        Me.LinguaToolStripMenuItem.Name = "LinguaToolStripMenuItem"
        Me.LinguaToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.LinguaToolStripMenuItem.Text = "Lingua"
        '
        'ItalianoToolStripMenuItem
        '
        Me.ItalianoToolStripMenuItem.Checked = True
        Me.ItalianoToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ItalianoToolStripMenuItem.Enabled = False
        Me.ItalianoToolStripMenuItem.Image = CType(resources.GetObject("ItalianoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItalianoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItalianoToolStripMenuItem.Name = "ItalianoToolStripMenuItem"
        Me.ItalianoToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ItalianoToolStripMenuItem.Text = "Italiano"
        '
        'IngleseToolStripMenuItem
        '
        Me.IngleseToolStripMenuItem.Image = CType(resources.GetObject("IngleseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IngleseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IngleseToolStripMenuItem.Name = "IngleseToolStripMenuItem"
        Me.IngleseToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.IngleseToolStripMenuItem.Text = "Inglese"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(150, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.APropositoToolStripMenuItem, Me.HomePageToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem4.Text = "Info"
        '
        'APropositoToolStripMenuItem
        '
        Me.APropositoToolStripMenuItem.Name = "APropositoToolStripMenuItem"
        Me.APropositoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.APropositoToolStripMenuItem.Text = "A proposito"
        '
        'HomePageToolStripMenuItem
        '
        Me.HomePageToolStripMenuItem.Name = "HomePageToolStripMenuItem"
        Me.HomePageToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HomePageToolStripMenuItem.Text = "Home page"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(150, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.PictureBox59)
        Me.Panel5.Controls.Add(Me.PictureBox29)
        Me.Panel5.Controls.Add(Me.PictureBox57)
        Me.Panel5.Controls.Add(Me.PictureBox56)
        Me.Panel5.Controls.Add(Me.PictureBox39)
        Me.Panel5.Controls.Add(Me.PictureBox38)
        Me.Panel5.Controls.Add(Me.PictureBox37)
        Me.Panel5.Controls.Add(Me.PictureBox36)
        Me.Panel5.Controls.Add(Me.PictureBox35)
        Me.Panel5.Controls.Add(Me.PictureBox26)
        Me.Panel5.Controls.Add(Me.PictureBox27)
        Me.Panel5.Controls.Add(Me.PictureBox28)
        Me.Panel5.Controls.Add(Me.PictureBox25)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.PictureBox34)
        Me.Panel5.Location = New System.Drawing.Point(1107, 521)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(31, 175)
        Me.Panel5.TabIndex = 128
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox59.Location = New System.Drawing.Point(0, 174)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox59.TabIndex = 149
        Me.PictureBox59.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(7, 152)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 148
        Me.PictureBox29.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox57.Image = CType(resources.GetObject("PictureBox57.Image"), System.Drawing.Image)
        Me.PictureBox57.Location = New System.Drawing.Point(6, 120)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox57.TabIndex = 135
        Me.PictureBox57.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox56.Location = New System.Drawing.Point(0, 114)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox56.TabIndex = 134
        Me.PictureBox56.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox39.Location = New System.Drawing.Point(0, 146)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox39.TabIndex = 133
        Me.PictureBox39.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(6, 89)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox38.TabIndex = 132
        Me.PictureBox38.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox37.Location = New System.Drawing.Point(1, 83)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox37.TabIndex = 131
        Me.PictureBox37.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.Gray
        Me.PictureBox36.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox36.TabIndex = 130
        Me.PictureBox36.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Gray
        Me.PictureBox35.Location = New System.Drawing.Point(30, 1)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(1, 190)
        Me.PictureBox35.TabIndex = 129
        Me.PictureBox35.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox26.Location = New System.Drawing.Point(0, 57)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox26.TabIndex = 40
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox27.Location = New System.Drawing.Point(0, 28)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(31, 1)
        Me.PictureBox27.TabIndex = 38
        Me.PictureBox27.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Gray
        Me.PictureBox34.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(1, 190)
        Me.PictureBox34.TabIndex = 128
        Me.PictureBox34.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(446, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(13, 18)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 129
        Me.PictureBox6.TabStop = False
        '
        'ImageList20
        '
        Me.ImageList20.ImageStream = CType(resources.GetObject("ImageList20.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList20.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList20.Images.SetKeyName(0, "sking.gif")
        Me.ImageList20.Images.SetKeyName(1, "skinc.gif")
        Me.ImageList20.Images.SetKeyName(2, "skincint.gif")
        Me.ImageList20.Images.SetKeyName(3, "skinceint.gif")
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Digital-7", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Silver
        Me.Label70.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label70.Location = New System.Drawing.Point(107, 217)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 22)
        Me.Label70.TabIndex = 130
        Me.Label70.Text = "14"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.UseCompatibleTextRendering = True
        Me.Label70.Visible = False
        '
        'Timer20
        '
        Me.Timer20.Interval = 2300
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(196, 56)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(15, 13)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox40.TabIndex = 132
        Me.PictureBox40.TabStop = False
        '
        'ImageList21
        '
        Me.ImageList21.ImageStream = CType(resources.GetObject("ImageList21.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList21.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList21.Images.SetKeyName(0, "cg.gif")
        Me.ImageList21.Images.SetKeyName(1, "cc.gif")
        Me.ImageList21.Images.SetKeyName(2, "fg.gif")
        Me.ImageList21.Images.SetKeyName(3, "fc.gif")
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label72.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Location = New System.Drawing.Point(436, 217)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(39, 20)
        Me.Label72.TabIndex = 133
        Me.Label72.Text = "kmh"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.UseCompatibleTextRendering = True
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(466, 16)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(9, 23)
        Me.PictureBox41.TabIndex = 134
        Me.PictureBox41.TabStop = False
        '
        'ImageList22
        '
        Me.ImageList22.ImageStream = CType(resources.GetObject("ImageList22.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList22.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList22.Images.SetKeyName(0, "batc0.gif")
        Me.ImageList22.Images.SetKeyName(1, "batc1.gif")
        Me.ImageList22.Images.SetKeyName(2, "batc2.gif")
        Me.ImageList22.Images.SetKeyName(3, "batc3.gif")
        Me.ImageList22.Images.SetKeyName(4, "batc4.gif")
        Me.ImageList22.Images.SetKeyName(5, "batc5.gif")
        Me.ImageList22.Images.SetKeyName(6, "batc6.gif")
        Me.ImageList22.Images.SetKeyName(7, "batc7.gif")
        Me.ImageList22.Images.SetKeyName(8, "batc8.gif")
        Me.ImageList22.Images.SetKeyName(9, "batc9.gif")
        Me.ImageList22.Images.SetKeyName(10, "batc10.gif")
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.Label77)
        Me.Panel6.Controls.Add(Me.Label75)
        Me.Panel6.Controls.Add(Me.Label73)
        Me.Panel6.Controls.Add(Me.PictureBox42)
        Me.Panel6.Controls.Add(Me.PictureBox45)
        Me.Panel6.Controls.Add(Me.PictureBox46)
        Me.Panel6.Controls.Add(Me.PictureBox52)
        Me.Panel6.Location = New System.Drawing.Point(247, 601)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(207, 82)
        Me.Panel6.TabIndex = 135
        Me.Panel6.Visible = False
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(5, 51)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(197, 28)
        Me.Label77.TabIndex = 138
        Me.Label77.Text = "Stato : In carica"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.UseCompatibleTextRendering = True
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(5, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(197, 28)
        Me.Label75.TabIndex = 136
        Me.Label75.Text = "Livello : 50%"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.UseCompatibleTextRendering = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Digital-7", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(5, 4)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(197, 28)
        Me.Label73.TabIndex = 134
        Me.Label73.Text = "Batteria : Non presente"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.UseCompatibleTextRendering = True
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Gray
        Me.PictureBox42.Location = New System.Drawing.Point(0, 81)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(300, 1)
        Me.PictureBox42.TabIndex = 133
        Me.PictureBox42.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.Gray
        Me.PictureBox45.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(300, 1)
        Me.PictureBox45.TabIndex = 130
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.Gray
        Me.PictureBox46.Location = New System.Drawing.Point(206, -9)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(1, 130)
        Me.PictureBox46.TabIndex = 129
        Me.PictureBox46.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.Gray
        Me.PictureBox52.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(1, 130)
        Me.PictureBox52.TabIndex = 128
        Me.PictureBox52.TabStop = False
        '
        'Timer23
        '
        Me.Timer23.Interval = 500
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(42, 20)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox43.TabIndex = 136
        Me.PictureBox43.TabStop = False
        '
        'ImageList23
        '
        Me.ImageList23.ImageStream = CType(resources.GetObject("ImageList23.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList23.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList23.Images.SetKeyName(0, "mondo.gif")
        Me.ImageList23.Images.SetKeyName(1, "modno2.gif")
        '
        'Timer24
        '
        Me.Timer24.Interval = 500
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(308, 192)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(21, 21)
        Me.Label74.TabIndex = 137
        Me.Label74.Text = "AM"
        Me.Label74.UseCompatibleTextRendering = True
        Me.Label74.Visible = False
        '
        'ImageList24
        '
        Me.ImageList24.ImageStream = CType(resources.GetObject("ImageList24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList24.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList24.Images.SetKeyName(0, "1.png")
        Me.ImageList24.Images.SetKeyName(1, "2.png")
        Me.ImageList24.Images.SetKeyName(2, "3.png")
        Me.ImageList24.Images.SetKeyName(3, "4.png")
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(452, 49)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(17, 13)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox44.TabIndex = 139
        Me.PictureBox44.TabStop = False
        '
        'ImageList25
        '
        Me.ImageList25.ImageStream = CType(resources.GetObject("ImageList25.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList25.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList25.Images.SetKeyName(0, "0.png")
        Me.ImageList25.Images.SetKeyName(1, "001.png")
        Me.ImageList25.Images.SetKeyName(2, "002.png")
        Me.ImageList25.Images.SetKeyName(3, "03.png")
        Me.ImageList25.Images.SetKeyName(4, "4.png")
        Me.ImageList25.Images.SetKeyName(5, "5.png")
        Me.ImageList25.Images.SetKeyName(6, "6.png")
        Me.ImageList25.Images.SetKeyName(7, "7.png")
        Me.ImageList25.Images.SetKeyName(8, "8.png")
        Me.ImageList25.Images.SetKeyName(9, "9.png")
        Me.ImageList25.Images.SetKeyName(10, "10.png")
        Me.ImageList25.Images.SetKeyName(11, "11.png")
        Me.ImageList25.Images.SetKeyName(12, "12.png")
        Me.ImageList25.Images.SetKeyName(13, "13.png")
        Me.ImageList25.Images.SetKeyName(14, "14.png")
        Me.ImageList25.Images.SetKeyName(15, "15.png")
        Me.ImageList25.Images.SetKeyName(16, "16.png")
        Me.ImageList25.Images.SetKeyName(17, "1b.png")
        Me.ImageList25.Images.SetKeyName(18, "2b.png")
        Me.ImageList25.Images.SetKeyName(19, "3b.png")
        Me.ImageList25.Images.SetKeyName(20, "4b.png")
        Me.ImageList25.Images.SetKeyName(21, "5b.png")
        Me.ImageList25.Images.SetKeyName(22, "6b.png")
        Me.ImageList25.Images.SetKeyName(23, "7b.png")
        Me.ImageList25.Images.SetKeyName(24, "8b.png")
        Me.ImageList25.Images.SetKeyName(25, "9b.png")
        Me.ImageList25.Images.SetKeyName(26, "10b.png")
        Me.ImageList25.Images.SetKeyName(27, "11b.png")
        Me.ImageList25.Images.SetKeyName(28, "12b.png")
        Me.ImageList25.Images.SetKeyName(29, "13b.png")
        Me.ImageList25.Images.SetKeyName(30, "14b.png")
        Me.ImageList25.Images.SetKeyName(31, "15b.png")
        Me.ImageList25.Images.SetKeyName(32, "16b.png")
        Me.ImageList25.Images.SetKeyName(33, "1c.png")
        Me.ImageList25.Images.SetKeyName(34, "2c.png")
        Me.ImageList25.Images.SetKeyName(35, "3c.png")
        Me.ImageList25.Images.SetKeyName(36, "4c.png")
        Me.ImageList25.Images.SetKeyName(37, "5c.png")
        Me.ImageList25.Images.SetKeyName(38, "6c.png")
        Me.ImageList25.Images.SetKeyName(39, "7c.png")
        Me.ImageList25.Images.SetKeyName(40, "8c.png")
        Me.ImageList25.Images.SetKeyName(41, "9c.png")
        Me.ImageList25.Images.SetKeyName(42, "10c.png")
        Me.ImageList25.Images.SetKeyName(43, "11c.png")
        Me.ImageList25.Images.SetKeyName(44, "12c.png")
        Me.ImageList25.Images.SetKeyName(45, "13c.png")
        Me.ImageList25.Images.SetKeyName(46, "14c.png")
        Me.ImageList25.Images.SetKeyName(47, "15c.png")
        Me.ImageList25.Images.SetKeyName(48, "16c.png")
        Me.ImageList25.Images.SetKeyName(49, "1a.png")
        Me.ImageList25.Images.SetKeyName(50, "2a.png")
        Me.ImageList25.Images.SetKeyName(51, "3a.png")
        Me.ImageList25.Images.SetKeyName(52, "4a.png")
        Me.ImageList25.Images.SetKeyName(53, "5a.png")
        Me.ImageList25.Images.SetKeyName(54, "6a.png")
        Me.ImageList25.Images.SetKeyName(55, "7a.png")
        Me.ImageList25.Images.SetKeyName(56, "8a.png")
        Me.ImageList25.Images.SetKeyName(57, "9a.png")
        Me.ImageList25.Images.SetKeyName(58, "10a.png")
        Me.ImageList25.Images.SetKeyName(59, "11a.png")
        Me.ImageList25.Images.SetKeyName(60, "12a.png")
        Me.ImageList25.Images.SetKeyName(61, "13a.png")
        Me.ImageList25.Images.SetKeyName(62, "14a.png")
        Me.ImageList25.Images.SetKeyName(63, "15a.png")
        Me.ImageList25.Images.SetKeyName(64, "16a.png")
        Me.ImageList25.Images.SetKeyName(65, "3d1c.png")
        Me.ImageList25.Images.SetKeyName(66, "3d2c.png")
        Me.ImageList25.Images.SetKeyName(67, "3d3c.png")
        Me.ImageList25.Images.SetKeyName(68, "3d4c.png")
        Me.ImageList25.Images.SetKeyName(69, "3d5c.png")
        Me.ImageList25.Images.SetKeyName(70, "3d6c.png")
        Me.ImageList25.Images.SetKeyName(71, "3d7c.png")
        Me.ImageList25.Images.SetKeyName(72, "3d8c.png")
        Me.ImageList25.Images.SetKeyName(73, "3d9c.png")
        Me.ImageList25.Images.SetKeyName(74, "3d10c.png")
        Me.ImageList25.Images.SetKeyName(75, "3d11c.png")
        Me.ImageList25.Images.SetKeyName(76, "3d12c.png")
        Me.ImageList25.Images.SetKeyName(77, "3d13c.png")
        Me.ImageList25.Images.SetKeyName(78, "3d14c.png")
        Me.ImageList25.Images.SetKeyName(79, "3d15c.png")
        Me.ImageList25.Images.SetKeyName(80, "3d16c.png")
        '
        'Timer21
        '
        Me.Timer21.Interval = 15000
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(40, 43)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(17, 7)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox48.TabIndex = 140
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(317, 43)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(23, 7)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox49.TabIndex = 141
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.Location = New System.Drawing.Point(40, 138)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(17, 7)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox50.TabIndex = 142
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(149, 138)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(23, 7)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox51.TabIndex = 143
        Me.PictureBox51.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(40, 243)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(29, 7)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox53.TabIndex = 144
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        Me.PictureBox54.Location = New System.Drawing.Point(187, 243)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(29, 7)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox54.TabIndex = 145
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(333, 243)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(29, 7)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox55.TabIndex = 146
        Me.PictureBox55.TabStop = False
        '
        'Timer22
        '
        Me.Timer22.Interval = 10
        '
        'PictureBox58
        '
        Me.PictureBox58.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox58.Image = CType(resources.GetObject("PictureBox58.Image"), System.Drawing.Image)
        Me.PictureBox58.Location = New System.Drawing.Point(202, 143)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(17, 11)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox58.TabIndex = 147
        Me.PictureBox58.TabStop = False
        Me.PictureBox58.Visible = False
        '
        'Timer25
        '
        Me.Timer25.Interval = 1000
        '
        'Timer26
        '
        Me.Timer26.Interval = 1000
        '
        'ImageList27
        '
        Me.ImageList27.ImageStream = CType(resources.GetObject("ImageList27.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList27.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList27.Images.SetKeyName(0, "Image5.png")
        Me.ImageList27.Images.SetKeyName(1, "Image6.png")
        '
        'PictureBox60
        '
        Me.PictureBox60.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox60.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox60.Image = CType(resources.GetObject("PictureBox60.Image"), System.Drawing.Image)
        Me.PictureBox60.Location = New System.Drawing.Point(239, 142)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(14, 12)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox60.TabIndex = 148
        Me.PictureBox60.TabStop = False
        Me.PictureBox60.Visible = False
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'ImageList28
        '
        Me.ImageList28.ImageStream = CType(resources.GetObject("ImageList28.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList28.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList28.Images.SetKeyName(0, "lun.png")
        Me.ImageList28.Images.SetKeyName(1, "mar.png")
        Me.ImageList28.Images.SetKeyName(2, "mer.png")
        Me.ImageList28.Images.SetKeyName(3, "gio.png")
        Me.ImageList28.Images.SetKeyName(4, "ven.png")
        Me.ImageList28.Images.SetKeyName(5, "sab.png")
        Me.ImageList28.Images.SetKeyName(6, "dom.png")
        '
        'ImageList29
        '
        Me.ImageList29.ImageStream = CType(resources.GetObject("ImageList29.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList29.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList29.Images.SetKeyName(0, "lun_e.png")
        Me.ImageList29.Images.SetKeyName(1, "mar_e.png")
        Me.ImageList29.Images.SetKeyName(2, "mer_e.png")
        Me.ImageList29.Images.SetKeyName(3, "gio_e.png")
        Me.ImageList29.Images.SetKeyName(4, "ven_e.png")
        Me.ImageList29.Images.SetKeyName(5, "sab_e.png")
        Me.ImageList29.Images.SetKeyName(6, "dom_e.png")
        '
        'ImageList30
        '
        Me.ImageList30.ImageStream = CType(resources.GetObject("ImageList30.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList30.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList30.Images.SetKeyName(0, "gg.bmp")
        Me.ImageList30.Images.SetKeyName(1, "w1.png")
        Me.ImageList30.Images.SetKeyName(2, "w2.png")
        Me.ImageList30.Images.SetKeyName(3, "w3.png")
        Me.ImageList30.Images.SetKeyName(4, "w4.png")
        Me.ImageList30.Images.SetKeyName(5, "w5.png")
        Me.ImageList30.Images.SetKeyName(6, "w6.png")
        Me.ImageList30.Images.SetKeyName(7, "w7.png")
        Me.ImageList30.Images.SetKeyName(8, "w8.png")
        Me.ImageList30.Images.SetKeyName(9, "w9.png")
        Me.ImageList30.Images.SetKeyName(10, "w10.png")
        Me.ImageList30.Images.SetKeyName(11, "w11.png")
        Me.ImageList30.Images.SetKeyName(12, "w12.png")
        Me.ImageList30.Images.SetKeyName(13, "w13.png")
        Me.ImageList30.Images.SetKeyName(14, "w14.png")
        Me.ImageList30.Images.SetKeyName(15, "w15.png")
        Me.ImageList30.Images.SetKeyName(16, "w16.png")
        Me.ImageList30.Images.SetKeyName(17, "w17.png")
        Me.ImageList30.Images.SetKeyName(18, "w18.png")
        Me.ImageList30.Images.SetKeyName(19, "w101.png")
        Me.ImageList30.Images.SetKeyName(20, "w103.png")
        Me.ImageList30.Images.SetKeyName(21, "w104.png")
        Me.ImageList30.Images.SetKeyName(22, "w105.png")
        Me.ImageList30.Images.SetKeyName(23, "w107.png")
        Me.ImageList30.Images.SetKeyName(24, "w115.png")
        Me.ImageList30.Images.SetKeyName(25, "w116.png")
        Me.ImageList30.Images.SetKeyName(26, "w1o.png")
        Me.ImageList30.Images.SetKeyName(27, "w2o.png")
        Me.ImageList30.Images.SetKeyName(28, "w3o.png")
        Me.ImageList30.Images.SetKeyName(29, "w4o.png")
        Me.ImageList30.Images.SetKeyName(30, "w5o.png")
        Me.ImageList30.Images.SetKeyName(31, "w6o.png")
        Me.ImageList30.Images.SetKeyName(32, "w7o.png")
        Me.ImageList30.Images.SetKeyName(33, "w8o.png")
        Me.ImageList30.Images.SetKeyName(34, "w9o.png")
        Me.ImageList30.Images.SetKeyName(35, "w10o.png")
        Me.ImageList30.Images.SetKeyName(36, "w11o.png")
        Me.ImageList30.Images.SetKeyName(37, "w12o.png")
        Me.ImageList30.Images.SetKeyName(38, "w13o.png")
        Me.ImageList30.Images.SetKeyName(39, "w14o.png")
        Me.ImageList30.Images.SetKeyName(40, "w15o.png")
        Me.ImageList30.Images.SetKeyName(41, "w16o.png")
        Me.ImageList30.Images.SetKeyName(42, "w17o.png")
        Me.ImageList30.Images.SetKeyName(43, "w18o.png")
        Me.ImageList30.Images.SetKeyName(44, "w101o.png")
        Me.ImageList30.Images.SetKeyName(45, "w103o.png")
        Me.ImageList30.Images.SetKeyName(46, "w104o.png")
        Me.ImageList30.Images.SetKeyName(47, "w105o.png")
        Me.ImageList30.Images.SetKeyName(48, "w107o.png")
        Me.ImageList30.Images.SetKeyName(49, "w115o.png")
        Me.ImageList30.Images.SetKeyName(50, "w116o.png")
        '
        'ImageList31
        '
        Me.ImageList31.ImageStream = CType(resources.GetObject("ImageList31.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList31.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList31.Images.SetKeyName(0, "cc.bmp")
        Me.ImageList31.Images.SetKeyName(1, "w1c.png")
        Me.ImageList31.Images.SetKeyName(2, "w2c.png")
        Me.ImageList31.Images.SetKeyName(3, "w3c.png")
        Me.ImageList31.Images.SetKeyName(4, "w4c.png")
        Me.ImageList31.Images.SetKeyName(5, "w5c.png")
        Me.ImageList31.Images.SetKeyName(6, "w6c.png")
        Me.ImageList31.Images.SetKeyName(7, "w7c.png")
        Me.ImageList31.Images.SetKeyName(8, "w8c.png")
        Me.ImageList31.Images.SetKeyName(9, "w9c.png")
        Me.ImageList31.Images.SetKeyName(10, "w10c.png")
        Me.ImageList31.Images.SetKeyName(11, "w11c.png")
        Me.ImageList31.Images.SetKeyName(12, "w12c.png")
        Me.ImageList31.Images.SetKeyName(13, "w13c.png")
        Me.ImageList31.Images.SetKeyName(14, "w14c.png")
        Me.ImageList31.Images.SetKeyName(15, "w15c.png")
        Me.ImageList31.Images.SetKeyName(16, "w16c.png")
        Me.ImageList31.Images.SetKeyName(17, "w17c.png")
        Me.ImageList31.Images.SetKeyName(18, "w18c.png")
        Me.ImageList31.Images.SetKeyName(19, "w101c.png")
        Me.ImageList31.Images.SetKeyName(20, "w103c.png")
        Me.ImageList31.Images.SetKeyName(21, "w104c.png")
        Me.ImageList31.Images.SetKeyName(22, "w105c.png")
        Me.ImageList31.Images.SetKeyName(23, "w107c.png")
        Me.ImageList31.Images.SetKeyName(24, "w115c.png")
        Me.ImageList31.Images.SetKeyName(25, "w116c.png")
        Me.ImageList31.Images.SetKeyName(26, "w1co.png")
        Me.ImageList31.Images.SetKeyName(27, "w2co.png")
        Me.ImageList31.Images.SetKeyName(28, "w3co.png")
        Me.ImageList31.Images.SetKeyName(29, "w4co.png")
        Me.ImageList31.Images.SetKeyName(30, "w5co.png")
        Me.ImageList31.Images.SetKeyName(31, "w6co.png")
        Me.ImageList31.Images.SetKeyName(32, "w7co.png")
        Me.ImageList31.Images.SetKeyName(33, "w8co.png")
        Me.ImageList31.Images.SetKeyName(34, "w9co.png")
        Me.ImageList31.Images.SetKeyName(35, "w10co.png")
        Me.ImageList31.Images.SetKeyName(36, "w11co.png")
        Me.ImageList31.Images.SetKeyName(37, "w12co.png")
        Me.ImageList31.Images.SetKeyName(38, "w13co.png")
        Me.ImageList31.Images.SetKeyName(39, "w14co.png")
        Me.ImageList31.Images.SetKeyName(40, "w15co.png")
        Me.ImageList31.Images.SetKeyName(41, "w16co.png")
        Me.ImageList31.Images.SetKeyName(42, "w17co.png")
        Me.ImageList31.Images.SetKeyName(43, "w18co.png")
        Me.ImageList31.Images.SetKeyName(44, "w101co.png")
        Me.ImageList31.Images.SetKeyName(45, "w103co.png")
        Me.ImageList31.Images.SetKeyName(46, "w104co.png")
        Me.ImageList31.Images.SetKeyName(47, "w105co.png")
        Me.ImageList31.Images.SetKeyName(48, "w107co.png")
        Me.ImageList31.Images.SetKeyName(49, "w115co.png")
        Me.ImageList31.Images.SetKeyName(50, "w116co.png")
        '
        'Timer27
        '
        Me.Timer27.Interval = 1000
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Silver
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(271, 66)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(42, 17)
        Me.Label79.TabIndex = 152
        Me.Label79.Text = "N/A"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.UseCompatibleTextRendering = True
        Me.Label79.Visible = False
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Silver
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.Location = New System.Drawing.Point(271, 50)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(42, 17)
        Me.Label80.TabIndex = 153
        Me.Label80.Text = "N/A"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.UseCompatibleTextRendering = True
        Me.Label80.Visible = False
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Silver
        Me.Label76.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.Location = New System.Drawing.Point(271, 113)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 17)
        Me.Label76.TabIndex = 154
        Me.Label76.Tag = ""
        Me.Label76.Text = "N/A"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label76.UseCompatibleTextRendering = True
        Me.Label76.Visible = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Digital-7", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Silver
        Me.Label81.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.Location = New System.Drawing.Point(271, 98)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(42, 17)
        Me.Label81.TabIndex = 155
        Me.Label81.Text = "N/A"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label81.UseCompatibleTextRendering = True
        Me.Label81.Visible = False
        '
        'ImageList26
        '
        Me.ImageList26.ImageStream = CType(resources.GetObject("ImageList26.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList26.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList26.Images.SetKeyName(0, "0.png")
        Me.ImageList26.Images.SetKeyName(1, "1b.png")
        Me.ImageList26.Images.SetKeyName(2, "2b.png")
        Me.ImageList26.Images.SetKeyName(3, "3b.png")
        Me.ImageList26.Images.SetKeyName(4, "4b.png")
        Me.ImageList26.Images.SetKeyName(5, "5b.png")
        Me.ImageList26.Images.SetKeyName(6, "6b.png")
        Me.ImageList26.Images.SetKeyName(7, "7b.png")
        Me.ImageList26.Images.SetKeyName(8, "8b.png")
        Me.ImageList26.Images.SetKeyName(9, "9b.png")
        Me.ImageList26.Images.SetKeyName(10, "10b.png")
        Me.ImageList26.Images.SetKeyName(11, "11b.png")
        Me.ImageList26.Images.SetKeyName(12, "12b.png")
        Me.ImageList26.Images.SetKeyName(13, "13b.png")
        Me.ImageList26.Images.SetKeyName(14, "14b.png")
        Me.ImageList26.Images.SetKeyName(15, "15b.png")
        Me.ImageList26.Images.SetKeyName(16, "16b.png")
        Me.ImageList26.Images.SetKeyName(17, "1c.png")
        Me.ImageList26.Images.SetKeyName(18, "2c.png")
        Me.ImageList26.Images.SetKeyName(19, "3c.png")
        Me.ImageList26.Images.SetKeyName(20, "4c.png")
        Me.ImageList26.Images.SetKeyName(21, "5c.png")
        Me.ImageList26.Images.SetKeyName(22, "6c.png")
        Me.ImageList26.Images.SetKeyName(23, "7c.png")
        Me.ImageList26.Images.SetKeyName(24, "8c.png")
        Me.ImageList26.Images.SetKeyName(25, "9c.png")
        Me.ImageList26.Images.SetKeyName(26, "10c.png")
        Me.ImageList26.Images.SetKeyName(27, "11c.png")
        Me.ImageList26.Images.SetKeyName(28, "12c.png")
        Me.ImageList26.Images.SetKeyName(29, "13c.png")
        Me.ImageList26.Images.SetKeyName(30, "14c.png")
        Me.ImageList26.Images.SetKeyName(31, "15c.png")
        Me.ImageList26.Images.SetKeyName(32, "16c.png")
        Me.ImageList26.Images.SetKeyName(33, "1.png")
        Me.ImageList26.Images.SetKeyName(34, "2.png")
        Me.ImageList26.Images.SetKeyName(35, "3.png")
        Me.ImageList26.Images.SetKeyName(36, "4.png")
        Me.ImageList26.Images.SetKeyName(37, "5.png")
        Me.ImageList26.Images.SetKeyName(38, "6.png")
        Me.ImageList26.Images.SetKeyName(39, "7.png")
        Me.ImageList26.Images.SetKeyName(40, "8.png")
        Me.ImageList26.Images.SetKeyName(41, "9.png")
        Me.ImageList26.Images.SetKeyName(42, "10.png")
        Me.ImageList26.Images.SetKeyName(43, "11.png")
        Me.ImageList26.Images.SetKeyName(44, "12.png")
        Me.ImageList26.Images.SetKeyName(45, "13.png")
        Me.ImageList26.Images.SetKeyName(46, "14.png")
        Me.ImageList26.Images.SetKeyName(47, "15.png")
        Me.ImageList26.Images.SetKeyName(48, "16.png")
        Me.ImageList26.Images.SetKeyName(49, "1a.png")
        Me.ImageList26.Images.SetKeyName(50, "2a.png")
        Me.ImageList26.Images.SetKeyName(51, "3a.png")
        Me.ImageList26.Images.SetKeyName(52, "4a.png")
        Me.ImageList26.Images.SetKeyName(53, "5a.png")
        Me.ImageList26.Images.SetKeyName(54, "6a.png")
        Me.ImageList26.Images.SetKeyName(55, "7a.png")
        Me.ImageList26.Images.SetKeyName(56, "8a.png")
        Me.ImageList26.Images.SetKeyName(57, "9a.png")
        Me.ImageList26.Images.SetKeyName(58, "10a.png")
        Me.ImageList26.Images.SetKeyName(59, "11a.png")
        Me.ImageList26.Images.SetKeyName(60, "12a.png")
        Me.ImageList26.Images.SetKeyName(61, "13a.png")
        Me.ImageList26.Images.SetKeyName(62, "14a.png")
        Me.ImageList26.Images.SetKeyName(63, "15a.png")
        Me.ImageList26.Images.SetKeyName(64, "16a.png")
        '
        'ImageList32
        '
        Me.ImageList32.ImageStream = CType(resources.GetObject("ImageList32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList32.Images.SetKeyName(0, "n1.png")
        Me.ImageList32.Images.SetKeyName(1, "n2.png")
        Me.ImageList32.Images.SetKeyName(2, "n3.png")
        '
        'Timer28
        '
        Me.Timer28.Interval = 10000
        '
        'PictureBox62
        '
        Me.PictureBox62.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox62.Image = CType(resources.GetObject("PictureBox62.Image"), System.Drawing.Image)
        Me.PictureBox62.Location = New System.Drawing.Point(41, 290)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(19, 17)
        Me.PictureBox62.TabIndex = 157
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Visible = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox63.Image = CType(resources.GetObject("PictureBox63.Image"), System.Drawing.Image)
        Me.PictureBox63.Location = New System.Drawing.Point(187, 290)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(19, 17)
        Me.PictureBox63.TabIndex = 158
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Visible = False
        '
        'PictureBox64
        '
        Me.PictureBox64.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox64.Image = CType(resources.GetObject("PictureBox64.Image"), System.Drawing.Image)
        Me.PictureBox64.Location = New System.Drawing.Point(333, 290)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(19, 17)
        Me.PictureBox64.TabIndex = 159
        Me.PictureBox64.TabStop = False
        Me.PictureBox64.Visible = False
        '
        'ImageList33
        '
        Me.ImageList33.ImageStream = CType(resources.GetObject("ImageList33.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList33.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList33.Images.SetKeyName(0, "null.png")
        Me.ImageList33.Images.SetKeyName(1, "0.png")
        Me.ImageList33.Images.SetKeyName(2, "1.png")
        Me.ImageList33.Images.SetKeyName(3, "2.png")
        Me.ImageList33.Images.SetKeyName(4, "3.png")
        Me.ImageList33.Images.SetKeyName(5, "4.png")
        Me.ImageList33.Images.SetKeyName(6, "5.png")
        Me.ImageList33.Images.SetKeyName(7, "6.png")
        Me.ImageList33.Images.SetKeyName(8, "7.png")
        Me.ImageList33.Images.SetKeyName(9, "8.png")
        Me.ImageList33.Images.SetKeyName(10, "9.png")
        Me.ImageList33.Images.SetKeyName(11, "10.png")
        Me.ImageList33.Images.SetKeyName(12, "11.png")
        Me.ImageList33.Images.SetKeyName(13, "12.png")
        Me.ImageList33.Images.SetKeyName(14, "13.png")
        Me.ImageList33.Images.SetKeyName(15, "14.png")
        Me.ImageList33.Images.SetKeyName(16, "15.png")
        Me.ImageList33.Images.SetKeyName(17, "16.png")
        Me.ImageList33.Images.SetKeyName(18, "17.png")
        Me.ImageList33.Images.SetKeyName(19, "18.png")
        Me.ImageList33.Images.SetKeyName(20, "19.png")
        Me.ImageList33.Images.SetKeyName(21, "20.png")
        Me.ImageList33.Images.SetKeyName(22, "21.png")
        Me.ImageList33.Images.SetKeyName(23, "22.png")
        Me.ImageList33.Images.SetKeyName(24, "23.png")
        Me.ImageList33.Images.SetKeyName(25, "24.png")
        Me.ImageList33.Images.SetKeyName(26, "25.png")
        Me.ImageList33.Images.SetKeyName(27, "26.png")
        Me.ImageList33.Images.SetKeyName(28, "27.png")
        Me.ImageList33.Images.SetKeyName(29, "28.png")
        Me.ImageList33.Images.SetKeyName(30, "29.png")
        Me.ImageList33.Images.SetKeyName(31, "0.png")
        Me.ImageList33.Images.SetKeyName(32, "1.png")
        Me.ImageList33.Images.SetKeyName(33, "2.png")
        Me.ImageList33.Images.SetKeyName(34, "3.png")
        Me.ImageList33.Images.SetKeyName(35, "4.png")
        Me.ImageList33.Images.SetKeyName(36, "5.png")
        Me.ImageList33.Images.SetKeyName(37, "6.png")
        Me.ImageList33.Images.SetKeyName(38, "7.png")
        Me.ImageList33.Images.SetKeyName(39, "8.png")
        Me.ImageList33.Images.SetKeyName(40, "9.png")
        Me.ImageList33.Images.SetKeyName(41, "10.png")
        Me.ImageList33.Images.SetKeyName(42, "11.png")
        Me.ImageList33.Images.SetKeyName(43, "12.png")
        Me.ImageList33.Images.SetKeyName(44, "13.png")
        Me.ImageList33.Images.SetKeyName(45, "14.png")
        Me.ImageList33.Images.SetKeyName(46, "15.png")
        Me.ImageList33.Images.SetKeyName(47, "16.png")
        Me.ImageList33.Images.SetKeyName(48, "17.png")
        Me.ImageList33.Images.SetKeyName(49, "18.png")
        Me.ImageList33.Images.SetKeyName(50, "19.png")
        Me.ImageList33.Images.SetKeyName(51, "20.png")
        Me.ImageList33.Images.SetKeyName(52, "21.png")
        Me.ImageList33.Images.SetKeyName(53, "22.png")
        Me.ImageList33.Images.SetKeyName(54, "23.png")
        Me.ImageList33.Images.SetKeyName(55, "24.png")
        Me.ImageList33.Images.SetKeyName(56, "25.png")
        Me.ImageList33.Images.SetKeyName(57, "26.png")
        Me.ImageList33.Images.SetKeyName(58, "27.png")
        Me.ImageList33.Images.SetKeyName(59, "28.png")
        Me.ImageList33.Images.SetKeyName(60, "29.png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "w0.bmp")
        Me.ImageList3.Images.SetKeyName(1, "w1.bmp")
        Me.ImageList3.Images.SetKeyName(2, "w2.bmp")
        Me.ImageList3.Images.SetKeyName(3, "w3.bmp")
        Me.ImageList3.Images.SetKeyName(4, "w4.bmp")
        Me.ImageList3.Images.SetKeyName(5, "w5.bmp")
        Me.ImageList3.Images.SetKeyName(6, "w6.bmp")
        Me.ImageList3.Images.SetKeyName(7, "w7.bmp")
        Me.ImageList3.Images.SetKeyName(8, "w8.bmp")
        Me.ImageList3.Images.SetKeyName(9, "w9.bmp")
        Me.ImageList3.Images.SetKeyName(10, "w10.bmp")
        Me.ImageList3.Images.SetKeyName(11, "w11.bmp")
        Me.ImageList3.Images.SetKeyName(12, "w12.bmp")
        Me.ImageList3.Images.SetKeyName(13, "w13.bmp")
        Me.ImageList3.Images.SetKeyName(14, "w14.bmp")
        Me.ImageList3.Images.SetKeyName(15, "w15.bmp")
        Me.ImageList3.Images.SetKeyName(16, "w16.bmp")
        Me.ImageList3.Images.SetKeyName(17, "w17.bmp")
        Me.ImageList3.Images.SetKeyName(18, "w18.bmp")
        Me.ImageList3.Images.SetKeyName(19, "w101.bmp")
        Me.ImageList3.Images.SetKeyName(20, "w103.bmp")
        Me.ImageList3.Images.SetKeyName(21, "w104.bmp")
        Me.ImageList3.Images.SetKeyName(22, "w105.bmp")
        Me.ImageList3.Images.SetKeyName(23, "w107.bmp")
        Me.ImageList3.Images.SetKeyName(24, "w115.bmp")
        Me.ImageList3.Images.SetKeyName(25, "w116.bmp")
        Me.ImageList3.Images.SetKeyName(26, "w1.png")
        Me.ImageList3.Images.SetKeyName(27, "w2.png")
        Me.ImageList3.Images.SetKeyName(28, "w3.png")
        Me.ImageList3.Images.SetKeyName(29, "w4.png")
        Me.ImageList3.Images.SetKeyName(30, "w5.png")
        Me.ImageList3.Images.SetKeyName(31, "w6.png")
        Me.ImageList3.Images.SetKeyName(32, "w7.png")
        Me.ImageList3.Images.SetKeyName(33, "w8.png")
        Me.ImageList3.Images.SetKeyName(34, "w9.png")
        Me.ImageList3.Images.SetKeyName(35, "w10.png")
        Me.ImageList3.Images.SetKeyName(36, "w11.png")
        Me.ImageList3.Images.SetKeyName(37, "w12.png")
        Me.ImageList3.Images.SetKeyName(38, "w13.png")
        Me.ImageList3.Images.SetKeyName(39, "w14.png")
        Me.ImageList3.Images.SetKeyName(40, "w15.png")
        Me.ImageList3.Images.SetKeyName(41, "w16.png")
        Me.ImageList3.Images.SetKeyName(42, "w17.png")
        Me.ImageList3.Images.SetKeyName(43, "w18.png")
        Me.ImageList3.Images.SetKeyName(44, "w101.png")
        Me.ImageList3.Images.SetKeyName(45, "w103.png")
        Me.ImageList3.Images.SetKeyName(46, "w104.png")
        Me.ImageList3.Images.SetKeyName(47, "w105.png")
        Me.ImageList3.Images.SetKeyName(48, "w107.png")
        Me.ImageList3.Images.SetKeyName(49, "w115.png")
        Me.ImageList3.Images.SetKeyName(50, "w116.png")
        '
        'ImageList13
        '
        Me.ImageList13.ImageStream = CType(resources.GetObject("ImageList13.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList13.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList13.Images.SetKeyName(0, "w0.png")
        Me.ImageList13.Images.SetKeyName(1, "w1_c.png")
        Me.ImageList13.Images.SetKeyName(2, "w2_c.png")
        Me.ImageList13.Images.SetKeyName(3, "w3_c.png")
        Me.ImageList13.Images.SetKeyName(4, "w4_c.png")
        Me.ImageList13.Images.SetKeyName(5, "w5_c.png")
        Me.ImageList13.Images.SetKeyName(6, "w6_c.png")
        Me.ImageList13.Images.SetKeyName(7, "w7_c.png")
        Me.ImageList13.Images.SetKeyName(8, "w8_c.png")
        Me.ImageList13.Images.SetKeyName(9, "w9_c.png")
        Me.ImageList13.Images.SetKeyName(10, "w10_c.png")
        Me.ImageList13.Images.SetKeyName(11, "w11_c.png")
        Me.ImageList13.Images.SetKeyName(12, "w12_c.png")
        Me.ImageList13.Images.SetKeyName(13, "w13_c.png")
        Me.ImageList13.Images.SetKeyName(14, "w14_c.png")
        Me.ImageList13.Images.SetKeyName(15, "w15_c.png")
        Me.ImageList13.Images.SetKeyName(16, "w16_c.png")
        Me.ImageList13.Images.SetKeyName(17, "w17_c.png")
        Me.ImageList13.Images.SetKeyName(18, "w18_c.png")
        Me.ImageList13.Images.SetKeyName(19, "w101_c.png")
        Me.ImageList13.Images.SetKeyName(20, "w103_c.png")
        Me.ImageList13.Images.SetKeyName(21, "w104_c.png")
        Me.ImageList13.Images.SetKeyName(22, "w105_c.png")
        Me.ImageList13.Images.SetKeyName(23, "w107_c.png")
        Me.ImageList13.Images.SetKeyName(24, "w115_c.png")
        Me.ImageList13.Images.SetKeyName(25, "w116_c.png")
        Me.ImageList13.Images.SetKeyName(26, "w1_c.png")
        Me.ImageList13.Images.SetKeyName(27, "w2_c.png")
        Me.ImageList13.Images.SetKeyName(28, "w3_c.png")
        Me.ImageList13.Images.SetKeyName(29, "w4_c.png")
        Me.ImageList13.Images.SetKeyName(30, "w5_c.png")
        Me.ImageList13.Images.SetKeyName(31, "w6_c.png")
        Me.ImageList13.Images.SetKeyName(32, "w7_c.png")
        Me.ImageList13.Images.SetKeyName(33, "w8_c.png")
        Me.ImageList13.Images.SetKeyName(34, "w9_c.png")
        Me.ImageList13.Images.SetKeyName(35, "w10_c.png")
        Me.ImageList13.Images.SetKeyName(36, "w11_c.png")
        Me.ImageList13.Images.SetKeyName(37, "w12_c.png")
        Me.ImageList13.Images.SetKeyName(38, "w13_c.png")
        Me.ImageList13.Images.SetKeyName(39, "w14_c.png")
        Me.ImageList13.Images.SetKeyName(40, "w15_c.png")
        Me.ImageList13.Images.SetKeyName(41, "w16_c.png")
        Me.ImageList13.Images.SetKeyName(42, "w17_c.png")
        Me.ImageList13.Images.SetKeyName(43, "w18_c.png")
        Me.ImageList13.Images.SetKeyName(44, "w101_c.png")
        Me.ImageList13.Images.SetKeyName(45, "w103_c.png")
        Me.ImageList13.Images.SetKeyName(46, "w104_c.png")
        Me.ImageList13.Images.SetKeyName(47, "w105_c.png")
        Me.ImageList13.Images.SetKeyName(48, "w107_c.png")
        Me.ImageList13.Images.SetKeyName(49, "w115_c.png")
        Me.ImageList13.Images.SetKeyName(50, "w116_c.png")
        '
        'PictureBox61
        '
        Me.PictureBox61.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox61.Image = CType(resources.GetObject("PictureBox61.Image"), System.Drawing.Image)
        Me.PictureBox61.Location = New System.Drawing.Point(290, 143)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(8, 9)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox61.TabIndex = 160
        Me.PictureBox61.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(420, 555)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(45, 28)
        Me.TextBox2.TabIndex = 162
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(364, 484)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(17, 25)
        Me.Button3.TabIndex = 163
        Me.Button3.Text = "Search"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Timer29
        '
        Me.Timer29.Interval = 250
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(387, 495)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(27, 16)
        Me.Label82.TabIndex = 164
        Me.Label82.Text = "N/A"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(387, 479)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(27, 16)
        Me.Label83.TabIndex = 165
        Me.Label83.Text = "N/A"
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox65.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox65.Image = CType(resources.GetObject("PictureBox65.Image"), System.Drawing.Image)
        Me.PictureBox65.Location = New System.Drawing.Point(482, 468)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(16, 11)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox65.TabIndex = 166
        Me.PictureBox65.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox66.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox66.Image = CType(resources.GetObject("PictureBox66.Image"), System.Drawing.Image)
        Me.PictureBox66.Location = New System.Drawing.Point(482, 479)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(16, 11)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox66.TabIndex = 167
        Me.PictureBox66.TabStop = False
        '
        'ImageList34
        '
        Me.ImageList34.ImageStream = CType(resources.GetObject("ImageList34.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList34.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList34.Images.SetKeyName(0, "mode1_n.png")
        Me.ImageList34.Images.SetKeyName(1, "mode1_sel.png")
        Me.ImageList34.Images.SetKeyName(2, "mode2_n.png")
        Me.ImageList34.Images.SetKeyName(3, "mode2_sel.png")
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(420, 503)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(55, 30)
        Me.ListBox3.TabIndex = 168
        '
        'Timer30
        '
        Me.Timer30.Interval = 750
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(512, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.RichTextBox7)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.RichTextBox6)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.RichTextBox5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox55)
        Me.Controls.Add(Me.PictureBox54)
        Me.Controls.Add(Me.PictureBox53)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.PictureBox64)
        Me.Controls.Add(Me.PictureBox63)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox62)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox65)
        Me.Controls.Add(Me.PictureBox66)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(512, 432)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VW Station"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ImageList5 As System.Windows.Forms.ImageList
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList6 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList7 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList8 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList9 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList10 As System.Windows.Forms.ImageList
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents ImageList11 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList12 As System.Windows.Forms.ImageList
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList14 As System.Windows.Forms.ImageList
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList15 As System.Windows.Forms.ImageList
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList17 As System.Windows.Forms.ImageList
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList18 As System.Windows.Forms.ImageList
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList19 As System.Windows.Forms.ImageList
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttivaFunzioniVocaliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PronunciaStatoDellaBatteriaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IngleseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents APropositoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList20 As System.Windows.Forms.ImageList
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList21 As System.Windows.Forms.ImageList
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList22 As System.Windows.Forms.ImageList
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer23 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList23 As System.Windows.Forms.ImageList
    Friend WithEvents Timer24 As System.Windows.Forms.Timer
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ImageList24 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList25 As System.Windows.Forms.ImageList
    Friend WithEvents Timer21 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer22 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer25 As System.Windows.Forms.Timer
    Friend WithEvents Timer26 As System.Windows.Forms.Timer
    Friend WithEvents ImageList27 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ImageList28 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList29 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList30 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList31 As System.Windows.Forms.ImageList
    Friend WithEvents Timer27 As System.Windows.Forms.Timer
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents ImageList26 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList32 As System.Windows.Forms.ImageList
    Friend WithEvents Timer28 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList33 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList13 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer29 As System.Windows.Forms.Timer
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList34 As System.Windows.Forms.ImageList
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Timer30 As System.Windows.Forms.Timer
End Class
