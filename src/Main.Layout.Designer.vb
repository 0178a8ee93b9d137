Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.pnlthumbs = New System.Windows.Forms.Panel()
        Me.lbltitle = New System.Windows.Forms.Label()
        Me.grp1 = New System.Windows.Forms.GroupBox()
        Me.optweb = New System.Windows.Forms.RadioButton()
        Me.optdirectory = New System.Windows.Forms.RadioButton()
        Me.optfile = New System.Windows.Forms.RadioButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkadmin = New System.Windows.Forms.CheckBox()
        Me.lbltilecolor = New System.Windows.Forms.Label()
        Me.chkname = New System.Windows.Forms.CheckBox()
        Me.btnlogo = New System.Windows.Forms.Button()
        Me.btnpath = New System.Windows.Forms.Button()
        Me.lblogo2 = New System.Windows.Forms.Label()
        Me.lbllogo = New System.Windows.Forms.Label()
        Me.txtlogo = New System.Windows.Forms.TextBox()
        Me.lblpath = New System.Windows.Forms.Label()
        Me.txtpath = New System.Windows.Forms.TextBox()
        Me.lblname = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.grp3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btncreate = New System.Windows.Forms.Button()
        Me.lbltwc = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.imgicon = New System.Windows.Forms.ImageList(Me.components)
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.lblpinned = New System.Windows.Forms.Label()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.PFD = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TT = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picpinned = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.picsmall = New System.Windows.Forms.PictureBox()
        Me.picborder = New System.Windows.Forms.PictureBox()
        Me.picpreview = New System.Windows.Forms.PictureBox()
        Me.txtpicker = New System.Windows.Forms.PictureBox()
        Me.txt20 = New System.Windows.Forms.PictureBox()
        Me.txt19 = New System.Windows.Forms.PictureBox()
        Me.txt18 = New System.Windows.Forms.PictureBox()
        Me.txt17 = New System.Windows.Forms.PictureBox()
        Me.txt16 = New System.Windows.Forms.PictureBox()
        Me.txt15 = New System.Windows.Forms.PictureBox()
        Me.txt5 = New System.Windows.Forms.PictureBox()
        Me.txt14 = New System.Windows.Forms.PictureBox()
        Me.txt13 = New System.Windows.Forms.PictureBox()
        Me.txt12 = New System.Windows.Forms.PictureBox()
        Me.txt11 = New System.Windows.Forms.PictureBox()
        Me.txt10 = New System.Windows.Forms.PictureBox()
        Me.txt9 = New System.Windows.Forms.PictureBox()
        Me.txt8 = New System.Windows.Forms.PictureBox()
        Me.txt7 = New System.Windows.Forms.PictureBox()
        Me.txt6 = New System.Windows.Forms.PictureBox()
        Me.txt4 = New System.Windows.Forms.PictureBox()
        Me.txt3 = New System.Windows.Forms.PictureBox()
        Me.txt2 = New System.Windows.Forms.PictureBox()
        Me.txt1 = New System.Windows.Forms.PictureBox()
        Me.thumbpicker = New System.Windows.Forms.PictureBox()
        Me.thumb20 = New System.Windows.Forms.PictureBox()
        Me.thumb19 = New System.Windows.Forms.PictureBox()
        Me.thumb18 = New System.Windows.Forms.PictureBox()
        Me.thumb17 = New System.Windows.Forms.PictureBox()
        Me.thumb16 = New System.Windows.Forms.PictureBox()
        Me.thumb15 = New System.Windows.Forms.PictureBox()
        Me.thumb5 = New System.Windows.Forms.PictureBox()
        Me.thumb14 = New System.Windows.Forms.PictureBox()
        Me.thumb13 = New System.Windows.Forms.PictureBox()
        Me.thumb12 = New System.Windows.Forms.PictureBox()
        Me.thumb11 = New System.Windows.Forms.PictureBox()
        Me.thumb10 = New System.Windows.Forms.PictureBox()
        Me.thumb9 = New System.Windows.Forms.PictureBox()
        Me.thumb8 = New System.Windows.Forms.PictureBox()
        Me.thumb7 = New System.Windows.Forms.PictureBox()
        Me.thumb6 = New System.Windows.Forms.PictureBox()
        Me.thumb4 = New System.Windows.Forms.PictureBox()
        Me.thumb3 = New System.Windows.Forms.PictureBox()
        Me.thumb2 = New System.Windows.Forms.PictureBox()
        Me.thumb1 = New System.Windows.Forms.PictureBox()
        Me.pnlthumbs.SuspendLayout()
        Me.grp1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grp3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picpinned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picsmall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picborder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumbpicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thumb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlthumbs
        '
        Me.pnlthumbs.Controls.Add(Me.thumbpicker)
        Me.pnlthumbs.Controls.Add(Me.thumb20)
        Me.pnlthumbs.Controls.Add(Me.thumb19)
        Me.pnlthumbs.Controls.Add(Me.thumb18)
        Me.pnlthumbs.Controls.Add(Me.thumb17)
        Me.pnlthumbs.Controls.Add(Me.thumb16)
        Me.pnlthumbs.Controls.Add(Me.thumb15)
        Me.pnlthumbs.Controls.Add(Me.thumb5)
        Me.pnlthumbs.Controls.Add(Me.thumb14)
        Me.pnlthumbs.Controls.Add(Me.thumb13)
        Me.pnlthumbs.Controls.Add(Me.thumb12)
        Me.pnlthumbs.Controls.Add(Me.thumb11)
        Me.pnlthumbs.Controls.Add(Me.thumb10)
        Me.pnlthumbs.Controls.Add(Me.thumb9)
        Me.pnlthumbs.Controls.Add(Me.thumb8)
        Me.pnlthumbs.Controls.Add(Me.thumb7)
        Me.pnlthumbs.Controls.Add(Me.thumb6)
        Me.pnlthumbs.Controls.Add(Me.thumb4)
        Me.pnlthumbs.Controls.Add(Me.thumb3)
        Me.pnlthumbs.Controls.Add(Me.thumb2)
        Me.pnlthumbs.Controls.Add(Me.thumb1)
        Me.pnlthumbs.Location = New System.Drawing.Point(7, 354)
        Me.pnlthumbs.Name = "pnlthumbs"
        Me.pnlthumbs.Size = New System.Drawing.Size(470, 28)
        Me.pnlthumbs.TabIndex = 0
        Me.TT.SetToolTip(Me.pnlthumbs, "The Color used for the tile.")
        '
        'lbltitle
        '
        Me.lbltitle.BackColor = System.Drawing.Color.DodgerBlue
        Me.lbltitle.Font = New System.Drawing.Font("Segoe UI Semilight", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltitle.ForeColor = System.Drawing.Color.White
        Me.lbltitle.Location = New System.Drawing.Point(-1, 9)
        Me.lbltitle.Name = "lbltitle"
        Me.lbltitle.Size = New System.Drawing.Size(354, 35)
        Me.lbltitle.TabIndex = 50
        Me.lbltitle.Text = "Modern Tile Maker"
        Me.lbltitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grp1
        '
        Me.grp1.Controls.Add(Me.optweb)
        Me.grp1.Controls.Add(Me.optdirectory)
        Me.grp1.Controls.Add(Me.optfile)
        Me.grp1.Controls.Add(Me.CheckBox2)
        Me.grp1.Controls.Add(Me.Label2)
        Me.grp1.Controls.Add(Me.Label1)
        Me.grp1.Controls.Add(Me.Panel1)
        Me.grp1.Controls.Add(Me.chkadmin)
        Me.grp1.Controls.Add(Me.lbltilecolor)
        Me.grp1.Controls.Add(Me.pnlthumbs)
        Me.grp1.Controls.Add(Me.chkname)
        Me.grp1.Controls.Add(Me.btnlogo)
        Me.grp1.Controls.Add(Me.btnpath)
        Me.grp1.Controls.Add(Me.lblogo2)
        Me.grp1.Controls.Add(Me.lbllogo)
        Me.grp1.Controls.Add(Me.txtlogo)
        Me.grp1.Controls.Add(Me.lblpath)
        Me.grp1.Controls.Add(Me.txtpath)
        Me.grp1.Controls.Add(Me.lblname)
        Me.grp1.Controls.Add(Me.txtname)
        Me.grp1.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp1.Location = New System.Drawing.Point(13, 50)
        Me.grp1.Name = "grp1"
        Me.grp1.Size = New System.Drawing.Size(483, 422)
        Me.grp1.TabIndex = 51
        Me.grp1.TabStop = False
        Me.grp1.Text = "Tile Settings"
        '
        'optweb
        '
        Me.optweb.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optweb.Location = New System.Drawing.Point(152, 214)
        Me.optweb.Name = "optweb"
        Me.optweb.Size = New System.Drawing.Size(56, 21)
        Me.optweb.TabIndex = 21
        Me.optweb.Text = "Web"
        Me.TT.SetToolTip(Me.optweb, "Webpage tiles. Use the format http:\ or www. when entering the path.")
        Me.optweb.UseVisualStyleBackColor = True
        '
        'optdirectory
        '
        Me.optdirectory.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optdirectory.Location = New System.Drawing.Point(66, 214)
        Me.optdirectory.Name = "optdirectory"
        Me.optdirectory.Size = New System.Drawing.Size(80, 21)
        Me.optdirectory.TabIndex = 20
        Me.optdirectory.Text = "Directory"
        Me.TT.SetToolTip(Me.optdirectory, "Folder locations.")
        Me.optdirectory.UseVisualStyleBackColor = True
        '
        'optfile
        '
        Me.optfile.Checked = True
        Me.optfile.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optfile.Location = New System.Drawing.Point(15, 214)
        Me.optfile.Name = "optfile"
        Me.optfile.Size = New System.Drawing.Size(45, 22)
        Me.optfile.TabIndex = 19
        Me.optfile.TabStop = True
        Me.optfile.Text = "File"
        Me.TT.SetToolTip(Me.optfile, "Files such as executables, scripts, images, text files...........")
        Me.optfile.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(12, 388)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(175, 21)
        Me.CheckBox2.TabIndex = 18
        Me.CheckBox2.Text = "Use Color only (No Image)"
        Me.TT.SetToolTip(Me.CheckBox2, "Display a solid color on the tile instead of using an image.")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(102, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "20 Char Limit."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 17)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Display Text Color:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtpicker)
        Me.Panel1.Controls.Add(Me.txt20)
        Me.Panel1.Controls.Add(Me.txt19)
        Me.Panel1.Controls.Add(Me.txt18)
        Me.Panel1.Controls.Add(Me.txt17)
        Me.Panel1.Controls.Add(Me.txt16)
        Me.Panel1.Controls.Add(Me.txt15)
        Me.Panel1.Controls.Add(Me.txt5)
        Me.Panel1.Controls.Add(Me.txt14)
        Me.Panel1.Controls.Add(Me.txt13)
        Me.Panel1.Controls.Add(Me.txt12)
        Me.Panel1.Controls.Add(Me.txt11)
        Me.Panel1.Controls.Add(Me.txt10)
        Me.Panel1.Controls.Add(Me.txt9)
        Me.Panel1.Controls.Add(Me.txt8)
        Me.Panel1.Controls.Add(Me.txt7)
        Me.Panel1.Controls.Add(Me.txt6)
        Me.Panel1.Controls.Add(Me.txt4)
        Me.Panel1.Controls.Add(Me.txt3)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.txt1)
        Me.Panel1.Location = New System.Drawing.Point(7, 121)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(470, 28)
        Me.Panel1.TabIndex = 15
        Me.TT.SetToolTip(Me.Panel1, "The tile Forecolor for the Display Name.")
        '
        'chkadmin
        '
        Me.chkadmin.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkadmin.Location = New System.Drawing.Point(230, 216)
        Me.chkadmin.Name = "chkadmin"
        Me.chkadmin.Size = New System.Drawing.Size(213, 21)
        Me.chkadmin.TabIndex = 6
        Me.chkadmin.Text = "Application Runs as Administrator"
        Me.TT.SetToolTip(Me.chkadmin, "Will run the file as Administrator. Only use on applications.")
        Me.chkadmin.UseVisualStyleBackColor = True
        '
        'lbltilecolor
        '
        Me.lbltilecolor.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltilecolor.Location = New System.Drawing.Point(7, 334)
        Me.lbltilecolor.Name = "lbltilecolor"
        Me.lbltilecolor.Size = New System.Drawing.Size(65, 17)
        Me.lbltilecolor.TabIndex = 4
        Me.lbltilecolor.Text = "Tile Color:"
        '
        'chkname
        '
        Me.chkname.Checked = True
        Me.chkname.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkname.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkname.Location = New System.Drawing.Point(12, 77)
        Me.chkname.Name = "chkname"
        Me.chkname.Size = New System.Drawing.Size(181, 21)
        Me.chkname.TabIndex = 5
        Me.chkname.Text = "Show Display Name on Tile"
        Me.chkname.UseVisualStyleBackColor = True
        '
        'btnlogo
        '
        Me.btnlogo.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlogo.Location = New System.Drawing.Point(404, 268)
        Me.btnlogo.Name = "btnlogo"
        Me.btnlogo.Size = New System.Drawing.Size(69, 37)
        Me.btnlogo.TabIndex = 11
        Me.btnlogo.Text = "Browse"
        Me.btnlogo.UseVisualStyleBackColor = True
        '
        'btnpath
        '
        Me.btnpath.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpath.Location = New System.Drawing.Point(404, 178)
        Me.btnpath.Name = "btnpath"
        Me.btnpath.Size = New System.Drawing.Size(69, 37)
        Me.btnpath.TabIndex = 10
        Me.btnpath.Text = "Browse"
        Me.btnpath.UseVisualStyleBackColor = True
        '
        'lblogo2
        '
        Me.lblogo2.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblogo2.Location = New System.Drawing.Point(12, 303)
        Me.lblogo2.Name = "lblogo2"
        Me.lblogo2.Size = New System.Drawing.Size(315, 15)
        Me.lblogo2.TabIndex = 8
        Me.lblogo2.Text = "150 x 150 && 30 x30 images. Larger Images will be scaled to fit. "
        '
        'lbllogo
        '
        Me.lbllogo.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllogo.Location = New System.Drawing.Point(10, 254)
        Me.lbllogo.Name = "lbllogo"
        Me.lbllogo.Size = New System.Drawing.Size(70, 17)
        Me.lbllogo.TabIndex = 5
        Me.lbllogo.Text = "Tile Image:"
        '
        'txtlogo
        '
        Me.txtlogo.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlogo.Location = New System.Drawing.Point(10, 275)
        Me.txtlogo.Name = "txtlogo"
        Me.txtlogo.Size = New System.Drawing.Size(388, 25)
        Me.txtlogo.TabIndex = 4
        Me.TT.SetToolTip(Me.txtlogo, "Image path to use on the tile.")
        '
        'lblpath
        '
        Me.lblpath.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpath.Location = New System.Drawing.Point(9, 164)
        Me.lblpath.Name = "lblpath"
        Me.lblpath.Size = New System.Drawing.Size(287, 17)
        Me.lblpath.TabIndex = 3
        Me.lblpath.Text = "Application or File \ Directory \ Web Path:"
        '
        'txtpath
        '
        Me.txtpath.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpath.Location = New System.Drawing.Point(9, 185)
        Me.txtpath.Name = "txtpath"
        Me.txtpath.Size = New System.Drawing.Size(388, 25)
        Me.txtpath.TabIndex = 2
        Me.TT.SetToolTip(Me.txtpath, "Path to the file\directory or webpage.")
        '
        'lblname
        '
        Me.lblname.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.Location = New System.Drawing.Point(10, 25)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(89, 17)
        Me.lblname.TabIndex = 1
        Me.lblname.Text = "Display Name:"
        '
        'txtname
        '
        Me.txtname.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(10, 46)
        Me.txtname.MaxLength = 20
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(388, 25)
        Me.txtname.TabIndex = 0
        Me.TT.SetToolTip(Me.txtname, "Text that it displayed on the tile and the applications list.")
        '
        'grp3
        '
        Me.grp3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grp3.Controls.Add(Me.Label3)
        Me.grp3.Controls.Add(Me.picsmall)
        Me.grp3.Controls.Add(Me.picborder)
        Me.grp3.Controls.Add(Me.picpreview)
        Me.grp3.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp3.Location = New System.Drawing.Point(504, 50)
        Me.grp3.Name = "grp3"
        Me.grp3.Size = New System.Drawing.Size(181, 197)
        Me.grp3.TabIndex = 53
        Me.grp3.TabStop = False
        Me.grp3.Text = "Preview"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(15, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 36)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "abcdefghijklmnopqrst"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.TT.SetToolTip(Me.Label3, "Tile Preview")
        '
        'btncreate
        '
        Me.btncreate.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncreate.Location = New System.Drawing.Point(504, 430)
        Me.btncreate.Name = "btncreate"
        Me.btncreate.Size = New System.Drawing.Size(128, 42)
        Me.btncreate.TabIndex = 54
        Me.btncreate.Text = "Pin to Start"
        Me.TT.SetToolTip(Me.btncreate, "Create and Pin the tile to the Startscreen.")
        Me.btncreate.UseVisualStyleBackColor = True
        '
        'lbltwc
        '
        Me.lbltwc.BackColor = System.Drawing.Color.DodgerBlue
        Me.lbltwc.Font = New System.Drawing.Font("Segoe UI Semilight", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwc.ForeColor = System.Drawing.Color.White
        Me.lbltwc.Location = New System.Drawing.Point(412, 486)
        Me.lbltwc.Name = "lbltwc"
        Me.lbltwc.Size = New System.Drawing.Size(288, 35)
        Me.lbltwc.TabIndex = 59
        Me.lbltwc.Text = "Bluebird Utilities"
        Me.lbltwc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgicon
        '
        Me.imgicon.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgicon.ImageSize = New System.Drawing.Size(128, 128)
        Me.imgicon.TransparentColor = System.Drawing.Color.Transparent
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(504, 253)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(181, 171)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Created Tiles"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(8, 25)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(164, 136)
        Me.ListBox1.TabIndex = 0
        Me.TT.SetToolTip(Me.ListBox1, "Backup of tiles you have created.")
        '
        'lblpinned
        '
        Me.lblpinned.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpinned.Location = New System.Drawing.Point(526, 12)
        Me.lblpinned.Name = "lblpinned"
        Me.lblpinned.Size = New System.Drawing.Size(119, 25)
        Me.lblpinned.TabIndex = 62
        Me.lblpinned.Text = "Currently not Pinned"
        Me.lblpinned.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OFD
        '
        Me.OFD.InitialDirectory = "Desktop"
        '
        'PFD
        '
        Me.PFD.InitialDirectory = "Tile Images"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(857, 50)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 64
        '
        'TT
        '
        Me.TT.AutoPopDelay = 10000
        Me.TT.InitialDelay = 500
        Me.TT.ReshowDelay = 100
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.refresh
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(643, 430)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox1.TabIndex = 65
        Me.PictureBox1.TabStop = False
        Me.TT.SetToolTip(Me.PictureBox1, "Tiles not displaying correctly? Click refresh to refresh the tiles. This may req" &
        "uire a Computer Restart if changes aren't immediate!")
        '
        'picpinned
        '
        Me.picpinned.BackgroundImage = My.Resources.Resources.No
        Me.picpinned.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picpinned.Location = New System.Drawing.Point(651, 12)
        Me.picpinned.Name = "picpinned"
        Me.picpinned.Size = New System.Drawing.Size(25, 25)
        Me.picpinned.TabIndex = 63
        Me.picpinned.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.SELREFEN
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(379, 486)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox5.TabIndex = 60
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.donate
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(20, 486)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(47, 35)
        Me.PictureBox4.TabIndex = 58
        Me.PictureBox4.TabStop = False
        '
        'picsmall
        '
        Me.picsmall.BackColor = System.Drawing.Color.DimGray
        Me.picsmall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.picsmall.Location = New System.Drawing.Point(125, 28)
        Me.picsmall.Name = "picsmall"
        Me.picsmall.Size = New System.Drawing.Size(40, 40)
        Me.picsmall.TabIndex = 4
        Me.picsmall.TabStop = False
        Me.TT.SetToolTip(Me.picsmall, "Applications List Preview")
        '
        'picborder
        '
        Me.picborder.BackColor = System.Drawing.Color.White
        Me.picborder.Location = New System.Drawing.Point(123, 28)
        Me.picborder.Name = "picborder"
        Me.picborder.Size = New System.Drawing.Size(42, 42)
        Me.picborder.TabIndex = 3
        Me.picborder.TabStop = False
        Me.TT.SetToolTip(Me.picborder, "Tile Preview")
        '
        'picpreview
        '
        Me.picpreview.BackColor = System.Drawing.Color.DimGray
        Me.picpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.picpreview.Location = New System.Drawing.Point(15, 28)
        Me.picpreview.Name = "picpreview"
        Me.picpreview.Size = New System.Drawing.Size(150, 150)
        Me.picpreview.TabIndex = 1
        Me.picpreview.TabStop = False
        Me.TT.SetToolTip(Me.picpreview, "Tile Preview")
        '
        'txtpicker
        '
        Me.txtpicker.BackColor = System.Drawing.Color.DimGray
        Me.txtpicker.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txtpicker.Location = New System.Drawing.Point(443, 3)
        Me.txtpicker.Name = "txtpicker"
        Me.txtpicker.Size = New System.Drawing.Size(22, 22)
        Me.txtpicker.TabIndex = 97
        Me.txtpicker.TabStop = False
        '
        'txt20
        '
        Me.txt20.BackColor = System.Drawing.Color.DimGray
        Me.txt20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt20.Location = New System.Drawing.Point(421, 3)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(22, 22)
        Me.txt20.TabIndex = 96
        Me.txt20.TabStop = False
        '
        'txt19
        '
        Me.txt19.BackColor = System.Drawing.Color.DimGray
        Me.txt19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt19.Location = New System.Drawing.Point(399, 3)
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New System.Drawing.Size(22, 22)
        Me.txt19.TabIndex = 95
        Me.txt19.TabStop = False
        '
        'txt18
        '
        Me.txt18.BackColor = System.Drawing.Color.DimGray
        Me.txt18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt18.Location = New System.Drawing.Point(377, 3)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(22, 22)
        Me.txt18.TabIndex = 94
        Me.txt18.TabStop = False
        '
        'txt17
        '
        Me.txt17.BackColor = System.Drawing.Color.DimGray
        Me.txt17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt17.Location = New System.Drawing.Point(355, 3)
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(22, 22)
        Me.txt17.TabIndex = 93
        Me.txt17.TabStop = False
        '
        'txt16
        '
        Me.txt16.BackColor = System.Drawing.Color.DimGray
        Me.txt16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt16.Location = New System.Drawing.Point(333, 3)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(22, 22)
        Me.txt16.TabIndex = 92
        Me.txt16.TabStop = False
        '
        'txt15
        '
        Me.txt15.BackColor = System.Drawing.Color.DimGray
        Me.txt15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt15.Location = New System.Drawing.Point(311, 3)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(22, 22)
        Me.txt15.TabIndex = 91
        Me.txt15.TabStop = False
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.DimGray
        Me.txt5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt5.Location = New System.Drawing.Point(91, 3)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(22, 22)
        Me.txt5.TabIndex = 90
        Me.txt5.TabStop = False
        '
        'txt14
        '
        Me.txt14.BackColor = System.Drawing.Color.DimGray
        Me.txt14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt14.Location = New System.Drawing.Point(289, 3)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(22, 22)
        Me.txt14.TabIndex = 89
        Me.txt14.TabStop = False
        '
        'txt13
        '
        Me.txt13.BackColor = System.Drawing.Color.DimGray
        Me.txt13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt13.Location = New System.Drawing.Point(267, 3)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(22, 22)
        Me.txt13.TabIndex = 88
        Me.txt13.TabStop = False
        '
        'txt12
        '
        Me.txt12.BackColor = System.Drawing.Color.DimGray
        Me.txt12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt12.Location = New System.Drawing.Point(245, 3)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(22, 22)
        Me.txt12.TabIndex = 87
        Me.txt12.TabStop = False
        '
        'txt11
        '
        Me.txt11.BackColor = System.Drawing.Color.DimGray
        Me.txt11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt11.Location = New System.Drawing.Point(223, 3)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(22, 22)
        Me.txt11.TabIndex = 86
        Me.txt11.TabStop = False
        '
        'txt10
        '
        Me.txt10.BackColor = System.Drawing.Color.DimGray
        Me.txt10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt10.Location = New System.Drawing.Point(201, 3)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(22, 22)
        Me.txt10.TabIndex = 85
        Me.txt10.TabStop = False
        '
        'txt9
        '
        Me.txt9.BackColor = System.Drawing.Color.DimGray
        Me.txt9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt9.Location = New System.Drawing.Point(179, 3)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(22, 22)
        Me.txt9.TabIndex = 84
        Me.txt9.TabStop = False
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.Color.DimGray
        Me.txt8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt8.Location = New System.Drawing.Point(157, 3)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(22, 22)
        Me.txt8.TabIndex = 83
        Me.txt8.TabStop = False
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.DimGray
        Me.txt7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt7.Location = New System.Drawing.Point(135, 3)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(22, 22)
        Me.txt7.TabIndex = 82
        Me.txt7.TabStop = False
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.DimGray
        Me.txt6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt6.Location = New System.Drawing.Point(113, 3)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(22, 22)
        Me.txt6.TabIndex = 81
        Me.txt6.TabStop = False
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.DimGray
        Me.txt4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt4.Location = New System.Drawing.Point(69, 3)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(22, 22)
        Me.txt4.TabIndex = 80
        Me.txt4.TabStop = False
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.DimGray
        Me.txt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt3.Location = New System.Drawing.Point(47, 3)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(22, 22)
        Me.txt3.TabIndex = 79
        Me.txt3.TabStop = False
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.DimGray
        Me.txt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt2.Location = New System.Drawing.Point(25, 3)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(22, 22)
        Me.txt2.TabIndex = 78
        Me.txt2.TabStop = False
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.DimGray
        Me.txt1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txt1.Location = New System.Drawing.Point(3, 3)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(22, 22)
        Me.txt1.TabIndex = 77
        Me.txt1.TabStop = False
        '
        'thumbpicker
        '
        Me.thumbpicker.BackColor = System.Drawing.Color.DimGray
        Me.thumbpicker.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumbpicker.Location = New System.Drawing.Point(443, 3)
        Me.thumbpicker.Name = "thumbpicker"
        Me.thumbpicker.Size = New System.Drawing.Size(22, 22)
        Me.thumbpicker.TabIndex = 97
        Me.thumbpicker.TabStop = False
        '
        'thumb20
        '
        Me.thumb20.BackColor = System.Drawing.Color.DimGray
        Me.thumb20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb20.Location = New System.Drawing.Point(421, 3)
        Me.thumb20.Name = "thumb20"
        Me.thumb20.Size = New System.Drawing.Size(22, 22)
        Me.thumb20.TabIndex = 96
        Me.thumb20.TabStop = False
        '
        'thumb19
        '
        Me.thumb19.BackColor = System.Drawing.Color.DimGray
        Me.thumb19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb19.Location = New System.Drawing.Point(399, 3)
        Me.thumb19.Name = "thumb19"
        Me.thumb19.Size = New System.Drawing.Size(22, 22)
        Me.thumb19.TabIndex = 95
        Me.thumb19.TabStop = False
        '
        'thumb18
        '
        Me.thumb18.BackColor = System.Drawing.Color.DimGray
        Me.thumb18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb18.Location = New System.Drawing.Point(377, 3)
        Me.thumb18.Name = "thumb18"
        Me.thumb18.Size = New System.Drawing.Size(22, 22)
        Me.thumb18.TabIndex = 94
        Me.thumb18.TabStop = False
        '
        'thumb17
        '
        Me.thumb17.BackColor = System.Drawing.Color.DimGray
        Me.thumb17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb17.Location = New System.Drawing.Point(355, 3)
        Me.thumb17.Name = "thumb17"
        Me.thumb17.Size = New System.Drawing.Size(22, 22)
        Me.thumb17.TabIndex = 93
        Me.thumb17.TabStop = False
        '
        'thumb16
        '
        Me.thumb16.BackColor = System.Drawing.Color.DimGray
        Me.thumb16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb16.Location = New System.Drawing.Point(333, 3)
        Me.thumb16.Name = "thumb16"
        Me.thumb16.Size = New System.Drawing.Size(22, 22)
        Me.thumb16.TabIndex = 92
        Me.thumb16.TabStop = False
        '
        'thumb15
        '
        Me.thumb15.BackColor = System.Drawing.Color.DimGray
        Me.thumb15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb15.Location = New System.Drawing.Point(311, 3)
        Me.thumb15.Name = "thumb15"
        Me.thumb15.Size = New System.Drawing.Size(22, 22)
        Me.thumb15.TabIndex = 91
        Me.thumb15.TabStop = False
        '
        'thumb5
        '
        Me.thumb5.BackColor = System.Drawing.Color.DimGray
        Me.thumb5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb5.Location = New System.Drawing.Point(91, 3)
        Me.thumb5.Name = "thumb5"
        Me.thumb5.Size = New System.Drawing.Size(22, 22)
        Me.thumb5.TabIndex = 90
        Me.thumb5.TabStop = False
        '
        'thumb14
        '
        Me.thumb14.BackColor = System.Drawing.Color.DimGray
        Me.thumb14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb14.Location = New System.Drawing.Point(289, 3)
        Me.thumb14.Name = "thumb14"
        Me.thumb14.Size = New System.Drawing.Size(22, 22)
        Me.thumb14.TabIndex = 89
        Me.thumb14.TabStop = False
        '
        'thumb13
        '
        Me.thumb13.BackColor = System.Drawing.Color.DimGray
        Me.thumb13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb13.Location = New System.Drawing.Point(267, 3)
        Me.thumb13.Name = "thumb13"
        Me.thumb13.Size = New System.Drawing.Size(22, 22)
        Me.thumb13.TabIndex = 88
        Me.thumb13.TabStop = False
        '
        'thumb12
        '
        Me.thumb12.BackColor = System.Drawing.Color.DimGray
        Me.thumb12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb12.Location = New System.Drawing.Point(245, 3)
        Me.thumb12.Name = "thumb12"
        Me.thumb12.Size = New System.Drawing.Size(22, 22)
        Me.thumb12.TabIndex = 87
        Me.thumb12.TabStop = False
        '
        'thumb11
        '
        Me.thumb11.BackColor = System.Drawing.Color.DimGray
        Me.thumb11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb11.Location = New System.Drawing.Point(223, 3)
        Me.thumb11.Name = "thumb11"
        Me.thumb11.Size = New System.Drawing.Size(22, 22)
        Me.thumb11.TabIndex = 86
        Me.thumb11.TabStop = False
        '
        'thumb10
        '
        Me.thumb10.BackColor = System.Drawing.Color.DimGray
        Me.thumb10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb10.Location = New System.Drawing.Point(201, 3)
        Me.thumb10.Name = "thumb10"
        Me.thumb10.Size = New System.Drawing.Size(22, 22)
        Me.thumb10.TabIndex = 85
        Me.thumb10.TabStop = False
        '
        'thumb9
        '
        Me.thumb9.BackColor = System.Drawing.Color.DimGray
        Me.thumb9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb9.Location = New System.Drawing.Point(179, 3)
        Me.thumb9.Name = "thumb9"
        Me.thumb9.Size = New System.Drawing.Size(22, 22)
        Me.thumb9.TabIndex = 84
        Me.thumb9.TabStop = False
        '
        'thumb8
        '
        Me.thumb8.BackColor = System.Drawing.Color.DimGray
        Me.thumb8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb8.Location = New System.Drawing.Point(157, 3)
        Me.thumb8.Name = "thumb8"
        Me.thumb8.Size = New System.Drawing.Size(22, 22)
        Me.thumb8.TabIndex = 83
        Me.thumb8.TabStop = False
        '
        'thumb7
        '
        Me.thumb7.BackColor = System.Drawing.Color.DimGray
        Me.thumb7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb7.Location = New System.Drawing.Point(135, 3)
        Me.thumb7.Name = "thumb7"
        Me.thumb7.Size = New System.Drawing.Size(22, 22)
        Me.thumb7.TabIndex = 82
        Me.thumb7.TabStop = False
        '
        'thumb6
        '
        Me.thumb6.BackColor = System.Drawing.Color.DimGray
        Me.thumb6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb6.Location = New System.Drawing.Point(113, 3)
        Me.thumb6.Name = "thumb6"
        Me.thumb6.Size = New System.Drawing.Size(22, 22)
        Me.thumb6.TabIndex = 81
        Me.thumb6.TabStop = False
        '
        'thumb4
        '
        Me.thumb4.BackColor = System.Drawing.Color.DimGray
        Me.thumb4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb4.Location = New System.Drawing.Point(69, 3)
        Me.thumb4.Name = "thumb4"
        Me.thumb4.Size = New System.Drawing.Size(22, 22)
        Me.thumb4.TabIndex = 80
        Me.thumb4.TabStop = False
        '
        'thumb3
        '
        Me.thumb3.BackColor = System.Drawing.Color.DimGray
        Me.thumb3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb3.Location = New System.Drawing.Point(47, 3)
        Me.thumb3.Name = "thumb3"
        Me.thumb3.Size = New System.Drawing.Size(22, 22)
        Me.thumb3.TabIndex = 79
        Me.thumb3.TabStop = False
        '
        'thumb2
        '
        Me.thumb2.BackColor = System.Drawing.Color.DimGray
        Me.thumb2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb2.Location = New System.Drawing.Point(25, 3)
        Me.thumb2.Name = "thumb2"
        Me.thumb2.Size = New System.Drawing.Size(22, 22)
        Me.thumb2.TabIndex = 78
        Me.thumb2.TabStop = False
        '
        'thumb1
        '
        Me.thumb1.BackColor = System.Drawing.Color.DimGray
        Me.thumb1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.thumb1.Location = New System.Drawing.Point(3, 3)
        Me.thumb1.Name = "thumb1"
        Me.thumb1.Size = New System.Drawing.Size(22, 22)
        Me.thumb1.TabIndex = 77
        Me.thumb1.TabStop = False
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(695, 527)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.picpinned)
        Me.Controls.Add(Me.lblpinned)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.lbltwc)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.btncreate)
        Me.Controls.Add(Me.grp3)
        Me.Controls.Add(Me.grp1)
        Me.Controls.Add(Me.lbltitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlthumbs.ResumeLayout(False)
        Me.grp1.ResumeLayout(False)
        Me.grp1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.grp3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picpinned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picsmall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picborder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumbpicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thumb1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
