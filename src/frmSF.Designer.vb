<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtsf As System.Windows.Forms.RichTextBox
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtComments As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents cm1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnClr As System.Windows.Forms.Button
    Friend WithEvents btnBu As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnLoad As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents btnCom As System.Windows.Forms.Button
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents btnSave As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents lstMN As System.Windows.Forms.CheckedListBox
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents btnOpen As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnCut As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnCopy As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnPaste As System.Windows.Forms.ToolBarButton
    Friend WithEvents s1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnDel As System.Windows.Forms.ToolBarButton
    Friend WithEvents lst1 As System.Windows.Forms.ImageList
    Friend WithEvents btnUndo As System.Windows.Forms.ToolBarButton
    Friend WithEvents lst2 As System.Windows.Forms.ImageList
    Friend WithEvents pg1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cboName As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents tt1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSF))
        Me.btnImport = New System.Windows.Forms.Button()
        Me.txtComments = New System.Windows.Forms.RichTextBox()
        Me.txtsf = New System.Windows.Forms.RichTextBox()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.cboName = New System.Windows.Forms.ComboBox()
        Me.lstMN = New System.Windows.Forms.CheckedListBox()
        Me.btnClr = New System.Windows.Forms.Button()
        Me.btnBu = New System.Windows.Forms.Button()
        Me.btnCom = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.btnOpen = New System.Windows.Forms.ToolBarButton()
        Me.btnLoad = New System.Windows.Forms.ToolBarButton()
        Me.btnSave = New System.Windows.Forms.ToolBarButton()
        Me.s1 = New System.Windows.Forms.ToolBarButton()
        Me.btnCut = New System.Windows.Forms.ToolBarButton()
        Me.btnCopy = New System.Windows.Forms.ToolBarButton()
        Me.btnPaste = New System.Windows.Forms.ToolBarButton()
        Me.btnDel = New System.Windows.Forms.ToolBarButton()
        Me.btnUndo = New System.Windows.Forms.ToolBarButton()
        Me.lst1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lst2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pg1 = New System.Windows.Forms.ProgressBar()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cm1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.tt1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnImport
        '
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnImport.Location = New System.Drawing.Point(8, 384)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(232, 32)
        Me.btnImport.TabIndex = 0
        Me.btnImport.Text = "Import a  GTASAsf"
        '
        'txtComments
        '
        Me.txtComments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComments.Location = New System.Drawing.Point(3, 56)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(447, 404)
        Me.txtComments.TabIndex = 2
        Me.txtComments.Text = ""
        '
        'txtsf
        '
        Me.txtsf.HideSelection = False
        Me.txtsf.Location = New System.Drawing.Point(8, 496)
        Me.txtsf.Name = "txtsf"
        Me.txtsf.Size = New System.Drawing.Size(232, 48)
        Me.txtsf.TabIndex = 3
        Me.txtsf.Text = ""
        Me.txtsf.Visible = False
        '
        'dlgOpen
        '
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.lst2
        Me.TabControl1.Location = New System.Drawing.Point(0, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(712, 493)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(704, 463)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Save games (Backup)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtComments)
        Me.GroupBox1.Controls.Add(Me.Splitter1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(704, 463)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(450, 56)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 404)
        Me.Splitter1.TabIndex = 8
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.btnExport)
        Me.Panel2.Controls.Add(Me.cboName)
        Me.Panel2.Controls.Add(Me.lstMN)
        Me.Panel2.Controls.Add(Me.btnClr)
        Me.Panel2.Controls.Add(Me.btnBu)
        Me.Panel2.Controls.Add(Me.btnCom)
        Me.Panel2.Controls.Add(Me.btnImport)
        Me.Panel2.Controls.Add(Me.txtsf)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(453, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(248, 404)
        Me.Panel2.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 472)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Export As :"
        '
        'btnExport
        '
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExport.Location = New System.Drawing.Point(8, 424)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(232, 32)
        Me.btnExport.TabIndex = 15
        Me.btnExport.Text = "Export a  GTASAsf"
        '
        'cboName
        '
        Me.cboName.Items.AddRange(New Object() {"GTASAsf1.b", "GTASAsf2.b", "GTASAsf3.b", "GTASAsf4.b", "GTASAsf5.b", "GTASAsf6.b", "GTASAsf6.b", "GTASAsf7.b", "GTASAsf8.b"})
        Me.cboName.Location = New System.Drawing.Point(72, 464)
        Me.cboName.Name = "cboName"
        Me.cboName.Size = New System.Drawing.Size(168, 21)
        Me.cboName.TabIndex = 14
        Me.cboName.Text = "GTASAsf2.b"
        '
        'lstMN
        '
        Me.lstMN.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstMN.Items.AddRange(New Object() {"Introduction", "Big Smoke", "Ryder ", "Tagging up Turf", "Cleaning the Hood", "Drive-thru", "Nines and AK's", "Drive-by", "Sweet's Girl", "Doberman", "Los Sepulcros", "Cesar Vialpando", "High Stakes, Low-Rider", "Home Invasion", "Catalyst", "Robbing Uncle Sam", "OG Loc", "Running Dog", "Wrong Side of the", "Just Business", "Life's a Beach", "Madd Dogg's Rhymes", "Management Issues", "House Party", "Burning Desire", "Gray Imports", "Reuniting the Families", "The Green Sabre", "Badlands", "First Date", "King in Exile", "First Base", "Gone Courting", "Made in Heaven", "Wu Zi Mu", "Farewell, My Love", "Tanker Commander", "Against All Odds", "Local Liquor Store", "Small Town Bank", "Body Harvest", "Are You Going to", "Wear Flowers In", "555 WE TIP", "Deconstruction", "Photo Opportunity", "Jizzy", "T-Bone Mendez", "Mike Toreno", "Outrider", "Snail Trail", "Ice Cold Killa", "Pier 69", "Toreno's Last Flight", "Yay Ka-Boom-Boom", "Air Raid", "Supply Lines", "New Model Army", "Mountain Cloud Boys", "Ran Fa Li", "Lure", "Amphibious Assault", "The Da Nang Thang", "Zeroing In", "Test Drive", "Customs Fast Track", "Puncture Wounds", "Monster", "HighJack", "Interdiction", "Verdant Meadows", "Learning to Fly", "N.O.E.", "Stowaway", "Black Project", "Green Goo", "Fender Ketchup", "Explosive Situation", "You've Had Your Chips", "Don Peyote", "Intensive Care", "The Meat Business", "Scene: Fish in a Barrel", "Madd Dogg", "Freefall", "Saint Mark's Bistro", "Architectural Espionage", "Key to Her Heart", "Dam and Blast", "Cop Wheels", "Up,Up, and Away", "Breaking the Bank at Caligula's", "Misappropriation", "High Noon", "A Home in the Hills", "Vertical Bird", "Home Coming", "Cut Throat Business", "Beat Down on B-Dup", "Grove 4 Life", "Riot", "Los Desperados", "End of the Line"})
        Me.lstMN.Location = New System.Drawing.Point(0, 0)
        Me.lstMN.Name = "lstMN"
        Me.lstMN.Size = New System.Drawing.Size(248, 289)
        Me.lstMN.TabIndex = 10
        '
        'btnClr
        '
        Me.btnClr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClr.Location = New System.Drawing.Point(8, 344)
        Me.btnClr.Name = "btnClr"
        Me.btnClr.Size = New System.Drawing.Size(232, 32)
        Me.btnClr.TabIndex = 13
        Me.btnClr.Text = "Clear checked items"
        '
        'btnBu
        '
        Me.btnBu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBu.Location = New System.Drawing.Point(128, 304)
        Me.btnBu.Name = "btnBu"
        Me.btnBu.Size = New System.Drawing.Size(112, 32)
        Me.btnBu.TabIndex = 12
        Me.btnBu.Text = "Backuped items"
        '
        'btnCom
        '
        Me.btnCom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCom.Location = New System.Drawing.Point(8, 304)
        Me.btnCom.Name = "btnCom"
        Me.btnCom.Size = New System.Drawing.Size(112, 32)
        Me.btnCom.TabIndex = 11
        Me.btnCom.Text = "Commented items"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.ToolBar1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 16)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(698, 40)
        Me.Panel5.TabIndex = 10
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.btnOpen, Me.btnLoad, Me.btnSave, Me.s1, Me.btnCut, Me.btnCopy, Me.btnPaste, Me.btnDel, Me.btnUndo})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.lst1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(698, 42)
        Me.ToolBar1.TabIndex = 0
        '
        'btnOpen
        '
        Me.btnOpen.ImageIndex = 0
        Me.btnOpen.Text = "Open"
        Me.btnOpen.ToolTipText = "Open"
        '
        'btnLoad
        '
        Me.btnLoad.ImageIndex = 1
        Me.btnLoad.Text = "Load"
        Me.btnLoad.ToolTipText = "Load/Reload Comments"
        '
        'btnSave
        '
        Me.btnSave.ImageIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTipText = "Save Comments"
        '
        's1
        '
        Me.s1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btnCut
        '
        Me.btnCut.ImageIndex = 3
        Me.btnCut.Text = "Cut"
        Me.btnCut.ToolTipText = "Cut"
        '
        'btnCopy
        '
        Me.btnCopy.ImageIndex = 4
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.ToolTipText = "Copy"
        '
        'btnPaste
        '
        Me.btnPaste.ImageIndex = 5
        Me.btnPaste.Text = "Paste"
        Me.btnPaste.ToolTipText = "Paste"
        '
        'btnDel
        '
        Me.btnDel.ImageIndex = 6
        Me.btnDel.Text = "Delete"
        Me.btnDel.ToolTipText = "Delete"
        '
        'btnUndo
        '
        Me.btnUndo.ImageIndex = 7
        Me.btnUndo.Text = "Undo"
        Me.btnUndo.ToolTipText = "Undo"
        '
        'lst1
        '
        Me.lst1.ImageSize = New System.Drawing.Size(16, 16)
        Me.lst1.ImageStream = CType(resources.GetObject("lst1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.lst1.TransparentColor = System.Drawing.Color.Transparent
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(704, 463)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Options"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(704, 463)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(704, 463)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Cheats"
        '
        'lst2
        '
        Me.lst2.ImageSize = New System.Drawing.Size(16, 16)
        Me.lst2.ImageStream = CType(resources.GetObject("lst2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.lst2.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.pg1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 509)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(712, 60)
        Me.Panel3.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Progress: "
        '
        'pg1
        '
        Me.pg1.Location = New System.Drawing.Point(104, 8)
        Me.pg1.Name = "pg1"
        Me.pg1.Size = New System.Drawing.Size(904, 16)
        Me.pg1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(712, 16)
        Me.Panel4.TabIndex = 7
        '
        'cm1
        '
        Me.cm1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem8, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Cut"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "Copy"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "Paste"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "Delete"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 4
        Me.MenuItem8.Text = "Undo"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 5
        Me.MenuItem5.Text = "-"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 6
        Me.MenuItem6.Text = "Load/Reload"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 7
        Me.MenuItem7.Text = "Save Comments"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem14})
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 0
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13})
        Me.MenuItem9.Text = "File"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 0
        Me.MenuItem10.Text = "Import"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 1
        Me.MenuItem11.Text = "Export"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 2
        Me.MenuItem12.Text = "-"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 3
        Me.MenuItem13.Text = "Exit"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 1
        Me.MenuItem14.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem16, Me.MenuItem15})
        Me.MenuItem14.Text = "Help"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 1
        Me.MenuItem15.Text = "About"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1000, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "To Grand Theft Auto (SA), I Love You GTA."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 0
        Me.MenuItem16.Text = "Features"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(112, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(512, 184)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "NO OPTIONS AVAILABLE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(104, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(512, 184)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "NO CHEATS AVAILABLE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSF
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(712, 569)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSF"
        Me.Text = "GTA SF v1.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
