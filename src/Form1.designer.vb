Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TrackBar20 = New System.Windows.Forms.TrackBar()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.メニューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プロジェクトを開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上書き保存するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前を付けて保存するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.プログラムの終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コントロールバーの表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.サポートToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ライセンスToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.TrackBar10 = New System.Windows.Forms.TrackBar()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox410 = New System.Windows.Forms.ComboBox()
        Me.ComboBox420 = New System.Windows.Forms.ComboBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.TrackBar40 = New System.Windows.Forms.TrackBar()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.TrackBar30 = New System.Windows.Forms.TrackBar()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox430 = New System.Windows.Forms.ComboBox()
        Me.ComboBox440 = New System.Windows.Forms.ComboBox()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.TrackBar60 = New System.Windows.Forms.TrackBar()
        Me.ComboBox50 = New System.Windows.Forms.ComboBox()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.TrackBar50 = New System.Windows.Forms.TrackBar()
        Me.ComboBox60 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox450 = New System.Windows.Forms.ComboBox()
        Me.ComboBox460 = New System.Windows.Forms.ComboBox()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.TrackBar80 = New System.Windows.Forms.TrackBar()
        Me.ComboBox70 = New System.Windows.Forms.ComboBox()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.TrackBar70 = New System.Windows.Forms.TrackBar()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox470 = New System.Windows.Forms.ComboBox()
        Me.ComboBox480 = New System.Windows.Forms.ComboBox()
        Me.ComboBox560 = New System.Windows.Forms.ComboBox()
        Me.ComboBox540 = New System.Windows.Forms.ComboBox()
        Me.ComboBox520 = New System.Windows.Forms.ComboBox()
        Me.ComboBox500 = New System.Windows.Forms.ComboBox()
        Me.ComboBox550 = New System.Windows.Forms.ComboBox()
        Me.ComboBox530 = New System.Windows.Forms.ComboBox()
        Me.ComboBox510 = New System.Windows.Forms.ComboBox()
        Me.ComboBox490 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ComboBox160 = New System.Windows.Forms.ComboBox()
        Me.ComboBox140 = New System.Windows.Forms.ComboBox()
        Me.TrackBar150 = New System.Windows.Forms.TrackBar()
        Me.ComboBox120 = New System.Windows.Forms.ComboBox()
        Me.TrackBar130 = New System.Windows.Forms.TrackBar()
        Me.ComboBox100 = New System.Windows.Forms.ComboBox()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.TrackBar110 = New System.Windows.Forms.TrackBar()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.TrackBar90 = New System.Windows.Forms.TrackBar()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.ComboBox150 = New System.Windows.Forms.ComboBox()
        Me.ComboBox130 = New System.Windows.Forms.ComboBox()
        Me.TrackBar160 = New System.Windows.Forms.TrackBar()
        Me.TrackBar140 = New System.Windows.Forms.TrackBar()
        Me.ComboBox110 = New System.Windows.Forms.ComboBox()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.TrackBar120 = New System.Windows.Forms.TrackBar()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.ComboBox90 = New System.Windows.Forms.ComboBox()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.TrackBar100 = New System.Windows.Forms.TrackBar()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.ComboBox640 = New System.Windows.Forms.ComboBox()
        Me.ComboBox620 = New System.Windows.Forms.ComboBox()
        Me.ComboBox600 = New System.Windows.Forms.ComboBox()
        Me.ComboBox580 = New System.Windows.Forms.ComboBox()
        Me.ComboBox630 = New System.Windows.Forms.ComboBox()
        Me.ComboBox610 = New System.Windows.Forms.ComboBox()
        Me.ComboBox590 = New System.Windows.Forms.ComboBox()
        Me.ComboBox570 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox240 = New System.Windows.Forms.ComboBox()
        Me.ComboBox220 = New System.Windows.Forms.ComboBox()
        Me.TrackBar230 = New System.Windows.Forms.TrackBar()
        Me.ComboBox200 = New System.Windows.Forms.ComboBox()
        Me.TrackBar210 = New System.Windows.Forms.TrackBar()
        Me.ComboBox180 = New System.Windows.Forms.ComboBox()
        Me.Button240 = New System.Windows.Forms.Button()
        Me.TrackBar190 = New System.Windows.Forms.TrackBar()
        Me.Button220 = New System.Windows.Forms.Button()
        Me.TrackBar170 = New System.Windows.Forms.TrackBar()
        Me.Button200 = New System.Windows.Forms.Button()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.ComboBox230 = New System.Windows.Forms.ComboBox()
        Me.ComboBox210 = New System.Windows.Forms.ComboBox()
        Me.TrackBar240 = New System.Windows.Forms.TrackBar()
        Me.TrackBar220 = New System.Windows.Forms.TrackBar()
        Me.ComboBox190 = New System.Windows.Forms.ComboBox()
        Me.Button230 = New System.Windows.Forms.Button()
        Me.TrackBar200 = New System.Windows.Forms.TrackBar()
        Me.Button210 = New System.Windows.Forms.Button()
        Me.ComboBox170 = New System.Windows.Forms.ComboBox()
        Me.Button190 = New System.Windows.Forms.Button()
        Me.TrackBar180 = New System.Windows.Forms.TrackBar()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.ComboBox800 = New System.Windows.Forms.ComboBox()
        Me.ComboBox780 = New System.Windows.Forms.ComboBox()
        Me.ComboBox760 = New System.Windows.Forms.ComboBox()
        Me.ComboBox740 = New System.Windows.Forms.ComboBox()
        Me.ComboBox790 = New System.Windows.Forms.ComboBox()
        Me.ComboBox770 = New System.Windows.Forms.ComboBox()
        Me.ComboBox750 = New System.Windows.Forms.ComboBox()
        Me.ComboBox730 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.ComboBox400 = New System.Windows.Forms.ComboBox()
        Me.ComboBox380 = New System.Windows.Forms.ComboBox()
        Me.TrackBar390 = New System.Windows.Forms.TrackBar()
        Me.ComboBox360 = New System.Windows.Forms.ComboBox()
        Me.TrackBar370 = New System.Windows.Forms.TrackBar()
        Me.ComboBox340 = New System.Windows.Forms.ComboBox()
        Me.Button400 = New System.Windows.Forms.Button()
        Me.TrackBar350 = New System.Windows.Forms.TrackBar()
        Me.Button380 = New System.Windows.Forms.Button()
        Me.TrackBar330 = New System.Windows.Forms.TrackBar()
        Me.Button360 = New System.Windows.Forms.Button()
        Me.Button340 = New System.Windows.Forms.Button()
        Me.ComboBox390 = New System.Windows.Forms.ComboBox()
        Me.ComboBox370 = New System.Windows.Forms.ComboBox()
        Me.TrackBar400 = New System.Windows.Forms.TrackBar()
        Me.TrackBar380 = New System.Windows.Forms.TrackBar()
        Me.ComboBox350 = New System.Windows.Forms.ComboBox()
        Me.Button390 = New System.Windows.Forms.Button()
        Me.TrackBar360 = New System.Windows.Forms.TrackBar()
        Me.Button370 = New System.Windows.Forms.Button()
        Me.ComboBox330 = New System.Windows.Forms.ComboBox()
        Me.Button350 = New System.Windows.Forms.Button()
        Me.TrackBar340 = New System.Windows.Forms.TrackBar()
        Me.Button330 = New System.Windows.Forms.Button()
        Me.ComboBox720 = New System.Windows.Forms.ComboBox()
        Me.ComboBox700 = New System.Windows.Forms.ComboBox()
        Me.ComboBox680 = New System.Windows.Forms.ComboBox()
        Me.ComboBox660 = New System.Windows.Forms.ComboBox()
        Me.ComboBox710 = New System.Windows.Forms.ComboBox()
        Me.ComboBox690 = New System.Windows.Forms.ComboBox()
        Me.ComboBox670 = New System.Windows.Forms.ComboBox()
        Me.ComboBox650 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ComboBox320 = New System.Windows.Forms.ComboBox()
        Me.ComboBox300 = New System.Windows.Forms.ComboBox()
        Me.TrackBar310 = New System.Windows.Forms.TrackBar()
        Me.ComboBox280 = New System.Windows.Forms.ComboBox()
        Me.TrackBar290 = New System.Windows.Forms.TrackBar()
        Me.ComboBox260 = New System.Windows.Forms.ComboBox()
        Me.Button320 = New System.Windows.Forms.Button()
        Me.TrackBar270 = New System.Windows.Forms.TrackBar()
        Me.Button300 = New System.Windows.Forms.Button()
        Me.TrackBar250 = New System.Windows.Forms.TrackBar()
        Me.Button280 = New System.Windows.Forms.Button()
        Me.Button260 = New System.Windows.Forms.Button()
        Me.ComboBox310 = New System.Windows.Forms.ComboBox()
        Me.ComboBox290 = New System.Windows.Forms.ComboBox()
        Me.TrackBar320 = New System.Windows.Forms.TrackBar()
        Me.TrackBar300 = New System.Windows.Forms.TrackBar()
        Me.ComboBox270 = New System.Windows.Forms.ComboBox()
        Me.Button310 = New System.Windows.Forms.Button()
        Me.TrackBar280 = New System.Windows.Forms.TrackBar()
        Me.Button290 = New System.Windows.Forms.Button()
        Me.ComboBox250 = New System.Windows.Forms.ComboBox()
        Me.Button270 = New System.Windows.Forms.Button()
        Me.TrackBar260 = New System.Windows.Forms.TrackBar()
        Me.Button250 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar260, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(12, 37)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(353, 107)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        '
        'Button02
        '
        Me.Button02.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button02.Location = New System.Drawing.Point(224, 150)
        Me.Button02.Name = "Button02"
        Me.Button02.Size = New System.Drawing.Size(141, 55)
        Me.Button02.TabIndex = 2
        Me.Button02.Text = "停止"
        Me.Button02.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(908, 47)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(335, 124)
        Me.ListBox1.TabIndex = 3
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(259, 259)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(56, 25)
        Me.Button10.TabIndex = 22
        Me.Button10.Text = "再生"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TrackBar20
        '
        Me.TrackBar20.AutoSize = False
        Me.TrackBar20.Location = New System.Drawing.Point(148, 289)
        Me.TrackBar20.Maximum = 100
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar20.SmallChange = 10
        Me.TrackBar20.TabIndex = 30
        Me.TrackBar20.TickFrequency = 10
        Me.TrackBar20.Value = 50
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.メニューToolStripMenuItem, Me.表示ToolStripMenuItem, Me.サポートToolStripMenuItem, Me.ライセンスToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1252, 26)
        Me.MenuStrip1.TabIndex = 32
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'メニューToolStripMenuItem
        '
        Me.メニューToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成ToolStripMenuItem, Me.プロジェクトを開くToolStripMenuItem, Me.上書き保存するToolStripMenuItem, Me.名前を付けて保存するToolStripMenuItem, Me.ToolStripMenuItem1, Me.プログラムの終了ToolStripMenuItem})
        Me.メニューToolStripMenuItem.Name = "メニューToolStripMenuItem"
        Me.メニューToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.メニューToolStripMenuItem.Text = "メニュー(&F)"
        '
        '新規作成ToolStripMenuItem
        '
        Me.新規作成ToolStripMenuItem.Name = "新規作成ToolStripMenuItem"
        Me.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.新規作成ToolStripMenuItem.Text = "新規作成(&N)"
        '
        'プロジェクトを開くToolStripMenuItem
        '
        Me.プロジェクトを開くToolStripMenuItem.Name = "プロジェクトを開くToolStripMenuItem"
        Me.プロジェクトを開くToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.プロジェクトを開くToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.プロジェクトを開くToolStripMenuItem.Text = "プロジェクトを開く(&O)"
        '
        '上書き保存するToolStripMenuItem
        '
        Me.上書き保存するToolStripMenuItem.Name = "上書き保存するToolStripMenuItem"
        Me.上書き保存するToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存するToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.上書き保存するToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前を付けて保存するToolStripMenuItem
        '
        Me.名前を付けて保存するToolStripMenuItem.Name = "名前を付けて保存するToolStripMenuItem"
        Me.名前を付けて保存するToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.名前を付けて保存するToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(248, 6)
        '
        'プログラムの終了ToolStripMenuItem
        '
        Me.プログラムの終了ToolStripMenuItem.Name = "プログラムの終了ToolStripMenuItem"
        Me.プログラムの終了ToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.プログラムの終了ToolStripMenuItem.Text = "プログラムの終了(&X)"
        '
        '表示ToolStripMenuItem
        '
        Me.表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.コントロールバーの表示ToolStripMenuItem})
        Me.表示ToolStripMenuItem.Name = "表示ToolStripMenuItem"
        Me.表示ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Me.表示ToolStripMenuItem.Text = "表示"
        '
        'コントロールバーの表示ToolStripMenuItem
        '
        Me.コントロールバーの表示ToolStripMenuItem.Name = "コントロールバーの表示ToolStripMenuItem"
        Me.コントロールバーの表示ToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.コントロールバーの表示ToolStripMenuItem.Text = "コントロールバーの表示/非表示"
        '
        'サポートToolStripMenuItem
        '
        Me.サポートToolStripMenuItem.Name = "サポートToolStripMenuItem"
        Me.サポートToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
        Me.サポートToolStripMenuItem.Text = "バージョン情報"
        '
        'ライセンスToolStripMenuItem
        '
        Me.ライセンスToolStripMenuItem.Name = "ライセンスToolStripMenuItem"
        Me.ライセンスToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.ライセンスToolStripMenuItem.Text = "利用認証"
        '
        'ComboBox10
        '
        Me.ComboBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(21, 263)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox10.TabIndex = 42
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(906, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 12)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "使用曲をドラッグ＆ドロップ"
        '
        'Button01
        '
        Me.Button01.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button01.Location = New System.Drawing.Point(12, 150)
        Me.Button01.Name = "Button01"
        Me.Button01.Size = New System.Drawing.Size(161, 55)
        Me.Button01.TabIndex = 51
        Me.Button01.Text = "最初から再生"
        Me.Button01.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.Location = New System.Drawing.Point(370, 37)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(80, 28)
        Me.CheckBox1.TabIndex = 52
        Me.CheckBox1.Text = "繰り返し再生"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(21, 289)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox20.TabIndex = 55
        '
        'TrackBar10
        '
        Me.TrackBar10.AutoSize = False
        Me.TrackBar10.Location = New System.Drawing.Point(148, 263)
        Me.TrackBar10.Maximum = 100
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar10.SmallChange = 10
        Me.TrackBar10.TabIndex = 30
        Me.TrackBar10.TickFrequency = 10
        Me.TrackBar10.Value = 50
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Location = New System.Drawing.Point(259, 288)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(56, 25)
        Me.Button20.TabIndex = 53
        Me.Button20.Text = "再生"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(49, 237)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(162, 19)
        Me.TextBox1.TabIndex = 56
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 12)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "１．"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(19, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 16)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "共通プログラム"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(19, 316)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(174, 16)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "種目・シーン別プログラム"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(214, 242)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(73, 12)
        Me.Label24.TabIndex = 217
        Me.Label24.Text = "再生位置(秒)"
        '
        'ComboBox410
        '
        Me.ComboBox410.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox410.FormattingEnabled = True
        Me.ComboBox410.Location = New System.Drawing.Point(214, 261)
        Me.ComboBox410.Name = "ComboBox410"
        Me.ComboBox410.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox410.TabIndex = 219
        '
        'ComboBox420
        '
        Me.ComboBox420.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox420.FormattingEnabled = True
        Me.ComboBox420.Location = New System.Drawing.Point(214, 289)
        Me.ComboBox420.Name = "ComboBox420"
        Me.ComboBox420.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox420.TabIndex = 220
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(571, 259)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(56, 25)
        Me.Button30.TabIndex = 22
        Me.Button30.Text = "再生"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'TrackBar40
        '
        Me.TrackBar40.AutoSize = False
        Me.TrackBar40.Location = New System.Drawing.Point(460, 289)
        Me.TrackBar40.Maximum = 100
        Me.TrackBar40.Name = "TrackBar40"
        Me.TrackBar40.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar40.SmallChange = 10
        Me.TrackBar40.TabIndex = 30
        Me.TrackBar40.TickFrequency = 10
        Me.TrackBar40.Value = 50
        '
        'ComboBox30
        '
        Me.ComboBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(333, 263)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox30.TabIndex = 42
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button40.ForeColor = System.Drawing.Color.Black
        Me.Button40.Location = New System.Drawing.Point(571, 288)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(56, 25)
        Me.Button40.TabIndex = 53
        Me.Button40.Text = "再生"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'TrackBar30
        '
        Me.TrackBar30.AutoSize = False
        Me.TrackBar30.Location = New System.Drawing.Point(460, 263)
        Me.TrackBar30.Maximum = 100
        Me.TrackBar30.Name = "TrackBar30"
        Me.TrackBar30.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar30.SmallChange = 10
        Me.TrackBar30.TabIndex = 30
        Me.TrackBar30.TickFrequency = 10
        Me.TrackBar30.Value = 50
        '
        'ComboBox40
        '
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Location = New System.Drawing.Point(333, 289)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox40.TabIndex = 55
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(361, 237)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(162, 19)
        Me.TextBox2.TabIndex = 56
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(336, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 12)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "２．"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(526, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 12)
        Me.Label4.TabIndex = 217
        Me.Label4.Text = "再生位置(秒)"
        '
        'ComboBox430
        '
        Me.ComboBox430.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox430.FormattingEnabled = True
        Me.ComboBox430.Location = New System.Drawing.Point(526, 261)
        Me.ComboBox430.Name = "ComboBox430"
        Me.ComboBox430.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox430.TabIndex = 219
        '
        'ComboBox440
        '
        Me.ComboBox440.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox440.FormattingEnabled = True
        Me.ComboBox440.Location = New System.Drawing.Point(526, 289)
        Me.ComboBox440.Name = "ComboBox440"
        Me.ComboBox440.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox440.TabIndex = 220
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button50.ForeColor = System.Drawing.Color.Black
        Me.Button50.Location = New System.Drawing.Point(878, 259)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(56, 25)
        Me.Button50.TabIndex = 22
        Me.Button50.Text = "再生"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'TrackBar60
        '
        Me.TrackBar60.AutoSize = False
        Me.TrackBar60.Location = New System.Drawing.Point(767, 289)
        Me.TrackBar60.Maximum = 100
        Me.TrackBar60.Name = "TrackBar60"
        Me.TrackBar60.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar60.SmallChange = 10
        Me.TrackBar60.TabIndex = 30
        Me.TrackBar60.TickFrequency = 10
        Me.TrackBar60.Value = 50
        '
        'ComboBox50
        '
        Me.ComboBox50.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Location = New System.Drawing.Point(640, 263)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox50.TabIndex = 42
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.Location = New System.Drawing.Point(878, 288)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(56, 25)
        Me.Button60.TabIndex = 53
        Me.Button60.Text = "再生"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'TrackBar50
        '
        Me.TrackBar50.AutoSize = False
        Me.TrackBar50.Location = New System.Drawing.Point(767, 263)
        Me.TrackBar50.Maximum = 100
        Me.TrackBar50.Name = "TrackBar50"
        Me.TrackBar50.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar50.SmallChange = 10
        Me.TrackBar50.TabIndex = 30
        Me.TrackBar50.TickFrequency = 10
        Me.TrackBar50.Value = 50
        '
        'ComboBox60
        '
        Me.ComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Location = New System.Drawing.Point(640, 289)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox60.TabIndex = 55
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(668, 237)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(162, 19)
        Me.TextBox3.TabIndex = 56
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(643, 242)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 12)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "３．"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(833, 244)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 12)
        Me.Label27.TabIndex = 217
        Me.Label27.Text = "再生位置(秒)"
        '
        'ComboBox450
        '
        Me.ComboBox450.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox450.FormattingEnabled = True
        Me.ComboBox450.Location = New System.Drawing.Point(833, 261)
        Me.ComboBox450.Name = "ComboBox450"
        Me.ComboBox450.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox450.TabIndex = 219
        '
        'ComboBox460
        '
        Me.ComboBox460.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox460.FormattingEnabled = True
        Me.ComboBox460.Location = New System.Drawing.Point(833, 289)
        Me.ComboBox460.Name = "ComboBox460"
        Me.ComboBox460.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox460.TabIndex = 220
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button70.ForeColor = System.Drawing.Color.Black
        Me.Button70.Location = New System.Drawing.Point(1185, 259)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(56, 25)
        Me.Button70.TabIndex = 22
        Me.Button70.Text = "再生"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'TrackBar80
        '
        Me.TrackBar80.AutoSize = False
        Me.TrackBar80.Location = New System.Drawing.Point(1074, 289)
        Me.TrackBar80.Maximum = 100
        Me.TrackBar80.Name = "TrackBar80"
        Me.TrackBar80.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar80.SmallChange = 10
        Me.TrackBar80.TabIndex = 30
        Me.TrackBar80.TickFrequency = 10
        Me.TrackBar80.Value = 50
        '
        'ComboBox70
        '
        Me.ComboBox70.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox70.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Location = New System.Drawing.Point(947, 263)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox70.TabIndex = 42
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button80.ForeColor = System.Drawing.Color.Black
        Me.Button80.Location = New System.Drawing.Point(1185, 288)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(56, 25)
        Me.Button80.TabIndex = 53
        Me.Button80.Text = "再生"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'TrackBar70
        '
        Me.TrackBar70.AutoSize = False
        Me.TrackBar70.Location = New System.Drawing.Point(1074, 263)
        Me.TrackBar70.Maximum = 100
        Me.TrackBar70.Name = "TrackBar70"
        Me.TrackBar70.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar70.SmallChange = 10
        Me.TrackBar70.TabIndex = 30
        Me.TrackBar70.TickFrequency = 10
        Me.TrackBar70.Value = 50
        '
        'ComboBox80
        '
        Me.ComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Location = New System.Drawing.Point(947, 289)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox80.TabIndex = 55
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(975, 237)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(162, 19)
        Me.TextBox4.TabIndex = 56
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(950, 244)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 12)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "４．"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(1140, 246)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(73, 12)
        Me.Label30.TabIndex = 217
        Me.Label30.Text = "再生位置(秒)"
        '
        'ComboBox470
        '
        Me.ComboBox470.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox470.FormattingEnabled = True
        Me.ComboBox470.Location = New System.Drawing.Point(1140, 261)
        Me.ComboBox470.Name = "ComboBox470"
        Me.ComboBox470.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox470.TabIndex = 219
        '
        'ComboBox480
        '
        Me.ComboBox480.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox480.FormattingEnabled = True
        Me.ComboBox480.Location = New System.Drawing.Point(1140, 289)
        Me.ComboBox480.Name = "ComboBox480"
        Me.ComboBox480.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox480.TabIndex = 220
        '
        'ComboBox560
        '
        Me.ComboBox560.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox560.FormattingEnabled = True
        Me.ComboBox560.Location = New System.Drawing.Point(1138, 387)
        Me.ComboBox560.Name = "ComboBox560"
        Me.ComboBox560.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox560.TabIndex = 264
        '
        'ComboBox540
        '
        Me.ComboBox540.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox540.FormattingEnabled = True
        Me.ComboBox540.Location = New System.Drawing.Point(831, 387)
        Me.ComboBox540.Name = "ComboBox540"
        Me.ComboBox540.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox540.TabIndex = 263
        '
        'ComboBox520
        '
        Me.ComboBox520.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox520.FormattingEnabled = True
        Me.ComboBox520.Location = New System.Drawing.Point(524, 387)
        Me.ComboBox520.Name = "ComboBox520"
        Me.ComboBox520.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox520.TabIndex = 262
        '
        'ComboBox500
        '
        Me.ComboBox500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox500.FormattingEnabled = True
        Me.ComboBox500.Location = New System.Drawing.Point(212, 387)
        Me.ComboBox500.Name = "ComboBox500"
        Me.ComboBox500.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox500.TabIndex = 261
        '
        'ComboBox550
        '
        Me.ComboBox550.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox550.FormattingEnabled = True
        Me.ComboBox550.Location = New System.Drawing.Point(1138, 359)
        Me.ComboBox550.Name = "ComboBox550"
        Me.ComboBox550.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox550.TabIndex = 260
        '
        'ComboBox530
        '
        Me.ComboBox530.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox530.FormattingEnabled = True
        Me.ComboBox530.Location = New System.Drawing.Point(831, 359)
        Me.ComboBox530.Name = "ComboBox530"
        Me.ComboBox530.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox530.TabIndex = 259
        '
        'ComboBox510
        '
        Me.ComboBox510.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox510.FormattingEnabled = True
        Me.ComboBox510.Location = New System.Drawing.Point(524, 359)
        Me.ComboBox510.Name = "ComboBox510"
        Me.ComboBox510.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox510.TabIndex = 258
        '
        'ComboBox490
        '
        Me.ComboBox490.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox490.FormattingEnabled = True
        Me.ComboBox490.Location = New System.Drawing.Point(212, 359)
        Me.ComboBox490.Name = "ComboBox490"
        Me.ComboBox490.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox490.TabIndex = 257
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1138, 340)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 12)
        Me.Label3.TabIndex = 253
        Me.Label3.Text = "再生位置(秒)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(831, 340)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 12)
        Me.Label7.TabIndex = 254
        Me.Label7.Text = "再生位置(秒)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(524, 340)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 12)
        Me.Label9.TabIndex = 256
        Me.Label9.Text = "再生位置(秒)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(212, 340)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 12)
        Me.Label10.TabIndex = 255
        Me.Label10.Text = "再生位置(秒)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(948, 338)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 252
        Me.Label11.Text = "４．"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(641, 338)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 251
        Me.Label12.Text = "３．"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(334, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 12)
        Me.Label13.TabIndex = 250
        Me.Label13.Text = "２．"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(22, 338)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 249
        Me.Label14.Text = "１．"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox8.Location = New System.Drawing.Point(973, 335)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(162, 19)
        Me.TextBox8.TabIndex = 248
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox7.Location = New System.Drawing.Point(666, 335)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(162, 19)
        Me.TextBox7.TabIndex = 247
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox6.Location = New System.Drawing.Point(359, 335)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(162, 19)
        Me.TextBox6.TabIndex = 246
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox5.Location = New System.Drawing.Point(47, 335)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(162, 19)
        Me.TextBox5.TabIndex = 245
        '
        'ComboBox160
        '
        Me.ComboBox160.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox160.FormattingEnabled = True
        Me.ComboBox160.Location = New System.Drawing.Point(945, 387)
        Me.ComboBox160.Name = "ComboBox160"
        Me.ComboBox160.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox160.TabIndex = 244
        '
        'ComboBox140
        '
        Me.ComboBox140.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox140.FormattingEnabled = True
        Me.ComboBox140.Location = New System.Drawing.Point(638, 387)
        Me.ComboBox140.Name = "ComboBox140"
        Me.ComboBox140.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox140.TabIndex = 243
        '
        'TrackBar150
        '
        Me.TrackBar150.AutoSize = False
        Me.TrackBar150.Location = New System.Drawing.Point(1072, 361)
        Me.TrackBar150.Maximum = 100
        Me.TrackBar150.Name = "TrackBar150"
        Me.TrackBar150.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar150.SmallChange = 10
        Me.TrackBar150.TabIndex = 228
        Me.TrackBar150.TickFrequency = 10
        Me.TrackBar150.Value = 50
        '
        'ComboBox120
        '
        Me.ComboBox120.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox120.FormattingEnabled = True
        Me.ComboBox120.Location = New System.Drawing.Point(331, 387)
        Me.ComboBox120.Name = "ComboBox120"
        Me.ComboBox120.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox120.TabIndex = 242
        '
        'TrackBar130
        '
        Me.TrackBar130.AutoSize = False
        Me.TrackBar130.Location = New System.Drawing.Point(765, 361)
        Me.TrackBar130.Maximum = 100
        Me.TrackBar130.Name = "TrackBar130"
        Me.TrackBar130.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar130.SmallChange = 10
        Me.TrackBar130.TabIndex = 225
        Me.TrackBar130.TickFrequency = 10
        Me.TrackBar130.Value = 50
        '
        'ComboBox100
        '
        Me.ComboBox100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Location = New System.Drawing.Point(19, 387)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox100.TabIndex = 241
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.LimeGreen
        Me.Button160.ForeColor = System.Drawing.Color.Black
        Me.Button160.Location = New System.Drawing.Point(1183, 386)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(56, 25)
        Me.Button160.TabIndex = 240
        Me.Button160.Text = "再生"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'TrackBar110
        '
        Me.TrackBar110.AutoSize = False
        Me.TrackBar110.Location = New System.Drawing.Point(458, 361)
        Me.TrackBar110.Maximum = 100
        Me.TrackBar110.Name = "TrackBar110"
        Me.TrackBar110.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar110.SmallChange = 10
        Me.TrackBar110.TabIndex = 226
        Me.TrackBar110.TickFrequency = 10
        Me.TrackBar110.Value = 50
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.LimeGreen
        Me.Button140.ForeColor = System.Drawing.Color.Black
        Me.Button140.Location = New System.Drawing.Point(876, 386)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(56, 25)
        Me.Button140.TabIndex = 239
        Me.Button140.Text = "再生"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'TrackBar90
        '
        Me.TrackBar90.AutoSize = False
        Me.TrackBar90.Location = New System.Drawing.Point(146, 361)
        Me.TrackBar90.Maximum = 100
        Me.TrackBar90.Name = "TrackBar90"
        Me.TrackBar90.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar90.SmallChange = 10
        Me.TrackBar90.TabIndex = 227
        Me.TrackBar90.TickFrequency = 10
        Me.TrackBar90.Value = 50
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.LimeGreen
        Me.Button120.ForeColor = System.Drawing.Color.Black
        Me.Button120.Location = New System.Drawing.Point(569, 386)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(56, 25)
        Me.Button120.TabIndex = 238
        Me.Button120.Text = "再生"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.LimeGreen
        Me.Button100.ForeColor = System.Drawing.Color.Black
        Me.Button100.Location = New System.Drawing.Point(257, 386)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(56, 25)
        Me.Button100.TabIndex = 237
        Me.Button100.Text = "再生"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'ComboBox150
        '
        Me.ComboBox150.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox150.FormattingEnabled = True
        Me.ComboBox150.Location = New System.Drawing.Point(945, 361)
        Me.ComboBox150.Name = "ComboBox150"
        Me.ComboBox150.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox150.TabIndex = 236
        '
        'ComboBox130
        '
        Me.ComboBox130.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox130.FormattingEnabled = True
        Me.ComboBox130.Location = New System.Drawing.Point(638, 361)
        Me.ComboBox130.Name = "ComboBox130"
        Me.ComboBox130.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox130.TabIndex = 233
        '
        'TrackBar160
        '
        Me.TrackBar160.AutoSize = False
        Me.TrackBar160.Location = New System.Drawing.Point(1072, 387)
        Me.TrackBar160.Maximum = 100
        Me.TrackBar160.Name = "TrackBar160"
        Me.TrackBar160.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar160.SmallChange = 10
        Me.TrackBar160.TabIndex = 232
        Me.TrackBar160.TickFrequency = 10
        Me.TrackBar160.Value = 50
        '
        'TrackBar140
        '
        Me.TrackBar140.AutoSize = False
        Me.TrackBar140.Location = New System.Drawing.Point(765, 387)
        Me.TrackBar140.Maximum = 100
        Me.TrackBar140.Name = "TrackBar140"
        Me.TrackBar140.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar140.SmallChange = 10
        Me.TrackBar140.TabIndex = 230
        Me.TrackBar140.TickFrequency = 10
        Me.TrackBar140.Value = 50
        '
        'ComboBox110
        '
        Me.ComboBox110.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox110.FormattingEnabled = True
        Me.ComboBox110.Location = New System.Drawing.Point(331, 361)
        Me.ComboBox110.Name = "ComboBox110"
        Me.ComboBox110.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox110.TabIndex = 234
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.LimeGreen
        Me.Button150.ForeColor = System.Drawing.Color.Black
        Me.Button150.Location = New System.Drawing.Point(1183, 357)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(56, 25)
        Me.Button150.TabIndex = 224
        Me.Button150.Text = "再生"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'TrackBar120
        '
        Me.TrackBar120.AutoSize = False
        Me.TrackBar120.Location = New System.Drawing.Point(458, 387)
        Me.TrackBar120.Maximum = 100
        Me.TrackBar120.Name = "TrackBar120"
        Me.TrackBar120.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar120.SmallChange = 10
        Me.TrackBar120.TabIndex = 231
        Me.TrackBar120.TickFrequency = 10
        Me.TrackBar120.Value = 50
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.LimeGreen
        Me.Button130.ForeColor = System.Drawing.Color.Black
        Me.Button130.Location = New System.Drawing.Point(876, 357)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(56, 25)
        Me.Button130.TabIndex = 223
        Me.Button130.Text = "再生"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'ComboBox90
        '
        Me.ComboBox90.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Location = New System.Drawing.Point(19, 361)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox90.TabIndex = 235
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.LimeGreen
        Me.Button110.ForeColor = System.Drawing.Color.Black
        Me.Button110.Location = New System.Drawing.Point(569, 357)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(56, 25)
        Me.Button110.TabIndex = 222
        Me.Button110.Text = "再生"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'TrackBar100
        '
        Me.TrackBar100.AutoSize = False
        Me.TrackBar100.Location = New System.Drawing.Point(146, 387)
        Me.TrackBar100.Maximum = 100
        Me.TrackBar100.Name = "TrackBar100"
        Me.TrackBar100.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar100.SmallChange = 10
        Me.TrackBar100.TabIndex = 229
        Me.TrackBar100.TickFrequency = 10
        Me.TrackBar100.Value = 50
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.LimeGreen
        Me.Button90.ForeColor = System.Drawing.Color.Black
        Me.Button90.Location = New System.Drawing.Point(257, 357)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(56, 25)
        Me.Button90.TabIndex = 221
        Me.Button90.Text = "再生"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'ComboBox640
        '
        Me.ComboBox640.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox640.FormattingEnabled = True
        Me.ComboBox640.Location = New System.Drawing.Point(1138, 478)
        Me.ComboBox640.Name = "ComboBox640"
        Me.ComboBox640.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox640.TabIndex = 308
        '
        'ComboBox620
        '
        Me.ComboBox620.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox620.FormattingEnabled = True
        Me.ComboBox620.Location = New System.Drawing.Point(831, 478)
        Me.ComboBox620.Name = "ComboBox620"
        Me.ComboBox620.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox620.TabIndex = 307
        '
        'ComboBox600
        '
        Me.ComboBox600.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox600.FormattingEnabled = True
        Me.ComboBox600.Location = New System.Drawing.Point(524, 478)
        Me.ComboBox600.Name = "ComboBox600"
        Me.ComboBox600.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox600.TabIndex = 306
        '
        'ComboBox580
        '
        Me.ComboBox580.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox580.FormattingEnabled = True
        Me.ComboBox580.Location = New System.Drawing.Point(212, 478)
        Me.ComboBox580.Name = "ComboBox580"
        Me.ComboBox580.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox580.TabIndex = 305
        '
        'ComboBox630
        '
        Me.ComboBox630.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox630.FormattingEnabled = True
        Me.ComboBox630.Location = New System.Drawing.Point(1138, 450)
        Me.ComboBox630.Name = "ComboBox630"
        Me.ComboBox630.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox630.TabIndex = 304
        '
        'ComboBox610
        '
        Me.ComboBox610.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox610.FormattingEnabled = True
        Me.ComboBox610.Location = New System.Drawing.Point(831, 450)
        Me.ComboBox610.Name = "ComboBox610"
        Me.ComboBox610.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox610.TabIndex = 303
        '
        'ComboBox590
        '
        Me.ComboBox590.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox590.FormattingEnabled = True
        Me.ComboBox590.Location = New System.Drawing.Point(524, 450)
        Me.ComboBox590.Name = "ComboBox590"
        Me.ComboBox590.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox590.TabIndex = 302
        '
        'ComboBox570
        '
        Me.ComboBox570.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox570.FormattingEnabled = True
        Me.ComboBox570.Location = New System.Drawing.Point(212, 450)
        Me.ComboBox570.Name = "ComboBox570"
        Me.ComboBox570.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox570.TabIndex = 301
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1138, 431)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 12)
        Me.Label15.TabIndex = 297
        Me.Label15.Text = "再生位置(秒)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(831, 431)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 12)
        Me.Label16.TabIndex = 298
        Me.Label16.Text = "再生位置(秒)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(524, 431)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 12)
        Me.Label17.TabIndex = 300
        Me.Label17.Text = "再生位置(秒)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(212, 431)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 12)
        Me.Label18.TabIndex = 299
        Me.Label18.Text = "再生位置(秒)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(948, 429)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 12)
        Me.Label19.TabIndex = 296
        Me.Label19.Text = "８．"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(641, 429)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 295
        Me.Label20.Text = "７．"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(334, 429)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 294
        Me.Label21.Text = "６．"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 429)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 12)
        Me.Label22.TabIndex = 293
        Me.Label22.Text = "５．"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox12.Location = New System.Drawing.Point(973, 426)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(162, 19)
        Me.TextBox12.TabIndex = 292
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox11.Location = New System.Drawing.Point(666, 426)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(162, 19)
        Me.TextBox11.TabIndex = 291
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox10.Location = New System.Drawing.Point(359, 426)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(162, 19)
        Me.TextBox10.TabIndex = 290
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox9.Location = New System.Drawing.Point(47, 426)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(162, 19)
        Me.TextBox9.TabIndex = 289
        '
        'ComboBox240
        '
        Me.ComboBox240.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox240.FormattingEnabled = True
        Me.ComboBox240.Location = New System.Drawing.Point(945, 478)
        Me.ComboBox240.Name = "ComboBox240"
        Me.ComboBox240.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox240.TabIndex = 288
        '
        'ComboBox220
        '
        Me.ComboBox220.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox220.FormattingEnabled = True
        Me.ComboBox220.Location = New System.Drawing.Point(638, 478)
        Me.ComboBox220.Name = "ComboBox220"
        Me.ComboBox220.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox220.TabIndex = 287
        '
        'TrackBar230
        '
        Me.TrackBar230.AutoSize = False
        Me.TrackBar230.Location = New System.Drawing.Point(1072, 452)
        Me.TrackBar230.Maximum = 100
        Me.TrackBar230.Name = "TrackBar230"
        Me.TrackBar230.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar230.SmallChange = 10
        Me.TrackBar230.TabIndex = 272
        Me.TrackBar230.TickFrequency = 10
        Me.TrackBar230.Value = 50
        '
        'ComboBox200
        '
        Me.ComboBox200.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox200.FormattingEnabled = True
        Me.ComboBox200.Location = New System.Drawing.Point(331, 478)
        Me.ComboBox200.Name = "ComboBox200"
        Me.ComboBox200.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox200.TabIndex = 286
        '
        'TrackBar210
        '
        Me.TrackBar210.AutoSize = False
        Me.TrackBar210.Location = New System.Drawing.Point(765, 452)
        Me.TrackBar210.Maximum = 100
        Me.TrackBar210.Name = "TrackBar210"
        Me.TrackBar210.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar210.SmallChange = 10
        Me.TrackBar210.TabIndex = 269
        Me.TrackBar210.TickFrequency = 10
        Me.TrackBar210.Value = 50
        '
        'ComboBox180
        '
        Me.ComboBox180.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox180.FormattingEnabled = True
        Me.ComboBox180.Location = New System.Drawing.Point(19, 478)
        Me.ComboBox180.Name = "ComboBox180"
        Me.ComboBox180.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox180.TabIndex = 285
        '
        'Button240
        '
        Me.Button240.BackColor = System.Drawing.Color.LimeGreen
        Me.Button240.ForeColor = System.Drawing.Color.Black
        Me.Button240.Location = New System.Drawing.Point(1183, 477)
        Me.Button240.Name = "Button240"
        Me.Button240.Size = New System.Drawing.Size(56, 25)
        Me.Button240.TabIndex = 284
        Me.Button240.Text = "再生"
        Me.Button240.UseVisualStyleBackColor = False
        '
        'TrackBar190
        '
        Me.TrackBar190.AutoSize = False
        Me.TrackBar190.Location = New System.Drawing.Point(458, 452)
        Me.TrackBar190.Maximum = 100
        Me.TrackBar190.Name = "TrackBar190"
        Me.TrackBar190.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar190.SmallChange = 10
        Me.TrackBar190.TabIndex = 270
        Me.TrackBar190.TickFrequency = 10
        Me.TrackBar190.Value = 50
        '
        'Button220
        '
        Me.Button220.BackColor = System.Drawing.Color.LimeGreen
        Me.Button220.ForeColor = System.Drawing.Color.Black
        Me.Button220.Location = New System.Drawing.Point(876, 477)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(56, 25)
        Me.Button220.TabIndex = 283
        Me.Button220.Text = "再生"
        Me.Button220.UseVisualStyleBackColor = False
        '
        'TrackBar170
        '
        Me.TrackBar170.AutoSize = False
        Me.TrackBar170.Location = New System.Drawing.Point(146, 452)
        Me.TrackBar170.Maximum = 100
        Me.TrackBar170.Name = "TrackBar170"
        Me.TrackBar170.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar170.SmallChange = 10
        Me.TrackBar170.TabIndex = 271
        Me.TrackBar170.TickFrequency = 10
        Me.TrackBar170.Value = 50
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.Color.LimeGreen
        Me.Button200.ForeColor = System.Drawing.Color.Black
        Me.Button200.Location = New System.Drawing.Point(569, 477)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(56, 25)
        Me.Button200.TabIndex = 282
        Me.Button200.Text = "再生"
        Me.Button200.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Me.Button180.BackColor = System.Drawing.Color.LimeGreen
        Me.Button180.ForeColor = System.Drawing.Color.Black
        Me.Button180.Location = New System.Drawing.Point(257, 477)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(56, 25)
        Me.Button180.TabIndex = 281
        Me.Button180.Text = "再生"
        Me.Button180.UseVisualStyleBackColor = False
        '
        'ComboBox230
        '
        Me.ComboBox230.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox230.FormattingEnabled = True
        Me.ComboBox230.Location = New System.Drawing.Point(945, 452)
        Me.ComboBox230.Name = "ComboBox230"
        Me.ComboBox230.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox230.TabIndex = 280
        '
        'ComboBox210
        '
        Me.ComboBox210.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox210.FormattingEnabled = True
        Me.ComboBox210.Location = New System.Drawing.Point(638, 452)
        Me.ComboBox210.Name = "ComboBox210"
        Me.ComboBox210.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox210.TabIndex = 277
        '
        'TrackBar240
        '
        Me.TrackBar240.AutoSize = False
        Me.TrackBar240.Location = New System.Drawing.Point(1072, 478)
        Me.TrackBar240.Maximum = 100
        Me.TrackBar240.Name = "TrackBar240"
        Me.TrackBar240.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar240.SmallChange = 10
        Me.TrackBar240.TabIndex = 276
        Me.TrackBar240.TickFrequency = 10
        Me.TrackBar240.Value = 50
        '
        'TrackBar220
        '
        Me.TrackBar220.AutoSize = False
        Me.TrackBar220.Location = New System.Drawing.Point(765, 478)
        Me.TrackBar220.Maximum = 100
        Me.TrackBar220.Name = "TrackBar220"
        Me.TrackBar220.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar220.SmallChange = 10
        Me.TrackBar220.TabIndex = 274
        Me.TrackBar220.TickFrequency = 10
        Me.TrackBar220.Value = 50
        '
        'ComboBox190
        '
        Me.ComboBox190.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox190.FormattingEnabled = True
        Me.ComboBox190.Location = New System.Drawing.Point(331, 452)
        Me.ComboBox190.Name = "ComboBox190"
        Me.ComboBox190.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox190.TabIndex = 278
        '
        'Button230
        '
        Me.Button230.BackColor = System.Drawing.Color.LimeGreen
        Me.Button230.ForeColor = System.Drawing.Color.Black
        Me.Button230.Location = New System.Drawing.Point(1183, 448)
        Me.Button230.Name = "Button230"
        Me.Button230.Size = New System.Drawing.Size(56, 25)
        Me.Button230.TabIndex = 268
        Me.Button230.Text = "再生"
        Me.Button230.UseVisualStyleBackColor = False
        '
        'TrackBar200
        '
        Me.TrackBar200.AutoSize = False
        Me.TrackBar200.Location = New System.Drawing.Point(458, 478)
        Me.TrackBar200.Maximum = 100
        Me.TrackBar200.Name = "TrackBar200"
        Me.TrackBar200.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar200.SmallChange = 10
        Me.TrackBar200.TabIndex = 275
        Me.TrackBar200.TickFrequency = 10
        Me.TrackBar200.Value = 50
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.Color.LimeGreen
        Me.Button210.ForeColor = System.Drawing.Color.Black
        Me.Button210.Location = New System.Drawing.Point(876, 448)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(56, 25)
        Me.Button210.TabIndex = 267
        Me.Button210.Text = "再生"
        Me.Button210.UseVisualStyleBackColor = False
        '
        'ComboBox170
        '
        Me.ComboBox170.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox170.FormattingEnabled = True
        Me.ComboBox170.Location = New System.Drawing.Point(19, 452)
        Me.ComboBox170.Name = "ComboBox170"
        Me.ComboBox170.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox170.TabIndex = 279
        '
        'Button190
        '
        Me.Button190.BackColor = System.Drawing.Color.LimeGreen
        Me.Button190.ForeColor = System.Drawing.Color.Black
        Me.Button190.Location = New System.Drawing.Point(569, 448)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(56, 25)
        Me.Button190.TabIndex = 266
        Me.Button190.Text = "再生"
        Me.Button190.UseVisualStyleBackColor = False
        '
        'TrackBar180
        '
        Me.TrackBar180.AutoSize = False
        Me.TrackBar180.Location = New System.Drawing.Point(146, 478)
        Me.TrackBar180.Maximum = 100
        Me.TrackBar180.Name = "TrackBar180"
        Me.TrackBar180.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar180.SmallChange = 10
        Me.TrackBar180.TabIndex = 273
        Me.TrackBar180.TickFrequency = 10
        Me.TrackBar180.Value = 50
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.LimeGreen
        Me.Button170.ForeColor = System.Drawing.Color.Black
        Me.Button170.Location = New System.Drawing.Point(257, 448)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(56, 25)
        Me.Button170.TabIndex = 265
        Me.Button170.Text = "再生"
        Me.Button170.UseVisualStyleBackColor = False
        '
        'ComboBox800
        '
        Me.ComboBox800.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox800.FormattingEnabled = True
        Me.ComboBox800.Location = New System.Drawing.Point(1138, 662)
        Me.ComboBox800.Name = "ComboBox800"
        Me.ComboBox800.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox800.TabIndex = 396
        '
        'ComboBox780
        '
        Me.ComboBox780.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox780.FormattingEnabled = True
        Me.ComboBox780.Location = New System.Drawing.Point(831, 662)
        Me.ComboBox780.Name = "ComboBox780"
        Me.ComboBox780.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox780.TabIndex = 395
        '
        'ComboBox760
        '
        Me.ComboBox760.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox760.FormattingEnabled = True
        Me.ComboBox760.Location = New System.Drawing.Point(524, 662)
        Me.ComboBox760.Name = "ComboBox760"
        Me.ComboBox760.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox760.TabIndex = 394
        '
        'ComboBox740
        '
        Me.ComboBox740.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox740.FormattingEnabled = True
        Me.ComboBox740.Location = New System.Drawing.Point(212, 662)
        Me.ComboBox740.Name = "ComboBox740"
        Me.ComboBox740.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox740.TabIndex = 393
        '
        'ComboBox790
        '
        Me.ComboBox790.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox790.FormattingEnabled = True
        Me.ComboBox790.Location = New System.Drawing.Point(1138, 634)
        Me.ComboBox790.Name = "ComboBox790"
        Me.ComboBox790.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox790.TabIndex = 392
        '
        'ComboBox770
        '
        Me.ComboBox770.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox770.FormattingEnabled = True
        Me.ComboBox770.Location = New System.Drawing.Point(831, 634)
        Me.ComboBox770.Name = "ComboBox770"
        Me.ComboBox770.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox770.TabIndex = 391
        '
        'ComboBox750
        '
        Me.ComboBox750.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox750.FormattingEnabled = True
        Me.ComboBox750.Location = New System.Drawing.Point(524, 634)
        Me.ComboBox750.Name = "ComboBox750"
        Me.ComboBox750.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox750.TabIndex = 390
        '
        'ComboBox730
        '
        Me.ComboBox730.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox730.FormattingEnabled = True
        Me.ComboBox730.Location = New System.Drawing.Point(212, 634)
        Me.ComboBox730.Name = "ComboBox730"
        Me.ComboBox730.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox730.TabIndex = 389
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(1138, 615)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 12)
        Me.Label23.TabIndex = 385
        Me.Label23.Text = "再生位置(秒)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(831, 615)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 12)
        Me.Label26.TabIndex = 386
        Me.Label26.Text = "再生位置(秒)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(524, 615)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 12)
        Me.Label29.TabIndex = 388
        Me.Label29.Text = "再生位置(秒)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(212, 615)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 12)
        Me.Label31.TabIndex = 387
        Me.Label31.Text = "再生位置(秒)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(941, 613)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 12)
        Me.Label32.TabIndex = 384
        Me.Label32.Text = "１６．"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(634, 613)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 12)
        Me.Label33.TabIndex = 383
        Me.Label33.Text = "１５．"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(327, 613)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 12)
        Me.Label34.TabIndex = 382
        Me.Label34.Text = "１４．"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(15, 613)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 12)
        Me.Label35.TabIndex = 381
        Me.Label35.Text = "１３．"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox20.Location = New System.Drawing.Point(973, 610)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(162, 19)
        Me.TextBox20.TabIndex = 380
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox19.Location = New System.Drawing.Point(666, 610)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(162, 19)
        Me.TextBox19.TabIndex = 379
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox18.Location = New System.Drawing.Point(359, 610)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(162, 19)
        Me.TextBox18.TabIndex = 378
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox17.Location = New System.Drawing.Point(47, 610)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(162, 19)
        Me.TextBox17.TabIndex = 377
        '
        'ComboBox400
        '
        Me.ComboBox400.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox400.FormattingEnabled = True
        Me.ComboBox400.Location = New System.Drawing.Point(945, 662)
        Me.ComboBox400.Name = "ComboBox400"
        Me.ComboBox400.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox400.TabIndex = 376
        '
        'ComboBox380
        '
        Me.ComboBox380.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox380.FormattingEnabled = True
        Me.ComboBox380.Location = New System.Drawing.Point(638, 662)
        Me.ComboBox380.Name = "ComboBox380"
        Me.ComboBox380.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox380.TabIndex = 375
        '
        'TrackBar390
        '
        Me.TrackBar390.AutoSize = False
        Me.TrackBar390.Location = New System.Drawing.Point(1072, 636)
        Me.TrackBar390.Maximum = 100
        Me.TrackBar390.Name = "TrackBar390"
        Me.TrackBar390.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar390.SmallChange = 10
        Me.TrackBar390.TabIndex = 360
        Me.TrackBar390.TickFrequency = 10
        Me.TrackBar390.Value = 50
        '
        'ComboBox360
        '
        Me.ComboBox360.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox360.FormattingEnabled = True
        Me.ComboBox360.Location = New System.Drawing.Point(331, 662)
        Me.ComboBox360.Name = "ComboBox360"
        Me.ComboBox360.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox360.TabIndex = 374
        '
        'TrackBar370
        '
        Me.TrackBar370.AutoSize = False
        Me.TrackBar370.Location = New System.Drawing.Point(765, 636)
        Me.TrackBar370.Maximum = 100
        Me.TrackBar370.Name = "TrackBar370"
        Me.TrackBar370.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar370.SmallChange = 10
        Me.TrackBar370.TabIndex = 357
        Me.TrackBar370.TickFrequency = 10
        Me.TrackBar370.Value = 50
        '
        'ComboBox340
        '
        Me.ComboBox340.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox340.FormattingEnabled = True
        Me.ComboBox340.Location = New System.Drawing.Point(19, 662)
        Me.ComboBox340.Name = "ComboBox340"
        Me.ComboBox340.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox340.TabIndex = 373
        '
        'Button400
        '
        Me.Button400.BackColor = System.Drawing.Color.LimeGreen
        Me.Button400.ForeColor = System.Drawing.Color.Black
        Me.Button400.Location = New System.Drawing.Point(1183, 661)
        Me.Button400.Name = "Button400"
        Me.Button400.Size = New System.Drawing.Size(56, 25)
        Me.Button400.TabIndex = 372
        Me.Button400.Text = "再生"
        Me.Button400.UseVisualStyleBackColor = False
        '
        'TrackBar350
        '
        Me.TrackBar350.AutoSize = False
        Me.TrackBar350.Location = New System.Drawing.Point(458, 636)
        Me.TrackBar350.Maximum = 100
        Me.TrackBar350.Name = "TrackBar350"
        Me.TrackBar350.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar350.SmallChange = 10
        Me.TrackBar350.TabIndex = 358
        Me.TrackBar350.TickFrequency = 10
        Me.TrackBar350.Value = 50
        '
        'Button380
        '
        Me.Button380.BackColor = System.Drawing.Color.LimeGreen
        Me.Button380.ForeColor = System.Drawing.Color.Black
        Me.Button380.Location = New System.Drawing.Point(876, 661)
        Me.Button380.Name = "Button380"
        Me.Button380.Size = New System.Drawing.Size(56, 25)
        Me.Button380.TabIndex = 371
        Me.Button380.Text = "再生"
        Me.Button380.UseVisualStyleBackColor = False
        '
        'TrackBar330
        '
        Me.TrackBar330.AutoSize = False
        Me.TrackBar330.Location = New System.Drawing.Point(146, 636)
        Me.TrackBar330.Maximum = 100
        Me.TrackBar330.Name = "TrackBar330"
        Me.TrackBar330.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar330.SmallChange = 10
        Me.TrackBar330.TabIndex = 359
        Me.TrackBar330.TickFrequency = 10
        Me.TrackBar330.Value = 50
        '
        'Button360
        '
        Me.Button360.BackColor = System.Drawing.Color.LimeGreen
        Me.Button360.ForeColor = System.Drawing.Color.Black
        Me.Button360.Location = New System.Drawing.Point(569, 661)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(56, 25)
        Me.Button360.TabIndex = 370
        Me.Button360.Text = "再生"
        Me.Button360.UseVisualStyleBackColor = False
        '
        'Button340
        '
        Me.Button340.BackColor = System.Drawing.Color.LimeGreen
        Me.Button340.ForeColor = System.Drawing.Color.Black
        Me.Button340.Location = New System.Drawing.Point(257, 661)
        Me.Button340.Name = "Button340"
        Me.Button340.Size = New System.Drawing.Size(56, 25)
        Me.Button340.TabIndex = 369
        Me.Button340.Text = "再生"
        Me.Button340.UseVisualStyleBackColor = False
        '
        'ComboBox390
        '
        Me.ComboBox390.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox390.FormattingEnabled = True
        Me.ComboBox390.Location = New System.Drawing.Point(945, 636)
        Me.ComboBox390.Name = "ComboBox390"
        Me.ComboBox390.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox390.TabIndex = 368
        '
        'ComboBox370
        '
        Me.ComboBox370.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox370.FormattingEnabled = True
        Me.ComboBox370.Location = New System.Drawing.Point(638, 636)
        Me.ComboBox370.Name = "ComboBox370"
        Me.ComboBox370.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox370.TabIndex = 365
        '
        'TrackBar400
        '
        Me.TrackBar400.AutoSize = False
        Me.TrackBar400.Location = New System.Drawing.Point(1072, 662)
        Me.TrackBar400.Maximum = 100
        Me.TrackBar400.Name = "TrackBar400"
        Me.TrackBar400.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar400.SmallChange = 10
        Me.TrackBar400.TabIndex = 364
        Me.TrackBar400.TickFrequency = 10
        Me.TrackBar400.Value = 50
        '
        'TrackBar380
        '
        Me.TrackBar380.AutoSize = False
        Me.TrackBar380.Location = New System.Drawing.Point(765, 662)
        Me.TrackBar380.Maximum = 100
        Me.TrackBar380.Name = "TrackBar380"
        Me.TrackBar380.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar380.SmallChange = 10
        Me.TrackBar380.TabIndex = 362
        Me.TrackBar380.TickFrequency = 10
        Me.TrackBar380.Value = 50
        '
        'ComboBox350
        '
        Me.ComboBox350.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox350.FormattingEnabled = True
        Me.ComboBox350.Location = New System.Drawing.Point(331, 636)
        Me.ComboBox350.Name = "ComboBox350"
        Me.ComboBox350.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox350.TabIndex = 366
        '
        'Button390
        '
        Me.Button390.BackColor = System.Drawing.Color.LimeGreen
        Me.Button390.ForeColor = System.Drawing.Color.Black
        Me.Button390.Location = New System.Drawing.Point(1183, 632)
        Me.Button390.Name = "Button390"
        Me.Button390.Size = New System.Drawing.Size(56, 25)
        Me.Button390.TabIndex = 356
        Me.Button390.Text = "再生"
        Me.Button390.UseVisualStyleBackColor = False
        '
        'TrackBar360
        '
        Me.TrackBar360.AutoSize = False
        Me.TrackBar360.Location = New System.Drawing.Point(458, 662)
        Me.TrackBar360.Maximum = 100
        Me.TrackBar360.Name = "TrackBar360"
        Me.TrackBar360.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar360.SmallChange = 10
        Me.TrackBar360.TabIndex = 363
        Me.TrackBar360.TickFrequency = 10
        Me.TrackBar360.Value = 50
        '
        'Button370
        '
        Me.Button370.BackColor = System.Drawing.Color.LimeGreen
        Me.Button370.ForeColor = System.Drawing.Color.Black
        Me.Button370.Location = New System.Drawing.Point(876, 632)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(56, 25)
        Me.Button370.TabIndex = 355
        Me.Button370.Text = "再生"
        Me.Button370.UseVisualStyleBackColor = False
        '
        'ComboBox330
        '
        Me.ComboBox330.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox330.FormattingEnabled = True
        Me.ComboBox330.Location = New System.Drawing.Point(19, 636)
        Me.ComboBox330.Name = "ComboBox330"
        Me.ComboBox330.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox330.TabIndex = 367
        '
        'Button350
        '
        Me.Button350.BackColor = System.Drawing.Color.LimeGreen
        Me.Button350.ForeColor = System.Drawing.Color.Black
        Me.Button350.Location = New System.Drawing.Point(569, 632)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(56, 25)
        Me.Button350.TabIndex = 354
        Me.Button350.Text = "再生"
        Me.Button350.UseVisualStyleBackColor = False
        '
        'TrackBar340
        '
        Me.TrackBar340.AutoSize = False
        Me.TrackBar340.Location = New System.Drawing.Point(146, 662)
        Me.TrackBar340.Maximum = 100
        Me.TrackBar340.Name = "TrackBar340"
        Me.TrackBar340.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar340.SmallChange = 10
        Me.TrackBar340.TabIndex = 361
        Me.TrackBar340.TickFrequency = 10
        Me.TrackBar340.Value = 50
        '
        'Button330
        '
        Me.Button330.BackColor = System.Drawing.Color.LimeGreen
        Me.Button330.ForeColor = System.Drawing.Color.Black
        Me.Button330.Location = New System.Drawing.Point(257, 632)
        Me.Button330.Name = "Button330"
        Me.Button330.Size = New System.Drawing.Size(56, 25)
        Me.Button330.TabIndex = 353
        Me.Button330.Text = "再生"
        Me.Button330.UseVisualStyleBackColor = False
        '
        'ComboBox720
        '
        Me.ComboBox720.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox720.FormattingEnabled = True
        Me.ComboBox720.Location = New System.Drawing.Point(1138, 571)
        Me.ComboBox720.Name = "ComboBox720"
        Me.ComboBox720.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox720.TabIndex = 352
        '
        'ComboBox700
        '
        Me.ComboBox700.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox700.FormattingEnabled = True
        Me.ComboBox700.Location = New System.Drawing.Point(831, 571)
        Me.ComboBox700.Name = "ComboBox700"
        Me.ComboBox700.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox700.TabIndex = 351
        '
        'ComboBox680
        '
        Me.ComboBox680.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox680.FormattingEnabled = True
        Me.ComboBox680.Location = New System.Drawing.Point(524, 571)
        Me.ComboBox680.Name = "ComboBox680"
        Me.ComboBox680.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox680.TabIndex = 350
        '
        'ComboBox660
        '
        Me.ComboBox660.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox660.FormattingEnabled = True
        Me.ComboBox660.Location = New System.Drawing.Point(212, 571)
        Me.ComboBox660.Name = "ComboBox660"
        Me.ComboBox660.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox660.TabIndex = 349
        '
        'ComboBox710
        '
        Me.ComboBox710.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox710.FormattingEnabled = True
        Me.ComboBox710.Location = New System.Drawing.Point(1138, 543)
        Me.ComboBox710.Name = "ComboBox710"
        Me.ComboBox710.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox710.TabIndex = 348
        '
        'ComboBox690
        '
        Me.ComboBox690.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox690.FormattingEnabled = True
        Me.ComboBox690.Location = New System.Drawing.Point(831, 543)
        Me.ComboBox690.Name = "ComboBox690"
        Me.ComboBox690.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox690.TabIndex = 347
        '
        'ComboBox670
        '
        Me.ComboBox670.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox670.FormattingEnabled = True
        Me.ComboBox670.Location = New System.Drawing.Point(524, 543)
        Me.ComboBox670.Name = "ComboBox670"
        Me.ComboBox670.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox670.TabIndex = 346
        '
        'ComboBox650
        '
        Me.ComboBox650.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox650.FormattingEnabled = True
        Me.ComboBox650.Location = New System.Drawing.Point(212, 543)
        Me.ComboBox650.Name = "ComboBox650"
        Me.ComboBox650.Size = New System.Drawing.Size(41, 20)
        Me.ComboBox650.TabIndex = 345
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(1138, 524)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 12)
        Me.Label36.TabIndex = 341
        Me.Label36.Text = "再生位置(秒)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(831, 524)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(73, 12)
        Me.Label37.TabIndex = 342
        Me.Label37.Text = "再生位置(秒)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(524, 524)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(73, 12)
        Me.Label38.TabIndex = 344
        Me.Label38.Text = "再生位置(秒)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(212, 524)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 12)
        Me.Label39.TabIndex = 343
        Me.Label39.Text = "再生位置(秒)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(941, 522)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 12)
        Me.Label40.TabIndex = 340
        Me.Label40.Text = "１２．"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(634, 522)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 12)
        Me.Label41.TabIndex = 339
        Me.Label41.Text = "１１．"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(327, 522)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 12)
        Me.Label42.TabIndex = 338
        Me.Label42.Text = "１０．"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(15, 522)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 12)
        Me.Label43.TabIndex = 337
        Me.Label43.Text = "９．"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox16.Location = New System.Drawing.Point(973, 519)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(162, 19)
        Me.TextBox16.TabIndex = 336
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox15.Location = New System.Drawing.Point(666, 519)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(162, 19)
        Me.TextBox15.TabIndex = 335
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox14.Location = New System.Drawing.Point(359, 519)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(162, 19)
        Me.TextBox14.TabIndex = 334
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBox13.Location = New System.Drawing.Point(47, 519)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(162, 19)
        Me.TextBox13.TabIndex = 333
        '
        'ComboBox320
        '
        Me.ComboBox320.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox320.FormattingEnabled = True
        Me.ComboBox320.Location = New System.Drawing.Point(945, 571)
        Me.ComboBox320.Name = "ComboBox320"
        Me.ComboBox320.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox320.TabIndex = 332
        '
        'ComboBox300
        '
        Me.ComboBox300.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox300.FormattingEnabled = True
        Me.ComboBox300.Location = New System.Drawing.Point(638, 571)
        Me.ComboBox300.Name = "ComboBox300"
        Me.ComboBox300.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox300.TabIndex = 331
        '
        'TrackBar310
        '
        Me.TrackBar310.AutoSize = False
        Me.TrackBar310.Location = New System.Drawing.Point(1072, 545)
        Me.TrackBar310.Maximum = 100
        Me.TrackBar310.Name = "TrackBar310"
        Me.TrackBar310.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar310.SmallChange = 10
        Me.TrackBar310.TabIndex = 316
        Me.TrackBar310.TickFrequency = 10
        Me.TrackBar310.Value = 50
        '
        'ComboBox280
        '
        Me.ComboBox280.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox280.FormattingEnabled = True
        Me.ComboBox280.Location = New System.Drawing.Point(331, 571)
        Me.ComboBox280.Name = "ComboBox280"
        Me.ComboBox280.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox280.TabIndex = 330
        '
        'TrackBar290
        '
        Me.TrackBar290.AutoSize = False
        Me.TrackBar290.Location = New System.Drawing.Point(765, 545)
        Me.TrackBar290.Maximum = 100
        Me.TrackBar290.Name = "TrackBar290"
        Me.TrackBar290.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar290.SmallChange = 10
        Me.TrackBar290.TabIndex = 313
        Me.TrackBar290.TickFrequency = 10
        Me.TrackBar290.Value = 50
        '
        'ComboBox260
        '
        Me.ComboBox260.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox260.FormattingEnabled = True
        Me.ComboBox260.Location = New System.Drawing.Point(19, 571)
        Me.ComboBox260.Name = "ComboBox260"
        Me.ComboBox260.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox260.TabIndex = 329
        '
        'Button320
        '
        Me.Button320.BackColor = System.Drawing.Color.LimeGreen
        Me.Button320.ForeColor = System.Drawing.Color.Black
        Me.Button320.Location = New System.Drawing.Point(1183, 570)
        Me.Button320.Name = "Button320"
        Me.Button320.Size = New System.Drawing.Size(56, 25)
        Me.Button320.TabIndex = 328
        Me.Button320.Text = "再生"
        Me.Button320.UseVisualStyleBackColor = False
        '
        'TrackBar270
        '
        Me.TrackBar270.AutoSize = False
        Me.TrackBar270.Location = New System.Drawing.Point(458, 545)
        Me.TrackBar270.Maximum = 100
        Me.TrackBar270.Name = "TrackBar270"
        Me.TrackBar270.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar270.SmallChange = 10
        Me.TrackBar270.TabIndex = 314
        Me.TrackBar270.TickFrequency = 10
        Me.TrackBar270.Value = 50
        '
        'Button300
        '
        Me.Button300.BackColor = System.Drawing.Color.LimeGreen
        Me.Button300.ForeColor = System.Drawing.Color.Black
        Me.Button300.Location = New System.Drawing.Point(876, 570)
        Me.Button300.Name = "Button300"
        Me.Button300.Size = New System.Drawing.Size(56, 25)
        Me.Button300.TabIndex = 327
        Me.Button300.Text = "再生"
        Me.Button300.UseVisualStyleBackColor = False
        '
        'TrackBar250
        '
        Me.TrackBar250.AutoSize = False
        Me.TrackBar250.Location = New System.Drawing.Point(146, 545)
        Me.TrackBar250.Maximum = 100
        Me.TrackBar250.Name = "TrackBar250"
        Me.TrackBar250.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar250.SmallChange = 10
        Me.TrackBar250.TabIndex = 315
        Me.TrackBar250.TickFrequency = 10
        Me.TrackBar250.Value = 50
        '
        'Button280
        '
        Me.Button280.BackColor = System.Drawing.Color.LimeGreen
        Me.Button280.ForeColor = System.Drawing.Color.Black
        Me.Button280.Location = New System.Drawing.Point(569, 570)
        Me.Button280.Name = "Button280"
        Me.Button280.Size = New System.Drawing.Size(56, 25)
        Me.Button280.TabIndex = 326
        Me.Button280.Text = "再生"
        Me.Button280.UseVisualStyleBackColor = False
        '
        'Button260
        '
        Me.Button260.BackColor = System.Drawing.Color.LimeGreen
        Me.Button260.ForeColor = System.Drawing.Color.Black
        Me.Button260.Location = New System.Drawing.Point(257, 570)
        Me.Button260.Name = "Button260"
        Me.Button260.Size = New System.Drawing.Size(56, 25)
        Me.Button260.TabIndex = 325
        Me.Button260.Text = "再生"
        Me.Button260.UseVisualStyleBackColor = False
        '
        'ComboBox310
        '
        Me.ComboBox310.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox310.FormattingEnabled = True
        Me.ComboBox310.Location = New System.Drawing.Point(945, 545)
        Me.ComboBox310.Name = "ComboBox310"
        Me.ComboBox310.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox310.TabIndex = 324
        '
        'ComboBox290
        '
        Me.ComboBox290.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox290.FormattingEnabled = True
        Me.ComboBox290.Location = New System.Drawing.Point(638, 545)
        Me.ComboBox290.Name = "ComboBox290"
        Me.ComboBox290.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox290.TabIndex = 321
        '
        'TrackBar320
        '
        Me.TrackBar320.AutoSize = False
        Me.TrackBar320.Location = New System.Drawing.Point(1072, 571)
        Me.TrackBar320.Maximum = 100
        Me.TrackBar320.Name = "TrackBar320"
        Me.TrackBar320.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar320.SmallChange = 10
        Me.TrackBar320.TabIndex = 320
        Me.TrackBar320.TickFrequency = 10
        Me.TrackBar320.Value = 50
        '
        'TrackBar300
        '
        Me.TrackBar300.AutoSize = False
        Me.TrackBar300.Location = New System.Drawing.Point(765, 571)
        Me.TrackBar300.Maximum = 100
        Me.TrackBar300.Name = "TrackBar300"
        Me.TrackBar300.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar300.SmallChange = 10
        Me.TrackBar300.TabIndex = 318
        Me.TrackBar300.TickFrequency = 10
        Me.TrackBar300.Value = 50
        '
        'ComboBox270
        '
        Me.ComboBox270.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox270.FormattingEnabled = True
        Me.ComboBox270.Location = New System.Drawing.Point(331, 545)
        Me.ComboBox270.Name = "ComboBox270"
        Me.ComboBox270.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox270.TabIndex = 322
        '
        'Button310
        '
        Me.Button310.BackColor = System.Drawing.Color.LimeGreen
        Me.Button310.ForeColor = System.Drawing.Color.Black
        Me.Button310.Location = New System.Drawing.Point(1183, 541)
        Me.Button310.Name = "Button310"
        Me.Button310.Size = New System.Drawing.Size(56, 25)
        Me.Button310.TabIndex = 312
        Me.Button310.Text = "再生"
        Me.Button310.UseVisualStyleBackColor = False
        '
        'TrackBar280
        '
        Me.TrackBar280.AutoSize = False
        Me.TrackBar280.Location = New System.Drawing.Point(458, 571)
        Me.TrackBar280.Maximum = 100
        Me.TrackBar280.Name = "TrackBar280"
        Me.TrackBar280.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar280.SmallChange = 10
        Me.TrackBar280.TabIndex = 319
        Me.TrackBar280.TickFrequency = 10
        Me.TrackBar280.Value = 50
        '
        'Button290
        '
        Me.Button290.BackColor = System.Drawing.Color.LimeGreen
        Me.Button290.ForeColor = System.Drawing.Color.Black
        Me.Button290.Location = New System.Drawing.Point(876, 541)
        Me.Button290.Name = "Button290"
        Me.Button290.Size = New System.Drawing.Size(56, 25)
        Me.Button290.TabIndex = 311
        Me.Button290.Text = "再生"
        Me.Button290.UseVisualStyleBackColor = False
        '
        'ComboBox250
        '
        Me.ComboBox250.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox250.FormattingEnabled = True
        Me.ComboBox250.Location = New System.Drawing.Point(19, 545)
        Me.ComboBox250.Name = "ComboBox250"
        Me.ComboBox250.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox250.TabIndex = 323
        '
        'Button270
        '
        Me.Button270.BackColor = System.Drawing.Color.LimeGreen
        Me.Button270.ForeColor = System.Drawing.Color.Black
        Me.Button270.Location = New System.Drawing.Point(569, 541)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(56, 25)
        Me.Button270.TabIndex = 310
        Me.Button270.Text = "再生"
        Me.Button270.UseVisualStyleBackColor = False
        '
        'TrackBar260
        '
        Me.TrackBar260.AutoSize = False
        Me.TrackBar260.Location = New System.Drawing.Point(146, 571)
        Me.TrackBar260.Maximum = 100
        Me.TrackBar260.Name = "TrackBar260"
        Me.TrackBar260.Size = New System.Drawing.Size(63, 20)
        Me.TrackBar260.SmallChange = 10
        Me.TrackBar260.TabIndex = 317
        Me.TrackBar260.TickFrequency = 10
        Me.TrackBar260.Value = 50
        '
        'Button250
        '
        Me.Button250.BackColor = System.Drawing.Color.LimeGreen
        Me.Button250.ForeColor = System.Drawing.Color.Black
        Me.Button250.Location = New System.Drawing.Point(257, 541)
        Me.Button250.Name = "Button250"
        Me.Button250.Size = New System.Drawing.Size(56, 25)
        Me.Button250.TabIndex = 309
        Me.Button250.Text = "再生"
        Me.Button250.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(469, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 28)
        Me.Button1.TabIndex = 397
        Me.Button1.Text = "新規"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(585, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 28)
        Me.Button2.TabIndex = 398
        Me.Button2.Text = "上書き"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(651, 38)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 28)
        Me.Button3.TabIndex = 399
        Me.Button3.Text = "別名保存"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(524, 37)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 28)
        Me.Button4.TabIndex = 400
        Me.Button4.Text = "開く"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1252, 698)
        Me.ShapeContainer1.TabIndex = 401
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 389
        Me.LineShape3.X2 = 464
        Me.LineShape3.Y1 = -14
        Me.LineShape3.Y2 = 9
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 6
        Me.LineShape2.X2 = 1243
        Me.LineShape2.Y1 = 322
        Me.LineShape2.Y2 = 322
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 6
        Me.LineShape1.X2 = 1243
        Me.LineShape1.Y1 = 225
        Me.LineShape1.Y2 = 225
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(9, 59)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(65, 26)
        Me.Button5.TabIndex = 402
        Me.Button5.Text = "スタート"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(80, 59)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(65, 26)
        Me.Button6.TabIndex = 403
        Me.Button6.Text = "ストップ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(46, 21)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(139, 34)
        Me.Label44.TabIndex = 404
        Me.Label44.Text = "00:00:00"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(374, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 91)
        Me.GroupBox1.TabIndex = 405
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ストップウォッチ"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(150, 59)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(65, 26)
        Me.Button7.TabIndex = 405
        Me.Button7.Text = "リセット"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(605, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(289, 91)
        Me.GroupBox2.TabIndex = 406
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "カウントダウン"
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(148, 59)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(50, 26)
        Me.Button12.TabIndex = 412
        Me.Button12.Text = "再開"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(94, 18)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox3.TabIndex = 411
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(49, 18)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox2.TabIndex = 410
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(5, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox1.TabIndex = 407
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(29, 42)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 14)
        Me.Label46.TabIndex = 409
        Me.Label46.Text = "時 : 分 : 秒"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(203, 59)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(65, 26)
        Me.Button8.TabIndex = 405
        Me.Button8.Text = "リセット"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(77, 59)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(65, 26)
        Me.Button9.TabIndex = 403
        Me.Button9.Text = "ストップ"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(149, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(121, 34)
        Me.Label45.TabIndex = 404
        Me.Label45.Text = "0:00:00"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(6, 59)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(65, 26)
        Me.Button11.TabIndex = 402
        Me.Button11.Text = "スタート"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(1185, 176)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(54, 25)
        Me.Button13.TabIndex = 407
        Me.Button13.Text = "削除"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1252, 698)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox390)
        Me.Controls.Add(Me.ComboBox370)
        Me.Controls.Add(Me.ComboBox350)
        Me.Controls.Add(Me.ComboBox330)
        Me.Controls.Add(Me.ComboBox310)
        Me.Controls.Add(Me.ComboBox290)
        Me.Controls.Add(Me.ComboBox270)
        Me.Controls.Add(Me.ComboBox250)
        Me.Controls.Add(Me.ComboBox230)
        Me.Controls.Add(Me.ComboBox210)
        Me.Controls.Add(Me.ComboBox190)
        Me.Controls.Add(Me.ComboBox170)
        Me.Controls.Add(Me.ComboBox150)
        Me.Controls.Add(Me.ComboBox130)
        Me.Controls.Add(Me.ComboBox110)
        Me.Controls.Add(Me.ComboBox90)
        Me.Controls.Add(Me.ComboBox50)
        Me.Controls.Add(Me.ComboBox30)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox70)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox800)
        Me.Controls.Add(Me.ComboBox780)
        Me.Controls.Add(Me.ComboBox760)
        Me.Controls.Add(Me.ComboBox740)
        Me.Controls.Add(Me.ComboBox790)
        Me.Controls.Add(Me.ComboBox770)
        Me.Controls.Add(Me.ComboBox750)
        Me.Controls.Add(Me.ComboBox730)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.ComboBox400)
        Me.Controls.Add(Me.ComboBox380)
        Me.Controls.Add(Me.TrackBar390)
        Me.Controls.Add(Me.ComboBox360)
        Me.Controls.Add(Me.TrackBar370)
        Me.Controls.Add(Me.ComboBox340)
        Me.Controls.Add(Me.Button400)
        Me.Controls.Add(Me.TrackBar350)
        Me.Controls.Add(Me.Button380)
        Me.Controls.Add(Me.TrackBar330)
        Me.Controls.Add(Me.Button360)
        Me.Controls.Add(Me.Button340)
        Me.Controls.Add(Me.TrackBar400)
        Me.Controls.Add(Me.TrackBar380)
        Me.Controls.Add(Me.Button390)
        Me.Controls.Add(Me.TrackBar360)
        Me.Controls.Add(Me.Button370)
        Me.Controls.Add(Me.Button350)
        Me.Controls.Add(Me.TrackBar340)
        Me.Controls.Add(Me.Button330)
        Me.Controls.Add(Me.ComboBox720)
        Me.Controls.Add(Me.ComboBox700)
        Me.Controls.Add(Me.ComboBox680)
        Me.Controls.Add(Me.ComboBox660)
        Me.Controls.Add(Me.ComboBox710)
        Me.Controls.Add(Me.ComboBox690)
        Me.Controls.Add(Me.ComboBox670)
        Me.Controls.Add(Me.ComboBox650)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.ComboBox320)
        Me.Controls.Add(Me.ComboBox300)
        Me.Controls.Add(Me.TrackBar310)
        Me.Controls.Add(Me.ComboBox280)
        Me.Controls.Add(Me.TrackBar290)
        Me.Controls.Add(Me.ComboBox260)
        Me.Controls.Add(Me.Button320)
        Me.Controls.Add(Me.TrackBar270)
        Me.Controls.Add(Me.Button300)
        Me.Controls.Add(Me.TrackBar250)
        Me.Controls.Add(Me.Button280)
        Me.Controls.Add(Me.Button260)
        Me.Controls.Add(Me.TrackBar320)
        Me.Controls.Add(Me.TrackBar300)
        Me.Controls.Add(Me.Button310)
        Me.Controls.Add(Me.TrackBar280)
        Me.Controls.Add(Me.Button290)
        Me.Controls.Add(Me.Button270)
        Me.Controls.Add(Me.TrackBar260)
        Me.Controls.Add(Me.Button250)
        Me.Controls.Add(Me.ComboBox640)
        Me.Controls.Add(Me.ComboBox620)
        Me.Controls.Add(Me.ComboBox600)
        Me.Controls.Add(Me.ComboBox580)
        Me.Controls.Add(Me.ComboBox630)
        Me.Controls.Add(Me.ComboBox610)
        Me.Controls.Add(Me.ComboBox590)
        Me.Controls.Add(Me.ComboBox570)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.ComboBox240)
        Me.Controls.Add(Me.ComboBox220)
        Me.Controls.Add(Me.TrackBar230)
        Me.Controls.Add(Me.ComboBox200)
        Me.Controls.Add(Me.TrackBar210)
        Me.Controls.Add(Me.ComboBox180)
        Me.Controls.Add(Me.Button240)
        Me.Controls.Add(Me.TrackBar190)
        Me.Controls.Add(Me.Button220)
        Me.Controls.Add(Me.TrackBar170)
        Me.Controls.Add(Me.Button200)
        Me.Controls.Add(Me.Button180)
        Me.Controls.Add(Me.TrackBar240)
        Me.Controls.Add(Me.TrackBar220)
        Me.Controls.Add(Me.Button230)
        Me.Controls.Add(Me.TrackBar200)
        Me.Controls.Add(Me.Button210)
        Me.Controls.Add(Me.Button190)
        Me.Controls.Add(Me.TrackBar180)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.ComboBox560)
        Me.Controls.Add(Me.ComboBox540)
        Me.Controls.Add(Me.ComboBox520)
        Me.Controls.Add(Me.ComboBox500)
        Me.Controls.Add(Me.ComboBox550)
        Me.Controls.Add(Me.ComboBox530)
        Me.Controls.Add(Me.ComboBox510)
        Me.Controls.Add(Me.ComboBox490)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.ComboBox160)
        Me.Controls.Add(Me.ComboBox140)
        Me.Controls.Add(Me.TrackBar150)
        Me.Controls.Add(Me.ComboBox120)
        Me.Controls.Add(Me.TrackBar130)
        Me.Controls.Add(Me.ComboBox100)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.TrackBar110)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.TrackBar90)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.TrackBar160)
        Me.Controls.Add(Me.TrackBar140)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.TrackBar120)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.TrackBar100)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.ComboBox480)
        Me.Controls.Add(Me.ComboBox460)
        Me.Controls.Add(Me.ComboBox440)
        Me.Controls.Add(Me.ComboBox420)
        Me.Controls.Add(Me.ComboBox470)
        Me.Controls.Add(Me.ComboBox450)
        Me.Controls.Add(Me.ComboBox430)
        Me.Controls.Add(Me.ComboBox410)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox80)
        Me.Controls.Add(Me.ComboBox60)
        Me.Controls.Add(Me.TrackBar70)
        Me.Controls.Add(Me.ComboBox40)
        Me.Controls.Add(Me.TrackBar50)
        Me.Controls.Add(Me.ComboBox20)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.TrackBar30)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.TrackBar10)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button01)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TrackBar80)
        Me.Controls.Add(Me.TrackBar60)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.TrackBar40)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.TrackBar20)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button02)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Music & Sound Effects Player ステージクリエイター Ver.1.0.0"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar350, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar260, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
