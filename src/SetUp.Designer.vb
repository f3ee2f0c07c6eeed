<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetUp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPurchase As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuLine2_1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _TestSel_1 As System.Windows.Forms.RadioButton
    Public WithEvents _TestSel_0 As System.Windows.Forms.RadioButton
    Public WithEvents _TestSel_2 As System.Windows.Forms.RadioButton
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents LoadVocabFrame As System.Windows.Forms.GroupBox
    Public WithEvents UserName3 As System.Windows.Forms.TextBox
    Public WithEvents UserName1 As System.Windows.Forms.Label
    Public WithEvents UserName2 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents StartTest As System.Windows.Forms.Button
    Public WithEvents ViewScores As System.Windows.Forms.Button
    Public WithEvents HelpDecl As System.Windows.Forms.Button
    Public WithEvents _DeclSel_0 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_1 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_2 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_3 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_4 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_5 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_6 As System.Windows.Forms.CheckBox
    Public WithEvents _DeclSel_7 As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents HelpCase As System.Windows.Forms.Button
    Public WithEvents _NumbSel_2 As System.Windows.Forms.RadioButton
    Public WithEvents _NumbSel_1 As System.Windows.Forms.RadioButton
    Public WithEvents _NumbSel_0 As System.Windows.Forms.RadioButton
    Public WithEvents _CaseSel_5 As System.Windows.Forms.CheckBox
    Public WithEvents _CaseSel_4 As System.Windows.Forms.CheckBox
    Public WithEvents _CaseSel_3 As System.Windows.Forms.CheckBox
    Public WithEvents _CaseSel_2 As System.Windows.Forms.CheckBox
    Public WithEvents _CaseSel_1 As System.Windows.Forms.CheckBox
    Public WithEvents _CaseSel_0 As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents ContentList As System.Windows.Forms.ComboBox
    Public WithEvents ParaSel As System.Windows.Forms.CheckBox
    Public WithEvents VocabSel As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents SoundOn As System.Windows.Forms.CheckBox
    Public WithEvents MusicOn As System.Windows.Forms.CheckBox
    Public WithEvents HighlightOn As System.Windows.Forms.CheckBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents _TimeSel_2 As System.Windows.Forms.RadioButton
    Public WithEvents _TimeSel_0 As System.Windows.Forms.RadioButton
    Public WithEvents _TimeSel_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents _NumQSel_0 As System.Windows.Forms.RadioButton
    Public WithEvents _NumQSel_1 As System.Windows.Forms.RadioButton
    Public WithEvents _NumQSel_2 As System.Windows.Forms.RadioButton
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents DemoInfo As System.Windows.Forms.Label
    Public WithEvents Header As System.Windows.Forms.Label
    Public WithEvents Author As System.Windows.Forms.Label
    Public WithEvents LicenceExpiry As System.Windows.Forms.Label
    Public WithEvents HeadBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetUp))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.HeadBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuLine2_2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPurchase = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuLine2_1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainFrame = New System.Windows.Forms.Panel()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me._TestSel_1 = New System.Windows.Forms.RadioButton()
        Me._TestSel_0 = New System.Windows.Forms.RadioButton()
        Me._TestSel_2 = New System.Windows.Forms.RadioButton()
        Me.LoadVocabFrame = New System.Windows.Forms.GroupBox()
        Me.FileVLoaded1 = New System.Windows.Forms.Label()
        Me.FileVLoaded2 = New System.Windows.Forms.Label()
        Me.LoadFile = New System.Windows.Forms.Button()
        Me.LoadLabel = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.UserName3 = New System.Windows.Forms.TextBox()
        Me.UserName1 = New System.Windows.Forms.Label()
        Me.UserName2 = New System.Windows.Forms.Label()
        Me.StartTest = New System.Windows.Forms.Button()
        Me.ViewScores = New System.Windows.Forms.Button()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.HelpDecl = New System.Windows.Forms.Button()
        Me._DeclSel_0 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_1 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_2 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_3 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_4 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_5 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_6 = New System.Windows.Forms.CheckBox()
        Me._DeclSel_7 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.HelpCase = New System.Windows.Forms.Button()
        Me._NumbSel_2 = New System.Windows.Forms.RadioButton()
        Me._NumbSel_1 = New System.Windows.Forms.RadioButton()
        Me._NumbSel_0 = New System.Windows.Forms.RadioButton()
        Me._CaseSel_5 = New System.Windows.Forms.CheckBox()
        Me._CaseSel_4 = New System.Windows.Forms.CheckBox()
        Me._CaseSel_3 = New System.Windows.Forms.CheckBox()
        Me._CaseSel_2 = New System.Windows.Forms.CheckBox()
        Me._CaseSel_1 = New System.Windows.Forms.CheckBox()
        Me._CaseSel_0 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me.ReviewSelection = New System.Windows.Forms.Button()
        Me.ViewSelection = New System.Windows.Forms.Button()
        Me.ContentList = New System.Windows.Forms.ComboBox()
        Me.ParaSel = New System.Windows.Forms.CheckBox()
        Me.VocabSel = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.SoundOn = New System.Windows.Forms.CheckBox()
        Me.MusicOn = New System.Windows.Forms.CheckBox()
        Me.HighlightOn = New System.Windows.Forms.CheckBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me._TimeSel_2 = New System.Windows.Forms.RadioButton()
        Me._TimeSel_0 = New System.Windows.Forms.RadioButton()
        Me._TimeSel_1 = New System.Windows.Forms.RadioButton()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me._NumQSel_0 = New System.Windows.Forms.RadioButton()
        Me._NumQSel_1 = New System.Windows.Forms.RadioButton()
        Me._NumQSel_2 = New System.Windows.Forms.RadioButton()
        Me.DemoInfo = New System.Windows.Forms.Label()
        Me.Header = New System.Windows.Forms.Label()
        Me.Author = New System.Windows.Forms.Label()
        Me.LicenceExpiry = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.MainFrame.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.LoadVocabFrame.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.HeadBorder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(520, 573)
        Me.ShapeContainer1.TabIndex = 62
        Me.ShapeContainer1.TabStop = False
        '
        'HeadBorder
        '
        Me.HeadBorder.BackColor = System.Drawing.Color.Yellow
        Me.HeadBorder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.HeadBorder.BorderColor = System.Drawing.Color.Red
        Me.HeadBorder.BorderWidth = 2
        Me.HeadBorder.CornerRadius = 7
        Me.HeadBorder.FillColor = System.Drawing.Color.Yellow
        Me.HeadBorder.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.HeadBorder.Location = New System.Drawing.Point(8, 8)
        Me.HeadBorder.Name = "HeadBorder"
        Me.HeadBorder.Size = New System.Drawing.Size(505, 61)
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(180, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearch, Me._mnuLine2_2, Me.mnuPurchase, Me._mnuLine2_1, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuSearch
        '
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(233, 22)
        Me.mnuSearch.Text = "Search for Help On..."
        '
        '_mnuLine2_2
        '
        Me._mnuLine2_2.Name = "_mnuLine2_2"
        Me._mnuLine2_2.Size = New System.Drawing.Size(230, 6)
        '
        'mnuPurchase
        '
        Me.mnuPurchase.Name = "mnuPurchase"
        Me.mnuPurchase.Size = New System.Drawing.Size(233, 22)
        Me.mnuPurchase.Text = "Latin Noun Master full version"
        '
        '_mnuLine2_1
        '
        Me._mnuLine2_1.Name = "_mnuLine2_1"
        Me._mnuLine2_1.Size = New System.Drawing.Size(230, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(233, 22)
        Me.mnuAbout.Text = "&About Latin Noun Master"
        '
        'MainFrame
        '
        Me.MainFrame.BackColor = System.Drawing.Color.Cyan
        Me.MainFrame.Controls.Add(Me.Frame4)
        Me.MainFrame.Controls.Add(Me.LoadVocabFrame)
        Me.MainFrame.Controls.Add(Me.Frame2)
        Me.MainFrame.Controls.Add(Me.StartTest)
        Me.MainFrame.Controls.Add(Me.ViewScores)
        Me.MainFrame.Controls.Add(Me.Frame9)
        Me.MainFrame.Controls.Add(Me.Frame5)
        Me.MainFrame.Controls.Add(Me.Frame6)
        Me.MainFrame.Controls.Add(Me.Frame8)
        Me.MainFrame.Controls.Add(Me.DemoInfo)
        Me.MainFrame.Controls.Add(Me.Header)
        Me.MainFrame.Controls.Add(Me.Author)
        Me.MainFrame.Controls.Add(Me.LicenceExpiry)
        Me.MainFrame.Controls.Add(Me.ShapeContainer1)
        Me.MainFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MainFrame.Location = New System.Drawing.Point(0, 24)
        Me.MainFrame.Name = "MainFrame"
        Me.MainFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainFrame.Size = New System.Drawing.Size(520, 573)
        Me.MainFrame.TabIndex = 0
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.Cyan
        Me.Frame4.Controls.Add(Me._TestSel_1)
        Me.Frame4.Controls.Add(Me._TestSel_0)
        Me.Frame4.Controls.Add(Me._TestSel_2)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 397)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(155, 65)
        Me.Frame4.TabIndex = 55
        Me.Frame4.TabStop = False
        '
        '_TestSel_1
        '
        Me._TestSel_1.BackColor = System.Drawing.Color.Cyan
        Me._TestSel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TestSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TestSel_1.ForeColor = System.Drawing.Color.Blue
        Me._TestSel_1.Location = New System.Drawing.Point(4, 43)
        Me._TestSel_1.Name = "_TestSel_1"
        Me._TestSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TestSel_1.Size = New System.Drawing.Size(149, 19)
        Me._TestSel_1.TabIndex = 58
        Me._TestSel_1.TabStop = True
        Me._TestSel_1.Text = "Type case"
        Me._TestSel_1.UseVisualStyleBackColor = False
        '
        '_TestSel_0
        '
        Me._TestSel_0.BackColor = System.Drawing.Color.Cyan
        Me._TestSel_0.Checked = True
        Me._TestSel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TestSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TestSel_0.ForeColor = System.Drawing.Color.Blue
        Me._TestSel_0.Location = New System.Drawing.Point(4, 11)
        Me._TestSel_0.Name = "_TestSel_0"
        Me._TestSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TestSel_0.Size = New System.Drawing.Size(149, 19)
        Me._TestSel_0.TabIndex = 57
        Me._TestSel_0.TabStop = True
        Me._TestSel_0.Text = "Identify case from list"
        Me._TestSel_0.UseVisualStyleBackColor = False
        '
        '_TestSel_2
        '
        Me._TestSel_2.BackColor = System.Drawing.Color.Cyan
        Me._TestSel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TestSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TestSel_2.ForeColor = System.Drawing.Color.Blue
        Me._TestSel_2.Location = New System.Drawing.Point(4, 27)
        Me._TestSel_2.Name = "_TestSel_2"
        Me._TestSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TestSel_2.Size = New System.Drawing.Size(149, 19)
        Me._TestSel_2.TabIndex = 56
        Me._TestSel_2.TabStop = True
        Me._TestSel_2.Text = "Identify possible case"
        Me._TestSel_2.UseVisualStyleBackColor = False
        '
        'LoadVocabFrame
        '
        Me.LoadVocabFrame.BackColor = System.Drawing.Color.Cyan
        Me.LoadVocabFrame.Controls.Add(Me.FileVLoaded1)
        Me.LoadVocabFrame.Controls.Add(Me.FileVLoaded2)
        Me.LoadVocabFrame.Controls.Add(Me.LoadFile)
        Me.LoadVocabFrame.Controls.Add(Me.LoadLabel)
        Me.LoadVocabFrame.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadVocabFrame.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LoadVocabFrame.Location = New System.Drawing.Point(8, 80)
        Me.LoadVocabFrame.Name = "LoadVocabFrame"
        Me.LoadVocabFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.LoadVocabFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadVocabFrame.Size = New System.Drawing.Size(505, 85)
        Me.LoadVocabFrame.TabIndex = 50
        Me.LoadVocabFrame.TabStop = False
        Me.LoadVocabFrame.Text = "Load noun file"
        '
        'FileVLoaded1
        '
        Me.FileVLoaded1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileVLoaded1.ForeColor = System.Drawing.Color.Magenta
        Me.FileVLoaded1.Location = New System.Drawing.Point(8, 59)
        Me.FileVLoaded1.Name = "FileVLoaded1"
        Me.FileVLoaded1.Size = New System.Drawing.Size(93, 21)
        Me.FileVLoaded1.TabIndex = 13
        Me.FileVLoaded1.Text = "File loaded :"
        Me.FileVLoaded1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FileVLoaded2
        '
        Me.FileVLoaded2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileVLoaded2.ForeColor = System.Drawing.Color.Magenta
        Me.FileVLoaded2.Location = New System.Drawing.Point(104, 59)
        Me.FileVLoaded2.Name = "FileVLoaded2"
        Me.FileVLoaded2.Size = New System.Drawing.Size(393, 21)
        Me.FileVLoaded2.TabIndex = 12
        Me.FileVLoaded2.Text = "(None)"
        Me.FileVLoaded2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoadFile
        '
        Me.LoadFile.BackColor = System.Drawing.Color.Blue
        Me.LoadFile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFile.ForeColor = System.Drawing.Color.White
        Me.LoadFile.Location = New System.Drawing.Point(355, 14)
        Me.LoadFile.Name = "LoadFile"
        Me.LoadFile.Size = New System.Drawing.Size(144, 39)
        Me.LoadFile.TabIndex = 11
        Me.LoadFile.Text = "Load Noun File"
        Me.LoadFile.UseVisualStyleBackColor = False
        '
        'LoadLabel
        '
        Me.LoadLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel.ForeColor = System.Drawing.Color.Blue
        Me.LoadLabel.Location = New System.Drawing.Point(6, 22)
        Me.LoadLabel.Name = "LoadLabel"
        Me.LoadLabel.Size = New System.Drawing.Size(339, 24)
        Me.LoadLabel.TabIndex = 10
        Me.LoadLabel.Text = "To use Latin Noun Master, first load a noun file."
        Me.LoadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Cyan
        Me.Frame2.Controls.Add(Me.UserName3)
        Me.Frame2.Controls.Add(Me.UserName1)
        Me.Frame2.Controls.Add(Me.UserName2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 463)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(505, 54)
        Me.Frame2.TabIndex = 46
        Me.Frame2.TabStop = False
        '
        'UserName3
        '
        Me.UserName3.AcceptsReturn = True
        Me.UserName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UserName3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UserName3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserName3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UserName3.Location = New System.Drawing.Point(112, 16)
        Me.UserName3.MaxLength = 20
        Me.UserName3.Name = "UserName3"
        Me.UserName3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserName3.Size = New System.Drawing.Size(385, 26)
        Me.UserName3.TabIndex = 47
        Me.UserName3.Text = "Text1"
        '
        'UserName1
        '
        Me.UserName1.BackColor = System.Drawing.Color.Cyan
        Me.UserName1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UserName1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserName1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UserName1.Location = New System.Drawing.Point(8, 20)
        Me.UserName1.Name = "UserName1"
        Me.UserName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserName1.Size = New System.Drawing.Size(97, 23)
        Me.UserName1.TabIndex = 49
        Me.UserName1.Text = "Your name :"
        '
        'UserName2
        '
        Me.UserName2.BackColor = System.Drawing.Color.Cyan
        Me.UserName2.Cursor = System.Windows.Forms.Cursors.Default
        Me.UserName2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserName2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UserName2.Location = New System.Drawing.Point(112, 20)
        Me.UserName2.Name = "UserName2"
        Me.UserName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserName2.Size = New System.Drawing.Size(377, 23)
        Me.UserName2.TabIndex = 48
        Me.UserName2.Text = "Network"
        '
        'StartTest
        '
        Me.StartTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StartTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartTest.Location = New System.Drawing.Point(356, 527)
        Me.StartTest.Name = "StartTest"
        Me.StartTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartTest.Size = New System.Drawing.Size(156, 37)
        Me.StartTest.TabIndex = 45
        Me.StartTest.Text = "Start Test"
        Me.StartTest.UseVisualStyleBackColor = False
        '
        'ViewScores
        '
        Me.ViewScores.BackColor = System.Drawing.Color.Green
        Me.ViewScores.Cursor = System.Windows.Forms.Cursors.Default
        Me.ViewScores.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewScores.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewScores.Location = New System.Drawing.Point(8, 527)
        Me.ViewScores.Name = "ViewScores"
        Me.ViewScores.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewScores.Size = New System.Drawing.Size(156, 37)
        Me.ViewScores.TabIndex = 44
        Me.ViewScores.Text = "View Scores"
        Me.ViewScores.UseVisualStyleBackColor = False
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.Color.Cyan
        Me.Frame9.Controls.Add(Me.Frame3)
        Me.Frame9.Controls.Add(Me.Frame1)
        Me.Frame9.Controls.Add(Me.Frame7)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame9.Location = New System.Drawing.Point(8, 173)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(505, 221)
        Me.Frame9.TabIndex = 14
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Set test criteria"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Cyan
        Me.Frame3.Controls.Add(Me.HelpDecl)
        Me.Frame3.Controls.Add(Me._DeclSel_0)
        Me.Frame3.Controls.Add(Me._DeclSel_1)
        Me.Frame3.Controls.Add(Me._DeclSel_2)
        Me.Frame3.Controls.Add(Me._DeclSel_3)
        Me.Frame3.Controls.Add(Me._DeclSel_4)
        Me.Frame3.Controls.Add(Me._DeclSel_5)
        Me.Frame3.Controls.Add(Me._DeclSel_6)
        Me.Frame3.Controls.Add(Me._DeclSel_7)
        Me.Frame3.Controls.Add(Me.Label2)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 20)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(489, 33)
        Me.Frame3.TabIndex = 33
        Me.Frame3.TabStop = False
        '
        'HelpDecl
        '
        Me.HelpDecl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HelpDecl.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpDecl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpDecl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpDecl.Location = New System.Drawing.Point(88, 11)
        Me.HelpDecl.Name = "HelpDecl"
        Me.HelpDecl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpDecl.Size = New System.Drawing.Size(21, 21)
        Me.HelpDecl.TabIndex = 42
        Me.HelpDecl.Text = "?"
        Me.HelpDecl.UseVisualStyleBackColor = False
        '
        '_DeclSel_0
        '
        Me._DeclSel_0.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_0.Checked = True
        Me._DeclSel_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._DeclSel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_0.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_0.Location = New System.Drawing.Point(128, 13)
        Me._DeclSel_0.Name = "_DeclSel_0"
        Me._DeclSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_0.Size = New System.Drawing.Size(37, 17)
        Me._DeclSel_0.TabIndex = 41
        Me._DeclSel_0.Text = "1"
        Me._DeclSel_0.UseVisualStyleBackColor = False
        '
        '_DeclSel_1
        '
        Me._DeclSel_1.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_1.Checked = True
        Me._DeclSel_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._DeclSel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_1.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_1.Location = New System.Drawing.Point(165, 13)
        Me._DeclSel_1.Name = "_DeclSel_1"
        Me._DeclSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_1.Size = New System.Drawing.Size(45, 17)
        Me._DeclSel_1.TabIndex = 40
        Me._DeclSel_1.Text = "2M"
        Me._DeclSel_1.UseVisualStyleBackColor = False
        '
        '_DeclSel_2
        '
        Me._DeclSel_2.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_2.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_2.Location = New System.Drawing.Point(210, 13)
        Me._DeclSel_2.Name = "_DeclSel_2"
        Me._DeclSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_2.Size = New System.Drawing.Size(45, 17)
        Me._DeclSel_2.TabIndex = 39
        Me._DeclSel_2.Text = "2N"
        Me._DeclSel_2.UseVisualStyleBackColor = False
        '
        '_DeclSel_3
        '
        Me._DeclSel_3.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_3.Checked = True
        Me._DeclSel_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._DeclSel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_3.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_3.Location = New System.Drawing.Point(255, 13)
        Me._DeclSel_3.Name = "_DeclSel_3"
        Me._DeclSel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_3.Size = New System.Drawing.Size(49, 17)
        Me._DeclSel_3.TabIndex = 38
        Me._DeclSel_3.Text = "3MF"
        Me._DeclSel_3.UseVisualStyleBackColor = False
        '
        '_DeclSel_4
        '
        Me._DeclSel_4.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_4.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_4.Location = New System.Drawing.Point(305, 13)
        Me._DeclSel_4.Name = "_DeclSel_4"
        Me._DeclSel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_4.Size = New System.Drawing.Size(45, 17)
        Me._DeclSel_4.TabIndex = 37
        Me._DeclSel_4.Text = "3N"
        Me._DeclSel_4.UseVisualStyleBackColor = False
        '
        '_DeclSel_5
        '
        Me._DeclSel_5.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_5.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_5.Location = New System.Drawing.Point(350, 13)
        Me._DeclSel_5.Name = "_DeclSel_5"
        Me._DeclSel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_5.Size = New System.Drawing.Size(49, 17)
        Me._DeclSel_5.TabIndex = 36
        Me._DeclSel_5.Text = "4MF"
        Me._DeclSel_5.UseVisualStyleBackColor = False
        '
        '_DeclSel_6
        '
        Me._DeclSel_6.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_6.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_6.Location = New System.Drawing.Point(400, 13)
        Me._DeclSel_6.Name = "_DeclSel_6"
        Me._DeclSel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_6.Size = New System.Drawing.Size(45, 17)
        Me._DeclSel_6.TabIndex = 35
        Me._DeclSel_6.Text = "4N"
        Me._DeclSel_6.UseVisualStyleBackColor = False
        '
        '_DeclSel_7
        '
        Me._DeclSel_7.BackColor = System.Drawing.Color.Cyan
        Me._DeclSel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeclSel_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeclSel_7.ForeColor = System.Drawing.Color.Blue
        Me._DeclSel_7.Location = New System.Drawing.Point(445, 13)
        Me._DeclSel_7.Name = "_DeclSel_7"
        Me._DeclSel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeclSel_7.Size = New System.Drawing.Size(31, 17)
        Me._DeclSel_7.TabIndex = 34
        Me._DeclSel_7.Text = "5"
        Me._DeclSel_7.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Cyan
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(8, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(77, 17)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Declensions"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Cyan
        Me.Frame1.Controls.Add(Me.HelpCase)
        Me.Frame1.Controls.Add(Me._NumbSel_2)
        Me.Frame1.Controls.Add(Me._NumbSel_1)
        Me.Frame1.Controls.Add(Me._NumbSel_0)
        Me.Frame1.Controls.Add(Me._CaseSel_5)
        Me.Frame1.Controls.Add(Me._CaseSel_4)
        Me.Frame1.Controls.Add(Me._CaseSel_3)
        Me.Frame1.Controls.Add(Me._CaseSel_2)
        Me.Frame1.Controls.Add(Me._CaseSel_1)
        Me.Frame1.Controls.Add(Me._CaseSel_0)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(8, 52)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(489, 67)
        Me.Frame1.TabIndex = 21
        Me.Frame1.TabStop = False
        '
        'HelpCase
        '
        Me.HelpCase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HelpCase.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpCase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpCase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpCase.Location = New System.Drawing.Point(88, 13)
        Me.HelpCase.Name = "HelpCase"
        Me.HelpCase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpCase.Size = New System.Drawing.Size(21, 21)
        Me.HelpCase.TabIndex = 31
        Me.HelpCase.Text = "?"
        Me.HelpCase.UseVisualStyleBackColor = False
        '
        '_NumbSel_2
        '
        Me._NumbSel_2.BackColor = System.Drawing.Color.Cyan
        Me._NumbSel_2.Checked = True
        Me._NumbSel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumbSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumbSel_2.ForeColor = System.Drawing.Color.Blue
        Me._NumbSel_2.Location = New System.Drawing.Point(376, 45)
        Me._NumbSel_2.Name = "_NumbSel_2"
        Me._NumbSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumbSel_2.Size = New System.Drawing.Size(73, 19)
        Me._NumbSel_2.TabIndex = 30
        Me._NumbSel_2.TabStop = True
        Me._NumbSel_2.Text = "Both"
        Me._NumbSel_2.UseVisualStyleBackColor = False
        '
        '_NumbSel_1
        '
        Me._NumbSel_1.BackColor = System.Drawing.Color.Cyan
        Me._NumbSel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumbSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumbSel_1.ForeColor = System.Drawing.Color.Blue
        Me._NumbSel_1.Location = New System.Drawing.Point(376, 29)
        Me._NumbSel_1.Name = "_NumbSel_1"
        Me._NumbSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumbSel_1.Size = New System.Drawing.Size(73, 19)
        Me._NumbSel_1.TabIndex = 29
        Me._NumbSel_1.TabStop = True
        Me._NumbSel_1.Text = "Plural"
        Me._NumbSel_1.UseVisualStyleBackColor = False
        '
        '_NumbSel_0
        '
        Me._NumbSel_0.BackColor = System.Drawing.Color.Cyan
        Me._NumbSel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumbSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumbSel_0.ForeColor = System.Drawing.Color.Blue
        Me._NumbSel_0.Location = New System.Drawing.Point(376, 13)
        Me._NumbSel_0.Name = "_NumbSel_0"
        Me._NumbSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumbSel_0.Size = New System.Drawing.Size(73, 19)
        Me._NumbSel_0.TabIndex = 28
        Me._NumbSel_0.TabStop = True
        Me._NumbSel_0.Text = "Singular"
        Me._NumbSel_0.UseVisualStyleBackColor = False
        '
        '_CaseSel_5
        '
        Me._CaseSel_5.BackColor = System.Drawing.Color.Cyan
        Me._CaseSel_5.Checked = True
        Me._CaseSel_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CaseSel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._CaseSel_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CaseSel_5.ForeColor = System.Drawing.Color.Blue
        Me._CaseSel_5.Location = New System.Drawing.Point(240, 45)
        Me._CaseSel_5.Name = "_CaseSel_5"
        Me._CaseSel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CaseSel_5.Size = New System.Drawing.Size(73, 17)
        Me._CaseSel_5.TabIndex = 27
        Me._CaseSel_5.Text = "Ablative"
        Me._CaseSel_5.UseVisualStyleBackColor = False
        '
        '_CaseSel_4
        '
        Me._CaseSel_4.BackColor = System.Drawing.Color.Cyan
        Me._CaseSel_4.Checked = True
        Me._CaseSel_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CaseSel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CaseSel_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CaseSel_4.ForeColor = System.Drawing.Color.Blue
        Me._CaseSel_4.Location = New System.Drawing.Point(240, 29)
        Me._CaseSel_4.Name = "_CaseSel_4"
        Me._CaseSel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CaseSel_4.Size = New System.Drawing.Size(65, 17)
        Me._CaseSel_4.TabIndex = 26
        Me._CaseSel_4.Text = "Dative"
        Me._CaseSel_4.UseVisualStyleBackColor = False
        '
        '_CaseSel_3
        '
        Me._CaseSel_3.BackColor = System.Drawing.Color.Cyan
        Me._CaseSel_3.Checked = True
        Me._CaseSel_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CaseSel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CaseSel_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CaseSel_3.ForeColor = System.Drawing.Color.Blue
        Me._CaseSel_3.Location = New System.Drawing.Point(240, 13)
        Me._CaseSel_3.Name = "_CaseSel_3"
        Me._CaseSel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CaseSel_3.Size = New System.Drawing.Size(73, 17)
        Me._CaseSel_3.TabIndex = 25
        Me._CaseSel_3.Text = "Genitive"
        Me._CaseSel_3.UseVisualStyleBackColor = False
        '
        '_CaseSel_2
        '
        Me._CaseSel_2.BackColor = System.Drawing.Color.Cyan
        Me._CaseSel_2.Checked = True
        Me._CaseSel_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CaseSel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CaseSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CaseSel_2.ForeColor = System.Drawing.Color.Blue
        Me._CaseSel_2.Location = New System.Drawing.Point(128, 46)
        Me._CaseSel_2.Name = "_CaseSel_2"
        Me._CaseSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CaseSel_2.Size = New System.Drawing.Size(89, 17)
        Me._CaseSel_2.TabIndex = 24
        Me._CaseSel_2.Text = "Accusative"
        Me._CaseSel_2.UseVisualStyleBackColor = False
        '
        '_CaseSel_1
        '
        Me._CaseSel_1.BackColor = System.Drawing.Color.Cyan
        Me._CaseSel_1.Checked = True
        Me._CaseSel_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CaseSel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CaseSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CaseSel_1.ForeColor = System.Drawing.Color.Blue
        Me._CaseSel_1.Location = New System.Drawing.Point(128, 30)
        Me._CaseSel_1.Name = "_CaseSel_1"
        Me._CaseSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CaseSel_1.Size = New System.Drawing.Size(89, 17)
        Me._CaseSel_1.TabIndex = 23
        Me._CaseSel_1.Text = "Vocative"
        Me._CaseSel_1.UseVisualStyleBackColor = False
        '
        '_CaseSel_0
        '
        Me._CaseSel_0.BackColor = System.Drawing.Color.Cyan
        Me._CaseSel_0.Checked = True
        Me._CaseSel_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CaseSel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CaseSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CaseSel_0.ForeColor = System.Drawing.Color.Blue
        Me._CaseSel_0.Location = New System.Drawing.Point(128, 14)
        Me._CaseSel_0.Name = "_CaseSel_0"
        Me._CaseSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CaseSel_0.Size = New System.Drawing.Size(89, 17)
        Me._CaseSel_0.TabIndex = 22
        Me._CaseSel_0.Text = "Nominative"
        Me._CaseSel_0.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Cyan
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(8, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(65, 17)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Cases"
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.Color.Cyan
        Me.Frame7.Controls.Add(Me.ReviewSelection)
        Me.Frame7.Controls.Add(Me.ViewSelection)
        Me.Frame7.Controls.Add(Me.ContentList)
        Me.Frame7.Controls.Add(Me.ParaSel)
        Me.Frame7.Controls.Add(Me.VocabSel)
        Me.Frame7.Controls.Add(Me.Label8)
        Me.Frame7.Controls.Add(Me.Label1)
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(8, 120)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(489, 94)
        Me.Frame7.TabIndex = 15
        Me.Frame7.TabStop = False
        '
        'ReviewSelection
        '
        Me.ReviewSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ReviewSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReviewSelection.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReviewSelection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReviewSelection.Location = New System.Drawing.Point(224, 66)
        Me.ReviewSelection.Name = "ReviewSelection"
        Me.ReviewSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReviewSelection.Size = New System.Drawing.Size(113, 21)
        Me.ReviewSelection.TabIndex = 59
        Me.ReviewSelection.Text = "Review Selection"
        Me.ReviewSelection.UseVisualStyleBackColor = False
        '
        'ViewSelection
        '
        Me.ViewSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ViewSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.ViewSelection.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewSelection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewSelection.Location = New System.Drawing.Point(120, 66)
        Me.ViewSelection.Name = "ViewSelection"
        Me.ViewSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewSelection.Size = New System.Drawing.Size(101, 21)
        Me.ViewSelection.TabIndex = 58
        Me.ViewSelection.Text = "View Selection"
        Me.ViewSelection.UseVisualStyleBackColor = False
        '
        'ContentList
        '
        Me.ContentList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContentList.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContentList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ContentList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContentList.ForeColor = System.Drawing.Color.Blue
        Me.ContentList.Location = New System.Drawing.Point(120, 36)
        Me.ContentList.Name = "ContentList"
        Me.ContentList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContentList.Size = New System.Drawing.Size(361, 23)
        Me.ContentList.Sorted = True
        Me.ContentList.TabIndex = 18
        '
        'ParaSel
        '
        Me.ParaSel.BackColor = System.Drawing.Color.Cyan
        Me.ParaSel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ParaSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ParaSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaSel.ForeColor = System.Drawing.Color.Blue
        Me.ParaSel.Location = New System.Drawing.Point(358, 11)
        Me.ParaSel.Name = "ParaSel"
        Me.ParaSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ParaSel.Size = New System.Drawing.Size(117, 19)
        Me.ParaSel.TabIndex = 17
        Me.ParaSel.Text = "Paradigms only"
        Me.ParaSel.UseVisualStyleBackColor = False
        '
        'VocabSel
        '
        Me.VocabSel.AcceptsReturn = True
        Me.VocabSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VocabSel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VocabSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VocabSel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VocabSel.Location = New System.Drawing.Point(120, 11)
        Me.VocabSel.MaxLength = 0
        Me.VocabSel.Name = "VocabSel"
        Me.VocabSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VocabSel.Size = New System.Drawing.Size(217, 21)
        Me.VocabSel.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Cyan
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(109, 17)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Noun list contents"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Cyan
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(8, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Noun lists"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Cyan
        Me.Frame5.Controls.Add(Me.SoundOn)
        Me.Frame5.Controls.Add(Me.MusicOn)
        Me.Frame5.Controls.Add(Me.HighlightOn)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(379, 397)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(134, 65)
        Me.Frame5.TabIndex = 10
        Me.Frame5.TabStop = False
        '
        'SoundOn
        '
        Me.SoundOn.BackColor = System.Drawing.Color.Cyan
        Me.SoundOn.Checked = True
        Me.SoundOn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SoundOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SoundOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundOn.ForeColor = System.Drawing.Color.Blue
        Me.SoundOn.Location = New System.Drawing.Point(6, 26)
        Me.SoundOn.Name = "SoundOn"
        Me.SoundOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundOn.Size = New System.Drawing.Size(123, 19)
        Me.SoundOn.TabIndex = 13
        Me.SoundOn.Text = "Sound"
        Me.SoundOn.UseVisualStyleBackColor = False
        '
        'MusicOn
        '
        Me.MusicOn.BackColor = System.Drawing.Color.Cyan
        Me.MusicOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.MusicOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MusicOn.ForeColor = System.Drawing.Color.Blue
        Me.MusicOn.Location = New System.Drawing.Point(6, 10)
        Me.MusicOn.Name = "MusicOn"
        Me.MusicOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MusicOn.Size = New System.Drawing.Size(123, 19)
        Me.MusicOn.TabIndex = 12
        Me.MusicOn.Text = "Music"
        Me.MusicOn.UseVisualStyleBackColor = False
        '
        'HighlightOn
        '
        Me.HighlightOn.BackColor = System.Drawing.Color.Cyan
        Me.HighlightOn.Checked = True
        Me.HighlightOn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HighlightOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.HighlightOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighlightOn.ForeColor = System.Drawing.Color.Blue
        Me.HighlightOn.Location = New System.Drawing.Point(6, 42)
        Me.HighlightOn.Name = "HighlightOn"
        Me.HighlightOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HighlightOn.Size = New System.Drawing.Size(123, 19)
        Me.HighlightOn.TabIndex = 11
        Me.HighlightOn.Text = "Highlight endings"
        Me.HighlightOn.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.Cyan
        Me.Frame6.Controls.Add(Me._TimeSel_2)
        Me.Frame6.Controls.Add(Me._TimeSel_0)
        Me.Frame6.Controls.Add(Me._TimeSel_1)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(275, 397)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(104, 65)
        Me.Frame6.TabIndex = 6
        Me.Frame6.TabStop = False
        '
        '_TimeSel_2
        '
        Me._TimeSel_2.BackColor = System.Drawing.Color.Cyan
        Me._TimeSel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeSel_2.ForeColor = System.Drawing.Color.Blue
        Me._TimeSel_2.Location = New System.Drawing.Point(4, 42)
        Me._TimeSel_2.Name = "_TimeSel_2"
        Me._TimeSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeSel_2.Size = New System.Drawing.Size(99, 19)
        Me._TimeSel_2.TabIndex = 9
        Me._TimeSel_2.TabStop = True
        Me._TimeSel_2.Text = "Timed (hard)"
        Me._TimeSel_2.UseVisualStyleBackColor = False
        '
        '_TimeSel_0
        '
        Me._TimeSel_0.BackColor = System.Drawing.Color.Cyan
        Me._TimeSel_0.Checked = True
        Me._TimeSel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeSel_0.ForeColor = System.Drawing.Color.Blue
        Me._TimeSel_0.Location = New System.Drawing.Point(4, 10)
        Me._TimeSel_0.Name = "_TimeSel_0"
        Me._TimeSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeSel_0.Size = New System.Drawing.Size(99, 19)
        Me._TimeSel_0.TabIndex = 8
        Me._TimeSel_0.TabStop = True
        Me._TimeSel_0.Text = "Untimed"
        Me._TimeSel_0.UseVisualStyleBackColor = False
        '
        '_TimeSel_1
        '
        Me._TimeSel_1.BackColor = System.Drawing.Color.Cyan
        Me._TimeSel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeSel_1.ForeColor = System.Drawing.Color.Blue
        Me._TimeSel_1.Location = New System.Drawing.Point(4, 26)
        Me._TimeSel_1.Name = "_TimeSel_1"
        Me._TimeSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeSel_1.Size = New System.Drawing.Size(99, 19)
        Me._TimeSel_1.TabIndex = 7
        Me._TimeSel_1.TabStop = True
        Me._TimeSel_1.Text = "Timed (easy)"
        Me._TimeSel_1.UseVisualStyleBackColor = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.Cyan
        Me.Frame8.Controls.Add(Me._NumQSel_0)
        Me.Frame8.Controls.Add(Me._NumQSel_1)
        Me.Frame8.Controls.Add(Me._NumQSel_2)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(163, 397)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(112, 65)
        Me.Frame8.TabIndex = 2
        Me.Frame8.TabStop = False
        '
        '_NumQSel_0
        '
        Me._NumQSel_0.BackColor = System.Drawing.Color.Cyan
        Me._NumQSel_0.Checked = True
        Me._NumQSel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumQSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumQSel_0.ForeColor = System.Drawing.Color.Blue
        Me._NumQSel_0.Location = New System.Drawing.Point(4, 10)
        Me._NumQSel_0.Name = "_NumQSel_0"
        Me._NumQSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumQSel_0.Size = New System.Drawing.Size(101, 19)
        Me._NumQSel_0.TabIndex = 5
        Me._NumQSel_0.TabStop = True
        Me._NumQSel_0.Text = "10 questions"
        Me._NumQSel_0.UseVisualStyleBackColor = False
        '
        '_NumQSel_1
        '
        Me._NumQSel_1.BackColor = System.Drawing.Color.Cyan
        Me._NumQSel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumQSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumQSel_1.ForeColor = System.Drawing.Color.Blue
        Me._NumQSel_1.Location = New System.Drawing.Point(4, 26)
        Me._NumQSel_1.Name = "_NumQSel_1"
        Me._NumQSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumQSel_1.Size = New System.Drawing.Size(101, 19)
        Me._NumQSel_1.TabIndex = 4
        Me._NumQSel_1.Text = "20 questions"
        Me._NumQSel_1.UseVisualStyleBackColor = False
        '
        '_NumQSel_2
        '
        Me._NumQSel_2.BackColor = System.Drawing.Color.Cyan
        Me._NumQSel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumQSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumQSel_2.ForeColor = System.Drawing.Color.Blue
        Me._NumQSel_2.Location = New System.Drawing.Point(4, 42)
        Me._NumQSel_2.Name = "_NumQSel_2"
        Me._NumQSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumQSel_2.Size = New System.Drawing.Size(101, 19)
        Me._NumQSel_2.TabIndex = 3
        Me._NumQSel_2.Text = "Unlimited"
        Me._NumQSel_2.UseVisualStyleBackColor = False
        '
        'DemoInfo
        '
        Me.DemoInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DemoInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DemoInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.DemoInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DemoInfo.Location = New System.Drawing.Point(20, 21)
        Me.DemoInfo.Name = "DemoInfo"
        Me.DemoInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DemoInfo.Size = New System.Drawing.Size(81, 35)
        Me.DemoInfo.TabIndex = 59
        Me.DemoInfo.Text = "Demo Version"
        Me.DemoInfo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.Yellow
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.Color.Blue
        Me.Header.Location = New System.Drawing.Point(16, 9)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(489, 37)
        Me.Header.TabIndex = 61
        Me.Header.Text = "Latin Noun Master"
        Me.Header.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Author
        '
        Me.Author.BackColor = System.Drawing.Color.Yellow
        Me.Author.Cursor = System.Windows.Forms.Cursors.Default
        Me.Author.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Author.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Author.Location = New System.Drawing.Point(16, 49)
        Me.Author.Name = "Author"
        Me.Author.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Author.Size = New System.Drawing.Size(489, 17)
        Me.Author.TabIndex = 60
        Me.Author.Text = "© Jane Example (30.03.00)"
        Me.Author.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LicenceExpiry
        '
        Me.LicenceExpiry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LicenceExpiry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LicenceExpiry.Cursor = System.Windows.Forms.Cursors.Default
        Me.LicenceExpiry.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenceExpiry.ForeColor = System.Drawing.Color.Red
        Me.LicenceExpiry.Location = New System.Drawing.Point(8, 577)
        Me.LicenceExpiry.Name = "LicenceExpiry"
        Me.LicenceExpiry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LicenceExpiry.Size = New System.Drawing.Size(503, 21)
        Me.LicenceExpiry.TabIndex = 1
        Me.LicenceExpiry.Text = "The time limit for use of this software expires in 30 days."
        Me.LicenceExpiry.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(520, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'SetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 597)
        Me.Controls.Add(Me.MainFrame)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetUp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Latin Noun Ending Tester Setup"
        Me.MainFrame.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.LoadVocabFrame.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileVLoaded1 As System.Windows.Forms.Label
    Friend WithEvents FileVLoaded2 As System.Windows.Forms.Label
    Friend WithEvents LoadFile As System.Windows.Forms.Button
    Friend WithEvents LoadLabel As System.Windows.Forms.Label
    Public WithEvents ViewSelection As System.Windows.Forms.Button
    Public WithEvents ReviewSelection As System.Windows.Forms.Button
    Public WithEvents MainMenu1 As MenuStrip
    Friend WithEvents MainFrame As Panel
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents mnuSearch As ToolStripMenuItem
    Friend WithEvents _mnuLine2_2 As ToolStripSeparator
End Class
