<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.BF2DS1 = New DorlaRen.BF2DS
        Me.DataView1 = New System.Data.DataView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraCalcManager1 = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UGPlayerInfo = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer3 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer4 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid3 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup5 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer5 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid4 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup6 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer6 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid5 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup7 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer7 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid6 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NavBarGroup8 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer8 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.UltraGrid7 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PlayerListTabs = New Infragistics.Win.UltraWinTabControl.UltraTabStripControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.AwardsControl1 = New DorlaRen.AwardsControl
        Me.Viewer1 = New DataDynamics.ActiveReports.Viewer.Viewer
        CType(Me.BF2DS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGPlayerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerListTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.UltraTabControl1.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.NavBarControl1.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        Me.NavBarGroupControlContainer2.SuspendLayout()
        Me.NavBarGroupControlContainer3.SuspendLayout()
        Me.NavBarGroupControlContainer4.SuspendLayout()
        Me.NavBarGroupControlContainer5.SuspendLayout()
        Me.NavBarGroupControlContainer6.SuspendLayout()
        Me.NavBarGroupControlContainer7.SuspendLayout()
        Me.NavBarGroupControlContainer8.SuspendLayout()
        Me.PlayerListTabs.SuspendLayout()
        Me.UltraTabSharedControlsPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BF2DS1
        '
        Me.BF2DS1.DataSetName = "BF2DS"
        '
        'DataView1
        '
        Me.DataView1.Table = Me.BF2DS1.PlayerInfo
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckedListBox1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 666)
        Me.Panel1.TabIndex = 0
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBox1.Location = New System.Drawing.Point(0, 60)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(160, 574)
        Me.CheckedListBox1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonRemove)
        Me.Panel2.Controls.Add(Me.ButtonAdd)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 634)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 32)
        Me.Panel2.TabIndex = 2
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(4, 4)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(74, 24)
        Me.ButtonAdd.TabIndex = 0
        Me.ButtonAdd.Text = "Add"
        '
        'ButtonRemove
        '
        Me.ButtonRemove.Location = New System.Drawing.Point(82, 4)
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.Size = New System.Drawing.Size(74, 24)
        Me.ButtonRemove.TabIndex = 1
        Me.ButtonRemove.Text = "Remove"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(160, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 666)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.UltraTabControl1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(163, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(837, 666)
        Me.Panel3.TabIndex = 2
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(837, 666)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab1.Key = "Stats"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Stats"
        UltraTab2.Key = "Awards"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Awards"
        UltraTab3.Key = "Report"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Report"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(833, 640)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NavBarControl1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(833, 640)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.PlayerListTabs)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(833, 640)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Viewer1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(833, 640)
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer2)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer3)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer4)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer5)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer6)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer7)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer8)
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2, Me.NavBarGroup3, Me.NavBarGroup4, Me.NavBarGroup5, Me.NavBarGroup6, Me.NavBarGroup7, Me.NavBarGroup8})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.Size = New System.Drawing.Size(833, 640)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.AdvExplorerBarViewInfoRegistrator
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Player Profile"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 200
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.UGPlayerInfo)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'UGPlayerInfo
        '
        Me.UGPlayerInfo.DataSource = Me.DataView1
        Me.UGPlayerInfo.DrawFilter = New SelectedCellForeColorDrawFilter
        Me.UGPlayerInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UGPlayerInfo.Location = New System.Drawing.Point(0, 0)
        Me.UGPlayerInfo.Name = "UGPlayerInfo"
        Me.UGPlayerInfo.Size = New System.Drawing.Size(795, 200)
        Me.UGPlayerInfo.TabIndex = 0
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Teamwork"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer2
        Me.NavBarGroup2.Expanded = False
        Me.NavBarGroup2.GroupClientHeight = 200
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer2
        '
        Me.NavBarGroupControlContainer2.Controls.Add(Me.UltraGrid1)
        Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
        Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer2.TabIndex = 1
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.DataView1
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid1.TabIndex = 0
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "Combat"
        Me.NavBarGroup3.ControlContainer = Me.NavBarGroupControlContainer3
        Me.NavBarGroup3.Expanded = False
        Me.NavBarGroup3.GroupClientHeight = 200
        Me.NavBarGroup3.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavBarGroupControlContainer3
        '
        Me.NavBarGroupControlContainer3.Controls.Add(Me.UltraGrid2)
        Me.NavBarGroupControlContainer3.Name = "NavBarGroupControlContainer3"
        Me.NavBarGroupControlContainer3.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer3.TabIndex = 2
        '
        'UltraGrid2
        '
        Me.UltraGrid2.DataSource = Me.DataView1
        Me.UltraGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid2.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid2.Name = "UltraGrid2"
        Me.UltraGrid2.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid2.TabIndex = 0
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "Armies"
        Me.NavBarGroup4.ControlContainer = Me.NavBarGroupControlContainer4
        Me.NavBarGroup4.Expanded = False
        Me.NavBarGroup4.GroupClientHeight = 200
        Me.NavBarGroup4.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavBarGroupControlContainer4
        '
        Me.NavBarGroupControlContainer4.Controls.Add(Me.UltraGrid3)
        Me.NavBarGroupControlContainer4.Name = "NavBarGroupControlContainer4"
        Me.NavBarGroupControlContainer4.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer4.TabIndex = 3
        '
        'UltraGrid3
        '
        Me.UltraGrid3.DataSource = Me.DataView1
        Me.UltraGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid3.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid3.Name = "UltraGrid3"
        Me.UltraGrid3.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid3.TabIndex = 0
        '
        'NavBarGroup5
        '
        Me.NavBarGroup5.Caption = "Maps"
        Me.NavBarGroup5.ControlContainer = Me.NavBarGroupControlContainer5
        Me.NavBarGroup5.Expanded = False
        Me.NavBarGroup5.GroupClientHeight = 200
        Me.NavBarGroup5.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup5.Name = "NavBarGroup5"
        '
        'NavBarGroupControlContainer5
        '
        Me.NavBarGroupControlContainer5.Controls.Add(Me.UltraGrid4)
        Me.NavBarGroupControlContainer5.Name = "NavBarGroupControlContainer5"
        Me.NavBarGroupControlContainer5.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer5.TabIndex = 4
        '
        'UltraGrid4
        '
        Me.UltraGrid4.DataSource = Me.DataView1
        Me.UltraGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid4.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid4.Name = "UltraGrid4"
        Me.UltraGrid4.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid4.TabIndex = 0
        '
        'NavBarGroup6
        '
        Me.NavBarGroup6.Caption = "Vehicles"
        Me.NavBarGroup6.ControlContainer = Me.NavBarGroupControlContainer6
        Me.NavBarGroup6.Expanded = False
        Me.NavBarGroup6.GroupClientHeight = 200
        Me.NavBarGroup6.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup6.Name = "NavBarGroup6"
        '
        'NavBarGroupControlContainer6
        '
        Me.NavBarGroupControlContainer6.Controls.Add(Me.UltraGrid5)
        Me.NavBarGroupControlContainer6.Name = "NavBarGroupControlContainer6"
        Me.NavBarGroupControlContainer6.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer6.TabIndex = 5
        '
        'UltraGrid5
        '
        Me.UltraGrid5.DataSource = Me.DataView1
        Me.UltraGrid5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid5.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid5.Name = "UltraGrid5"
        Me.UltraGrid5.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid5.TabIndex = 0
        '
        'NavBarGroup7
        '
        Me.NavBarGroup7.Caption = "Kits"
        Me.NavBarGroup7.ControlContainer = Me.NavBarGroupControlContainer7
        Me.NavBarGroup7.Expanded = False
        Me.NavBarGroup7.GroupClientHeight = 200
        Me.NavBarGroup7.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup7.Name = "NavBarGroup7"
        '
        'NavBarGroupControlContainer7
        '
        Me.NavBarGroupControlContainer7.Controls.Add(Me.UltraGrid6)
        Me.NavBarGroupControlContainer7.Name = "NavBarGroupControlContainer7"
        Me.NavBarGroupControlContainer7.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer7.TabIndex = 6
        '
        'UltraGrid6
        '
        Me.UltraGrid6.DataSource = Me.DataView1
        Me.UltraGrid6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid6.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid6.Name = "UltraGrid6"
        Me.UltraGrid6.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid6.TabIndex = 0
        '
        'NavBarGroup8
        '
        Me.NavBarGroup8.Caption = "Weapons"
        Me.NavBarGroup8.ControlContainer = Me.NavBarGroupControlContainer8
        Me.NavBarGroup8.Expanded = False
        Me.NavBarGroup8.GroupClientHeight = 200
        Me.NavBarGroup8.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup8.Name = "NavBarGroup8"
        '
        'NavBarGroupControlContainer8
        '
        Me.NavBarGroupControlContainer8.Controls.Add(Me.UltraGrid7)
        Me.NavBarGroupControlContainer8.Name = "NavBarGroupControlContainer8"
        Me.NavBarGroupControlContainer8.Size = New System.Drawing.Size(795, 200)
        Me.NavBarGroupControlContainer8.TabIndex = 7
        '
        'UltraGrid7
        '
        Me.UltraGrid7.DataSource = Me.DataView1
        Me.UltraGrid7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid7.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid7.Name = "UltraGrid7"
        Me.UltraGrid7.Size = New System.Drawing.Size(795, 200)
        Me.UltraGrid7.TabIndex = 0
        '
        'PlayerListTabs
        '
        Me.PlayerListTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.PlayerListTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlayerListTabs.Location = New System.Drawing.Point(0, 0)
        Me.PlayerListTabs.Name = "PlayerListTabs"
        Me.PlayerListTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.PlayerListTabs.Size = New System.Drawing.Size(833, 640)
        Me.PlayerListTabs.TabIndex = 0
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Controls.Add(Me.AwardsControl1)
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(831, 619)
        '
        'AwardsControl1
        '
        Me.AwardsControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AwardsControl1.Location = New System.Drawing.Point(0, 0)
        Me.AwardsControl1.Name = "AwardsControl1"
        Me.AwardsControl1.Size = New System.Drawing.Size(831, 619)
        Me.AwardsControl1.TabIndex = 0
        '
        'Viewer1
        '
        Me.Viewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Viewer1.Location = New System.Drawing.Point(0, 0)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.Size = New System.Drawing.Size(833, 640)
        Me.Viewer1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1000, 666)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DorlaRen"
        CType(Me.BF2DS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGPlayerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerListTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.UltraTabControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.NavBarControl1.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        Me.NavBarGroupControlContainer2.ResumeLayout(False)
        Me.NavBarGroupControlContainer3.ResumeLayout(False)
        Me.NavBarGroupControlContainer4.ResumeLayout(False)
        Me.NavBarGroupControlContainer5.ResumeLayout(False)
        Me.NavBarGroupControlContainer6.ResumeLayout(False)
        Me.NavBarGroupControlContainer7.ResumeLayout(False)
        Me.NavBarGroupControlContainer8.ResumeLayout(False)
        Me.PlayerListTabs.ResumeLayout(False)
        Me.UltraTabSharedControlsPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
