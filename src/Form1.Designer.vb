Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pB00 = New System.Windows.Forms.PictureBox()
        Me.pB01 = New System.Windows.Forms.PictureBox()
        Me.pB02 = New System.Windows.Forms.PictureBox()
        Me.pB03 = New System.Windows.Forms.PictureBox()
        Me.pB04 = New System.Windows.Forms.PictureBox()
        Me.pB05 = New System.Windows.Forms.PictureBox()
        Me.pB11 = New System.Windows.Forms.PictureBox()
        Me.pB10 = New System.Windows.Forms.PictureBox()
        Me.pB09 = New System.Windows.Forms.PictureBox()
        Me.pB08 = New System.Windows.Forms.PictureBox()
        Me.pB07 = New System.Windows.Forms.PictureBox()
        Me.pB06 = New System.Windows.Forms.PictureBox()
        Me.pB17 = New System.Windows.Forms.PictureBox()
        Me.pB16 = New System.Windows.Forms.PictureBox()
        Me.pB15 = New System.Windows.Forms.PictureBox()
        Me.pB14 = New System.Windows.Forms.PictureBox()
        Me.pB13 = New System.Windows.Forms.PictureBox()
        Me.pB12 = New System.Windows.Forms.PictureBox()
        Me.pB23 = New System.Windows.Forms.PictureBox()
        Me.pB22 = New System.Windows.Forms.PictureBox()
        Me.pB21 = New System.Windows.Forms.PictureBox()
        Me.pB20 = New System.Windows.Forms.PictureBox()
        Me.pB19 = New System.Windows.Forms.PictureBox()
        Me.pB18 = New System.Windows.Forms.PictureBox()
        Me.pB29 = New System.Windows.Forms.PictureBox()
        Me.pB28 = New System.Windows.Forms.PictureBox()
        Me.pB27 = New System.Windows.Forms.PictureBox()
        Me.pB26 = New System.Windows.Forms.PictureBox()
        Me.pB25 = New System.Windows.Forms.PictureBox()
        Me.pB24 = New System.Windows.Forms.PictureBox()
        Me.pB35 = New System.Windows.Forms.PictureBox()
        Me.pB34 = New System.Windows.Forms.PictureBox()
        Me.pB33 = New System.Windows.Forms.PictureBox()
        Me.pB32 = New System.Windows.Forms.PictureBox()
        Me.pB31 = New System.Windows.Forms.PictureBox()
        Me.pB30 = New System.Windows.Forms.PictureBox()
        Me.pB41 = New System.Windows.Forms.PictureBox()
        Me.pB40 = New System.Windows.Forms.PictureBox()
        Me.pB39 = New System.Windows.Forms.PictureBox()
        Me.pB38 = New System.Windows.Forms.PictureBox()
        Me.pB37 = New System.Windows.Forms.PictureBox()
        Me.pB36 = New System.Windows.Forms.PictureBox()
        Me.pB47 = New System.Windows.Forms.PictureBox()
        Me.pB46 = New System.Windows.Forms.PictureBox()
        Me.pB45 = New System.Windows.Forms.PictureBox()
        Me.pB44 = New System.Windows.Forms.PictureBox()
        Me.pB43 = New System.Windows.Forms.PictureBox()
        Me.pB42 = New System.Windows.Forms.PictureBox()
        Me.bC0 = New System.Windows.Forms.Button()
        Me.bC1 = New System.Windows.Forms.Button()
        Me.bC2 = New System.Windows.Forms.Button()
        Me.bC3 = New System.Windows.Forms.Button()
        Me.bC7 = New System.Windows.Forms.Button()
        Me.bC6 = New System.Windows.Forms.Button()
        Me.bC5 = New System.Windows.Forms.Button()
        Me.bC4 = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.bC10 = New System.Windows.Forms.Button()
        Me.bC9 = New System.Windows.Forms.Button()
        Me.bC8 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pNote0 = New System.Windows.Forms.PictureBox()
        Me.lTmo0 = New System.Windows.Forms.Label()
        Me.lType0 = New System.Windows.Forms.Label()
        Me.lTitle0 = New System.Windows.Forms.Label()
        Me.pIcon0 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pNote1 = New System.Windows.Forms.PictureBox()
        Me.lTmo1 = New System.Windows.Forms.Label()
        Me.lType1 = New System.Windows.Forms.Label()
        Me.lTitle1 = New System.Windows.Forms.Label()
        Me.pIcon1 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pNote2 = New System.Windows.Forms.PictureBox()
        Me.lTmo2 = New System.Windows.Forms.Label()
        Me.lType2 = New System.Windows.Forms.Label()
        Me.lTitle2 = New System.Windows.Forms.Label()
        Me.pIcon2 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pNote3 = New System.Windows.Forms.PictureBox()
        Me.lTmo3 = New System.Windows.Forms.Label()
        Me.lType3 = New System.Windows.Forms.Label()
        Me.lTitle3 = New System.Windows.Forms.Label()
        Me.pIcon3 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pNote4 = New System.Windows.Forms.PictureBox()
        Me.lTmo4 = New System.Windows.Forms.Label()
        Me.lType4 = New System.Windows.Forms.Label()
        Me.lTitle4 = New System.Windows.Forms.Label()
        Me.pIcon4 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pNote9 = New System.Windows.Forms.PictureBox()
        Me.lTmo9 = New System.Windows.Forms.Label()
        Me.lType9 = New System.Windows.Forms.Label()
        Me.lTitle9 = New System.Windows.Forms.Label()
        Me.pIcon9 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.pNote8 = New System.Windows.Forms.PictureBox()
        Me.lTmo8 = New System.Windows.Forms.Label()
        Me.lType8 = New System.Windows.Forms.Label()
        Me.lTitle8 = New System.Windows.Forms.Label()
        Me.pIcon8 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.pNote7 = New System.Windows.Forms.PictureBox()
        Me.lTmo7 = New System.Windows.Forms.Label()
        Me.lType7 = New System.Windows.Forms.Label()
        Me.lTitle7 = New System.Windows.Forms.Label()
        Me.pIcon7 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.pNote6 = New System.Windows.Forms.PictureBox()
        Me.lTmo6 = New System.Windows.Forms.Label()
        Me.lType6 = New System.Windows.Forms.Label()
        Me.lTitle6 = New System.Windows.Forms.Label()
        Me.pIcon6 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.pNote5 = New System.Windows.Forms.PictureBox()
        Me.lTmo5 = New System.Windows.Forms.Label()
        Me.lType5 = New System.Windows.Forms.Label()
        Me.lTitle5 = New System.Windows.Forms.Label()
        Me.pIcon5 = New System.Windows.Forms.PictureBox()
        Me.fBrowse = New System.Windows.Forms.FolderBrowserDialog()
        Me.bBrowse = New System.Windows.Forms.Button()
        Me.dSearch = New System.DirectoryServices.DirectorySearcher()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.LFolder = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.bPage0 = New System.Windows.Forms.Button()
        Me.bPage1 = New System.Windows.Forms.Button()
        Me.bPage2 = New System.Windows.Forms.Button()
        Me.bPage3 = New System.Windows.Forms.Button()
        Me.bPage5 = New System.Windows.Forms.Button()
        Me.bPage4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.rBut0 = New System.Windows.Forms.RadioButton()
        Me.rBut1 = New System.Windows.Forms.RadioButton()
        Me.rBut2 = New System.Windows.Forms.RadioButton()
        Me.rBut3 = New System.Windows.Forms.RadioButton()
        Me.rBut4 = New System.Windows.Forms.RadioButton()
        Me.rBut9 = New System.Windows.Forms.RadioButton()
        Me.rBut8 = New System.Windows.Forms.RadioButton()
        Me.rBut7 = New System.Windows.Forms.RadioButton()
        Me.rBut6 = New System.Windows.Forms.RadioButton()
        Me.rBut5 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.pBmain = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnPlus = New System.Windows.Forms.Button()
        Me.btnMin = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pB00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pB42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.pNote0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.pNote1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.pNote2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.pNote3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.pNote4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.pNote9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.pNote8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.pNote7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.pNote6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.pNote5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pIcon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pBmain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Y (0).jpg")
        Me.ImageList1.Images.SetKeyName(1, "Y (1).jpg")
        Me.ImageList1.Images.SetKeyName(2, "Y (2).jpg")
        Me.ImageList1.Images.SetKeyName(3, "Y (3).jpg")
        Me.ImageList1.Images.SetKeyName(4, "Y (4).jpg")
        Me.ImageList1.Images.SetKeyName(5, "Y (5).jpg")
        Me.ImageList1.Images.SetKeyName(6, "Y (6).jpg")
        Me.ImageList1.Images.SetKeyName(7, "Y (7).jpg")
        Me.ImageList1.Images.SetKeyName(8, "Y (8).jpg")
        Me.ImageList1.Images.SetKeyName(9, "Y (9).jpg")
        Me.ImageList1.Images.SetKeyName(10, "Y (10).jpg")
        Me.ImageList1.Images.SetKeyName(11, "Y (11).jpg")
        Me.ImageList1.Images.SetKeyName(12, "Y (12).jpg")
        Me.ImageList1.Images.SetKeyName(13, "Y (13).jpg")
        Me.ImageList1.Images.SetKeyName(14, "Y (14).jpg")
        Me.ImageList1.Images.SetKeyName(15, "Y (15).jpg")
        Me.ImageList1.Images.SetKeyName(16, "Y (16).jpg")
        Me.ImageList1.Images.SetKeyName(17, "Y (17).jpg")
        Me.ImageList1.Images.SetKeyName(18, "Y (18).jpg")
        Me.ImageList1.Images.SetKeyName(19, "Y (19).jpg")
        Me.ImageList1.Images.SetKeyName(20, "Y (20).jpg")
        Me.ImageList1.Images.SetKeyName(21, "Y (21).jpg")
        Me.ImageList1.Images.SetKeyName(22, "Y (22).jpg")
        Me.ImageList1.Images.SetKeyName(23, "Y (23).jpg")
        Me.ImageList1.Images.SetKeyName(24, "Y (24).jpg")
        Me.ImageList1.Images.SetKeyName(25, "Y (25).jpg")
        Me.ImageList1.Images.SetKeyName(26, "Y (26).jpg")
        Me.ImageList1.Images.SetKeyName(27, "Y (27).jpg")
        Me.ImageList1.Images.SetKeyName(28, "Y (28).jpg")
        Me.ImageList1.Images.SetKeyName(29, "Y (29).jpg")
        Me.ImageList1.Images.SetKeyName(30, "Y (30).jpg")
        Me.ImageList1.Images.SetKeyName(31, "Y (31).jpg")
        Me.ImageList1.Images.SetKeyName(32, "Y (32).jpg")
        Me.ImageList1.Images.SetKeyName(33, "Y (33).jpg")
        Me.ImageList1.Images.SetKeyName(34, "Y (34).jpg")
        Me.ImageList1.Images.SetKeyName(35, "Y (35).jpg")
        Me.ImageList1.Images.SetKeyName(36, "Y (36).jpg")
        Me.ImageList1.Images.SetKeyName(37, "Y (37).jpg")
        Me.ImageList1.Images.SetKeyName(38, "Y (38).jpg")
        Me.ImageList1.Images.SetKeyName(39, "Y (39).jpg")
        Me.ImageList1.Images.SetKeyName(40, "Y (40).jpg")
        Me.ImageList1.Images.SetKeyName(41, "Y (41).jpg")
        Me.ImageList1.Images.SetKeyName(42, "Y (42).jpg")
        Me.ImageList1.Images.SetKeyName(43, "Y (43).jpg")
        Me.ImageList1.Images.SetKeyName(44, "Y (44).jpg")
        Me.ImageList1.Images.SetKeyName(45, "Y (45).jpg")
        Me.ImageList1.Images.SetKeyName(46, "Y (46).jpg")
        Me.ImageList1.Images.SetKeyName(47, "Y (47).jpg")
        Me.ImageList1.Images.SetKeyName(48, "Y (48).jpg")
        Me.ImageList1.Images.SetKeyName(49, "Y (49).jpg")
        Me.ImageList1.Images.SetKeyName(50, "Y (50).jpg")
        Me.ImageList1.Images.SetKeyName(51, "Y (51).jpg")
        Me.ImageList1.Images.SetKeyName(52, "Y (52).jpg")
        Me.ImageList1.Images.SetKeyName(53, "Y (53).jpg")
        Me.ImageList1.Images.SetKeyName(54, "Y (54).jpg")
        Me.ImageList1.Images.SetKeyName(55, "Y (55).jpg")
        Me.ImageList1.Images.SetKeyName(56, "Y (56).jpg")
        Me.ImageList1.Images.SetKeyName(57, "Y (57).jpg")
        Me.ImageList1.Images.SetKeyName(58, "Y (58).jpg")
        Me.ImageList1.Images.SetKeyName(59, "Y (59).jpg")
        Me.ImageList1.Images.SetKeyName(60, "Y (60).jpg")
        Me.ImageList1.Images.SetKeyName(61, "Y (61).jpg")
        Me.ImageList1.Images.SetKeyName(62, "Y (62).jpg")
        Me.ImageList1.Images.SetKeyName(63, "Y (63).jpg")
        Me.ImageList1.Images.SetKeyName(64, "Y (64).jpg")
        Me.ImageList1.Images.SetKeyName(65, "Y (65).jpg")
        Me.ImageList1.Images.SetKeyName(66, "Y (66).jpg")
        Me.ImageList1.Images.SetKeyName(67, "Y (67).jpg")
        Me.ImageList1.Images.SetKeyName(68, "Y (68).jpg")
        Me.ImageList1.Images.SetKeyName(69, "Y (69).jpg")
        Me.ImageList1.Images.SetKeyName(70, "Y (70).jpg")
        Me.ImageList1.Images.SetKeyName(71, "Y (71).jpg")
        Me.ImageList1.Images.SetKeyName(72, "Y (72).jpg")
        Me.ImageList1.Images.SetKeyName(73, "Y (73).jpg")
        Me.ImageList1.Images.SetKeyName(74, "Y (74).jpg")
        Me.ImageList1.Images.SetKeyName(75, "Y (75).jpg")
        Me.ImageList1.Images.SetKeyName(76, "Y (76).jpg")
        Me.ImageList1.Images.SetKeyName(77, "Y (77).jpg")
        Me.ImageList1.Images.SetKeyName(78, "Y (78).jpg")
        Me.ImageList1.Images.SetKeyName(79, "Y (79).jpg")
        Me.ImageList1.Images.SetKeyName(80, "Y (80).jpg")
        Me.ImageList1.Images.SetKeyName(81, "Y (81).jpg")
        Me.ImageList1.Images.SetKeyName(82, "Y (82).jpg")
        Me.ImageList1.Images.SetKeyName(83, "Y (83).jpg")
        Me.ImageList1.Images.SetKeyName(84, "Y (84).jpg")
        Me.ImageList1.Images.SetKeyName(85, "Y (85).jpg")
        Me.ImageList1.Images.SetKeyName(86, "Y (86).jpg")
        Me.ImageList1.Images.SetKeyName(87, "Y (87).jpg")
        Me.ImageList1.Images.SetKeyName(88, "Y (88).jpg")
        Me.ImageList1.Images.SetKeyName(89, "Y (89).jpg")
        Me.ImageList1.Images.SetKeyName(90, "Y (90).jpg")
        Me.ImageList1.Images.SetKeyName(91, "Y (91).jpg")
        Me.ImageList1.Images.SetKeyName(92, "Y (92).jpg")
        Me.ImageList1.Images.SetKeyName(93, "Y (93).jpg")
        Me.ImageList1.Images.SetKeyName(94, "Y (94).jpg")
        Me.ImageList1.Images.SetKeyName(95, "Y (95).jpg")
        Me.ImageList1.Images.SetKeyName(96, "Y (96).jpg")
        Me.ImageList1.Images.SetKeyName(97, "Y (97).jpg")
        Me.ImageList1.Images.SetKeyName(98, "Y (98).jpg")
        Me.ImageList1.Images.SetKeyName(99, "Y (99).jpg")
        Me.ImageList1.Images.SetKeyName(100, "Y (100).jpg")
        Me.ImageList1.Images.SetKeyName(101, "Y (101).jpg")
        Me.ImageList1.Images.SetKeyName(102, "Y (102).jpg")
        Me.ImageList1.Images.SetKeyName(103, "Y (103).jpg")
        Me.ImageList1.Images.SetKeyName(104, "Y (104).jpg")
        Me.ImageList1.Images.SetKeyName(105, "Y (105).jpg")
        Me.ImageList1.Images.SetKeyName(106, "Y (106).jpg")
        Me.ImageList1.Images.SetKeyName(107, "Y (107).jpg")
        Me.ImageList1.Images.SetKeyName(108, "Y (108).jpg")
        Me.ImageList1.Images.SetKeyName(109, "Y (109).jpg")
        Me.ImageList1.Images.SetKeyName(110, "Y (110).jpg")
        Me.ImageList1.Images.SetKeyName(111, "Y (111).jpg")
        Me.ImageList1.Images.SetKeyName(112, "Y (112).jpg")
        Me.ImageList1.Images.SetKeyName(113, "Y (113).jpg")
        Me.ImageList1.Images.SetKeyName(114, "Y (114).jpg")
        Me.ImageList1.Images.SetKeyName(115, "Y (115).jpg")
        Me.ImageList1.Images.SetKeyName(116, "Y (116).jpg")
        Me.ImageList1.Images.SetKeyName(117, "Y (117).jpg")
        Me.ImageList1.Images.SetKeyName(118, "Y (118).jpg")
        Me.ImageList1.Images.SetKeyName(119, "Y (119).jpg")
        Me.ImageList1.Images.SetKeyName(120, "Y (120).jpg")
        Me.ImageList1.Images.SetKeyName(121, "Y (121).jpg")
        Me.ImageList1.Images.SetKeyName(122, "Y (122).jpg")
        Me.ImageList1.Images.SetKeyName(123, "Y (123).jpg")
        Me.ImageList1.Images.SetKeyName(124, "Y (124).jpg")
        Me.ImageList1.Images.SetKeyName(125, "Y (125).jpg")
        Me.ImageList1.Images.SetKeyName(126, "Y (126).jpg")
        Me.ImageList1.Images.SetKeyName(127, "Y (127).jpg")
        Me.ImageList1.Images.SetKeyName(128, "Y (128).jpg")
        Me.ImageList1.Images.SetKeyName(129, "Y (129).jpg")
        Me.ImageList1.Images.SetKeyName(130, "Y (130).jpg")
        Me.ImageList1.Images.SetKeyName(131, "Y (131).jpg")
        Me.ImageList1.Images.SetKeyName(132, "Y (132).jpg")
        Me.ImageList1.Images.SetKeyName(133, "Y (133).jpg")
        Me.ImageList1.Images.SetKeyName(134, "Y (134).jpg")
        Me.ImageList1.Images.SetKeyName(135, "Y (135).jpg")
        Me.ImageList1.Images.SetKeyName(136, "Y (136).jpg")
        Me.ImageList1.Images.SetKeyName(137, "Y (137).jpg")
        Me.ImageList1.Images.SetKeyName(138, "Y (138).jpg")
        Me.ImageList1.Images.SetKeyName(139, "Y (139).jpg")
        Me.ImageList1.Images.SetKeyName(140, "Y (140).jpg")
        Me.ImageList1.Images.SetKeyName(141, "Y (141).jpg")
        Me.ImageList1.Images.SetKeyName(142, "Y (142).jpg")
        Me.ImageList1.Images.SetKeyName(143, "Y (143).jpg")
        Me.ImageList1.Images.SetKeyName(144, "Y (144).jpg")
        Me.ImageList1.Images.SetKeyName(145, "Y (145).jpg")
        Me.ImageList1.Images.SetKeyName(146, "Y (146).jpg")
        Me.ImageList1.Images.SetKeyName(147, "Y (147).jpg")
        Me.ImageList1.Images.SetKeyName(148, "Y (148).jpg")
        Me.ImageList1.Images.SetKeyName(149, "Y (149).jpg")
        Me.ImageList1.Images.SetKeyName(150, "Y (150).jpg")
        Me.ImageList1.Images.SetKeyName(151, "Y (151).jpg")
        Me.ImageList1.Images.SetKeyName(152, "Y (152).jpg")
        Me.ImageList1.Images.SetKeyName(153, "Y (153).jpg")
        Me.ImageList1.Images.SetKeyName(154, "Y (154).jpg")
        Me.ImageList1.Images.SetKeyName(155, "Y (155).jpg")
        Me.ImageList1.Images.SetKeyName(156, "Y (156).jpg")
        Me.ImageList1.Images.SetKeyName(157, "Y (157).jpg")
        Me.ImageList1.Images.SetKeyName(158, "Y (158).jpg")
        Me.ImageList1.Images.SetKeyName(159, "Y (159).jpg")
        Me.ImageList1.Images.SetKeyName(160, "Y (160).jpg")
        Me.ImageList1.Images.SetKeyName(161, "Y (161).jpg")
        Me.ImageList1.Images.SetKeyName(162, "Y (162).jpg")
        Me.ImageList1.Images.SetKeyName(163, "Y (163).jpg")
        Me.ImageList1.Images.SetKeyName(164, "Y (164).jpg")
        Me.ImageList1.Images.SetKeyName(165, "Y (165).jpg")
        Me.ImageList1.Images.SetKeyName(166, "Y (166).jpg")
        Me.ImageList1.Images.SetKeyName(167, "Y (167).jpg")
        Me.ImageList1.Images.SetKeyName(168, "Y (168).jpg")
        Me.ImageList1.Images.SetKeyName(169, "Y (169).jpg")
        Me.ImageList1.Images.SetKeyName(170, "Y (170).jpg")
        Me.ImageList1.Images.SetKeyName(171, "Y (171).jpg")
        Me.ImageList1.Images.SetKeyName(172, "Y (172).jpg")
        Me.ImageList1.Images.SetKeyName(173, "Y (173).jpg")
        Me.ImageList1.Images.SetKeyName(174, "Y (174).jpg")
        Me.ImageList1.Images.SetKeyName(175, "Y (175).jpg")
        Me.ImageList1.Images.SetKeyName(176, "Y (176).jpg")
        Me.ImageList1.Images.SetKeyName(177, "Y (177).jpg")
        Me.ImageList1.Images.SetKeyName(178, "Y (178).jpg")
        Me.ImageList1.Images.SetKeyName(179, "Y (179).jpg")
        Me.ImageList1.Images.SetKeyName(180, "Y (180).jpg")
        Me.ImageList1.Images.SetKeyName(181, "Y (181).jpg")
        Me.ImageList1.Images.SetKeyName(182, "Y (182).jpg")
        Me.ImageList1.Images.SetKeyName(183, "Y (183).jpg")
        Me.ImageList1.Images.SetKeyName(184, "Y (184).jpg")
        Me.ImageList1.Images.SetKeyName(185, "Y (185).jpg")
        Me.ImageList1.Images.SetKeyName(186, "Y (186).jpg")
        Me.ImageList1.Images.SetKeyName(187, "Y (187).jpg")
        Me.ImageList1.Images.SetKeyName(188, "Y (188).jpg")
        Me.ImageList1.Images.SetKeyName(189, "Y (189).jpg")
        Me.ImageList1.Images.SetKeyName(190, "Y (190).jpg")
        Me.ImageList1.Images.SetKeyName(191, "Y (191).jpg")
        Me.ImageList1.Images.SetKeyName(192, "Y (192).jpg")
        Me.ImageList1.Images.SetKeyName(193, "Y (193).jpg")
        Me.ImageList1.Images.SetKeyName(194, "Y (194).jpg")
        Me.ImageList1.Images.SetKeyName(195, "Y (195).jpg")
        Me.ImageList1.Images.SetKeyName(196, "Y (196).jpg")
        Me.ImageList1.Images.SetKeyName(197, "Y (197).jpg")
        Me.ImageList1.Images.SetKeyName(198, "Y (198).jpg")
        Me.ImageList1.Images.SetKeyName(199, "Y (199).jpg")
        Me.ImageList1.Images.SetKeyName(200, "Y (200).jpg")
        Me.ImageList1.Images.SetKeyName(201, "Y (201).jpg")
        Me.ImageList1.Images.SetKeyName(202, "Y (202).jpg")
        Me.ImageList1.Images.SetKeyName(203, "Y (203).jpg")
        Me.ImageList1.Images.SetKeyName(204, "Y (204).jpg")
        Me.ImageList1.Images.SetKeyName(205, "Y (205).jpg")
        Me.ImageList1.Images.SetKeyName(206, "Y (206).jpg")
        Me.ImageList1.Images.SetKeyName(207, "Y (207).jpg")
        Me.ImageList1.Images.SetKeyName(208, "Y (208).jpg")
        Me.ImageList1.Images.SetKeyName(209, "Y (209).jpg")
        Me.ImageList1.Images.SetKeyName(210, "Y (210).jpg")
        Me.ImageList1.Images.SetKeyName(211, "Y (211).jpg")
        Me.ImageList1.Images.SetKeyName(212, "Y (212).jpg")
        Me.ImageList1.Images.SetKeyName(213, "Y (213).jpg")
        Me.ImageList1.Images.SetKeyName(214, "Y (214).jpg")
        Me.ImageList1.Images.SetKeyName(215, "Y (215).jpg")
        Me.ImageList1.Images.SetKeyName(216, "Y (216).jpg")
        Me.ImageList1.Images.SetKeyName(217, "Y (217).jpg")
        Me.ImageList1.Images.SetKeyName(218, "Y (218).jpg")
        Me.ImageList1.Images.SetKeyName(219, "Y (219).jpg")
        Me.ImageList1.Images.SetKeyName(220, "Y (220).jpg")
        Me.ImageList1.Images.SetKeyName(221, "Y (221).jpg")
        Me.ImageList1.Images.SetKeyName(222, "Y (222).jpg")
        Me.ImageList1.Images.SetKeyName(223, "Y (223).jpg")
        Me.ImageList1.Images.SetKeyName(224, "Y (224).jpg")
        Me.ImageList1.Images.SetKeyName(225, "Y (225).jpg")
        Me.ImageList1.Images.SetKeyName(226, "Y (226).jpg")
        Me.ImageList1.Images.SetKeyName(227, "Y (227).jpg")
        Me.ImageList1.Images.SetKeyName(228, "Y (228).jpg")
        Me.ImageList1.Images.SetKeyName(229, "Y (229).jpg")
        Me.ImageList1.Images.SetKeyName(230, "Y (230).jpg")
        Me.ImageList1.Images.SetKeyName(231, "Y (231).jpg")
        Me.ImageList1.Images.SetKeyName(232, "Y (232).jpg")
        Me.ImageList1.Images.SetKeyName(233, "Y (233).jpg")
        Me.ImageList1.Images.SetKeyName(234, "Y (234).jpg")
        Me.ImageList1.Images.SetKeyName(235, "Y (235).jpg")
        Me.ImageList1.Images.SetKeyName(236, "Y (236).jpg")
        Me.ImageList1.Images.SetKeyName(237, "Y (237).jpg")
        Me.ImageList1.Images.SetKeyName(238, "Y (238).jpg")
        Me.ImageList1.Images.SetKeyName(239, "Y (239).jpg")
        Me.ImageList1.Images.SetKeyName(240, "Y (240).jpg")
        Me.ImageList1.Images.SetKeyName(241, "Y (241).jpg")
        Me.ImageList1.Images.SetKeyName(242, "Y (242).jpg")
        Me.ImageList1.Images.SetKeyName(243, "Y (243).jpg")
        Me.ImageList1.Images.SetKeyName(244, "Y (244).jpg")
        Me.ImageList1.Images.SetKeyName(245, "Y (245).jpg")
        Me.ImageList1.Images.SetKeyName(246, "Y (246).jpg")
        Me.ImageList1.Images.SetKeyName(247, "Y (247).jpg")
        Me.ImageList1.Images.SetKeyName(248, "Y (248).jpg")
        Me.ImageList1.Images.SetKeyName(249, "Y (249).jpg")
        Me.ImageList1.Images.SetKeyName(250, "Y (250).jpg")
        Me.ImageList1.Images.SetKeyName(251, "Y (251).jpg")
        Me.ImageList1.Images.SetKeyName(252, "Y (252).jpg")
        Me.ImageList1.Images.SetKeyName(253, "Y (253).jpg")
        Me.ImageList1.Images.SetKeyName(254, "Y (254).jpg")
        Me.ImageList1.Images.SetKeyName(255, "Y (255).jpg")
        Me.ImageList1.Images.SetKeyName(256, "Y (256).jpg")
        Me.ImageList1.Images.SetKeyName(257, "Y (257).jpg")
        Me.ImageList1.Images.SetKeyName(258, "Y (258).jpg")
        Me.ImageList1.Images.SetKeyName(259, "Y (259).jpg")
        Me.ImageList1.Images.SetKeyName(260, "Y (260).jpg")
        Me.ImageList1.Images.SetKeyName(261, "Y (261).jpg")
        Me.ImageList1.Images.SetKeyName(262, "Y (262).jpg")
        Me.ImageList1.Images.SetKeyName(263, "Y (263).jpg")
        Me.ImageList1.Images.SetKeyName(264, "Y (264).jpg")
        Me.ImageList1.Images.SetKeyName(265, "Y (265).jpg")
        Me.ImageList1.Images.SetKeyName(266, "Y (266).jpg")
        Me.ImageList1.Images.SetKeyName(267, "Y (267).jpg")
        Me.ImageList1.Images.SetKeyName(268, "Y (268).jpg")
        Me.ImageList1.Images.SetKeyName(269, "Y (269).jpg")
        Me.ImageList1.Images.SetKeyName(270, "Y (270).jpg")
        Me.ImageList1.Images.SetKeyName(271, "Y (271).jpg")
        Me.ImageList1.Images.SetKeyName(272, "Y (272).jpg")
        Me.ImageList1.Images.SetKeyName(273, "Y (273).jpg")
        Me.ImageList1.Images.SetKeyName(274, "Y (274).jpg")
        Me.ImageList1.Images.SetKeyName(275, "Y (275).jpg")
        Me.ImageList1.Images.SetKeyName(276, "Y (276).jpg")
        Me.ImageList1.Images.SetKeyName(277, "Y (277).jpg")
        Me.ImageList1.Images.SetKeyName(278, "Y (278).jpg")
        Me.ImageList1.Images.SetKeyName(279, "Y (279).jpg")
        Me.ImageList1.Images.SetKeyName(280, "Y (280).jpg")
        Me.ImageList1.Images.SetKeyName(281, "Y (281).jpg")
        Me.ImageList1.Images.SetKeyName(282, "Y (282).jpg")
        Me.ImageList1.Images.SetKeyName(283, "Y (283).jpg")
        Me.ImageList1.Images.SetKeyName(284, "Y (284).jpg")
        Me.ImageList1.Images.SetKeyName(285, "Y (285).jpg")
        Me.ImageList1.Images.SetKeyName(286, "Y (286).jpg")
        Me.ImageList1.Images.SetKeyName(287, "Y (287).jpg")
        Me.ImageList1.Images.SetKeyName(288, "Y (288).jpg")
        Me.ImageList1.Images.SetKeyName(289, "Y (289).jpg")
        Me.ImageList1.Images.SetKeyName(290, "Y (290).jpg")
        Me.ImageList1.Images.SetKeyName(291, "Y (291).jpg")
        Me.ImageList1.Images.SetKeyName(292, "Y (292).jpg")
        Me.ImageList1.Images.SetKeyName(293, "Y (293).jpg")
        Me.ImageList1.Images.SetKeyName(294, "Y (294).jpg")
        Me.ImageList1.Images.SetKeyName(295, "Y (295).jpg")
        Me.ImageList1.Images.SetKeyName(296, "Y (296).jpg")
        Me.ImageList1.Images.SetKeyName(297, "Y (297).jpg")
        Me.ImageList1.Images.SetKeyName(298, "Y (298).jpg")
        Me.ImageList1.Images.SetKeyName(299, "Y (299).jpg")
        Me.ImageList1.Images.SetKeyName(300, "Y (300).jpg")
        Me.ImageList1.Images.SetKeyName(301, "Y (301).jpg")
        Me.ImageList1.Images.SetKeyName(302, "Y (302).jpg")
        Me.ImageList1.Images.SetKeyName(303, "Y (303).jpg")
        Me.ImageList1.Images.SetKeyName(304, "Y (304).jpg")
        Me.ImageList1.Images.SetKeyName(305, "Y (305).jpg")
        Me.ImageList1.Images.SetKeyName(306, "Y (306).jpg")
        Me.ImageList1.Images.SetKeyName(307, "Y (307).jpg")
        Me.ImageList1.Images.SetKeyName(308, "Y (308).jpg")
        Me.ImageList1.Images.SetKeyName(309, "Y (309).jpg")
        Me.ImageList1.Images.SetKeyName(310, "Y (310).jpg")
        Me.ImageList1.Images.SetKeyName(311, "Y (311).jpg")
        Me.ImageList1.Images.SetKeyName(312, "Y (312).jpg")
        Me.ImageList1.Images.SetKeyName(313, "Y (313).jpg")
        Me.ImageList1.Images.SetKeyName(314, "Y (314).jpg")
        Me.ImageList1.Images.SetKeyName(315, "Y (315).jpg")
        Me.ImageList1.Images.SetKeyName(316, "Y (316).jpg")
        Me.ImageList1.Images.SetKeyName(317, "Y (317).jpg")
        Me.ImageList1.Images.SetKeyName(318, "Y (318).jpg")
        Me.ImageList1.Images.SetKeyName(319, "Y (319).jpg")
        Me.ImageList1.Images.SetKeyName(320, "Y (320).jpg")
        Me.ImageList1.Images.SetKeyName(321, "Y (321).jpg")
        Me.ImageList1.Images.SetKeyName(322, "Y (322).jpg")
        Me.ImageList1.Images.SetKeyName(323, "Y (323).jpg")
        Me.ImageList1.Images.SetKeyName(324, "Y (324).jpg")
        Me.ImageList1.Images.SetKeyName(325, "Y (325).jpg")
        Me.ImageList1.Images.SetKeyName(326, "Y (326).jpg")
        Me.ImageList1.Images.SetKeyName(327, "Y (327).jpg")
        Me.ImageList1.Images.SetKeyName(328, "Y (328).jpg")
        Me.ImageList1.Images.SetKeyName(329, "Y (329).jpg")
        Me.ImageList1.Images.SetKeyName(330, "Y (330).jpg")
        Me.ImageList1.Images.SetKeyName(331, "Y (331).jpg")
        Me.ImageList1.Images.SetKeyName(332, "Y (332).jpg")
        Me.ImageList1.Images.SetKeyName(333, "Y (333).jpg")
        Me.ImageList1.Images.SetKeyName(334, "Y (334).jpg")
        Me.ImageList1.Images.SetKeyName(335, "Y (335).jpg")
        Me.ImageList1.Images.SetKeyName(336, "Y (336).jpg")
        Me.ImageList1.Images.SetKeyName(337, "Y (337).jpg")
        Me.ImageList1.Images.SetKeyName(338, "Y (338).jpg")
        Me.ImageList1.Images.SetKeyName(339, "Y (339).jpg")
        Me.ImageList1.Images.SetKeyName(340, "Y (340).jpg")
        Me.ImageList1.Images.SetKeyName(341, "Y (341).jpg")
        Me.ImageList1.Images.SetKeyName(342, "Y (342).jpg")
        Me.ImageList1.Images.SetKeyName(343, "Y (343).jpg")
        Me.ImageList1.Images.SetKeyName(344, "Y (344).jpg")
        Me.ImageList1.Images.SetKeyName(345, "Y (345).jpg")
        Me.ImageList1.Images.SetKeyName(346, "Y (346).jpg")
        Me.ImageList1.Images.SetKeyName(347, "Y (347).jpg")
        Me.ImageList1.Images.SetKeyName(348, "Y (348).jpg")
        Me.ImageList1.Images.SetKeyName(349, "Y (349).jpg")
        Me.ImageList1.Images.SetKeyName(350, "Y (350).jpg")
        Me.ImageList1.Images.SetKeyName(351, "Y (351).jpg")
        Me.ImageList1.Images.SetKeyName(352, "Y (352).jpg")
        Me.ImageList1.Images.SetKeyName(353, "Y (353).jpg")
        Me.ImageList1.Images.SetKeyName(354, "Y (354).jpg")
        Me.ImageList1.Images.SetKeyName(355, "Y (355).jpg")
        Me.ImageList1.Images.SetKeyName(356, "Y (356).jpg")
        Me.ImageList1.Images.SetKeyName(357, "Y (357).jpg")
        Me.ImageList1.Images.SetKeyName(358, "Y (358).jpg")
        Me.ImageList1.Images.SetKeyName(359, "Y (359).jpg")
        Me.ImageList1.Images.SetKeyName(360, "Y (360).jpg")
        Me.ImageList1.Images.SetKeyName(361, "Y (361).jpg")
        Me.ImageList1.Images.SetKeyName(362, "Y (362).jpg")
        Me.ImageList1.Images.SetKeyName(363, "Y (363).jpg")
        Me.ImageList1.Images.SetKeyName(364, "Y (364).jpg")
        Me.ImageList1.Images.SetKeyName(365, "Y (365).jpg")
        Me.ImageList1.Images.SetKeyName(366, "Y (366).jpg")
        Me.ImageList1.Images.SetKeyName(367, "Y (367).jpg")
        Me.ImageList1.Images.SetKeyName(368, "Y (368).jpg")
        Me.ImageList1.Images.SetKeyName(369, "Y (369).jpg")
        Me.ImageList1.Images.SetKeyName(370, "Y (370).jpg")
        Me.ImageList1.Images.SetKeyName(371, "Y (371).jpg")
        Me.ImageList1.Images.SetKeyName(372, "Y (372).jpg")
        Me.ImageList1.Images.SetKeyName(373, "Y (373).jpg")
        Me.ImageList1.Images.SetKeyName(374, "Y (374).jpg")
        Me.ImageList1.Images.SetKeyName(375, "Y (375).jpg")
        Me.ImageList1.Images.SetKeyName(376, "Y (376).jpg")
        Me.ImageList1.Images.SetKeyName(377, "Y (377).jpg")
        Me.ImageList1.Images.SetKeyName(378, "Y (378).jpg")
        Me.ImageList1.Images.SetKeyName(379, "Y (379).jpg")
        Me.ImageList1.Images.SetKeyName(380, "Y (380).jpg")
        Me.ImageList1.Images.SetKeyName(381, "Y (381).jpg")
        Me.ImageList1.Images.SetKeyName(382, "Y (382).jpg")
        Me.ImageList1.Images.SetKeyName(383, "Y (383).jpg")
        Me.ImageList1.Images.SetKeyName(384, "Y (384).jpg")
        Me.ImageList1.Images.SetKeyName(385, "Y (385).jpg")
        Me.ImageList1.Images.SetKeyName(386, "Y (386).jpg")
        Me.ImageList1.Images.SetKeyName(387, "Y (387).jpg")
        Me.ImageList1.Images.SetKeyName(388, "Y (388).jpg")
        Me.ImageList1.Images.SetKeyName(389, "Y (389).jpg")
        Me.ImageList1.Images.SetKeyName(390, "Y (390).jpg")
        Me.ImageList1.Images.SetKeyName(391, "Y (391).jpg")
        Me.ImageList1.Images.SetKeyName(392, "Y (392).jpg")
        Me.ImageList1.Images.SetKeyName(393, "Y (393).jpg")
        Me.ImageList1.Images.SetKeyName(394, "Y (394).jpg")
        Me.ImageList1.Images.SetKeyName(395, "Y (395).jpg")
        '
        'pB00
        '
        Me.pB00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB00.Location = New System.Drawing.Point(12, 93)
        Me.pB00.Name = "pB00"
        Me.pB00.Size = New System.Drawing.Size(52, 49)
        Me.pB00.TabIndex = 1
        Me.pB00.TabStop = False
        '
        'pB01
        '
        Me.pB01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB01.Location = New System.Drawing.Point(70, 93)
        Me.pB01.Name = "pB01"
        Me.pB01.Size = New System.Drawing.Size(52, 49)
        Me.pB01.TabIndex = 2
        Me.pB01.TabStop = False
        '
        'pB02
        '
        Me.pB02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB02.Location = New System.Drawing.Point(128, 93)
        Me.pB02.Name = "pB02"
        Me.pB02.Size = New System.Drawing.Size(52, 49)
        Me.pB02.TabIndex = 3
        Me.pB02.TabStop = False
        '
        'pB03
        '
        Me.pB03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB03.Location = New System.Drawing.Point(186, 93)
        Me.pB03.Name = "pB03"
        Me.pB03.Size = New System.Drawing.Size(52, 49)
        Me.pB03.TabIndex = 4
        Me.pB03.TabStop = False
        '
        'pB04
        '
        Me.pB04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB04.Location = New System.Drawing.Point(244, 93)
        Me.pB04.Name = "pB04"
        Me.pB04.Size = New System.Drawing.Size(52, 49)
        Me.pB04.TabIndex = 5
        Me.pB04.TabStop = False
        '
        'pB05
        '
        Me.pB05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB05.Location = New System.Drawing.Point(302, 93)
        Me.pB05.Name = "pB05"
        Me.pB05.Size = New System.Drawing.Size(52, 49)
        Me.pB05.TabIndex = 6
        Me.pB05.TabStop = False
        '
        'pB11
        '
        Me.pB11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB11.Location = New System.Drawing.Point(302, 148)
        Me.pB11.Name = "pB11"
        Me.pB11.Size = New System.Drawing.Size(52, 49)
        Me.pB11.TabIndex = 12
        Me.pB11.TabStop = False
        '
        'pB10
        '
        Me.pB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB10.Location = New System.Drawing.Point(244, 148)
        Me.pB10.Name = "pB10"
        Me.pB10.Size = New System.Drawing.Size(52, 49)
        Me.pB10.TabIndex = 11
        Me.pB10.TabStop = False
        '
        'pB09
        '
        Me.pB09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB09.Location = New System.Drawing.Point(186, 148)
        Me.pB09.Name = "pB09"
        Me.pB09.Size = New System.Drawing.Size(52, 49)
        Me.pB09.TabIndex = 10
        Me.pB09.TabStop = False
        '
        'pB08
        '
        Me.pB08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB08.Location = New System.Drawing.Point(128, 148)
        Me.pB08.Name = "pB08"
        Me.pB08.Size = New System.Drawing.Size(52, 49)
        Me.pB08.TabIndex = 9
        Me.pB08.TabStop = False
        '
        'pB07
        '
        Me.pB07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB07.Location = New System.Drawing.Point(70, 148)
        Me.pB07.Name = "pB07"
        Me.pB07.Size = New System.Drawing.Size(52, 49)
        Me.pB07.TabIndex = 8
        Me.pB07.TabStop = False
        '
        'pB06
        '
        Me.pB06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB06.Location = New System.Drawing.Point(12, 148)
        Me.pB06.Name = "pB06"
        Me.pB06.Size = New System.Drawing.Size(52, 49)
        Me.pB06.TabIndex = 7
        Me.pB06.TabStop = False
        '
        'pB17
        '
        Me.pB17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB17.Location = New System.Drawing.Point(302, 203)
        Me.pB17.Name = "pB17"
        Me.pB17.Size = New System.Drawing.Size(52, 49)
        Me.pB17.TabIndex = 18
        Me.pB17.TabStop = False
        '
        'pB16
        '
        Me.pB16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB16.Location = New System.Drawing.Point(244, 203)
        Me.pB16.Name = "pB16"
        Me.pB16.Size = New System.Drawing.Size(52, 49)
        Me.pB16.TabIndex = 17
        Me.pB16.TabStop = False
        '
        'pB15
        '
        Me.pB15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB15.Location = New System.Drawing.Point(186, 203)
        Me.pB15.Name = "pB15"
        Me.pB15.Size = New System.Drawing.Size(52, 49)
        Me.pB15.TabIndex = 16
        Me.pB15.TabStop = False
        '
        'pB14
        '
        Me.pB14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB14.Location = New System.Drawing.Point(128, 203)
        Me.pB14.Name = "pB14"
        Me.pB14.Size = New System.Drawing.Size(52, 49)
        Me.pB14.TabIndex = 15
        Me.pB14.TabStop = False
        '
        'pB13
        '
        Me.pB13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB13.Location = New System.Drawing.Point(70, 203)
        Me.pB13.Name = "pB13"
        Me.pB13.Size = New System.Drawing.Size(52, 49)
        Me.pB13.TabIndex = 14
        Me.pB13.TabStop = False
        '
        'pB12
        '
        Me.pB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB12.Location = New System.Drawing.Point(12, 203)
        Me.pB12.Name = "pB12"
        Me.pB12.Size = New System.Drawing.Size(52, 49)
        Me.pB12.TabIndex = 13
        Me.pB12.TabStop = False
        '
        'pB23
        '
        Me.pB23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB23.Location = New System.Drawing.Point(302, 258)
        Me.pB23.Name = "pB23"
        Me.pB23.Size = New System.Drawing.Size(52, 49)
        Me.pB23.TabIndex = 24
        Me.pB23.TabStop = False
        '
        'pB22
        '
        Me.pB22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB22.Location = New System.Drawing.Point(244, 258)
        Me.pB22.Name = "pB22"
        Me.pB22.Size = New System.Drawing.Size(52, 49)
        Me.pB22.TabIndex = 23
        Me.pB22.TabStop = False
        '
        'pB21
        '
        Me.pB21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB21.Location = New System.Drawing.Point(186, 258)
        Me.pB21.Name = "pB21"
        Me.pB21.Size = New System.Drawing.Size(52, 49)
        Me.pB21.TabIndex = 22
        Me.pB21.TabStop = False
        '
        'pB20
        '
        Me.pB20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB20.Location = New System.Drawing.Point(128, 258)
        Me.pB20.Name = "pB20"
        Me.pB20.Size = New System.Drawing.Size(52, 49)
        Me.pB20.TabIndex = 21
        Me.pB20.TabStop = False
        '
        'pB19
        '
        Me.pB19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB19.Location = New System.Drawing.Point(70, 258)
        Me.pB19.Name = "pB19"
        Me.pB19.Size = New System.Drawing.Size(52, 49)
        Me.pB19.TabIndex = 20
        Me.pB19.TabStop = False
        '
        'pB18
        '
        Me.pB18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB18.Location = New System.Drawing.Point(12, 258)
        Me.pB18.Name = "pB18"
        Me.pB18.Size = New System.Drawing.Size(52, 49)
        Me.pB18.TabIndex = 19
        Me.pB18.TabStop = False
        '
        'pB29
        '
        Me.pB29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB29.Location = New System.Drawing.Point(302, 313)
        Me.pB29.Name = "pB29"
        Me.pB29.Size = New System.Drawing.Size(52, 49)
        Me.pB29.TabIndex = 30
        Me.pB29.TabStop = False
        '
        'pB28
        '
        Me.pB28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB28.Location = New System.Drawing.Point(244, 313)
        Me.pB28.Name = "pB28"
        Me.pB28.Size = New System.Drawing.Size(52, 49)
        Me.pB28.TabIndex = 29
        Me.pB28.TabStop = False
        '
        'pB27
        '
        Me.pB27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB27.Location = New System.Drawing.Point(186, 313)
        Me.pB27.Name = "pB27"
        Me.pB27.Size = New System.Drawing.Size(52, 49)
        Me.pB27.TabIndex = 28
        Me.pB27.TabStop = False
        '
        'pB26
        '
        Me.pB26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB26.Location = New System.Drawing.Point(128, 313)
        Me.pB26.Name = "pB26"
        Me.pB26.Size = New System.Drawing.Size(52, 49)
        Me.pB26.TabIndex = 27
        Me.pB26.TabStop = False
        '
        'pB25
        '
        Me.pB25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB25.Location = New System.Drawing.Point(70, 313)
        Me.pB25.Name = "pB25"
        Me.pB25.Size = New System.Drawing.Size(52, 49)
        Me.pB25.TabIndex = 26
        Me.pB25.TabStop = False
        '
        'pB24
        '
        Me.pB24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB24.Location = New System.Drawing.Point(12, 313)
        Me.pB24.Name = "pB24"
        Me.pB24.Size = New System.Drawing.Size(52, 49)
        Me.pB24.TabIndex = 25
        Me.pB24.TabStop = False
        '
        'pB35
        '
        Me.pB35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB35.Location = New System.Drawing.Point(302, 368)
        Me.pB35.Name = "pB35"
        Me.pB35.Size = New System.Drawing.Size(52, 49)
        Me.pB35.TabIndex = 36
        Me.pB35.TabStop = False
        '
        'pB34
        '
        Me.pB34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB34.Location = New System.Drawing.Point(244, 368)
        Me.pB34.Name = "pB34"
        Me.pB34.Size = New System.Drawing.Size(52, 49)
        Me.pB34.TabIndex = 35
        Me.pB34.TabStop = False
        '
        'pB33
        '
        Me.pB33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB33.Location = New System.Drawing.Point(186, 368)
        Me.pB33.Name = "pB33"
        Me.pB33.Size = New System.Drawing.Size(52, 49)
        Me.pB33.TabIndex = 34
        Me.pB33.TabStop = False
        '
        'pB32
        '
        Me.pB32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB32.Location = New System.Drawing.Point(128, 368)
        Me.pB32.Name = "pB32"
        Me.pB32.Size = New System.Drawing.Size(52, 49)
        Me.pB32.TabIndex = 33
        Me.pB32.TabStop = False
        '
        'pB31
        '
        Me.pB31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB31.Location = New System.Drawing.Point(70, 368)
        Me.pB31.Name = "pB31"
        Me.pB31.Size = New System.Drawing.Size(52, 49)
        Me.pB31.TabIndex = 32
        Me.pB31.TabStop = False
        '
        'pB30
        '
        Me.pB30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB30.Location = New System.Drawing.Point(12, 368)
        Me.pB30.Name = "pB30"
        Me.pB30.Size = New System.Drawing.Size(52, 49)
        Me.pB30.TabIndex = 31
        Me.pB30.TabStop = False
        '
        'pB41
        '
        Me.pB41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB41.Location = New System.Drawing.Point(302, 423)
        Me.pB41.Name = "pB41"
        Me.pB41.Size = New System.Drawing.Size(52, 49)
        Me.pB41.TabIndex = 42
        Me.pB41.TabStop = False
        '
        'pB40
        '
        Me.pB40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB40.Location = New System.Drawing.Point(244, 423)
        Me.pB40.Name = "pB40"
        Me.pB40.Size = New System.Drawing.Size(52, 49)
        Me.pB40.TabIndex = 41
        Me.pB40.TabStop = False
        '
        'pB39
        '
        Me.pB39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB39.Location = New System.Drawing.Point(186, 423)
        Me.pB39.Name = "pB39"
        Me.pB39.Size = New System.Drawing.Size(52, 49)
        Me.pB39.TabIndex = 40
        Me.pB39.TabStop = False
        '
        'pB38
        '
        Me.pB38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB38.Location = New System.Drawing.Point(128, 423)
        Me.pB38.Name = "pB38"
        Me.pB38.Size = New System.Drawing.Size(52, 49)
        Me.pB38.TabIndex = 39
        Me.pB38.TabStop = False
        '
        'pB37
        '
        Me.pB37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB37.Location = New System.Drawing.Point(70, 423)
        Me.pB37.Name = "pB37"
        Me.pB37.Size = New System.Drawing.Size(52, 49)
        Me.pB37.TabIndex = 38
        Me.pB37.TabStop = False
        '
        'pB36
        '
        Me.pB36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB36.Location = New System.Drawing.Point(12, 423)
        Me.pB36.Name = "pB36"
        Me.pB36.Size = New System.Drawing.Size(52, 49)
        Me.pB36.TabIndex = 37
        Me.pB36.TabStop = False
        '
        'pB47
        '
        Me.pB47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB47.Location = New System.Drawing.Point(302, 478)
        Me.pB47.Name = "pB47"
        Me.pB47.Size = New System.Drawing.Size(52, 49)
        Me.pB47.TabIndex = 48
        Me.pB47.TabStop = False
        '
        'pB46
        '
        Me.pB46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB46.Location = New System.Drawing.Point(244, 478)
        Me.pB46.Name = "pB46"
        Me.pB46.Size = New System.Drawing.Size(52, 49)
        Me.pB46.TabIndex = 47
        Me.pB46.TabStop = False
        '
        'pB45
        '
        Me.pB45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB45.Location = New System.Drawing.Point(186, 478)
        Me.pB45.Name = "pB45"
        Me.pB45.Size = New System.Drawing.Size(52, 49)
        Me.pB45.TabIndex = 46
        Me.pB45.TabStop = False
        '
        'pB44
        '
        Me.pB44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB44.Location = New System.Drawing.Point(128, 478)
        Me.pB44.Name = "pB44"
        Me.pB44.Size = New System.Drawing.Size(52, 49)
        Me.pB44.TabIndex = 45
        Me.pB44.TabStop = False
        '
        'pB43
        '
        Me.pB43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB43.Location = New System.Drawing.Point(70, 478)
        Me.pB43.Name = "pB43"
        Me.pB43.Size = New System.Drawing.Size(52, 49)
        Me.pB43.TabIndex = 44
        Me.pB43.TabStop = False
        '
        'pB42
        '
        Me.pB42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB42.Location = New System.Drawing.Point(12, 478)
        Me.pB42.Name = "pB42"
        Me.pB42.Size = New System.Drawing.Size(52, 49)
        Me.pB42.TabIndex = 43
        Me.pB42.TabStop = False
        '
        'bC0
        '
        Me.bC0.Location = New System.Drawing.Point(12, 6)
        Me.bC0.Name = "bC0"
        Me.bC0.Size = New System.Drawing.Size(82, 23)
        Me.bC0.TabIndex = 49
        Me.bC0.Text = "Keys"
        Me.bC0.UseVisualStyleBackColor = True
        '
        'bC1
        '
        Me.bC1.Location = New System.Drawing.Point(98, 6)
        Me.bC1.Name = "bC1"
        Me.bC1.Size = New System.Drawing.Size(82, 23)
        Me.bC1.TabIndex = 50
        Me.bC1.Text = "Brass && Flute"
        Me.bC1.UseVisualStyleBackColor = True
        '
        'bC2
        '
        Me.bC2.Location = New System.Drawing.Point(186, 6)
        Me.bC2.Name = "bC2"
        Me.bC2.Size = New System.Drawing.Size(82, 23)
        Me.bC2.TabIndex = 51
        Me.bC2.Text = "Strings"
        Me.bC2.UseVisualStyleBackColor = True
        '
        'bC3
        '
        Me.bC3.Location = New System.Drawing.Point(274, 6)
        Me.bC3.Name = "bC3"
        Me.bC3.Size = New System.Drawing.Size(82, 23)
        Me.bC3.TabIndex = 52
        Me.bC3.Text = "Percussion"
        Me.bC3.UseVisualStyleBackColor = True
        '
        'bC7
        '
        Me.bC7.Location = New System.Drawing.Point(274, 35)
        Me.bC7.Name = "bC7"
        Me.bC7.Size = New System.Drawing.Size(82, 23)
        Me.bC7.TabIndex = 56
        Me.bC7.Text = "System2"
        Me.bC7.UseVisualStyleBackColor = True
        '
        'bC6
        '
        Me.bC6.Location = New System.Drawing.Point(186, 35)
        Me.bC6.Name = "bC6"
        Me.bC6.Size = New System.Drawing.Size(82, 23)
        Me.bC6.TabIndex = 55
        Me.bC6.Text = "System1"
        Me.bC6.UseVisualStyleBackColor = True
        '
        'bC5
        '
        Me.bC5.Location = New System.Drawing.Point(98, 35)
        Me.bC5.Name = "bC5"
        Me.bC5.Size = New System.Drawing.Size(82, 23)
        Me.bC5.TabIndex = 54
        Me.bC5.Text = "People2"
        Me.bC5.UseVisualStyleBackColor = True
        '
        'bC4
        '
        Me.bC4.Location = New System.Drawing.Point(12, 35)
        Me.bC4.Name = "bC4"
        Me.bC4.Size = New System.Drawing.Size(82, 23)
        Me.bC4.TabIndex = 53
        Me.bC4.Text = "People1"
        Me.bC4.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnSet.Enabled = False
        Me.btnSet.Location = New System.Drawing.Point(274, 64)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(82, 23)
        Me.btnSet.TabIndex = 60
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'bC10
        '
        Me.bC10.Location = New System.Drawing.Point(186, 64)
        Me.bC10.Name = "bC10"
        Me.bC10.Size = New System.Drawing.Size(82, 23)
        Me.bC10.TabIndex = 59
        Me.bC10.Text = "Nature"
        Me.bC10.UseVisualStyleBackColor = True
        '
        'bC9
        '
        Me.bC9.Location = New System.Drawing.Point(98, 64)
        Me.bC9.Name = "bC9"
        Me.bC9.Size = New System.Drawing.Size(82, 23)
        Me.bC9.TabIndex = 58
        Me.bC9.Text = "Hardware"
        Me.bC9.UseVisualStyleBackColor = True
        '
        'bC8
        '
        Me.bC8.Location = New System.Drawing.Point(12, 64)
        Me.bC8.Name = "bC8"
        Me.bC8.Size = New System.Drawing.Size(82, 23)
        Me.bC8.TabIndex = 57
        Me.bC8.Text = "Flags && Colors"
        Me.bC8.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.pNote0)
        Me.Panel1.Controls.Add(Me.lTmo0)
        Me.Panel1.Controls.Add(Me.lType0)
        Me.Panel1.Controls.Add(Me.lTitle0)
        Me.Panel1.Controls.Add(Me.pIcon0)
        Me.Panel1.Location = New System.Drawing.Point(824, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 61)
        Me.Panel1.TabIndex = 66
        '
        'pNote0
        '
        Me.pNote0.Image = CType(resources.GetObject("pNote0.Image"), System.Drawing.Image)
        Me.pNote0.Location = New System.Drawing.Point(289, 6)
        Me.pNote0.Name = "pNote0"
        Me.pNote0.Size = New System.Drawing.Size(24, 13)
        Me.pNote0.TabIndex = 70
        Me.pNote0.TabStop = False
        Me.pNote0.Visible = False
        '
        'lTmo0
        '
        Me.lTmo0.BackColor = System.Drawing.Color.White
        Me.lTmo0.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo0.Location = New System.Drawing.Point(289, 3)
        Me.lTmo0.Name = "lTmo0"
        Me.lTmo0.Size = New System.Drawing.Size(63, 18)
        Me.lTmo0.TabIndex = 69
        Me.lTmo0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType0
        '
        Me.lType0.AutoSize = True
        Me.lType0.BackColor = System.Drawing.Color.White
        Me.lType0.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType0.Location = New System.Drawing.Point(64, 3)
        Me.lType0.Name = "lType0"
        Me.lType0.Size = New System.Drawing.Size(0, 18)
        Me.lType0.TabIndex = 68
        '
        'lTitle0
        '
        Me.lTitle0.AutoSize = True
        Me.lTitle0.BackColor = System.Drawing.Color.White
        Me.lTitle0.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle0.Location = New System.Drawing.Point(61, 19)
        Me.lTitle0.Name = "lTitle0"
        Me.lTitle0.Size = New System.Drawing.Size(0, 33)
        Me.lTitle0.TabIndex = 67
        '
        'pIcon0
        '
        Me.pIcon0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon0.Location = New System.Drawing.Point(3, 3)
        Me.pIcon0.Name = "pIcon0"
        Me.pIcon0.Size = New System.Drawing.Size(52, 49)
        Me.pIcon0.TabIndex = 66
        Me.pIcon0.TabStop = False
        Me.pIcon0.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.pNote1)
        Me.Panel2.Controls.Add(Me.lTmo1)
        Me.Panel2.Controls.Add(Me.lType1)
        Me.Panel2.Controls.Add(Me.lTitle1)
        Me.Panel2.Controls.Add(Me.pIcon1)
        Me.Panel2.Location = New System.Drawing.Point(824, 107)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(355, 61)
        Me.Panel2.TabIndex = 67
        '
        'pNote1
        '
        Me.pNote1.Image = CType(resources.GetObject("pNote1.Image"), System.Drawing.Image)
        Me.pNote1.Location = New System.Drawing.Point(289, 6)
        Me.pNote1.Name = "pNote1"
        Me.pNote1.Size = New System.Drawing.Size(24, 13)
        Me.pNote1.TabIndex = 70
        Me.pNote1.TabStop = False
        Me.pNote1.Visible = False
        '
        'lTmo1
        '
        Me.lTmo1.BackColor = System.Drawing.Color.White
        Me.lTmo1.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo1.Location = New System.Drawing.Point(292, 3)
        Me.lTmo1.Name = "lTmo1"
        Me.lTmo1.Size = New System.Drawing.Size(60, 18)
        Me.lTmo1.TabIndex = 69
        Me.lTmo1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType1
        '
        Me.lType1.AutoSize = True
        Me.lType1.BackColor = System.Drawing.Color.White
        Me.lType1.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType1.Location = New System.Drawing.Point(64, 3)
        Me.lType1.Name = "lType1"
        Me.lType1.Size = New System.Drawing.Size(0, 18)
        Me.lType1.TabIndex = 68
        '
        'lTitle1
        '
        Me.lTitle1.AutoSize = True
        Me.lTitle1.BackColor = System.Drawing.Color.White
        Me.lTitle1.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle1.Location = New System.Drawing.Point(61, 19)
        Me.lTitle1.Name = "lTitle1"
        Me.lTitle1.Size = New System.Drawing.Size(0, 33)
        Me.lTitle1.TabIndex = 67
        '
        'pIcon1
        '
        Me.pIcon1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon1.Location = New System.Drawing.Point(3, 3)
        Me.pIcon1.Name = "pIcon1"
        Me.pIcon1.Size = New System.Drawing.Size(52, 49)
        Me.pIcon1.TabIndex = 66
        Me.pIcon1.TabStop = False
        Me.pIcon1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.pNote2)
        Me.Panel3.Controls.Add(Me.lTmo2)
        Me.Panel3.Controls.Add(Me.lType2)
        Me.Panel3.Controls.Add(Me.lTitle2)
        Me.Panel3.Controls.Add(Me.pIcon2)
        Me.Panel3.Location = New System.Drawing.Point(824, 174)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(355, 61)
        Me.Panel3.TabIndex = 68
        '
        'pNote2
        '
        Me.pNote2.Image = CType(resources.GetObject("pNote2.Image"), System.Drawing.Image)
        Me.pNote2.Location = New System.Drawing.Point(289, 6)
        Me.pNote2.Name = "pNote2"
        Me.pNote2.Size = New System.Drawing.Size(24, 13)
        Me.pNote2.TabIndex = 70
        Me.pNote2.TabStop = False
        Me.pNote2.Visible = False
        '
        'lTmo2
        '
        Me.lTmo2.BackColor = System.Drawing.Color.White
        Me.lTmo2.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo2.Location = New System.Drawing.Point(289, 3)
        Me.lTmo2.Name = "lTmo2"
        Me.lTmo2.Size = New System.Drawing.Size(63, 18)
        Me.lTmo2.TabIndex = 69
        Me.lTmo2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType2
        '
        Me.lType2.AutoSize = True
        Me.lType2.BackColor = System.Drawing.Color.White
        Me.lType2.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType2.Location = New System.Drawing.Point(64, 3)
        Me.lType2.Name = "lType2"
        Me.lType2.Size = New System.Drawing.Size(0, 18)
        Me.lType2.TabIndex = 68
        '
        'lTitle2
        '
        Me.lTitle2.AutoSize = True
        Me.lTitle2.BackColor = System.Drawing.Color.White
        Me.lTitle2.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle2.Location = New System.Drawing.Point(61, 19)
        Me.lTitle2.Name = "lTitle2"
        Me.lTitle2.Size = New System.Drawing.Size(0, 33)
        Me.lTitle2.TabIndex = 67
        '
        'pIcon2
        '
        Me.pIcon2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon2.InitialImage = Nothing
        Me.pIcon2.Location = New System.Drawing.Point(3, 3)
        Me.pIcon2.Name = "pIcon2"
        Me.pIcon2.Size = New System.Drawing.Size(52, 49)
        Me.pIcon2.TabIndex = 66
        Me.pIcon2.TabStop = False
        Me.pIcon2.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.pNote3)
        Me.Panel4.Controls.Add(Me.lTmo3)
        Me.Panel4.Controls.Add(Me.lType3)
        Me.Panel4.Controls.Add(Me.lTitle3)
        Me.Panel4.Controls.Add(Me.pIcon3)
        Me.Panel4.Location = New System.Drawing.Point(824, 241)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(355, 61)
        Me.Panel4.TabIndex = 69
        '
        'pNote3
        '
        Me.pNote3.Image = CType(resources.GetObject("pNote3.Image"), System.Drawing.Image)
        Me.pNote3.Location = New System.Drawing.Point(289, 6)
        Me.pNote3.Name = "pNote3"
        Me.pNote3.Size = New System.Drawing.Size(24, 13)
        Me.pNote3.TabIndex = 70
        Me.pNote3.TabStop = False
        Me.pNote3.Visible = False
        '
        'lTmo3
        '
        Me.lTmo3.BackColor = System.Drawing.Color.White
        Me.lTmo3.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo3.Location = New System.Drawing.Point(286, 3)
        Me.lTmo3.Name = "lTmo3"
        Me.lTmo3.Size = New System.Drawing.Size(66, 18)
        Me.lTmo3.TabIndex = 69
        Me.lTmo3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType3
        '
        Me.lType3.AutoSize = True
        Me.lType3.BackColor = System.Drawing.Color.White
        Me.lType3.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType3.Location = New System.Drawing.Point(64, 3)
        Me.lType3.Name = "lType3"
        Me.lType3.Size = New System.Drawing.Size(0, 18)
        Me.lType3.TabIndex = 68
        '
        'lTitle3
        '
        Me.lTitle3.AutoSize = True
        Me.lTitle3.BackColor = System.Drawing.Color.White
        Me.lTitle3.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle3.Location = New System.Drawing.Point(61, 19)
        Me.lTitle3.Name = "lTitle3"
        Me.lTitle3.Size = New System.Drawing.Size(0, 33)
        Me.lTitle3.TabIndex = 67
        '
        'pIcon3
        '
        Me.pIcon3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon3.InitialImage = Nothing
        Me.pIcon3.Location = New System.Drawing.Point(3, 3)
        Me.pIcon3.Name = "pIcon3"
        Me.pIcon3.Size = New System.Drawing.Size(52, 49)
        Me.pIcon3.TabIndex = 66
        Me.pIcon3.TabStop = False
        Me.pIcon3.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.pNote4)
        Me.Panel5.Controls.Add(Me.lTmo4)
        Me.Panel5.Controls.Add(Me.lType4)
        Me.Panel5.Controls.Add(Me.lTitle4)
        Me.Panel5.Controls.Add(Me.pIcon4)
        Me.Panel5.Location = New System.Drawing.Point(824, 308)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(355, 61)
        Me.Panel5.TabIndex = 70
        '
        'pNote4
        '
        Me.pNote4.Image = CType(resources.GetObject("pNote4.Image"), System.Drawing.Image)
        Me.pNote4.Location = New System.Drawing.Point(289, 6)
        Me.pNote4.Name = "pNote4"
        Me.pNote4.Size = New System.Drawing.Size(24, 13)
        Me.pNote4.TabIndex = 70
        Me.pNote4.TabStop = False
        Me.pNote4.Visible = False
        '
        'lTmo4
        '
        Me.lTmo4.BackColor = System.Drawing.Color.White
        Me.lTmo4.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo4.Location = New System.Drawing.Point(283, 3)
        Me.lTmo4.Name = "lTmo4"
        Me.lTmo4.Size = New System.Drawing.Size(69, 18)
        Me.lTmo4.TabIndex = 69
        Me.lTmo4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType4
        '
        Me.lType4.AutoSize = True
        Me.lType4.BackColor = System.Drawing.Color.White
        Me.lType4.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType4.Location = New System.Drawing.Point(64, 3)
        Me.lType4.Name = "lType4"
        Me.lType4.Size = New System.Drawing.Size(0, 18)
        Me.lType4.TabIndex = 68
        '
        'lTitle4
        '
        Me.lTitle4.AutoSize = True
        Me.lTitle4.BackColor = System.Drawing.Color.White
        Me.lTitle4.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle4.Location = New System.Drawing.Point(61, 19)
        Me.lTitle4.Name = "lTitle4"
        Me.lTitle4.Size = New System.Drawing.Size(0, 33)
        Me.lTitle4.TabIndex = 67
        '
        'pIcon4
        '
        Me.pIcon4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon4.InitialImage = Nothing
        Me.pIcon4.Location = New System.Drawing.Point(3, 3)
        Me.pIcon4.Name = "pIcon4"
        Me.pIcon4.Size = New System.Drawing.Size(52, 49)
        Me.pIcon4.TabIndex = 66
        Me.pIcon4.TabStop = False
        Me.pIcon4.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.pNote9)
        Me.Panel6.Controls.Add(Me.lTmo9)
        Me.Panel6.Controls.Add(Me.lType9)
        Me.Panel6.Controls.Add(Me.lTitle9)
        Me.Panel6.Controls.Add(Me.pIcon9)
        Me.Panel6.Location = New System.Drawing.Point(1185, 308)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(355, 61)
        Me.Panel6.TabIndex = 75
        '
        'pNote9
        '
        Me.pNote9.Image = CType(resources.GetObject("pNote9.Image"), System.Drawing.Image)
        Me.pNote9.Location = New System.Drawing.Point(289, 6)
        Me.pNote9.Name = "pNote9"
        Me.pNote9.Size = New System.Drawing.Size(24, 13)
        Me.pNote9.TabIndex = 70
        Me.pNote9.TabStop = False
        Me.pNote9.Visible = False
        '
        'lTmo9
        '
        Me.lTmo9.BackColor = System.Drawing.Color.White
        Me.lTmo9.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo9.Location = New System.Drawing.Point(280, 3)
        Me.lTmo9.Name = "lTmo9"
        Me.lTmo9.Size = New System.Drawing.Size(72, 18)
        Me.lTmo9.TabIndex = 69
        Me.lTmo9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType9
        '
        Me.lType9.AutoSize = True
        Me.lType9.BackColor = System.Drawing.Color.White
        Me.lType9.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType9.Location = New System.Drawing.Point(64, 3)
        Me.lType9.Name = "lType9"
        Me.lType9.Size = New System.Drawing.Size(0, 18)
        Me.lType9.TabIndex = 68
        '
        'lTitle9
        '
        Me.lTitle9.AutoSize = True
        Me.lTitle9.BackColor = System.Drawing.Color.White
        Me.lTitle9.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle9.Location = New System.Drawing.Point(61, 19)
        Me.lTitle9.Name = "lTitle9"
        Me.lTitle9.Size = New System.Drawing.Size(0, 33)
        Me.lTitle9.TabIndex = 67
        '
        'pIcon9
        '
        Me.pIcon9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon9.InitialImage = Nothing
        Me.pIcon9.Location = New System.Drawing.Point(3, 3)
        Me.pIcon9.Name = "pIcon9"
        Me.pIcon9.Size = New System.Drawing.Size(52, 49)
        Me.pIcon9.TabIndex = 66
        Me.pIcon9.TabStop = False
        Me.pIcon9.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.pNote8)
        Me.Panel7.Controls.Add(Me.lTmo8)
        Me.Panel7.Controls.Add(Me.lType8)
        Me.Panel7.Controls.Add(Me.lTitle8)
        Me.Panel7.Controls.Add(Me.pIcon8)
        Me.Panel7.Location = New System.Drawing.Point(1185, 241)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(355, 61)
        Me.Panel7.TabIndex = 74
        '
        'pNote8
        '
        Me.pNote8.Image = CType(resources.GetObject("pNote8.Image"), System.Drawing.Image)
        Me.pNote8.Location = New System.Drawing.Point(289, 6)
        Me.pNote8.Name = "pNote8"
        Me.pNote8.Size = New System.Drawing.Size(24, 13)
        Me.pNote8.TabIndex = 70
        Me.pNote8.TabStop = False
        Me.pNote8.Visible = False
        '
        'lTmo8
        '
        Me.lTmo8.BackColor = System.Drawing.Color.White
        Me.lTmo8.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo8.Location = New System.Drawing.Point(280, 3)
        Me.lTmo8.Name = "lTmo8"
        Me.lTmo8.Size = New System.Drawing.Size(72, 18)
        Me.lTmo8.TabIndex = 69
        Me.lTmo8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType8
        '
        Me.lType8.AutoSize = True
        Me.lType8.BackColor = System.Drawing.Color.White
        Me.lType8.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType8.Location = New System.Drawing.Point(64, 3)
        Me.lType8.Name = "lType8"
        Me.lType8.Size = New System.Drawing.Size(0, 18)
        Me.lType8.TabIndex = 68
        '
        'lTitle8
        '
        Me.lTitle8.AutoSize = True
        Me.lTitle8.BackColor = System.Drawing.Color.White
        Me.lTitle8.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle8.Location = New System.Drawing.Point(61, 19)
        Me.lTitle8.Name = "lTitle8"
        Me.lTitle8.Size = New System.Drawing.Size(0, 33)
        Me.lTitle8.TabIndex = 67
        '
        'pIcon8
        '
        Me.pIcon8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon8.InitialImage = Nothing
        Me.pIcon8.Location = New System.Drawing.Point(3, 3)
        Me.pIcon8.Name = "pIcon8"
        Me.pIcon8.Size = New System.Drawing.Size(52, 49)
        Me.pIcon8.TabIndex = 66
        Me.pIcon8.TabStop = False
        Me.pIcon8.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.pNote7)
        Me.Panel8.Controls.Add(Me.lTmo7)
        Me.Panel8.Controls.Add(Me.lType7)
        Me.Panel8.Controls.Add(Me.lTitle7)
        Me.Panel8.Controls.Add(Me.pIcon7)
        Me.Panel8.Location = New System.Drawing.Point(1185, 174)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(355, 61)
        Me.Panel8.TabIndex = 73
        '
        'pNote7
        '
        Me.pNote7.Image = CType(resources.GetObject("pNote7.Image"), System.Drawing.Image)
        Me.pNote7.Location = New System.Drawing.Point(289, 6)
        Me.pNote7.Name = "pNote7"
        Me.pNote7.Size = New System.Drawing.Size(24, 13)
        Me.pNote7.TabIndex = 70
        Me.pNote7.TabStop = False
        Me.pNote7.Visible = False
        '
        'lTmo7
        '
        Me.lTmo7.BackColor = System.Drawing.Color.White
        Me.lTmo7.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo7.Location = New System.Drawing.Point(280, 3)
        Me.lTmo7.Name = "lTmo7"
        Me.lTmo7.Size = New System.Drawing.Size(72, 18)
        Me.lTmo7.TabIndex = 69
        Me.lTmo7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType7
        '
        Me.lType7.AutoSize = True
        Me.lType7.BackColor = System.Drawing.Color.White
        Me.lType7.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType7.Location = New System.Drawing.Point(64, 3)
        Me.lType7.Name = "lType7"
        Me.lType7.Size = New System.Drawing.Size(0, 18)
        Me.lType7.TabIndex = 68
        '
        'lTitle7
        '
        Me.lTitle7.AutoSize = True
        Me.lTitle7.BackColor = System.Drawing.Color.White
        Me.lTitle7.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle7.Location = New System.Drawing.Point(61, 19)
        Me.lTitle7.Name = "lTitle7"
        Me.lTitle7.Size = New System.Drawing.Size(0, 33)
        Me.lTitle7.TabIndex = 67
        '
        'pIcon7
        '
        Me.pIcon7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon7.InitialImage = Nothing
        Me.pIcon7.Location = New System.Drawing.Point(3, 3)
        Me.pIcon7.Name = "pIcon7"
        Me.pIcon7.Size = New System.Drawing.Size(52, 49)
        Me.pIcon7.TabIndex = 66
        Me.pIcon7.TabStop = False
        Me.pIcon7.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.pNote6)
        Me.Panel9.Controls.Add(Me.lTmo6)
        Me.Panel9.Controls.Add(Me.lType6)
        Me.Panel9.Controls.Add(Me.lTitle6)
        Me.Panel9.Controls.Add(Me.pIcon6)
        Me.Panel9.Location = New System.Drawing.Point(1185, 107)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(355, 61)
        Me.Panel9.TabIndex = 72
        '
        'pNote6
        '
        Me.pNote6.Image = CType(resources.GetObject("pNote6.Image"), System.Drawing.Image)
        Me.pNote6.Location = New System.Drawing.Point(289, 6)
        Me.pNote6.Name = "pNote6"
        Me.pNote6.Size = New System.Drawing.Size(24, 13)
        Me.pNote6.TabIndex = 70
        Me.pNote6.TabStop = False
        Me.pNote6.Visible = False
        '
        'lTmo6
        '
        Me.lTmo6.BackColor = System.Drawing.Color.White
        Me.lTmo6.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo6.Location = New System.Drawing.Point(280, 3)
        Me.lTmo6.Name = "lTmo6"
        Me.lTmo6.Size = New System.Drawing.Size(72, 18)
        Me.lTmo6.TabIndex = 69
        Me.lTmo6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType6
        '
        Me.lType6.AutoSize = True
        Me.lType6.BackColor = System.Drawing.Color.White
        Me.lType6.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType6.Location = New System.Drawing.Point(64, 3)
        Me.lType6.Name = "lType6"
        Me.lType6.Size = New System.Drawing.Size(0, 18)
        Me.lType6.TabIndex = 68
        '
        'lTitle6
        '
        Me.lTitle6.AutoSize = True
        Me.lTitle6.BackColor = System.Drawing.Color.White
        Me.lTitle6.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle6.Location = New System.Drawing.Point(61, 19)
        Me.lTitle6.Name = "lTitle6"
        Me.lTitle6.Size = New System.Drawing.Size(0, 33)
        Me.lTitle6.TabIndex = 67
        '
        'pIcon6
        '
        Me.pIcon6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon6.InitialImage = Nothing
        Me.pIcon6.Location = New System.Drawing.Point(3, 3)
        Me.pIcon6.Name = "pIcon6"
        Me.pIcon6.Size = New System.Drawing.Size(52, 49)
        Me.pIcon6.TabIndex = 66
        Me.pIcon6.TabStop = False
        Me.pIcon6.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.pNote5)
        Me.Panel10.Controls.Add(Me.lTmo5)
        Me.Panel10.Controls.Add(Me.lType5)
        Me.Panel10.Controls.Add(Me.lTitle5)
        Me.Panel10.Controls.Add(Me.pIcon5)
        Me.Panel10.Location = New System.Drawing.Point(1185, 40)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(355, 61)
        Me.Panel10.TabIndex = 71
        '
        'pNote5
        '
        Me.pNote5.Image = CType(resources.GetObject("pNote5.Image"), System.Drawing.Image)
        Me.pNote5.Location = New System.Drawing.Point(289, 6)
        Me.pNote5.Name = "pNote5"
        Me.pNote5.Size = New System.Drawing.Size(24, 13)
        Me.pNote5.TabIndex = 70
        Me.pNote5.TabStop = False
        Me.pNote5.Visible = False
        '
        'lTmo5
        '
        Me.lTmo5.BackColor = System.Drawing.Color.White
        Me.lTmo5.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTmo5.Location = New System.Drawing.Point(280, 3)
        Me.lTmo5.Name = "lTmo5"
        Me.lTmo5.Size = New System.Drawing.Size(72, 18)
        Me.lTmo5.TabIndex = 69
        Me.lTmo5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lType5
        '
        Me.lType5.AutoSize = True
        Me.lType5.BackColor = System.Drawing.Color.White
        Me.lType5.Font = New System.Drawing.Font("Lucida Fax", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lType5.Location = New System.Drawing.Point(64, 3)
        Me.lType5.Name = "lType5"
        Me.lType5.Size = New System.Drawing.Size(0, 18)
        Me.lType5.TabIndex = 68
        '
        'lTitle5
        '
        Me.lTitle5.AutoSize = True
        Me.lTitle5.BackColor = System.Drawing.Color.White
        Me.lTitle5.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle5.Location = New System.Drawing.Point(61, 19)
        Me.lTitle5.Name = "lTitle5"
        Me.lTitle5.Size = New System.Drawing.Size(0, 33)
        Me.lTitle5.TabIndex = 67
        '
        'pIcon5
        '
        Me.pIcon5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pIcon5.InitialImage = Nothing
        Me.pIcon5.Location = New System.Drawing.Point(3, 3)
        Me.pIcon5.Name = "pIcon5"
        Me.pIcon5.Size = New System.Drawing.Size(52, 49)
        Me.pIcon5.TabIndex = 66
        Me.pIcon5.TabStop = False
        Me.pIcon5.Visible = False
        '
        'bBrowse
        '
        Me.bBrowse.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bBrowse.Location = New System.Drawing.Point(794, 2)
        Me.bBrowse.Name = "bBrowse"
        Me.bBrowse.Size = New System.Drawing.Size(84, 27)
        Me.bBrowse.TabIndex = 79
        Me.bBrowse.Text = "Browse"
        Me.bBrowse.UseVisualStyleBackColor = False
        '
        'dSearch
        '
        Me.dSearch.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.dSearch.PropertiesToLoad.AddRange(New String() {"sst"})
        Me.dSearch.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.dSearch.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'lblPath
        '
        Me.lblPath.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPath.Font = New System.Drawing.Font("Lucida Fax", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath.Location = New System.Drawing.Point(884, 2)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(688, 27)
        Me.lblPath.TabIndex = 81
        Me.lblPath.Text = "ValneBex"
        Me.lblPath.UseMnemonic = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 595)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(158, 524)
        Me.ListBox1.TabIndex = 82
        '
        'LFolder
        '
        Me.LFolder.BackColor = System.Drawing.Color.AliceBlue
        Me.LFolder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LFolder.Font = New System.Drawing.Font("Lucida Fax", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFolder.Location = New System.Drawing.Point(823, 379)
        Me.LFolder.Name = "LFolder"
        Me.LFolder.Size = New System.Drawing.Size(717, 37)
        Me.LFolder.TabIndex = 82
        Me.LFolder.Text = "     ValneBex"
        Me.LFolder.UseMnemonic = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(828, 382)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(45, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 83
        Me.PictureBox3.TabStop = False
        '
        'bPage0
        '
        Me.bPage0.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bPage0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPage0.Location = New System.Drawing.Point(915, 425)
        Me.bPage0.Name = "bPage0"
        Me.bPage0.Size = New System.Drawing.Size(84, 32)
        Me.bPage0.TabIndex = 84
        Me.bPage0.Text = "P1"
        Me.bPage0.UseVisualStyleBackColor = False
        '
        'bPage1
        '
        Me.bPage1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bPage1.Enabled = False
        Me.bPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPage1.Location = New System.Drawing.Point(1005, 425)
        Me.bPage1.Name = "bPage1"
        Me.bPage1.Size = New System.Drawing.Size(84, 32)
        Me.bPage1.TabIndex = 85
        Me.bPage1.Text = "P2"
        Me.bPage1.UseVisualStyleBackColor = False
        '
        'bPage2
        '
        Me.bPage2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bPage2.Enabled = False
        Me.bPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPage2.Location = New System.Drawing.Point(1096, 425)
        Me.bPage2.Name = "bPage2"
        Me.bPage2.Size = New System.Drawing.Size(84, 32)
        Me.bPage2.TabIndex = 86
        Me.bPage2.Text = "P3"
        Me.bPage2.UseVisualStyleBackColor = False
        '
        'bPage3
        '
        Me.bPage3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bPage3.Enabled = False
        Me.bPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPage3.Location = New System.Drawing.Point(1187, 426)
        Me.bPage3.Name = "bPage3"
        Me.bPage3.Size = New System.Drawing.Size(84, 30)
        Me.bPage3.TabIndex = 87
        Me.bPage3.Text = "P4"
        Me.bPage3.UseVisualStyleBackColor = False
        '
        'bPage5
        '
        Me.bPage5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bPage5.Enabled = False
        Me.bPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPage5.Location = New System.Drawing.Point(1368, 425)
        Me.bPage5.Name = "bPage5"
        Me.bPage5.Size = New System.Drawing.Size(84, 30)
        Me.bPage5.TabIndex = 89
        Me.bPage5.Text = "P6"
        Me.bPage5.UseVisualStyleBackColor = False
        '
        'bPage4
        '
        Me.bPage4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bPage4.Enabled = False
        Me.bPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPage4.Location = New System.Drawing.Point(1277, 424)
        Me.bPage4.Name = "bPage4"
        Me.bPage4.Size = New System.Drawing.Size(84, 32)
        Me.bPage4.TabIndex = 88
        Me.bPage4.Text = "P5"
        Me.bPage4.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(1458, 462)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 30)
        Me.Button7.TabIndex = 91
        Me.Button7.Text = "Up"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(1458, 423)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(84, 32)
        Me.Button8.TabIndex = 90
        Me.Button8.Text = "View"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'rBut0
        '
        Me.rBut0.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut0.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut0.Location = New System.Drawing.Point(794, 40)
        Me.rBut0.Name = "rBut0"
        Me.rBut0.Size = New System.Drawing.Size(29, 61)
        Me.rBut0.TabIndex = 92
        Me.rBut0.TabStop = True
        Me.rBut0.Text = "A"
        Me.rBut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut0.UseVisualStyleBackColor = False
        '
        'rBut1
        '
        Me.rBut1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut1.Location = New System.Drawing.Point(794, 107)
        Me.rBut1.Name = "rBut1"
        Me.rBut1.Size = New System.Drawing.Size(29, 61)
        Me.rBut1.TabIndex = 93
        Me.rBut1.TabStop = True
        Me.rBut1.Text = "B"
        Me.rBut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut1.UseVisualStyleBackColor = False
        '
        'rBut2
        '
        Me.rBut2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut2.Location = New System.Drawing.Point(794, 174)
        Me.rBut2.Name = "rBut2"
        Me.rBut2.Size = New System.Drawing.Size(29, 61)
        Me.rBut2.TabIndex = 94
        Me.rBut2.TabStop = True
        Me.rBut2.Text = "C"
        Me.rBut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut2.UseVisualStyleBackColor = False
        '
        'rBut3
        '
        Me.rBut3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut3.Location = New System.Drawing.Point(794, 241)
        Me.rBut3.Name = "rBut3"
        Me.rBut3.Size = New System.Drawing.Size(29, 61)
        Me.rBut3.TabIndex = 95
        Me.rBut3.TabStop = True
        Me.rBut3.Text = "D"
        Me.rBut3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut3.UseVisualStyleBackColor = False
        '
        'rBut4
        '
        Me.rBut4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut4.Location = New System.Drawing.Point(794, 308)
        Me.rBut4.Name = "rBut4"
        Me.rBut4.Size = New System.Drawing.Size(29, 61)
        Me.rBut4.TabIndex = 96
        Me.rBut4.TabStop = True
        Me.rBut4.Text = "E"
        Me.rBut4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut4.UseVisualStyleBackColor = False
        '
        'rBut9
        '
        Me.rBut9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut9.Location = New System.Drawing.Point(1546, 308)
        Me.rBut9.Name = "rBut9"
        Me.rBut9.Size = New System.Drawing.Size(29, 61)
        Me.rBut9.TabIndex = 101
        Me.rBut9.TabStop = True
        Me.rBut9.Text = "J"
        Me.rBut9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut9.UseVisualStyleBackColor = False
        '
        'rBut8
        '
        Me.rBut8.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut8.Location = New System.Drawing.Point(1546, 241)
        Me.rBut8.Name = "rBut8"
        Me.rBut8.Size = New System.Drawing.Size(29, 61)
        Me.rBut8.TabIndex = 100
        Me.rBut8.TabStop = True
        Me.rBut8.Text = "I"
        Me.rBut8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut8.UseVisualStyleBackColor = False
        '
        'rBut7
        '
        Me.rBut7.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut7.Location = New System.Drawing.Point(1546, 174)
        Me.rBut7.Name = "rBut7"
        Me.rBut7.Size = New System.Drawing.Size(29, 61)
        Me.rBut7.TabIndex = 99
        Me.rBut7.TabStop = True
        Me.rBut7.Text = "H"
        Me.rBut7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut7.UseVisualStyleBackColor = False
        '
        'rBut6
        '
        Me.rBut6.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut6.Location = New System.Drawing.Point(1546, 107)
        Me.rBut6.Name = "rBut6"
        Me.rBut6.Size = New System.Drawing.Size(29, 61)
        Me.rBut6.TabIndex = 98
        Me.rBut6.TabStop = True
        Me.rBut6.Text = "G"
        Me.rBut6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut6.UseVisualStyleBackColor = False
        '
        'rBut5
        '
        Me.rBut5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rBut5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.rBut5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBut5.Location = New System.Drawing.Point(1546, 40)
        Me.rBut5.Name = "rBut5"
        Me.rBut5.Size = New System.Drawing.Size(29, 61)
        Me.rBut5.TabIndex = 97
        Me.rBut5.TabStop = True
        Me.rBut5.Text = "F"
        Me.rBut5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rBut5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1458, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 30)
        Me.Button1.TabIndex = 102
        Me.Button1.Text = "Write!"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1368, 461)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 30)
        Me.Button2.TabIndex = 108
        Me.Button2.Text = "P12"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(1277, 460)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 32)
        Me.Button3.TabIndex = 107
        Me.Button3.Text = "P11"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(1187, 462)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(84, 30)
        Me.Button4.TabIndex = 106
        Me.Button4.Text = "P10"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(1096, 461)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 32)
        Me.Button5.TabIndex = 105
        Me.Button5.Text = "P9"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(1005, 461)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(84, 32)
        Me.Button6.TabIndex = 104
        Me.Button6.Text = "P8"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(915, 461)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(84, 32)
        Me.Button9.TabIndex = 103
        Me.Button9.Text = "P7"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(1368, 498)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(84, 30)
        Me.Button10.TabIndex = 114
        Me.Button10.Text = "P18"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button11.Enabled = False
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(1277, 497)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(84, 32)
        Me.Button11.TabIndex = 113
        Me.Button11.Text = "P17"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1187, 499)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(84, 30)
        Me.Button12.TabIndex = 112
        Me.Button12.Text = "P16"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(1096, 498)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(84, 32)
        Me.Button13.TabIndex = 111
        Me.Button13.Text = "P15"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button14.Enabled = False
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(1005, 498)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(84, 32)
        Me.Button14.TabIndex = 110
        Me.Button14.Text = "P14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(915, 498)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(84, 32)
        Me.Button15.TabIndex = 109
        Me.Button15.Text = "P13"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(362, 148)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(86, 104)
        Me.Button16.TabIndex = 117
        Me.Button16.UseVisualStyleBackColor = False
        '
        'pBmain
        '
        Me.pBmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pBmain.Location = New System.Drawing.Point(378, 157)
        Me.pBmain.Name = "pBmain"
        Me.pBmain.Size = New System.Drawing.Size(52, 49)
        Me.pBmain.TabIndex = 118
        Me.pBmain.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(379, 215)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 26)
        Me.TextBox1.TabIndex = 119
        '
        'btnPlus
        '
        Me.btnPlus.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.Location = New System.Drawing.Point(362, 93)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(86, 49)
        Me.btnPlus.TabIndex = 120
        Me.btnPlus.Text = "+"
        Me.btnPlus.UseVisualStyleBackColor = False
        '
        'btnMin
        '
        Me.btnMin.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.Location = New System.Drawing.Point(362, 258)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(86, 49)
        Me.btnMin.TabIndex = 121
        Me.btnMin.Text = "-"
        Me.btnMin.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 537)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(461, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 122
        Me.StatusStrip1.Text = "ValneBex Preview by VALVOLIX Productions"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(458, 17)
        Me.ToolStripStatusLabel1.Text = "                ValneBex Icon searcher by VALVOLIX Productions © 2015                                 "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(378, 321)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(55, 208)
        Me.PictureBox1.TabIndex = 123
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(364, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(93, 33)
        Me.PictureBox2.TabIndex = 124
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(363, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Cynotia Lite V1.1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 400
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(461, 559)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.pBmain)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.rBut9)
        Me.Controls.Add(Me.rBut8)
        Me.Controls.Add(Me.rBut7)
        Me.Controls.Add(Me.rBut6)
        Me.Controls.Add(Me.rBut5)
        Me.Controls.Add(Me.rBut4)
        Me.Controls.Add(Me.rBut3)
        Me.Controls.Add(Me.rBut2)
        Me.Controls.Add(Me.rBut1)
        Me.Controls.Add(Me.rBut0)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.bPage5)
        Me.Controls.Add(Me.bPage4)
        Me.Controls.Add(Me.bPage3)
        Me.Controls.Add(Me.bPage2)
        Me.Controls.Add(Me.bPage1)
        Me.Controls.Add(Me.bPage0)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LFolder)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.lblPath)
        Me.Controls.Add(Me.bBrowse)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.bC10)
        Me.Controls.Add(Me.bC9)
        Me.Controls.Add(Me.bC8)
        Me.Controls.Add(Me.bC7)
        Me.Controls.Add(Me.bC6)
        Me.Controls.Add(Me.bC5)
        Me.Controls.Add(Me.bC4)
        Me.Controls.Add(Me.bC3)
        Me.Controls.Add(Me.bC2)
        Me.Controls.Add(Me.bC1)
        Me.Controls.Add(Me.bC0)
        Me.Controls.Add(Me.pB47)
        Me.Controls.Add(Me.pB46)
        Me.Controls.Add(Me.pB45)
        Me.Controls.Add(Me.pB44)
        Me.Controls.Add(Me.pB43)
        Me.Controls.Add(Me.pB42)
        Me.Controls.Add(Me.pB41)
        Me.Controls.Add(Me.pB40)
        Me.Controls.Add(Me.pB39)
        Me.Controls.Add(Me.pB38)
        Me.Controls.Add(Me.pB37)
        Me.Controls.Add(Me.pB36)
        Me.Controls.Add(Me.pB35)
        Me.Controls.Add(Me.pB34)
        Me.Controls.Add(Me.pB33)
        Me.Controls.Add(Me.pB32)
        Me.Controls.Add(Me.pB31)
        Me.Controls.Add(Me.pB30)
        Me.Controls.Add(Me.pB29)
        Me.Controls.Add(Me.pB28)
        Me.Controls.Add(Me.pB27)
        Me.Controls.Add(Me.pB26)
        Me.Controls.Add(Me.pB25)
        Me.Controls.Add(Me.pB24)
        Me.Controls.Add(Me.pB23)
        Me.Controls.Add(Me.pB22)
        Me.Controls.Add(Me.pB21)
        Me.Controls.Add(Me.pB20)
        Me.Controls.Add(Me.pB19)
        Me.Controls.Add(Me.pB18)
        Me.Controls.Add(Me.pB17)
        Me.Controls.Add(Me.pB16)
        Me.Controls.Add(Me.pB15)
        Me.Controls.Add(Me.pB14)
        Me.Controls.Add(Me.pB13)
        Me.Controls.Add(Me.pB12)
        Me.Controls.Add(Me.pB11)
        Me.Controls.Add(Me.pB10)
        Me.Controls.Add(Me.pB09)
        Me.Controls.Add(Me.pB08)
        Me.Controls.Add(Me.pB07)
        Me.Controls.Add(Me.pB06)
        Me.Controls.Add(Me.pB05)
        Me.Controls.Add(Me.pB04)
        Me.Controls.Add(Me.pB03)
        Me.Controls.Add(Me.pB02)
        Me.Controls.Add(Me.pB01)
        Me.Controls.Add(Me.pB00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "ValneBex"
        Me.TopMost = True
        CType(Me.pB00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pB42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pNote0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.pNote1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.pNote2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.pNote3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.pNote4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.pNote9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.pNote8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.pNote7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.pNote6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.pNote5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pIcon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pBmain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
