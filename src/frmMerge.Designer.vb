<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMerge
    Inherits System.Windows.Forms.Form

    Public datExpend As System.Data.DataTable
    Public datRevenue As System.Data.DataTable
    Public FileReader As System.IO.StreamReader
    Public authorized As Boolean
    Public authorizeschool As Boolean
    Public exp5200 As Decimal
    Public exp5600 As Decimal
    Public rev5100 As Decimal
    Public rev5600 As Decimal
    Public revall As Decimal
    Public expall As Decimal
    Public validationpassed As Boolean
    Private MSGTITLE As String
    Private _rgnode As String
    Private _rgcompany As String
    Private _rgmodule As String
    Private _rgproduct As String
    Private linecount As Integer
    Private schlnum As Integer
    Private schlname As String
    Public schoolname As String
    Public schoolnum As String
    Private txtcombine As String
    Private countydist As String
    Private curryear As String
    Public txtftp_server As String
    Public txtftp_user As String
    Public txtftp_pw As String
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpDoMerge As System.Windows.Forms.GroupBox
    Friend WithEvents btnMergeExp As System.Windows.Forms.Button
    Friend WithEvents btnMergeRevenue As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtPathtodata As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPath As System.Windows.Forms.Button
    Friend WithEvents CombineRev As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents C1FlexGrid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpFilesfound As System.Windows.Forms.GroupBox
    Friend WithEvents fgFilestoMerge As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grpSelect As System.Windows.Forms.GroupBox
    Friend WithEvents rdoExp As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRev As System.Windows.Forms.RadioButton
    Friend WithEvents menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents C1FlexGrid3 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents C1FlexGrid4 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TabExp As System.Windows.Forms.TabControl
    Friend WithEvents tabExpColl As System.Windows.Forms.TabPage
    Friend WithEvents fgMainExp As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents tabRevcoll As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents C1FlexGrid5 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TabRev As System.Windows.Forms.TabControl
    Friend WithEvents tabRevColl1 As System.Windows.Forms.TabPage
    Friend WithEvents fgMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel6 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel7 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel8 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel9 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel10 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents tabRevTxt As System.Windows.Forms.TabPage
    Friend WithEvents tabExpTxt As System.Windows.Forms.TabPage
    Friend WithEvents textBoxMergeExp As System.Windows.Forms.RichTextBox
    Friend WithEvents lblShoolname As System.Windows.Forms.Label
    Friend WithEvents lblShoolnnum As System.Windows.Forms.Label
    Friend WithEvents lblgrpfilesfound As System.Windows.Forms.Label
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSecurity As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCybelioOverrideCode As System.Windows.Forms.TextBox
    Friend WithEvents lblDuplicate As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnPathDefault As System.Windows.Forms.Button
    Friend WithEvents btnBrowsetoFolder As System.Windows.Forms.Button
    Friend WithEvents grpcompare As System.Windows.Forms.GroupBox
    Friend WithEvents txt5600rev As System.Windows.Forms.TextBox
    Friend WithEvents txt5600exp As System.Windows.Forms.TextBox
    Friend WithEvents txt5100rev As System.Windows.Forms.TextBox
    Friend WithEvents txt5200exp As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pic5600notok As System.Windows.Forms.PictureBox
    Friend WithEvents pic5600ok As System.Windows.Forms.PictureBox
    Friend WithEvents pic5200notok As System.Windows.Forms.PictureBox
    Friend WithEvents pic5200ok As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents picinfo As System.Windows.Forms.PictureBox
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AministratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnUpdateRev As System.Windows.Forms.Button
    Friend WithEvents rdoRevAdmin As System.Windows.Forms.RadioButton
    Friend WithEvents rdoExpAdmin As System.Windows.Forms.RadioButton
    Friend WithEvents txtTotalrev As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtExpTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnHelpFile As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents rdoExpCloud As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRevCloud As System.Windows.Forms.RadioButton
    Friend WithEvents btnGetSchool As System.Windows.Forms.Button
    Friend WithEvents txtSchoolCountynum As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtFTP As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents cboCountyDist As System.Windows.Forms.ComboBox

End Class
