<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AwardsControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageListBadges As System.Windows.Forms.ImageList
    Friend WithEvents ImageListMedals As System.Windows.Forms.ImageList
    Friend WithEvents ImageListRibbons As System.Windows.Forms.ImageList
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents NavBarGroupControlContainer2 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents NavBarGroupControlContainer3 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents Badges As System.Windows.Forms.ListView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Medals As System.Windows.Forms.ListView
    Friend WithEvents Ribbons As System.Windows.Forms.ListView

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AwardsControl))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text Image", 49)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text Image", 17)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text Image", 17)
        Me.ImageListBadges = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListMedals = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListRibbons = New System.Windows.Forms.ImageList(Me.components)
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.Badges = New System.Windows.Forms.ListView
        Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.Medals = New System.Windows.Forms.ListView
        Me.NavBarGroupControlContainer3 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.Ribbons = New System.Windows.Forms.ListView
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl1.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        Me.NavBarGroupControlContainer2.SuspendLayout()
        Me.NavBarGroupControlContainer3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageListBadges
        '
        Me.ImageListBadges.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListBadges.ImageSize = New System.Drawing.Size(128, 128)
        Me.ImageListBadges.ImageStream = CType(resources.GetObject("ImageListBadges.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListBadges.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListMedals
        '
        Me.ImageListMedals.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListMedals.ImageSize = New System.Drawing.Size(128, 128)
        Me.ImageListMedals.ImageStream = CType(resources.GetObject("ImageListMedals.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMedals.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListRibbons
        '
        Me.ImageListRibbons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListRibbons.ImageSize = New System.Drawing.Size(128, 64)
        Me.ImageListRibbons.ImageStream = CType(resources.GetObject("ImageListRibbons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListRibbons.TransparentColor = System.Drawing.Color.Transparent
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.AllowDrop = True
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer2)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer3)
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2, Me.NavBarGroup3})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.Size = New System.Drawing.Size(757, 494)
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.AdvExplorerBarViewInfoRegistrator
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Badges"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 333
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.Badges)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(719, 333)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'Badges
        '
        Me.Badges.BackColor = System.Drawing.Color.Black
        Me.Badges.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Badges.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Badges.ForeColor = System.Drawing.Color.White
        Me.Badges.HoverSelection = True
        ListViewItem1.Tag = "testtag"
        Me.Badges.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.Badges.LargeImageList = Me.ImageListBadges
        Me.Badges.Location = New System.Drawing.Point(0, 0)
        Me.Badges.MultiSelect = False
        Me.Badges.Name = "Badges"
        Me.Badges.Size = New System.Drawing.Size(719, 333)
        Me.Badges.TabIndex = 0
        '
        'NavBarGroupControlContainer2
        '
        Me.NavBarGroupControlContainer2.Controls.Add(Me.Medals)
        Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
        Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(719, 159)
        Me.NavBarGroupControlContainer2.TabIndex = 1
        '
        'Medals
        '
        Me.Medals.BackColor = System.Drawing.Color.Black
        Me.Medals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Medals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Medals.ForeColor = System.Drawing.Color.White
        Me.Medals.HoverSelection = True
        Me.Medals.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem2})
        Me.Medals.LargeImageList = Me.ImageListMedals
        Me.Medals.Location = New System.Drawing.Point(0, 0)
        Me.Medals.MultiSelect = False
        Me.Medals.Name = "Medals"
        Me.Medals.Size = New System.Drawing.Size(719, 159)
        Me.Medals.TabIndex = 1
        '
        'NavBarGroupControlContainer3
        '
        Me.NavBarGroupControlContainer3.Controls.Add(Me.Ribbons)
        Me.NavBarGroupControlContainer3.Name = "NavBarGroupControlContainer3"
        Me.NavBarGroupControlContainer3.Size = New System.Drawing.Size(719, 107)
        Me.NavBarGroupControlContainer3.TabIndex = 2
        '
        'Ribbons
        '
        Me.Ribbons.BackColor = System.Drawing.Color.Black
        Me.Ribbons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ribbons.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ribbons.ForeColor = System.Drawing.Color.White
        Me.Ribbons.HoverSelection = True
        Me.Ribbons.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem3})
        Me.Ribbons.LargeImageList = Me.ImageListRibbons
        Me.Ribbons.Location = New System.Drawing.Point(0, 0)
        Me.Ribbons.MultiSelect = False
        Me.Ribbons.Name = "Ribbons"
        Me.Ribbons.Size = New System.Drawing.Size(719, 107)
        Me.Ribbons.TabIndex = 1
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Medals"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer2
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 160
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "Ribbons"
        Me.NavBarGroup3.ControlContainer = Me.NavBarGroupControlContainer3
        Me.NavBarGroup3.Expanded = True
        Me.NavBarGroup3.GroupClientHeight = 108
        Me.NavBarGroup3.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        '
        'AwardsControl
        '
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "AwardsControl"
        Me.Size = New System.Drawing.Size(757, 494)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl1.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        Me.NavBarGroupControlContainer2.ResumeLayout(False)
        Me.NavBarGroupControlContainer3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
