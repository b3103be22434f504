Partial Class frmMerge
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMerge))
        Me.grpDoMerge = New System.Windows.Forms.GroupBox()
        Me.btnMergeRevenue = New System.Windows.Forms.Button()
        Me.btnMergeExp = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.txtPathtodata = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CombineRev = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.C1FlexGrid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnPath = New System.Windows.Forms.Button()
        Me.btnPathDefault = New System.Windows.Forms.Button()
        Me.btnBrowsetoFolder = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnGetSchool = New System.Windows.Forms.Button()
        Me.rdoExpCloud = New System.Windows.Forms.RadioButton()
        Me.rdoRevCloud = New System.Windows.Forms.RadioButton()
        Me.rdoExp = New System.Windows.Forms.RadioButton()
        Me.rdoRev = New System.Windows.Forms.RadioButton()
        Me.txtSchoolCountynum = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.grpFilesfound = New System.Windows.Forms.GroupBox()
        Me.lblgrpfilesfound = New System.Windows.Forms.Label()
        Me.fgFilestoMerge = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grpSelect = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.rdoExpAdmin = New System.Windows.Forms.RadioButton()
        Me.rdoRevAdmin = New System.Windows.Forms.RadioButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.C1FlexGrid3 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.C1FlexGrid4 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabExp = New System.Windows.Forms.TabControl()
        Me.tabExpColl = New System.Windows.Forms.TabPage()
        Me.fgMainExp = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.tabExpTxt = New System.Windows.Forms.TabPage()
        Me.textBoxMergeExp = New System.Windows.Forms.RichTextBox()
        Me.tabRevcoll = New System.Windows.Forms.TabPage()
        Me.fgMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.C1FlexGrid5 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabRev = New System.Windows.Forms.TabControl()
        Me.tabRevColl1 = New System.Windows.Forms.TabPage()
        Me.tabRevTxt = New System.Windows.Forms.TabPage()
        Me.textBoxMergeRev = New System.Windows.Forms.RichTextBox()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel6 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel7 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel8 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel9 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel10 = New System.Windows.Forms.StatusBarPanel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblShoolname = New System.Windows.Forms.Label()
        Me.lblShoolnnum = New System.Windows.Forms.Label()
        Me.grpSecurity = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCybelioOverrideCode = New System.Windows.Forms.TextBox()
        Me.lblDuplicate = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.grpcompare = New System.Windows.Forms.GroupBox()
        Me.picinfo = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pic5600notok = New System.Windows.Forms.PictureBox()
        Me.pic5600ok = New System.Windows.Forms.PictureBox()
        Me.pic5200notok = New System.Windows.Forms.PictureBox()
        Me.pic5200ok = New System.Windows.Forms.PictureBox()
        Me.txt5600rev = New System.Windows.Forms.TextBox()
        Me.txt5600exp = New System.Windows.Forms.TextBox()
        Me.txt5100rev = New System.Windows.Forms.TextBox()
        Me.txt5200exp = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.btnUpdateRev = New System.Windows.Forms.Button()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.txtTotalrev = New System.Windows.Forms.TextBox()
        Me.txtExpTotal = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnHelpFile = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtFTP = New System.Windows.Forms.TextBox()
        Me.cboCountyDist = New System.Windows.Forms.ComboBox()
        Me.grpDoMerge.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFilesfound.SuspendLayout()
        CType(Me.fgFilestoMerge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSelect.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.C1FlexGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.C1FlexGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabExp.SuspendLayout()
        Me.tabExpColl.SuspendLayout()
        CType(Me.fgMainExp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExpTxt.SuspendLayout()
        CType(Me.fgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.C1FlexGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabRev.SuspendLayout()
        Me.tabRevColl1.SuspendLayout()
        Me.tabRevTxt.SuspendLayout()
        CType(Me.StatusBarPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSecurity.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpcompare.SuspendLayout()
        CType(Me.picinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5600notok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5600ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5200notok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5200ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpDoMerge
        '
        Me.grpDoMerge.Controls.Add(Me.btnMergeRevenue)
        Me.grpDoMerge.Controls.Add(Me.btnMergeExp)
        Me.grpDoMerge.Location = New System.Drawing.Point(358, 112)
        Me.grpDoMerge.Name = "grpDoMerge"
        Me.grpDoMerge.Size = New System.Drawing.Size(200, 79)
        Me.grpDoMerge.TabIndex = 0
        Me.grpDoMerge.TabStop = False
        Me.grpDoMerge.Text = "Merge Data"
        Me.grpDoMerge.Visible = False
        '
        'btnMergeRevenue
        '
        Me.btnMergeRevenue.Image = CType(resources.GetObject("btnMergeRevenue.Image"), System.Drawing.Image)
        Me.btnMergeRevenue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMergeRevenue.Location = New System.Drawing.Point(6, 48)
        Me.btnMergeRevenue.Name = "btnMergeRevenue"
        Me.btnMergeRevenue.Size = New System.Drawing.Size(176, 23)
        Me.btnMergeRevenue.TabIndex = 1
        Me.btnMergeRevenue.Text = "Merge &Revenue Data"
        Me.btnMergeRevenue.UseVisualStyleBackColor = True
        '
        'btnMergeExp
        '
        Me.btnMergeExp.Image = CType(resources.GetObject("btnMergeExp.Image"), System.Drawing.Image)
        Me.btnMergeExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMergeExp.Location = New System.Drawing.Point(6, 19)
        Me.btnMergeExp.Name = "btnMergeExp"
        Me.btnMergeExp.Size = New System.Drawing.Size(176, 23)
        Me.btnMergeExp.TabIndex = 0
        Me.btnMergeExp.Text = "Merge E&xpenditure Data"
        Me.btnMergeExp.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(100, 567)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(133, 24)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "CYBELIO .Net Merge Data"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(-38, 577)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(773, 10)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtPathtodata
        '
        Me.txtPathtodata.Location = New System.Drawing.Point(395, 49)
        Me.txtPathtodata.Name = "txtPathtodata"
        Me.txtPathtodata.Size = New System.Drawing.Size(297, 20)
        Me.txtPathtodata.TabIndex = 203
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(255, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 13)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "Path/Folder  to Data files: "
        '
        'CombineRev
        '
        Me.CombineRev.Enabled = False
        Me.CombineRev.Image = CType(resources.GetObject("CombineRev.Image"), System.Drawing.Image)
        Me.CombineRev.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CombineRev.Location = New System.Drawing.Point(364, 203)
        Me.CombineRev.Name = "CombineRev"
        Me.CombineRev.Size = New System.Drawing.Size(176, 23)
        Me.CombineRev.TabIndex = 207
        Me.CombineRev.Text = "Write Merged File"
        Me.CombineRev.UseVisualStyleBackColor = True
        Me.CombineRev.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.C1FlexGrid1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(2620, 179)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "CollectionaSAsasa"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.BackColor = System.Drawing.SystemColors.Info
        Me.C1FlexGrid1.ColumnInfo = "14,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.C1FlexGrid1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.C1FlexGrid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.C1FlexGrid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid1.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid1.Location = New System.Drawing.Point(2, 3)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 1
        Me.C1FlexGrid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid1.Size = New System.Drawing.Size(612, 173)
        Me.C1FlexGrid1.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("C1FlexGrid1.Styles"))
        Me.C1FlexGrid1.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.C1FlexGrid1.TabIndex = 202
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.C1FlexGrid2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(620, 179)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Combined"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'C1FlexGrid2
        '
        Me.C1FlexGrid2.BackColor = System.Drawing.SystemColors.Info
        Me.C1FlexGrid2.ColumnInfo = "14,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.C1FlexGrid2.ExtendLastCol = True
        Me.C1FlexGrid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.C1FlexGrid2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.C1FlexGrid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.C1FlexGrid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid2.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid2.Location = New System.Drawing.Point(3, 3)
        Me.C1FlexGrid2.Name = "C1FlexGrid2"
        Me.C1FlexGrid2.Rows.Count = 1
        Me.C1FlexGrid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid2.Size = New System.Drawing.Size(611, 173)
        Me.C1FlexGrid2.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("C1FlexGrid2.Styles"))
        Me.C1FlexGrid2.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.C1FlexGrid2.TabIndex = 207
        '
        'btnPath
        '
        Me.btnPath.Image = CType(resources.GetObject("btnPath.Image"), System.Drawing.Image)
        Me.btnPath.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPath.Location = New System.Drawing.Point(347, 75)
        Me.btnPath.Name = "btnPath"
        Me.btnPath.Size = New System.Drawing.Size(94, 23)
        Me.btnPath.TabIndex = 205
        Me.btnPath.Text = "Change Path"
        Me.btnPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnPath, "Point to the folder or Drive that contains the Files to be combined")
        Me.btnPath.UseVisualStyleBackColor = True
        '
        'btnPathDefault
        '
        Me.btnPathDefault.Image = CType(resources.GetObject("btnPathDefault.Image"), System.Drawing.Image)
        Me.btnPathDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPathDefault.Location = New System.Drawing.Point(447, 75)
        Me.btnPathDefault.Name = "btnPathDefault"
        Me.btnPathDefault.Size = New System.Drawing.Size(111, 23)
        Me.btnPathDefault.TabIndex = 220
        Me.btnPathDefault.Text = "Use Default Path"
        Me.btnPathDefault.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnPathDefault, "Set C:\ObdeTroBoldCode as the deafult path")
        Me.btnPathDefault.UseVisualStyleBackColor = True
        '
        'btnBrowsetoFolder
        '
        Me.btnBrowsetoFolder.Image = CType(resources.GetObject("btnBrowsetoFolder.Image"), System.Drawing.Image)
        Me.btnBrowsetoFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBrowsetoFolder.Location = New System.Drawing.Point(709, 44)
        Me.btnBrowsetoFolder.Name = "btnBrowsetoFolder"
        Me.btnBrowsetoFolder.Size = New System.Drawing.Size(133, 23)
        Me.btnBrowsetoFolder.TabIndex = 221
        Me.btnBrowsetoFolder.Text = "Browse to this Folder"
        Me.btnBrowsetoFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnBrowsetoFolder, "browse to this folder")
        Me.btnBrowsetoFolder.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(672, 565)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 28)
        Me.btnPrint.TabIndex = 225
        Me.btnPrint.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.btnPrint, "Print Screen")
        '
        'btnGetSchool
        '
        Me.btnGetSchool.Image = CType(resources.GetObject("btnGetSchool.Image"), System.Drawing.Image)
        Me.btnGetSchool.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnGetSchool.Location = New System.Drawing.Point(392, 24)
        Me.btnGetSchool.Name = "btnGetSchool"
        Me.btnGetSchool.Size = New System.Drawing.Size(24, 24)
        Me.btnGetSchool.TabIndex = 262
        Me.ToolTip1.SetToolTip(Me.btnGetSchool, "List Computers on Network")
        Me.btnGetSchool.UseVisualStyleBackColor = True
        '
        'rdoExpCloud
        '
        Me.rdoExpCloud.AutoSize = True
        Me.rdoExpCloud.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rdoExpCloud.Location = New System.Drawing.Point(117, 64)
        Me.rdoExpCloud.Name = "rdoExpCloud"
        Me.rdoExpCloud.Size = New System.Drawing.Size(66, 17)
        Me.rdoExpCloud.TabIndex = 4
        Me.rdoExpCloud.TabStop = True
        Me.rdoExpCloud.Text = "Expense"
        Me.ToolTip1.SetToolTip(Me.rdoExpCloud, "Cloud Based Data")
        Me.rdoExpCloud.UseVisualStyleBackColor = True
        '
        'rdoRevCloud
        '
        Me.rdoRevCloud.AutoSize = True
        Me.rdoRevCloud.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rdoRevCloud.Location = New System.Drawing.Point(13, 64)
        Me.rdoRevCloud.Name = "rdoRevCloud"
        Me.rdoRevCloud.Size = New System.Drawing.Size(69, 17)
        Me.rdoRevCloud.TabIndex = 3
        Me.rdoRevCloud.TabStop = True
        Me.rdoRevCloud.Text = "Revenue"
        Me.ToolTip1.SetToolTip(Me.rdoRevCloud, "Cloud Based Data")
        Me.rdoRevCloud.UseVisualStyleBackColor = True
        '
        'rdoExp
        '
        Me.rdoExp.AutoSize = True
        Me.rdoExp.Location = New System.Drawing.Point(117, 14)
        Me.rdoExp.Name = "rdoExp"
        Me.rdoExp.Size = New System.Drawing.Size(66, 17)
        Me.rdoExp.TabIndex = 1
        Me.rdoExp.Text = "Expense"
        Me.ToolTip1.SetToolTip(Me.rdoExp, "Local Based Data")
        Me.rdoExp.UseVisualStyleBackColor = True
        '
        'rdoRev
        '
        Me.rdoRev.AutoSize = True
        Me.rdoRev.Location = New System.Drawing.Point(13, 15)
        Me.rdoRev.Name = "rdoRev"
        Me.rdoRev.Size = New System.Drawing.Size(69, 17)
        Me.rdoRev.TabIndex = 0
        Me.rdoRev.Text = "Revenue"
        Me.ToolTip1.SetToolTip(Me.rdoRev, "Local Based Data")
        Me.rdoRev.UseVisualStyleBackColor = True
        '
        'txtSchoolCountynum
        '
        Me.txtSchoolCountynum.Location = New System.Drawing.Point(329, 27)
        Me.txtSchoolCountynum.MaxLength = 6
        Me.txtSchoolCountynum.Name = "txtSchoolCountynum"
        Me.txtSchoolCountynum.Size = New System.Drawing.Size(57, 20)
        Me.txtSchoolCountynum.TabIndex = 233
        Me.ToolTip1.SetToolTip(Me.txtSchoolCountynum, "County & District Number")
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(7, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(337, 95)
        Me.ListBox1.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Double Click File to Download local")
        Me.ListBox1.Visible = False
        '
        'grpFilesfound
        '
        Me.grpFilesfound.Controls.Add(Me.ListBox1)
        Me.grpFilesfound.Controls.Add(Me.lblgrpfilesfound)
        Me.grpFilesfound.Controls.Add(Me.fgFilestoMerge)
        Me.grpFilesfound.Location = New System.Drawing.Point(3, 112)
        Me.grpFilesfound.Name = "grpFilesfound"
        Me.grpFilesfound.Size = New System.Drawing.Size(349, 129)
        Me.grpFilesfound.TabIndex = 210
        Me.grpFilesfound.TabStop = False
        Me.grpFilesfound.Text = "Files Found To Combine"
        '
        'lblgrpfilesfound
        '
        Me.lblgrpfilesfound.AutoSize = True
        Me.lblgrpfilesfound.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgrpfilesfound.ForeColor = System.Drawing.Color.Maroon
        Me.lblgrpfilesfound.Location = New System.Drawing.Point(161, 0)
        Me.lblgrpfilesfound.Name = "lblgrpfilesfound"
        Me.lblgrpfilesfound.Size = New System.Drawing.Size(144, 13)
        Me.lblgrpfilesfound.TabIndex = 217
        Me.lblgrpfilesfound.Text = "(Check Files to Be Combined)"
        '
        'fgFilestoMerge
        '
        Me.fgFilestoMerge.BackColor = System.Drawing.SystemColors.Info
        Me.fgFilestoMerge.ColumnInfo = "4,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:" & _
    "46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgFilestoMerge.ExtendLastCol = True
        Me.fgFilestoMerge.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.fgFilestoMerge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgFilestoMerge.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.fgFilestoMerge.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.fgFilestoMerge.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.fgFilestoMerge.Location = New System.Drawing.Point(6, 17)
        Me.fgFilestoMerge.Name = "fgFilestoMerge"
        Me.fgFilestoMerge.Rows.Count = 1
        Me.fgFilestoMerge.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgFilestoMerge.Size = New System.Drawing.Size(340, 133)
        Me.fgFilestoMerge.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("fgFilestoMerge.Styles"))
        Me.fgFilestoMerge.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.fgFilestoMerge.TabIndex = 203
        '
        'grpSelect
        '
        Me.grpSelect.Controls.Add(Me.PictureBox3)
        Me.grpSelect.Controls.Add(Me.rdoExpCloud)
        Me.grpSelect.Controls.Add(Me.rdoRevCloud)
        Me.grpSelect.Controls.Add(Me.rdoExpAdmin)
        Me.grpSelect.Controls.Add(Me.rdoExp)
        Me.grpSelect.Controls.Add(Me.rdoRevAdmin)
        Me.grpSelect.Controls.Add(Me.rdoRev)
        Me.grpSelect.Location = New System.Drawing.Point(12, 23)
        Me.grpSelect.Name = "grpSelect"
        Me.grpSelect.Size = New System.Drawing.Size(234, 88)
        Me.grpSelect.TabIndex = 211
        Me.grpSelect.TabStop = False
        Me.grpSelect.Text = "Select Revenue or Expense Report"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.ADPCcloud
        Me.PictureBox3.Location = New System.Drawing.Point(204, 54)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 35)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'rdoExpAdmin
        '
        Me.rdoExpAdmin.AutoSize = True
        Me.rdoExpAdmin.ForeColor = System.Drawing.Color.Red
        Me.rdoExpAdmin.Location = New System.Drawing.Point(117, 38)
        Me.rdoExpAdmin.Name = "rdoExpAdmin"
        Me.rdoExpAdmin.Size = New System.Drawing.Size(95, 17)
        Me.rdoExpAdmin.TabIndex = 2
        Me.rdoExpAdmin.Text = "ExpenseAdmin"
        Me.rdoExpAdmin.UseVisualStyleBackColor = True
        Me.rdoExpAdmin.Visible = False
        '
        'rdoRevAdmin
        '
        Me.rdoRevAdmin.AutoSize = True
        Me.rdoRevAdmin.ForeColor = System.Drawing.Color.Red
        Me.rdoRevAdmin.Location = New System.Drawing.Point(13, 38)
        Me.rdoRevAdmin.Name = "rdoRevAdmin"
        Me.rdoRevAdmin.Size = New System.Drawing.Size(98, 17)
        Me.rdoRevAdmin.TabIndex = 0
        Me.rdoRevAdmin.Text = "RevenueAdmin"
        Me.rdoRevAdmin.UseVisualStyleBackColor = True
        Me.rdoRevAdmin.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.C1FlexGrid3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(619, 111)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Collection Revenue"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'C1FlexGrid3
        '
        Me.C1FlexGrid3.BackColor = System.Drawing.SystemColors.Info
        Me.C1FlexGrid3.ColumnInfo = "14,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.C1FlexGrid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.C1FlexGrid3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.C1FlexGrid3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.C1FlexGrid3.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid3.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid3.Location = New System.Drawing.Point(0, 0)
        Me.C1FlexGrid3.Name = "C1FlexGrid3"
        Me.C1FlexGrid3.Rows.Count = 1
        Me.C1FlexGrid3.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid3.Size = New System.Drawing.Size(608, 173)
        Me.C1FlexGrid3.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("C1FlexGrid3.Styles"))
        Me.C1FlexGrid3.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.C1FlexGrid3.TabIndex = 202
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.C1FlexGrid4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(619, 111)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Collection Expenses"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'C1FlexGrid4
        '
        Me.C1FlexGrid4.BackColor = System.Drawing.SystemColors.Info
        Me.C1FlexGrid4.ColumnInfo = "19,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.C1FlexGrid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.C1FlexGrid4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.C1FlexGrid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.C1FlexGrid4.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid4.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid4.Location = New System.Drawing.Point(2, 10)
        Me.C1FlexGrid4.Name = "C1FlexGrid4"
        Me.C1FlexGrid4.Rows.Count = 1
        Me.C1FlexGrid4.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid4.Size = New System.Drawing.Size(608, 136)
        Me.C1FlexGrid4.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("C1FlexGrid4.Styles"))
        Me.C1FlexGrid4.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.C1FlexGrid4.TabIndex = 203
        '
        'TabExp
        '
        Me.TabExp.Controls.Add(Me.tabExpColl)
        Me.TabExp.Controls.Add(Me.tabExpTxt)
        Me.TabExp.ItemSize = New System.Drawing.Size(105, 18)
        Me.TabExp.Location = New System.Drawing.Point(-1, 265)
        Me.TabExp.Name = "TabExp"
        Me.TabExp.SelectedIndex = 0
        Me.TabExp.Size = New System.Drawing.Size(844, 269)
        Me.TabExp.TabIndex = 213
        Me.TabExp.Visible = False
        '
        'tabExpColl
        '
        Me.tabExpColl.BackColor = System.Drawing.Color.Red
        Me.tabExpColl.Controls.Add(Me.fgMainExp)
        Me.tabExpColl.Location = New System.Drawing.Point(4, 22)
        Me.tabExpColl.Name = "tabExpColl"
        Me.tabExpColl.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tabExpColl.Size = New System.Drawing.Size(836, 243)
        Me.tabExpColl.TabIndex = 0
        Me.tabExpColl.Text = "Collection Expenses"
        Me.tabExpColl.UseVisualStyleBackColor = True
        '
        'fgMainExp
        '
        Me.fgMainExp.AllowEditing = False
        Me.fgMainExp.BackColor = System.Drawing.SystemColors.Info
        Me.fgMainExp.ColumnInfo = "20,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgMainExp.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.fgMainExp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgMainExp.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.fgMainExp.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.fgMainExp.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.fgMainExp.Location = New System.Drawing.Point(5, 6)
        Me.fgMainExp.Name = "fgMainExp"
        Me.fgMainExp.Rows.Count = 1
        Me.fgMainExp.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgMainExp.Size = New System.Drawing.Size(826, 231)
        Me.fgMainExp.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("fgMainExp.Styles"))
        Me.fgMainExp.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.fgMainExp.TabIndex = 204
        '
        'tabExpTxt
        '
        Me.tabExpTxt.Controls.Add(Me.textBoxMergeExp)
        Me.tabExpTxt.Location = New System.Drawing.Point(4, 22)
        Me.tabExpTxt.Name = "tabExpTxt"
        Me.tabExpTxt.Size = New System.Drawing.Size(836, 243)
        Me.tabExpTxt.TabIndex = 1
        Me.tabExpTxt.Text = "Expense Text"
        Me.tabExpTxt.UseVisualStyleBackColor = True
        '
        'textBoxMergeExp
        '
        Me.textBoxMergeExp.Location = New System.Drawing.Point(0, 1)
        Me.textBoxMergeExp.Name = "textBoxMergeExp"
        Me.textBoxMergeExp.Size = New System.Drawing.Size(616, 240)
        Me.textBoxMergeExp.TabIndex = 217
        Me.textBoxMergeExp.Text = ""
        '
        'tabRevcoll
        '
        Me.tabRevcoll.Location = New System.Drawing.Point(4, 22)
        Me.tabRevcoll.Name = "tabRevcoll"
        Me.tabRevcoll.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRevcoll.Size = New System.Drawing.Size(619, 165)
        Me.tabRevcoll.TabIndex = 0
        Me.tabRevcoll.Text = "Collection Revenue"
        Me.tabRevcoll.UseVisualStyleBackColor = True
        '
        'fgMain
        '
        Me.fgMain.AllowEditing = False
        Me.fgMain.BackColor = System.Drawing.SystemColors.Info
        Me.fgMain.ColumnInfo = "15,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgMain.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.fgMain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgMain.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.fgMain.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.fgMain.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.fgMain.Location = New System.Drawing.Point(5, 3)
        Me.fgMain.Name = "fgMain"
        Me.fgMain.Rows.Count = 1
        Me.fgMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgMain.Size = New System.Drawing.Size(605, 231)
        Me.fgMain.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("fgMain.Styles"))
        Me.fgMain.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.fgMain.TabIndex = 204
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.C1FlexGrid5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(619, 111)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Collection Expenses"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'C1FlexGrid5
        '
        Me.C1FlexGrid5.BackColor = System.Drawing.SystemColors.Info
        Me.C1FlexGrid5.ColumnInfo = "19,0,0,0,0,85,Columns:1{Width:364;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:61;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:46;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.C1FlexGrid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.C1FlexGrid5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.C1FlexGrid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.C1FlexGrid5.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid5.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.C1FlexGrid5.Location = New System.Drawing.Point(2, 10)
        Me.C1FlexGrid5.Name = "C1FlexGrid5"
        Me.C1FlexGrid5.Rows.Count = 1
        Me.C1FlexGrid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid5.Size = New System.Drawing.Size(608, 136)
        Me.C1FlexGrid5.Styles = New C1.Win.C1FlexGrid.CellStyleCollection(resources.GetString("C1FlexGrid5.Styles"))
        Me.C1FlexGrid5.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.C1FlexGrid5.TabIndex = 204
        '
        'TabRev
        '
        Me.TabRev.Controls.Add(Me.tabRevColl1)
        Me.TabRev.Controls.Add(Me.tabRevTxt)
        Me.TabRev.Location = New System.Drawing.Point(0, 265)
        Me.TabRev.Name = "TabRev"
        Me.TabRev.SelectedIndex = 0
        Me.TabRev.Size = New System.Drawing.Size(623, 269)
        Me.TabRev.TabIndex = 214
        Me.TabRev.Visible = False
        '
        'tabRevColl1
        '
        Me.tabRevColl1.BackColor = System.Drawing.Color.LimeGreen
        Me.tabRevColl1.Controls.Add(Me.fgMain)
        Me.tabRevColl1.Location = New System.Drawing.Point(4, 22)
        Me.tabRevColl1.Name = "tabRevColl1"
        Me.tabRevColl1.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tabRevColl1.Size = New System.Drawing.Size(615, 243)
        Me.tabRevColl1.TabIndex = 0
        Me.tabRevColl1.Text = "Collection Revenue"
        Me.tabRevColl1.UseVisualStyleBackColor = True
        '
        'tabRevTxt
        '
        Me.tabRevTxt.Controls.Add(Me.textBoxMergeRev)
        Me.tabRevTxt.Location = New System.Drawing.Point(4, 22)
        Me.tabRevTxt.Name = "tabRevTxt"
        Me.tabRevTxt.Size = New System.Drawing.Size(615, 243)
        Me.tabRevTxt.TabIndex = 1
        Me.tabRevTxt.Text = "Revenue Text"
        Me.tabRevTxt.UseVisualStyleBackColor = True
        '
        'textBoxMergeRev
        '
        Me.textBoxMergeRev.Location = New System.Drawing.Point(-4, 0)
        Me.textBoxMergeRev.Name = "textBoxMergeRev"
        Me.textBoxMergeRev.Size = New System.Drawing.Size(616, 240)
        Me.textBoxMergeRev.TabIndex = 216
        Me.textBoxMergeRev.Text = ""
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 595)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel6, Me.StatusBarPanel7, Me.StatusBarPanel8, Me.StatusBarPanel9, Me.StatusBarPanel10})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(900, 18)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 215
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel6
        '
        Me.StatusBarPanel6.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel6.Icon = CType(resources.GetObject("StatusBarPanel6.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel6.Name = "StatusBarPanel6"
        Me.StatusBarPanel6.Width = 31
        '
        'StatusBarPanel7
        '
        Me.StatusBarPanel7.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel7.Icon = CType(resources.GetObject("StatusBarPanel7.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel7.Name = "StatusBarPanel7"
        Me.StatusBarPanel7.Width = 31
        '
        'StatusBarPanel8
        '
        Me.StatusBarPanel8.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel8.Icon = CType(resources.GetObject("StatusBarPanel8.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel8.Name = "StatusBarPanel8"
        Me.StatusBarPanel8.Width = 31
        '
        'StatusBarPanel9
        '
        Me.StatusBarPanel9.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel9.Icon = CType(resources.GetObject("StatusBarPanel9.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel9.Name = "StatusBarPanel9"
        Me.StatusBarPanel9.Width = 31
        '
        'StatusBarPanel10
        '
        Me.StatusBarPanel10.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel10.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel10.Icon = CType(resources.GetObject("StatusBarPanel10.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel10.Name = "StatusBarPanel10"
        Me.StatusBarPanel10.Width = 776
        '
        'btnExit
        '
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.Location = New System.Drawing.Point(758, 566)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Exit"
        '
        'lblShoolname
        '
        Me.lblShoolname.AutoSize = True
        Me.lblShoolname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShoolname.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblShoolname.Location = New System.Drawing.Point(227, 268)
        Me.lblShoolname.Name = "lblShoolname"
        Me.lblShoolname.Size = New System.Drawing.Size(82, 13)
        Me.lblShoolname.TabIndex = 2
        Me.lblShoolname.Text = "lblShoolname"
        Me.lblShoolname.Visible = False
        '
        'lblShoolnnum
        '
        Me.lblShoolnnum.AutoSize = True
        Me.lblShoolnnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShoolnnum.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblShoolnnum.Location = New System.Drawing.Point(416, 268)
        Me.lblShoolnnum.Name = "lblShoolnnum"
        Me.lblShoolnnum.Size = New System.Drawing.Size(82, 13)
        Me.lblShoolnnum.TabIndex = 216
        Me.lblShoolnnum.Text = "lblShoolnnum"
        Me.lblShoolnnum.Visible = False
        '
        'grpSecurity
        '
        Me.grpSecurity.Controls.Add(Me.Label4)
        Me.grpSecurity.Controls.Add(Me.PictureBox2)
        Me.grpSecurity.Controls.Add(Me.PictureBox1)
        Me.grpSecurity.Controls.Add(Me.btnCancel)
        Me.grpSecurity.Controls.Add(Me.btnOk)
        Me.grpSecurity.Controls.Add(Me.Label2)
        Me.grpSecurity.Controls.Add(Me.txtCybelioOverrideCode)
        Me.grpSecurity.Location = New System.Drawing.Point(579, 74)
        Me.grpSecurity.Name = "grpSecurity"
        Me.grpSecurity.Size = New System.Drawing.Size(274, 130)
        Me.grpSecurity.TabIndex = 217
        Me.grpSecurity.TabStop = False
        Me.grpSecurity.Text = "Security - Unlock"
        Me.grpSecurity.Visible = False
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Firebrick
        Me.Label4.Location = New System.Drawing.Point(6, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(262, 16)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "This feature is protected by an CYBELIO Administrator..."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(30, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(160, 70)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 32)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(56, 70)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 32)
        Me.btnOk.TabIndex = 25
        Me.btnOk.Text = "OK"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(55, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "CYBELIO override code"
        '
        'txtCybelioOverrideCode
        '
        Me.txtCybelioOverrideCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCybelioOverrideCode.Location = New System.Drawing.Point(55, 35)
        Me.txtCybelioOverrideCode.Name = "txtCybelioOverrideCode"
        Me.txtCybelioOverrideCode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCybelioOverrideCode.Size = New System.Drawing.Size(184, 20)
        Me.txtCybelioOverrideCode.TabIndex = 24
        '
        'lblDuplicate
        '
        Me.lblDuplicate.AutoSize = True
        Me.lblDuplicate.BackColor = System.Drawing.Color.PaleGreen
        Me.lblDuplicate.Location = New System.Drawing.Point(369, 229)
        Me.lblDuplicate.Name = "lblDuplicate"
        Me.lblDuplicate.Size = New System.Drawing.Size(326, 13)
        Me.lblDuplicate.TabIndex = 218
        Me.lblDuplicate.Text = "Duplicate Records Found - Will be Added when Writing Merged File"
        Me.lblDuplicate.Visible = False
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.Location = New System.Drawing.Point(570, 203)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 219
        Me.Button1.Text = "Refresh"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'grpcompare
        '
        Me.grpcompare.Controls.Add(Me.picinfo)
        Me.grpcompare.Controls.Add(Me.GroupBox1)
        Me.grpcompare.Controls.Add(Me.pic5600notok)
        Me.grpcompare.Controls.Add(Me.pic5600ok)
        Me.grpcompare.Controls.Add(Me.pic5200notok)
        Me.grpcompare.Controls.Add(Me.pic5200ok)
        Me.grpcompare.Controls.Add(Me.txt5600rev)
        Me.grpcompare.Controls.Add(Me.txt5600exp)
        Me.grpcompare.Controls.Add(Me.txt5100rev)
        Me.grpcompare.Controls.Add(Me.txt5200exp)
        Me.grpcompare.Controls.Add(Me.Label9)
        Me.grpcompare.Controls.Add(Me.Label8)
        Me.grpcompare.Controls.Add(Me.Label7)
        Me.grpcompare.Controls.Add(Me.Label6)
        Me.grpcompare.Controls.Add(Me.Label5)
        Me.grpcompare.Controls.Add(Me.Label3)
        Me.grpcompare.Location = New System.Drawing.Point(579, 73)
        Me.grpcompare.Name = "grpcompare"
        Me.grpcompare.Size = New System.Drawing.Size(263, 130)
        Me.grpcompare.TabIndex = 223
        Me.grpcompare.TabStop = False
        Me.grpcompare.Text = "Comparisons"
        Me.grpcompare.Visible = False
        '
        'picinfo
        '
        Me.picinfo.ErrorImage = Nothing
        Me.picinfo.Image = CType(resources.GetObject("picinfo.Image"), System.Drawing.Image)
        Me.picinfo.Location = New System.Drawing.Point(228, 16)
        Me.picinfo.Name = "picinfo"
        Me.picinfo.Size = New System.Drawing.Size(22, 22)
        Me.picinfo.TabIndex = 226
        Me.picinfo.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picinfo, "Includes All revenue from Source 5120 To 5199")
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(9, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 11)
        Me.GroupBox1.TabIndex = 227
        Me.GroupBox1.TabStop = False
        '
        'pic5600notok
        '
        Me.ErrorProvider1.SetError(Me.pic5600notok, "Revenue and Expenses do not match")
        Me.pic5600notok.Location = New System.Drawing.Point(110, 105)
        Me.pic5600notok.Name = "pic5600notok"
        Me.pic5600notok.Size = New System.Drawing.Size(24, 26)
        Me.pic5600notok.TabIndex = 14
        Me.pic5600notok.TabStop = False
        Me.pic5600notok.Visible = False
        '
        'pic5600ok
        '
        Me.pic5600ok.Location = New System.Drawing.Point(122, 105)
        Me.pic5600ok.Name = "pic5600ok"
        Me.pic5600ok.Size = New System.Drawing.Size(24, 26)
        Me.pic5600ok.TabIndex = 13
        Me.pic5600ok.TabStop = False
        Me.pic5600ok.Visible = False
        '
        'pic5200notok
        '
        Me.ErrorProvider1.SetError(Me.pic5200notok, "Revenue and Expenses do not match")
        Me.pic5200notok.Location = New System.Drawing.Point(111, 43)
        Me.pic5200notok.Name = "pic5200notok"
        Me.pic5200notok.Size = New System.Drawing.Size(24, 26)
        Me.pic5200notok.TabIndex = 12
        Me.pic5200notok.TabStop = False
        Me.pic5200notok.Visible = False
        '
        'pic5200ok
        '
        Me.pic5200ok.Location = New System.Drawing.Point(123, 43)
        Me.pic5200ok.Name = "pic5200ok"
        Me.pic5200ok.Size = New System.Drawing.Size(24, 26)
        Me.pic5200ok.TabIndex = 11
        Me.pic5200ok.TabStop = False
        Me.pic5200ok.Visible = False
        '
        'txt5600rev
        '
        Me.txt5600rev.BackColor = System.Drawing.SystemColors.Window
        Me.txt5600rev.Enabled = False
        Me.txt5600rev.Location = New System.Drawing.Point(150, 104)
        Me.txt5600rev.Name = "txt5600rev"
        Me.txt5600rev.Size = New System.Drawing.Size(100, 20)
        Me.txt5600rev.TabIndex = 10
        '
        'txt5600exp
        '
        Me.txt5600exp.BackColor = System.Drawing.SystemColors.Window
        Me.txt5600exp.Enabled = False
        Me.txt5600exp.Location = New System.Drawing.Point(9, 104)
        Me.txt5600exp.Name = "txt5600exp"
        Me.txt5600exp.Size = New System.Drawing.Size(100, 20)
        Me.txt5600exp.TabIndex = 9
        '
        'txt5100rev
        '
        Me.txt5100rev.BackColor = System.Drawing.SystemColors.Window
        Me.txt5100rev.Enabled = False
        Me.txt5100rev.Location = New System.Drawing.Point(150, 44)
        Me.txt5100rev.Name = "txt5100rev"
        Me.txt5100rev.Size = New System.Drawing.Size(100, 20)
        Me.txt5100rev.TabIndex = 8
        '
        'txt5200exp
        '
        Me.txt5200exp.BackColor = System.Drawing.SystemColors.Window
        Me.txt5200exp.Enabled = False
        Me.txt5200exp.Location = New System.Drawing.Point(9, 44)
        Me.txt5200exp.Name = "txt5200exp"
        Me.txt5200exp.Size = New System.Drawing.Size(100, 20)
        Me.txt5200exp.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(151, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "5100"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(151, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "5600"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "5600"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "5200"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(147, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Source"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Function"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolTip2
        '
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(28, 28)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 224
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem3.Text = "File"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem5.Text = "Administrator"
        Me.ToolStripMenuItem5.ToolTipText = "Enter Admin Password"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "MERGESCREEN"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "MergeDoc"
        '
        'btnUpdateRev
        '
        Me.btnUpdateRev.BackColor = System.Drawing.SystemColors.Control
        Me.btnUpdateRev.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnUpdateRev.FlatAppearance.BorderSize = 3
        Me.btnUpdateRev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateRev.ForeColor = System.Drawing.Color.Red
        Me.btnUpdateRev.Image = CType(resources.GetObject("btnUpdateRev.Image"), System.Drawing.Image)
        Me.btnUpdateRev.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpdateRev.Location = New System.Drawing.Point(736, 251)
        Me.btnUpdateRev.Name = "btnUpdateRev"
        Me.btnUpdateRev.Size = New System.Drawing.Size(100, 30)
        Me.btnUpdateRev.TabIndex = 226
        Me.btnUpdateRev.Text = "Update Grid"
        Me.btnUpdateRev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdateRev.UseVisualStyleBackColor = False
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(361, 539)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(84, 13)
        Me.lblTotal.TabIndex = 227
        Me.lblTotal.Text = "Total Revenue: "
        '
        'txtTotalrev
        '
        Me.txtTotalrev.Location = New System.Drawing.Point(458, 536)
        Me.txtTotalrev.Name = "txtTotalrev"
        Me.txtTotalrev.Size = New System.Drawing.Size(143, 20)
        Me.txtTotalrev.TabIndex = 228
        '
        'txtExpTotal
        '
        Me.txtExpTotal.Location = New System.Drawing.Point(458, 562)
        Me.txtExpTotal.Name = "txtExpTotal"
        Me.txtExpTotal.Size = New System.Drawing.Size(143, 20)
        Me.txtExpTotal.TabIndex = 229
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(361, 562)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 230
        Me.Label10.Text = "Total Expense: "
        '
        'btnHelpFile
        '
        Me.btnHelpFile.Image = CType(resources.GetObject("btnHelpFile.Image"), System.Drawing.Image)
        Me.btnHelpFile.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelpFile.Location = New System.Drawing.Point(709, 1)
        Me.btnHelpFile.Name = "btnHelpFile"
        Me.btnHelpFile.Size = New System.Drawing.Size(133, 23)
        Me.btnHelpFile.TabIndex = 231
        Me.btnHelpFile.Text = "Download Help File"
        Me.btnHelpFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelpFile.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(255, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 232
        Me.Label11.Text = "CountyDist:"
        '
        'txtFTP
        '
        Me.txtFTP.Location = New System.Drawing.Point(9, 245)
        Me.txtFTP.Name = "txtFTP"
        Me.txtFTP.Size = New System.Drawing.Size(337, 20)
        Me.txtFTP.TabIndex = 218
        Me.txtFTP.Visible = False
        '
        'cboCountyDist
        '
        Me.cboCountyDist.FormattingEnabled = True
        Me.cboCountyDist.Location = New System.Drawing.Point(329, 3)
        Me.cboCountyDist.Name = "cboCountyDist"
        Me.cboCountyDist.Size = New System.Drawing.Size(363, 21)
        Me.cboCountyDist.TabIndex = 263
        Me.cboCountyDist.Visible = False
        '
        'frmMerge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(900, 613)
        Me.Controls.Add(Me.cboCountyDist)
        Me.Controls.Add(Me.txtFTP)
        Me.Controls.Add(Me.btnGetSchool)
        Me.Controls.Add(Me.txtSchoolCountynum)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnHelpFile)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtExpTotal)
        Me.Controls.Add(Me.txtTotalrev)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.btnUpdateRev)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.grpcompare)
        Me.Controls.Add(Me.btnBrowsetoFolder)
        Me.Controls.Add(Me.btnPathDefault)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblDuplicate)
        Me.Controls.Add(Me.lblShoolnnum)
        Me.Controls.Add(Me.lblShoolname)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TabRev)
        Me.Controls.Add(Me.TabExp)
        Me.Controls.Add(Me.grpSelect)
        Me.Controls.Add(Me.grpFilesfound)
        Me.Controls.Add(Me.CombineRev)
        Me.Controls.Add(Me.btnPath)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPathtodata)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.grpDoMerge)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.grpSecurity)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMerge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OCAS Merge Data "
        Me.grpDoMerge.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFilesfound.ResumeLayout(False)
        Me.grpFilesfound.PerformLayout()
        CType(Me.fgFilestoMerge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSelect.ResumeLayout(False)
        Me.grpSelect.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.C1FlexGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.C1FlexGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabExp.ResumeLayout(False)
        Me.tabExpColl.ResumeLayout(False)
        CType(Me.fgMainExp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExpTxt.ResumeLayout(False)
        CType(Me.fgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.C1FlexGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRev.ResumeLayout(False)
        Me.tabRevColl1.ResumeLayout(False)
        Me.tabRevTxt.ResumeLayout(False)
        CType(Me.StatusBarPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSecurity.ResumeLayout(False)
        Me.grpSecurity.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpcompare.ResumeLayout(False)
        Me.grpcompare.PerformLayout()
        CType(Me.picinfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5600notok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5600ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5200notok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5200ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
