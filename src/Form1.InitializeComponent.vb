Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txthtml = New System.Windows.Forms.RichTextBox
        Me.cm1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem61 = New System.Windows.Forms.MenuItem
        Me.MenuItem76 = New System.Windows.Forms.MenuItem
        Me.MenuItem77 = New System.Windows.Forms.MenuItem
        Me.MenuItem78 = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.MenuItem80 = New System.Windows.Forms.MenuItem
        Me.MenuItem81 = New System.Windows.Forms.MenuItem
        Me.MenuItem82 = New System.Windows.Forms.MenuItem
        Me.MenuItem83 = New System.Windows.Forms.MenuItem
        Me.MenuItem84 = New System.Windows.Forms.MenuItem
        Me.MenuItem85 = New System.Windows.Forms.MenuItem
        Me.MenuItem86 = New System.Windows.Forms.MenuItem
        Me.MenuItem87 = New System.Windows.Forms.MenuItem
        Me.MenuItem88 = New System.Windows.Forms.MenuItem
        Me.MenuItem89 = New System.Windows.Forms.MenuItem
        Me.MenuItem90 = New System.Windows.Forms.MenuItem
        Me.MenuItem91 = New System.Windows.Forms.MenuItem
        Me.MenuItem92 = New System.Windows.Forms.MenuItem
        Me.MenuItem93 = New System.Windows.Forms.MenuItem
        Me.MenuItem94 = New System.Windows.Forms.MenuItem
        Me.MenuItem95 = New System.Windows.Forms.MenuItem
        Me.MenuItem96 = New System.Windows.Forms.MenuItem
        Me.MenuItem97 = New System.Windows.Forms.MenuItem
        Me.MenuItem98 = New System.Windows.Forms.MenuItem
        Me.MenuItem99 = New System.Windows.Forms.MenuItem
        Me.MenuItem100 = New System.Windows.Forms.MenuItem
        Me.MenuItem101 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuItem131 = New System.Windows.Forms.MenuItem
        Me.MenuItem132 = New System.Windows.Forms.MenuItem
        Me.MenuItem102 = New System.Windows.Forms.MenuItem
        Me.MenuItem103 = New System.Windows.Forms.MenuItem
        Me.MenuItem104 = New System.Windows.Forms.MenuItem
        Me.MenuItem105 = New System.Windows.Forms.MenuItem
        Me.MenuItem106 = New System.Windows.Forms.MenuItem
        Me.MenuItem107 = New System.Windows.Forms.MenuItem
        Me.MenuItem113 = New System.Windows.Forms.MenuItem
        Me.MenuItem114 = New System.Windows.Forms.MenuItem
        Me.MenuItem115 = New System.Windows.Forms.MenuItem
        Me.MenuItem116 = New System.Windows.Forms.MenuItem
        Me.MenuItem117 = New System.Windows.Forms.MenuItem
        Me.MenuItem118 = New System.Windows.Forms.MenuItem
        Me.MenuItem119 = New System.Windows.Forms.MenuItem
        Me.MenuItem120 = New System.Windows.Forms.MenuItem
        Me.MenuItem121 = New System.Windows.Forms.MenuItem
        Me.MenuItem108 = New System.Windows.Forms.MenuItem
        Me.MenuItem109 = New System.Windows.Forms.MenuItem
        Me.MenuItem110 = New System.Windows.Forms.MenuItem
        Me.MenuItem111 = New System.Windows.Forms.MenuItem
        Me.MenuItem112 = New System.Windows.Forms.MenuItem
        Me.MenuItem122 = New System.Windows.Forms.MenuItem
        Me.MenuItem123 = New System.Windows.Forms.MenuItem
        Me.MenuItem59 = New System.Windows.Forms.MenuItem
        Me.MenuItem124 = New System.Windows.Forms.MenuItem
        Me.MenuItem125 = New System.Windows.Forms.MenuItem
        Me.MenuItem126 = New System.Windows.Forms.MenuItem
        Me.MenuItem127 = New System.Windows.Forms.MenuItem
        Me.MenuItem128 = New System.Windows.Forms.MenuItem
        Me.MenuItem129 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AxWebBrowser2 = New AxSHDocVw.AxWebBrowser
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.AxWebBrowser3 = New AxSHDocVw.AxWebBrowser
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel4 = New System.Windows.Forms.StatusBarPanel
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuItem62 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem60 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.MenuItem37 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.MenuItem75 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem40 = New System.Windows.Forms.MenuItem
        Me.MenuItem41 = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.MenuItem44 = New System.Windows.Forms.MenuItem
        Me.MenuItem45 = New System.Windows.Forms.MenuItem
        Me.MenuItem46 = New System.Windows.Forms.MenuItem
        Me.MenuItem47 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem48 = New System.Windows.Forms.MenuItem
        Me.MenuItem49 = New System.Windows.Forms.MenuItem
        Me.MenuItem50 = New System.Windows.Forms.MenuItem
        Me.MenuItem51 = New System.Windows.Forms.MenuItem
        Me.MenuItem52 = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItem130 = New System.Windows.Forms.MenuItem
        Me.MenuItem133 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem53 = New System.Windows.Forms.MenuItem
        Me.MenuItem54 = New System.Windows.Forms.MenuItem
        Me.MenuItem55 = New System.Windows.Forms.MenuItem
        Me.MenuItem56 = New System.Windows.Forms.MenuItem
        Me.MenuItem57 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem63 = New System.Windows.Forms.MenuItem
        Me.MenuItem64 = New System.Windows.Forms.MenuItem
        Me.MenuItem65 = New System.Windows.Forms.MenuItem
        Me.MenuItem66 = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem67 = New System.Windows.Forms.MenuItem
        Me.MenuItem68 = New System.Windows.Forms.MenuItem
        Me.MenuItem69 = New System.Windows.Forms.MenuItem
        Me.MenuItem70 = New System.Windows.Forms.MenuItem
        Me.MenuItem71 = New System.Windows.Forms.MenuItem
        Me.MenuItem72 = New System.Windows.Forms.MenuItem
        Me.MenuItem73 = New System.Windows.Forms.MenuItem
        Me.MenuItem74 = New System.Windows.Forms.MenuItem
        Me.MenuItem27 = New System.Windows.Forms.MenuItem
        Me.MenuItem58 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button17 = New System.Windows.Forms.Button
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.odlgtextfile = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.sfd1 = New System.Windows.Forms.SaveFileDialog
        Me.fd1 = New System.Windows.Forms.FontDialog
        Me.cd1 = New System.Windows.Forms.ColorDialog
        Me.ofd1 = New System.Windows.Forms.OpenFileDialog
        Me.pd1 = New System.Windows.Forms.PrintDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AxWebBrowser2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.AxWebBrowser3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(12, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(968, 472)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txthtml)
        Me.TabPage3.ImageIndex = 1
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(960, 445)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Code"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txthtml
        '
        Me.txthtml.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txthtml.BackColor = System.Drawing.Color.White
        Me.txthtml.ContextMenu = Me.cm1
        Me.txthtml.DetectUrls = False
        Me.txthtml.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthtml.ForeColor = System.Drawing.Color.Black
        Me.txthtml.Location = New System.Drawing.Point(0, 3)
        Me.txthtml.Name = "txthtml"
        Me.txthtml.ShowSelectionMargin = True
        Me.txthtml.Size = New System.Drawing.Size(956, 445)
        Me.txthtml.TabIndex = 0
        Me.txthtml.Text = resources.GetString("txthtml.Text")
        '
        'cm1
        '
        Me.cm1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem61, Me.MenuItem59, Me.MenuItem124, Me.MenuItem125, Me.MenuItem126, Me.MenuItem127, Me.MenuItem128, Me.MenuItem129, Me.MenuItem14, Me.MenuItem15, Me.MenuItem26, Me.MenuItem33})
        '
        'MenuItem61
        '
        Me.MenuItem61.Index = 0
        Me.MenuItem61.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem76, Me.MenuItem87, Me.MenuItem96, Me.MenuItem102, Me.MenuItem113, Me.MenuItem108, Me.MenuItem122})
        Me.MenuItem61.Text = "&Tags"
        '
        'MenuItem76
        '
        Me.MenuItem76.Index = 0
        Me.MenuItem76.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem77, Me.MenuItem78, Me.MenuItem79, Me.MenuItem80, Me.MenuItem81, Me.MenuItem82, Me.MenuItem83, Me.MenuItem84, Me.MenuItem85, Me.MenuItem86})
        Me.MenuItem76.Text = "Common"
        '
        'MenuItem77
        '
        Me.MenuItem77.Index = 0
        Me.MenuItem77.Text = "A-Wiz"
        '
        'MenuItem78
        '
        Me.MenuItem78.Index = 1
        Me.MenuItem78.Text = "BackColor"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 2
        Me.MenuItem79.Text = "BackImage"
        '
        'MenuItem80
        '
        Me.MenuItem80.Index = 3
        Me.MenuItem80.Text = "Center"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 4
        Me.MenuItem81.Text = "EmailTo"
        '
        'MenuItem82
        '
        Me.MenuItem82.Index = 5
        Me.MenuItem82.Text = "WebLink"
        '
        'MenuItem83
        '
        Me.MenuItem83.Index = 6
        Me.MenuItem83.Text = "Image"
        '
        'MenuItem84
        '
        Me.MenuItem84.Index = 7
        Me.MenuItem84.Text = "HR"
        '
        'MenuItem85
        '
        Me.MenuItem85.Index = 8
        Me.MenuItem85.Text = "BR"
        '
        'MenuItem86
        '
        Me.MenuItem86.Index = 9
        Me.MenuItem86.Text = "GoTo Target"
        '
        'MenuItem87
        '
        Me.MenuItem87.Index = 1
        Me.MenuItem87.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem88, Me.MenuItem89, Me.MenuItem90, Me.MenuItem91, Me.MenuItem92, Me.MenuItem93, Me.MenuItem94, Me.MenuItem95})
        Me.MenuItem87.Text = "Fonts/Text"
        '
        'MenuItem88
        '
        Me.MenuItem88.Index = 0
        Me.MenuItem88.Text = "Font"
        '
        'MenuItem89
        '
        Me.MenuItem89.Index = 1
        Me.MenuItem89.Text = "Color"
        '
        'MenuItem90
        '
        Me.MenuItem90.Index = 2
        Me.MenuItem90.Text = "Bold"
        '
        'MenuItem91
        '
        Me.MenuItem91.Index = 3
        Me.MenuItem91.Text = "Italics"
        '
        'MenuItem92
        '
        Me.MenuItem92.Index = 4
        Me.MenuItem92.Text = "UnderLine"
        '
        'MenuItem93
        '
        Me.MenuItem93.Index = 5
        Me.MenuItem93.Text = "Super"
        '
        'MenuItem94
        '
        Me.MenuItem94.Index = 6
        Me.MenuItem94.Text = "SubScripts"
        '
        'MenuItem95
        '
        Me.MenuItem95.Index = 7
        Me.MenuItem95.Text = "Marquee"
        '
        'MenuItem96
        '
        Me.MenuItem96.Index = 2
        Me.MenuItem96.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem97, Me.MenuItem98, Me.MenuItem99, Me.MenuItem100, Me.MenuItem101, Me.MenuItem32, Me.MenuItem131, Me.MenuItem132})
        Me.MenuItem96.Text = "Tables"
        '
        'MenuItem97
        '
        Me.MenuItem97.Index = 0
        Me.MenuItem97.Text = "TableSummary"
        '
        'MenuItem98
        '
        Me.MenuItem98.Index = 1
        Me.MenuItem98.Text = "Table"
        '
        'MenuItem99
        '
        Me.MenuItem99.Index = 2
        Me.MenuItem99.Text = "TableRow"
        '
        'MenuItem100
        '
        Me.MenuItem100.Index = 3
        Me.MenuItem100.Text = "TableData"
        '
        'MenuItem101
        '
        Me.MenuItem101.Index = 4
        Me.MenuItem101.Text = "TableHeader"
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 5
        Me.MenuItem32.Text = "Center TD"
        '
        'MenuItem131
        '
        Me.MenuItem131.Index = 6
        Me.MenuItem131.Text = "Email Center"
        '
        'MenuItem132
        '
        Me.MenuItem132.Index = 7
        Me.MenuItem132.Text = "Href Center"
        '
        'MenuItem102
        '
        Me.MenuItem102.Index = 3
        Me.MenuItem102.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem103, Me.MenuItem104, Me.MenuItem105, Me.MenuItem106, Me.MenuItem107})
        Me.MenuItem102.Text = "Frames"
        '
        'MenuItem103
        '
        Me.MenuItem103.Index = 0
        Me.MenuItem103.Text = "FrameSet"
        '
        'MenuItem104
        '
        Me.MenuItem104.Index = 1
        Me.MenuItem104.Text = "Frame"
        '
        'MenuItem105
        '
        Me.MenuItem105.Index = 2
        Me.MenuItem105.Text = "BaseTarget"
        '
        'MenuItem106
        '
        Me.MenuItem106.Index = 3
        Me.MenuItem106.Text = "FloatingFrame"
        '
        'MenuItem107
        '
        Me.MenuItem107.Index = 4
        Me.MenuItem107.Text = "NoFrames"
        '
        'MenuItem113
        '
        Me.MenuItem113.Index = 4
        Me.MenuItem113.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem114, Me.MenuItem115, Me.MenuItem116, Me.MenuItem117, Me.MenuItem118, Me.MenuItem119, Me.MenuItem120, Me.MenuItem121})
        Me.MenuItem113.Text = "Forms"
        '
        'MenuItem114
        '
        Me.MenuItem114.Index = 0
        Me.MenuItem114.Text = "Form"
        '
        'MenuItem115
        '
        Me.MenuItem115.Index = 1
        Me.MenuItem115.Text = "Button"
        '
        'MenuItem116
        '
        Me.MenuItem116.Index = 2
        Me.MenuItem116.Text = "Check Box"
        '
        'MenuItem117
        '
        Me.MenuItem117.Index = 3
        Me.MenuItem117.Text = "Radio Button"
        '
        'MenuItem118
        '
        Me.MenuItem118.Index = 4
        Me.MenuItem118.Text = "Drop Down List"
        '
        'MenuItem119
        '
        Me.MenuItem119.Index = 5
        Me.MenuItem119.Text = "List Box"
        '
        'MenuItem120
        '
        Me.MenuItem120.Index = 6
        Me.MenuItem120.Text = "Image"
        '
        'MenuItem121
        '
        Me.MenuItem121.Index = 7
        Me.MenuItem121.Text = "Password"
        '
        'MenuItem108
        '
        Me.MenuItem108.Index = 5
        Me.MenuItem108.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem109, Me.MenuItem110, Me.MenuItem111, Me.MenuItem112})
        Me.MenuItem108.Text = "Lists"
        '
        'MenuItem109
        '
        Me.MenuItem109.Index = 0
        Me.MenuItem109.Text = "Bullet"
        '
        'MenuItem110
        '
        Me.MenuItem110.Index = 1
        Me.MenuItem110.Text = "Definition"
        '
        'MenuItem111
        '
        Me.MenuItem111.Index = 2
        Me.MenuItem111.Text = "List Item"
        '
        'MenuItem112
        '
        Me.MenuItem112.Index = 3
        Me.MenuItem112.Text = "Menu List"
        '
        'MenuItem122
        '
        Me.MenuItem122.Index = 6
        Me.MenuItem122.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem123})
        Me.MenuItem122.Text = "Special"
        '
        'MenuItem123
        '
        Me.MenuItem123.Index = 0
        Me.MenuItem123.Text = "Sound"
        '
        'MenuItem59
        '
        Me.MenuItem59.Index = 1
        Me.MenuItem59.Text = "-"
        '
        'MenuItem124
        '
        Me.MenuItem124.Index = 2
        Me.MenuItem124.Text = "Open"
        '
        'MenuItem125
        '
        Me.MenuItem125.Index = 3
        Me.MenuItem125.Text = "Save"
        '
        'MenuItem126
        '
        Me.MenuItem126.Index = 4
        Me.MenuItem126.Text = "Explore"
        '
        'MenuItem127
        '
        Me.MenuItem127.Index = 5
        Me.MenuItem127.Text = "Print"
        '
        'MenuItem128
        '
        Me.MenuItem128.Index = 6
        Me.MenuItem128.Text = "Close"
        '
        'MenuItem129
        '
        Me.MenuItem129.Index = 7
        Me.MenuItem129.Text = "-"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 8
        Me.MenuItem14.Text = "Undo"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 9
        Me.MenuItem15.Text = "Cut"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 10
        Me.MenuItem26.Text = "Copy "
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 11
        Me.MenuItem33.Text = "Paste"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.ImageIndex = 3
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(960, 445)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Preview"
        Me.TabPage1.ToolTipText = "Preview Code"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.AxWebBrowser2)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(944, 431)
        Me.Panel1.TabIndex = 0
        '
        'AxWebBrowser2
        '
        Me.AxWebBrowser2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxWebBrowser2.Enabled = True
        Me.AxWebBrowser2.Location = New System.Drawing.Point(-8, -8)
        Me.AxWebBrowser2.OcxState = CType(resources.GetObject("AxWebBrowser2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser2.Size = New System.Drawing.Size(944, 440)
        Me.AxWebBrowser2.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.RichTextBox1)
        Me.TabPage7.Controls.Add(Me.AxWebBrowser3)
        Me.TabPage7.ImageIndex = 4
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(960, 445)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Get Domains"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(79, 265)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(480, 64)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = False
        '
        'AxWebBrowser3
        '
        Me.AxWebBrowser3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxWebBrowser3.Enabled = True
        Me.AxWebBrowser3.Location = New System.Drawing.Point(8, 8)
        Me.AxWebBrowser3.OcxState = CType(resources.GetObject("AxWebBrowser3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser3.Size = New System.Drawing.Size(952, 424)
        Me.AxWebBrowser3.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(184, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(56, 32)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(120, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(56, 32)
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(64, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 32)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 24)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Location = New System.Drawing.Point(20, 548)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.StatusBarPanel4})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(960, 28)
        Me.StatusBar1.TabIndex = 3
        Me.StatusBar1.Text = "StatusBar1"
        Me.StatusBar1.Visible = False
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.Icon = CType(resources.GetObject("StatusBarPanel1.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 200
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel2.Icon = CType(resources.GetObject("StatusBarPanel2.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 150
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel3.Icon = CType(resources.GetObject("StatusBarPanel3.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Text = "StatusBarPanel3"
        Me.StatusBarPanel3.Width = 150
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel4.Icon = CType(resources.GetObject("StatusBarPanel4.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel4.Name = "StatusBarPanel4"
        Me.StatusBarPanel4.Width = 400
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem5, Me.MenuItem7})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem11, Me.MenuItem8, Me.MenuItem9, Me.MenuItem12, Me.MenuItem29, Me.MenuItem62, Me.MenuItem10})
        Me.MenuItem1.Text = "&File"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 0
        Me.MenuItem11.Text = "&New"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "&Open"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 2
        Me.MenuItem9.Text = "&Save"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 3
        Me.MenuItem12.Text = "&Clear"
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 4
        Me.MenuItem29.Text = "Print"
        '
        'MenuItem62
        '
        Me.MenuItem62.Index = 5
        Me.MenuItem62.Text = "______"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 6
        Me.MenuItem10.Text = "Close"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem16, Me.MenuItem17, Me.MenuItem18, Me.MenuItem19})
        Me.MenuItem2.Text = "&Edit"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 0
        Me.MenuItem16.Text = "&Undo"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 1
        Me.MenuItem17.Text = "&Cut"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 2
        Me.MenuItem18.Text = "&Copy"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 3
        Me.MenuItem19.Text = "&Paste"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem60, Me.MenuItem6})
        Me.MenuItem3.Text = "View"
        '
        'MenuItem60
        '
        Me.MenuItem60.Index = 0
        Me.MenuItem60.Text = "Toolbar"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "Red Text"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem20, Me.MenuItem21, Me.MenuItem22, Me.MenuItem23, Me.MenuItem24, Me.MenuItem25, Me.MenuItem27})
        Me.MenuItem5.Text = "&Tags"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 0
        Me.MenuItem20.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem28, Me.MenuItem31, Me.MenuItem34, Me.MenuItem35, Me.MenuItem36, Me.MenuItem37, Me.MenuItem38, Me.MenuItem39, Me.MenuItem75})
        Me.MenuItem20.Text = "Common"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "Anchor Wizard"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 1
        Me.MenuItem28.Text = "BackColor"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 2
        Me.MenuItem31.Text = "BackImage"
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 3
        Me.MenuItem34.Text = "Center"
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 4
        Me.MenuItem35.Text = "EmailTo"
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 5
        Me.MenuItem36.Text = "WebLink"
        '
        'MenuItem37
        '
        Me.MenuItem37.Index = 6
        Me.MenuItem37.Text = "Image"
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 7
        Me.MenuItem38.Text = "HR"
        '
        'MenuItem39
        '
        Me.MenuItem39.Index = 8
        Me.MenuItem39.Text = "BR"
        '
        'MenuItem75
        '
        Me.MenuItem75.Index = 9
        Me.MenuItem75.Text = "GoTo Target"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 1
        Me.MenuItem21.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem40, Me.MenuItem41, Me.MenuItem42, Me.MenuItem43, Me.MenuItem44, Me.MenuItem45, Me.MenuItem46, Me.MenuItem47})
        Me.MenuItem21.Text = "Fonts/Text"
        '
        'MenuItem40
        '
        Me.MenuItem40.Index = 0
        Me.MenuItem40.Text = "Font"
        '
        'MenuItem41
        '
        Me.MenuItem41.Index = 1
        Me.MenuItem41.Text = "Color"
        '
        'MenuItem42
        '
        Me.MenuItem42.Index = 2
        Me.MenuItem42.Text = "Bold"
        '
        'MenuItem43
        '
        Me.MenuItem43.Index = 3
        Me.MenuItem43.Text = "Italics"
        '
        'MenuItem44
        '
        Me.MenuItem44.Index = 4
        Me.MenuItem44.Text = "UnderLine"
        '
        'MenuItem45
        '
        Me.MenuItem45.Index = 5
        Me.MenuItem45.Text = "Super"
        '
        'MenuItem46
        '
        Me.MenuItem46.Index = 6
        Me.MenuItem46.Text = "SubScripts"
        '
        'MenuItem47
        '
        Me.MenuItem47.Index = 7
        Me.MenuItem47.Text = "Marquee"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 2
        Me.MenuItem22.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem48, Me.MenuItem49, Me.MenuItem50, Me.MenuItem51, Me.MenuItem52, Me.MenuItem30, Me.MenuItem130, Me.MenuItem133})
        Me.MenuItem22.Text = "Tables"
        '
        'MenuItem48
        '
        Me.MenuItem48.Index = 0
        Me.MenuItem48.Text = "TableSummary"
        '
        'MenuItem49
        '
        Me.MenuItem49.Index = 1
        Me.MenuItem49.Text = "Table"
        '
        'MenuItem50
        '
        Me.MenuItem50.Index = 2
        Me.MenuItem50.Text = "TableRow"
        '
        'MenuItem51
        '
        Me.MenuItem51.Index = 3
        Me.MenuItem51.Text = "TableData"
        '
        'MenuItem52
        '
        Me.MenuItem52.Index = 4
        Me.MenuItem52.Text = "TableHeader"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 5
        Me.MenuItem30.Text = "Center TD"
        '
        'MenuItem130
        '
        Me.MenuItem130.Index = 6
        Me.MenuItem130.Text = "Email Center"
        '
        'MenuItem133
        '
        Me.MenuItem133.Index = 7
        Me.MenuItem133.Text = "Href Center"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 3
        Me.MenuItem23.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem53, Me.MenuItem54, Me.MenuItem55, Me.MenuItem56, Me.MenuItem57})
        Me.MenuItem23.Text = "Frames"
        '
        'MenuItem53
        '
        Me.MenuItem53.Index = 0
        Me.MenuItem53.Text = "FrameSet"
        '
        'MenuItem54
        '
        Me.MenuItem54.Index = 1
        Me.MenuItem54.Text = "Frame"
        '
        'MenuItem55
        '
        Me.MenuItem55.Index = 2
        Me.MenuItem55.Text = "BaseTarget"
        '
        'MenuItem56
        '
        Me.MenuItem56.Index = 3
        Me.MenuItem56.Text = "FloatingFrame"
        '
        'MenuItem57
        '
        Me.MenuItem57.Index = 4
        Me.MenuItem57.Text = "NoFrames"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 4
        Me.MenuItem24.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem63, Me.MenuItem64, Me.MenuItem65, Me.MenuItem66})
        Me.MenuItem24.Text = "Lists"
        '
        'MenuItem63
        '
        Me.MenuItem63.Index = 0
        Me.MenuItem63.Text = "Bullet"
        '
        'MenuItem64
        '
        Me.MenuItem64.Index = 1
        Me.MenuItem64.Text = "Definition"
        '
        'MenuItem65
        '
        Me.MenuItem65.Index = 2
        Me.MenuItem65.Text = "List Item"
        '
        'MenuItem66
        '
        Me.MenuItem66.Index = 3
        Me.MenuItem66.Text = "Menu List"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 5
        Me.MenuItem25.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem67, Me.MenuItem68, Me.MenuItem69, Me.MenuItem70, Me.MenuItem71, Me.MenuItem72, Me.MenuItem73, Me.MenuItem74})
        Me.MenuItem25.Text = "Forms"
        '
        'MenuItem67
        '
        Me.MenuItem67.Index = 0
        Me.MenuItem67.Text = "Form"
        '
        'MenuItem68
        '
        Me.MenuItem68.Index = 1
        Me.MenuItem68.Text = "Button"
        '
        'MenuItem69
        '
        Me.MenuItem69.Index = 2
        Me.MenuItem69.Text = "Check Box"
        '
        'MenuItem70
        '
        Me.MenuItem70.Index = 3
        Me.MenuItem70.Text = "Radio Button"
        '
        'MenuItem71
        '
        Me.MenuItem71.Index = 4
        Me.MenuItem71.Text = "Drop Down List"
        '
        'MenuItem72
        '
        Me.MenuItem72.Index = 5
        Me.MenuItem72.Text = "List Box"
        '
        'MenuItem73
        '
        Me.MenuItem73.Index = 6
        Me.MenuItem73.Text = "Image"
        '
        'MenuItem74
        '
        Me.MenuItem74.Index = 7
        Me.MenuItem74.Text = "Password"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 6
        Me.MenuItem27.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem58})
        Me.MenuItem27.Text = "Special"
        '
        'MenuItem58
        '
        Me.MenuItem58.Index = 0
        Me.MenuItem58.Text = "Sound"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 4
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem13})
        Me.MenuItem7.Text = "&Help"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 0
        Me.MenuItem13.Text = "&About This Software"
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.ImageList = Me.ImageList2
        Me.TabControl2.Location = New System.Drawing.Point(336, 8)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(640, 72)
        Me.TabControl2.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button34)
        Me.TabPage2.Controls.Add(Me.Button35)
        Me.TabPage2.Controls.Add(Me.Button28)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.ForeColor = System.Drawing.Color.Blue
        Me.TabPage2.ImageIndex = 6
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(632, 45)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Common"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.ForeColor = System.Drawing.Color.Magenta
        Me.Button34.Location = New System.Drawing.Point(8, 8)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(48, 24)
        Me.Button34.TabIndex = 12
        Me.Button34.Text = "A-Wiz"
        Me.ToolTip1.SetToolTip(Me.Button34, "Show Anchor Wizard")
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button35.Location = New System.Drawing.Point(576, 8)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(48, 24)
        Me.Button35.TabIndex = 11
        Me.Button35.Text = "Target"
        Me.ToolTip1.SetToolTip(Me.Button35, "<a href=""#""></a>")
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button28.Location = New System.Drawing.Point(144, 8)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 24)
        Me.Button28.TabIndex = 10
        Me.Button28.Text = "Back Image"
        Me.ToolTip1.SetToolTip(Me.Button28, "<body background =""""../""")
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(232, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(48, 24)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Center"
        Me.ToolTip1.SetToolTip(Me.Button10, "<div align=""""center""""></div>")
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Teal
        Me.Button9.Location = New System.Drawing.Point(64, 8)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(72, 24)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Back Color"
        Me.ToolTip1.SetToolTip(Me.Button9, "<body bgcolor="""""""""">")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(528, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 24)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "BR"
        Me.ToolTip1.SetToolTip(Me.Button8, "<LB>")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(480, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 24)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "HR"
        Me.ToolTip1.SetToolTip(Me.Button7, "<HR>")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(424, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 24)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Image"
        Me.ToolTip1.SetToolTip(Me.Button6, "<img src=""""Image Location"""" align=""""Align"""" alt=""""ALT Text"""">")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Teal
        Me.Button2.Location = New System.Drawing.Point(352, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 24)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Web Link"
        Me.ToolTip1.SetToolTip(Me.Button2, "<a href=""""http://www.""""></a>")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(288, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "EmailTo"
        Me.ToolTip1.SetToolTip(Me.Button1, "<a href=""""mailto:""""></a>")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button27)
        Me.TabPage5.Controls.Add(Me.Button26)
        Me.TabPage5.Controls.Add(Me.Button25)
        Me.TabPage5.Controls.Add(Me.Button24)
        Me.TabPage5.Controls.Add(Me.Button23)
        Me.TabPage5.Controls.Add(Me.Button22)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.Button16)
        Me.TabPage5.ImageIndex = 6
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(632, 45)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Fonts/Text"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button27.Location = New System.Drawing.Point(416, 8)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(72, 24)
        Me.Button27.TabIndex = 7
        Me.Button27.Text = "SubScript"
        Me.ToolTip1.SetToolTip(Me.Button27, "<SUB></SUB>")
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.Teal
        Me.Button26.Location = New System.Drawing.Point(496, 8)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(64, 24)
        Me.Button26.TabIndex = 6
        Me.Button26.Text = "Marquee"
        Me.ToolTip1.SetToolTip(Me.Button26, "<MARQUEE></MARQUEE>")
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.Lime
        Me.Button25.Location = New System.Drawing.Point(352, 8)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(56, 24)
        Me.Button25.TabIndex = 5
        Me.Button25.Text = "Super"
        Me.ToolTip1.SetToolTip(Me.Button25, "<SUP></SUP>")
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.Magenta
        Me.Button24.Location = New System.Drawing.Point(280, 8)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(64, 24)
        Me.Button24.TabIndex = 4
        Me.Button24.Text = "Underline"
        Me.ToolTip1.SetToolTip(Me.Button24, "<U></U>")
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button23.Location = New System.Drawing.Point(216, 8)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(56, 24)
        Me.Button23.TabIndex = 3
        Me.Button23.Text = "Italics"
        Me.ToolTip1.SetToolTip(Me.Button23, "<I></I>")
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button22.Location = New System.Drawing.Point(152, 8)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(56, 24)
        Me.Button22.TabIndex = 2
        Me.Button22.Text = "Bold"
        Me.ToolTip1.SetToolTip(Me.Button22, "<B></B>")
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button18.Location = New System.Drawing.Point(80, 8)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(64, 24)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "Color"
        Me.ToolTip1.SetToolTip(Me.Button18, "<font color=""""""""></font>")
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.Teal
        Me.Button16.Location = New System.Drawing.Point(8, 8)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(64, 24)
        Me.Button16.TabIndex = 0
        Me.Button16.Text = "Font"
        Me.ToolTip1.SetToolTip(Me.Button16, "<font face=""""""""></font>")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button50)
        Me.TabPage4.Controls.Add(Me.Button49)
        Me.TabPage4.Controls.Add(Me.Button48)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.ImageIndex = 6
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(632, 45)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Tables"
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.ForeColor = System.Drawing.Color.Teal
        Me.Button50.Location = New System.Drawing.Point(496, 8)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(96, 24)
        Me.Button50.TabIndex = 7
        Me.Button50.Text = "Href Center"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button49.Location = New System.Drawing.Point(392, 8)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(96, 24)
        Me.Button49.TabIndex = 6
        Me.Button49.Text = "Email Center"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button48.Location = New System.Drawing.Point(312, 8)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(72, 24)
        Me.Button48.TabIndex = 5
        Me.Button48.Text = "Center TD"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.Blue
        Me.Button15.Location = New System.Drawing.Point(256, 8)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(48, 24)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "TH"
        Me.ToolTip1.SetToolTip(Me.Button15, "<TH></Th>")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.Magenta
        Me.Button14.Location = New System.Drawing.Point(208, 8)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 24)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "TD"
        Me.ToolTip1.SetToolTip(Me.Button14, "<TD></TD>")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button13.Location = New System.Drawing.Point(160, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 24)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "TR"
        Me.ToolTip1.SetToolTip(Me.Button13, "<TR></Tr>")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(88, 8)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(64, 24)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Table"
        Me.ToolTip1.SetToolTip(Me.Button12, "<Table></Table>")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.Teal
        Me.Button11.Location = New System.Drawing.Point(8, 8)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 24)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "TSum"
        Me.ToolTip1.SetToolTip(Me.Button11, "<table summary="""" width="""" border="""" frame="""" rules="""" " & _
                "cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>""""""" & _
                "")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button33)
        Me.TabPage10.Controls.Add(Me.Button32)
        Me.TabPage10.Controls.Add(Me.Button31)
        Me.TabPage10.Controls.Add(Me.Button30)
        Me.TabPage10.Controls.Add(Me.Button29)
        Me.TabPage10.ForeColor = System.Drawing.Color.Blue
        Me.TabPage10.ImageIndex = 6
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(632, 45)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "Frames"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button33.Location = New System.Drawing.Point(360, 8)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(80, 24)
        Me.Button33.TabIndex = 4
        Me.Button33.Text = "NoFrames"
        Me.ToolTip1.SetToolTip(Me.Button33, "<noframes></noframes>")
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button32.Location = New System.Drawing.Point(264, 8)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(88, 24)
        Me.Button32.TabIndex = 3
        Me.Button32.Text = "FloatingFrame"
        Me.ToolTip1.SetToolTip(Me.Button32, "<iframe></iframe>")
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.ForeColor = System.Drawing.Color.Red
        Me.Button31.Location = New System.Drawing.Point(176, 8)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(80, 24)
        Me.Button31.TabIndex = 2
        Me.Button31.Text = "BaseTarget"
        Me.ToolTip1.SetToolTip(Me.Button31, "<base href="""" target="""">")
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.ForeColor = System.Drawing.Color.Teal
        Me.Button30.Location = New System.Drawing.Point(88, 8)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 24)
        Me.Button30.TabIndex = 1
        Me.Button30.Text = "Frame"
        Me.ToolTip1.SetToolTip(Me.Button30, "<frame>")
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.ForeColor = System.Drawing.Color.Navy
        Me.Button29.Location = New System.Drawing.Point(8, 8)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(72, 24)
        Me.Button29.TabIndex = 0
        Me.Button29.Text = "FrameSet"
        Me.ToolTip1.SetToolTip(Me.Button29, "<frameset></frameset>")
        Me.Button29.UseVisualStyleBackColor = False
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Button43)
        Me.TabPage14.Controls.Add(Me.Button42)
        Me.TabPage14.Controls.Add(Me.Button41)
        Me.TabPage14.Controls.Add(Me.Button40)
        Me.TabPage14.Controls.Add(Me.Button39)
        Me.TabPage14.Controls.Add(Me.Button38)
        Me.TabPage14.Controls.Add(Me.Button37)
        Me.TabPage14.Controls.Add(Me.Button36)
        Me.TabPage14.ImageIndex = 6
        Me.TabPage14.Location = New System.Drawing.Point(4, 23)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(632, 45)
        Me.TabPage14.TabIndex = 8
        Me.TabPage14.Text = "Forms"
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button43.Location = New System.Drawing.Point(544, 8)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(64, 24)
        Me.Button43.TabIndex = 7
        Me.Button43.Text = "Password"
        Me.ToolTip1.SetToolTip(Me.Button43, """<input name="""""""" type=""""password"""" value="""""""">""")
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button42.Location = New System.Drawing.Point(472, 8)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(64, 24)
        Me.Button42.TabIndex = 6
        Me.Button42.Text = "Image"
        Me.ToolTip1.SetToolTip(Me.Button42, """<input name="""""""" type=""""image"""" src="""""""" border=""""0"""">""")
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button41.Location = New System.Drawing.Point(392, 8)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 23)
        Me.Button41.TabIndex = 5
        Me.Button41.Text = "List"
        Me.ToolTip1.SetToolTip(Me.Button41, """<select name="""""""" size=4><option><option></select>""")
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.Location = New System.Drawing.Point(312, 8)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(72, 24)
        Me.Button40.TabIndex = 4
        Me.Button40.Text = "Drop Down"
        Me.ToolTip1.SetToolTip(Me.Button40, """<select name=""""""""><option><option></select>""")
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button39.Location = New System.Drawing.Point(232, 8)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(72, 24)
        Me.Button39.TabIndex = 3
        Me.Button39.Text = "Radio BTN"
        Me.ToolTip1.SetToolTip(Me.Button39, " ""<input name="""""""" type=""""radio"""" value="""""""">""")
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.ForeColor = System.Drawing.Color.Purple
        Me.Button38.Location = New System.Drawing.Point(152, 8)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(72, 24)
        Me.Button38.TabIndex = 2
        Me.Button38.Text = "Check box"
        Me.ToolTip1.SetToolTip(Me.Button38, """<input type=""""radio"""" name="""""""" value=""""check me"""">""")
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.ForeColor = System.Drawing.Color.Teal
        Me.Button37.Location = New System.Drawing.Point(80, 8)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(64, 24)
        Me.Button37.TabIndex = 1
        Me.Button37.Text = "Button"
        Me.ToolTip1.SetToolTip(Me.Button37, """<input type=""""button"""" value="""""""">""")
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button36.Location = New System.Drawing.Point(8, 8)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(64, 24)
        Me.Button36.TabIndex = 0
        Me.Button36.Text = "Form"
        Me.ToolTip1.SetToolTip(Me.Button36, """<form action=""""""""></form>""")
        Me.Button36.UseVisualStyleBackColor = False
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Button47)
        Me.TabPage12.Controls.Add(Me.Button46)
        Me.TabPage12.Controls.Add(Me.Button45)
        Me.TabPage12.Controls.Add(Me.Button44)
        Me.TabPage12.ImageIndex = 6
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(632, 45)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "Lists"
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button47.Location = New System.Drawing.Point(264, 8)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(72, 24)
        Me.Button47.TabIndex = 3
        Me.Button47.Text = "Menu List"
        Me.ToolTip1.SetToolTip(Me.Button47, """<menu></menu>""")
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.ForeColor = System.Drawing.Color.Green
        Me.Button46.Location = New System.Drawing.Point(176, 8)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(80, 24)
        Me.Button46.TabIndex = 2
        Me.Button46.Text = "List Item"
        Me.ToolTip1.SetToolTip(Me.Button46, """<li></li>""")
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button45.Location = New System.Drawing.Point(96, 8)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(72, 24)
        Me.Button45.TabIndex = 1
        Me.Button45.Text = "Definition"
        Me.ToolTip1.SetToolTip(Me.Button45, """<dd></dd>""")
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.ForeColor = System.Drawing.Color.Turquoise
        Me.Button44.Location = New System.Drawing.Point(8, 8)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(80, 24)
        Me.Button44.TabIndex = 0
        Me.Button44.Text = "Bullet"
        Me.ToolTip1.SetToolTip(Me.Button44, """<ul></ul>""")
        Me.Button44.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.ImageIndex = 6
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(632, 45)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Special"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.Color.Blue
        Me.Button17.Location = New System.Drawing.Point(8, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 24)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Sound"
        Me.ToolTip1.SetToolTip(Me.Button17, "<embed src="""""""" autostart=""""true"""" hidden=""""true"""" loop=""""0""""><bgso" & _
                "und src="""""""" loop=""""infinite"""">")
        Me.Button17.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.tb1)
        Me.TabPage9.Controls.Add(Me.Button19)
        Me.TabPage9.ImageIndex = 6
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(632, 45)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "Open from web"
        '
        'tb1
        '
        Me.tb1.Location = New System.Drawing.Point(80, 16)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(400, 20)
        Me.tb1.TabIndex = 10
        Me.tb1.Text = "http://"
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.Location = New System.Drawing.Point(16, 8)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(56, 32)
        Me.Button19.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Button19, "Click to open the URL")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        Me.ImageList2.Images.SetKeyName(2, "")
        Me.ImageList2.Images.SetKeyName(3, "")
        Me.ImageList2.Images.SetKeyName(4, "")
        Me.ImageList2.Images.SetKeyName(5, "")
        Me.ImageList2.Images.SetKeyName(6, "")
        '
        'ImageList3
        '
        Me.ImageList3.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList3.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(8, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 56)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Open"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button3, "Open a new file for editing")
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(72, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 56)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Save"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button4, "Save current work to disk")
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(272, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 56)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Close"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button5, "Close Program")
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button20.Location = New System.Drawing.Point(136, 8)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(56, 56)
        Me.Button20.TabIndex = 9
        Me.Button20.Text = "Explore"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button20, "Explore")
        '
        'Button21
        '
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button21.Location = New System.Drawing.Point(200, 8)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(64, 56)
        Me.Button21.TabIndex = 10
        Me.Button21.Text = "Print"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button21, "Print HTML Document")
        '
        'sfd1
        '
        Me.sfd1.DefaultExt = "html"
        Me.sfd1.FileName = "doc1"
        Me.sfd1.Filter = "Html files|*.html"
        '
        'ofd1
        '
        Me.ofd1.Title = "Select an Image.."
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(984, 585)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Beginners HTML"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxWebBrowser2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.AxWebBrowser3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
