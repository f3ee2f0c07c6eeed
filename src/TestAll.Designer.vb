<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestAll
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Loading As System.Windows.Forms.Label
	Public WithEvents CoverFrame As System.Windows.Forms.Panel
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	Public WithEvents _Cases_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_10 As System.Windows.Forms.CheckBox
	Public WithEvents _Cases_11 As System.Windows.Forms.CheckBox
	Public WithEvents Quit As System.Windows.Forms.Button
	Public WithEvents Score1a As System.Windows.Forms.Label
	Public WithEvents Percent As System.Windows.Forms.Label
	Public WithEvents Score2a As System.Windows.Forms.Label
	Public WithEvents Score2 As System.Windows.Forms.Label
	Public WithEvents Score1 As System.Windows.Forms.Label
	Public WithEvents LastScore As System.Windows.Forms.Label
	Public WithEvents LastTotal As System.Windows.Forms.Label
	Public WithEvents Total1 As System.Windows.Forms.Label
	Public WithEvents Total2 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.Panel
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents _Cases_6 As System.Windows.Forms.CheckBox
	Public WithEvents Question As System.Windows.Forms.RichTextBox
	Public WithEvents CaretHider As System.Windows.Forms.TextBox
	Public WithEvents Singular As System.Windows.Forms.Label
	Public WithEvents Plural As System.Windows.Forms.Label
	Public WithEvents Instructions As System.Windows.Forms.Label
	Public WithEvents Answer1 As System.Windows.Forms.Label
	Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Shape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents TestInfo2 As System.Windows.Forms.Label
	Public WithEvents TestInfo1 As System.Windows.Forms.Label
	Public WithEvents TestInfo0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents QNum1 As System.Windows.Forms.Label
	Public WithEvents TimeLeft1 As System.Windows.Forms.Label
	Public WithEvents TimeLeft2 As System.Windows.Forms.Label
	Public WithEvents TimeLeft1a As System.Windows.Forms.Label
	Public WithEvents QNum2 As System.Windows.Forms.Label
	Public WithEvents QNum1a As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.Panel
	Public WithEvents Header As System.Windows.Forms.Label
	Public WithEvents HeadBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents MainFrame As System.Windows.Forms.Panel
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestAll))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Shape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.HeadBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.MainFrame = New System.Windows.Forms.Panel()
        Me.CoverFrame = New System.Windows.Forms.Panel()
        Me.Loading = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me._Cases_0 = New System.Windows.Forms.CheckBox()
        Me._Cases_1 = New System.Windows.Forms.CheckBox()
        Me._Cases_2 = New System.Windows.Forms.CheckBox()
        Me._Cases_3 = New System.Windows.Forms.CheckBox()
        Me._Cases_4 = New System.Windows.Forms.CheckBox()
        Me._Cases_5 = New System.Windows.Forms.CheckBox()
        Me._Cases_7 = New System.Windows.Forms.CheckBox()
        Me._Cases_8 = New System.Windows.Forms.CheckBox()
        Me._Cases_9 = New System.Windows.Forms.CheckBox()
        Me._Cases_10 = New System.Windows.Forms.CheckBox()
        Me._Cases_11 = New System.Windows.Forms.CheckBox()
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.Quit = New System.Windows.Forms.Button()
        Me.Score1a = New System.Windows.Forms.Label()
        Me.Percent = New System.Windows.Forms.Label()
        Me.Score2a = New System.Windows.Forms.Label()
        Me.Score2 = New System.Windows.Forms.Label()
        Me.Score1 = New System.Windows.Forms.Label()
        Me.LastScore = New System.Windows.Forms.Label()
        Me.LastTotal = New System.Windows.Forms.Label()
        Me.Total1 = New System.Windows.Forms.Label()
        Me.Total2 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Rating = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OK = New System.Windows.Forms.Button()
        Me._Cases_6 = New System.Windows.Forms.CheckBox()
        Me.Question = New System.Windows.Forms.RichTextBox()
        Me.CaretHider = New System.Windows.Forms.TextBox()
        Me.Singular = New System.Windows.Forms.Label()
        Me.Plural = New System.Windows.Forms.Label()
        Me.Instructions = New System.Windows.Forms.Label()
        Me.Answer1 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LangIconPanel1 = New System.Windows.Forms.Panel()
        Me.LangIconPanel2 = New System.Windows.Forms.Panel()
        Me.LangIcon = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.TestInfo2 = New System.Windows.Forms.Label()
        Me.TestInfo1 = New System.Windows.Forms.Label()
        Me.TestInfo0 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.QNum1 = New System.Windows.Forms.Label()
        Me.TimeLeft1 = New System.Windows.Forms.Label()
        Me.TimeLeft2 = New System.Windows.Forms.Label()
        Me.TimeLeft1a = New System.Windows.Forms.Label()
        Me.QNum2 = New System.Windows.Forms.Label()
        Me.QNum1a = New System.Windows.Forms.Label()
        Me.Header = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMidi = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.MainFrame.SuspendLayout()
        Me.CoverFrame.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.LangIconPanel1.SuspendLayout()
        Me.LangIconPanel2.SuspendLayout()
        CType(Me.LangIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 13)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape2, Me.Shape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(489, 344)
        Me.ShapeContainer2.TabIndex = 46
        Me.ShapeContainer2.TabStop = False
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.Yellow
        Me.Shape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.Shape2.BorderColor = System.Drawing.Color.Red
        Me.Shape2.BorderWidth = 2
        Me.Shape2.CornerRadius = 6
        Me.Shape2.FillColor = System.Drawing.Color.Black
        Me.Shape2.Location = New System.Drawing.Point(8, 35)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(473, 49)
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.White
        Me.Shape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.Shape4.BorderColor = System.Drawing.Color.Red
        Me.Shape4.BorderWidth = 2
        Me.Shape4.CornerRadius = 4
        Me.Shape4.FillColor = System.Drawing.Color.Black
        Me.Shape4.Location = New System.Drawing.Point(88, 203)
        Me.Shape4.Name = "Shape4"
        Me.Shape4.Size = New System.Drawing.Size(393, 33)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.HeadBorder, Me.Line1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(505, 523)
        Me.ShapeContainer1.TabIndex = 43
        Me.ShapeContainer1.TabStop = False
        '
        'HeadBorder
        '
        Me.HeadBorder.BackColor = System.Drawing.Color.Yellow
        Me.HeadBorder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.HeadBorder.BorderColor = System.Drawing.Color.Red
        Me.HeadBorder.BorderWidth = 2
        Me.HeadBorder.CornerRadius = 6
        Me.HeadBorder.FillColor = System.Drawing.Color.Black
        Me.HeadBorder.Location = New System.Drawing.Point(8, 8)
        Me.HeadBorder.Name = "HeadBorder"
        Me.HeadBorder.Size = New System.Drawing.Size(489, 49)
        '
        'Line1
        '
        Me.Line1.BorderColor = System.Drawing.Color.White
        Me.Line1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line1.BorderWidth = 2
        Me.Line1.Name = "Line1"
        Me.Line1.X1 = 248
        Me.Line1.X2 = 248
        Me.Line1.Y1 = 91
        Me.Line1.Y2 = 179
        '
        'MainFrame
        '
        Me.MainFrame.BackColor = System.Drawing.Color.Blue
        Me.MainFrame.Controls.Add(Me.CoverFrame)
        Me.MainFrame.Controls.Add(Me.Frame2)
        Me.MainFrame.Controls.Add(Me.Frame1)
        Me.MainFrame.Controls.Add(Me.Frame4)
        Me.MainFrame.Controls.Add(Me.Header)
        Me.MainFrame.Controls.Add(Me.ShapeContainer1)
        Me.MainFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MainFrame.Location = New System.Drawing.Point(0, 24)
        Me.MainFrame.Name = "MainFrame"
        Me.MainFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainFrame.Size = New System.Drawing.Size(505, 523)
        Me.MainFrame.TabIndex = 0
        '
        'CoverFrame
        '
        Me.CoverFrame.BackColor = System.Drawing.Color.Blue
        Me.CoverFrame.Controls.Add(Me.Loading)
        Me.CoverFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoverFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoverFrame.Location = New System.Drawing.Point(0, 0)
        Me.CoverFrame.Name = "CoverFrame"
        Me.CoverFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoverFrame.Size = New System.Drawing.Size(504, 529)
        Me.CoverFrame.TabIndex = 42
        '
        'Loading
        '
        Me.Loading.BackColor = System.Drawing.Color.Blue
        Me.Loading.Cursor = System.Windows.Forms.Cursors.Default
        Me.Loading.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading.ForeColor = System.Drawing.Color.Yellow
        Me.Loading.Location = New System.Drawing.Point(184, 240)
        Me.Loading.Name = "Loading"
        Me.Loading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loading.Size = New System.Drawing.Size(145, 41)
        Me.Loading.TabIndex = 43
        Me.Loading.Text = "Loading ..."
        Me.Loading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Blue
        Me.Frame2.Controls.Add(Me._Cases_0)
        Me.Frame2.Controls.Add(Me._Cases_1)
        Me.Frame2.Controls.Add(Me._Cases_2)
        Me.Frame2.Controls.Add(Me._Cases_3)
        Me.Frame2.Controls.Add(Me._Cases_4)
        Me.Frame2.Controls.Add(Me._Cases_5)
        Me.Frame2.Controls.Add(Me._Cases_7)
        Me.Frame2.Controls.Add(Me._Cases_8)
        Me.Frame2.Controls.Add(Me._Cases_9)
        Me.Frame2.Controls.Add(Me._Cases_10)
        Me.Frame2.Controls.Add(Me._Cases_11)
        Me.Frame2.Controls.Add(Me.Frame3)
        Me.Frame2.Controls.Add(Me.OK)
        Me.Frame2.Controls.Add(Me._Cases_6)
        Me.Frame2.Controls.Add(Me.Question)
        Me.Frame2.Controls.Add(Me.CaretHider)
        Me.Frame2.Controls.Add(Me.Singular)
        Me.Frame2.Controls.Add(Me.Plural)
        Me.Frame2.Controls.Add(Me.Instructions)
        Me.Frame2.Controls.Add(Me.Answer1)
        Me.Frame2.Controls.Add(Me.ShapeContainer2)
        Me.Frame2.ForeColor = System.Drawing.Color.White
        Me.Frame2.Location = New System.Drawing.Point(8, 96)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(489, 357)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        '
        '_Cases_0
        '
        Me._Cases_0.BackColor = System.Drawing.Color.Blue
        Me._Cases_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_0.ForeColor = System.Drawing.Color.White
        Me._Cases_0.Location = New System.Drawing.Point(8, 132)
        Me._Cases_0.Name = "_Cases_0"
        Me._Cases_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_0.Size = New System.Drawing.Size(117, 20)
        Me._Cases_0.TabIndex = 25
        Me._Cases_0.Text = "Nominative"
        Me._Cases_0.UseVisualStyleBackColor = False
        '
        '_Cases_1
        '
        Me._Cases_1.BackColor = System.Drawing.Color.Blue
        Me._Cases_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_1.ForeColor = System.Drawing.Color.White
        Me._Cases_1.Location = New System.Drawing.Point(8, 152)
        Me._Cases_1.Name = "_Cases_1"
        Me._Cases_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_1.Size = New System.Drawing.Size(117, 20)
        Me._Cases_1.TabIndex = 24
        Me._Cases_1.Text = "Vocative"
        Me._Cases_1.UseVisualStyleBackColor = False
        '
        '_Cases_2
        '
        Me._Cases_2.BackColor = System.Drawing.Color.Blue
        Me._Cases_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_2.ForeColor = System.Drawing.Color.White
        Me._Cases_2.Location = New System.Drawing.Point(8, 172)
        Me._Cases_2.Name = "_Cases_2"
        Me._Cases_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_2.Size = New System.Drawing.Size(117, 20)
        Me._Cases_2.TabIndex = 23
        Me._Cases_2.Text = "Accusative"
        Me._Cases_2.UseVisualStyleBackColor = False
        '
        '_Cases_3
        '
        Me._Cases_3.BackColor = System.Drawing.Color.Blue
        Me._Cases_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_3.ForeColor = System.Drawing.Color.White
        Me._Cases_3.Location = New System.Drawing.Point(136, 132)
        Me._Cases_3.Name = "_Cases_3"
        Me._Cases_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_3.Size = New System.Drawing.Size(93, 20)
        Me._Cases_3.TabIndex = 22
        Me._Cases_3.Text = "Genitive"
        Me._Cases_3.UseVisualStyleBackColor = False
        '
        '_Cases_4
        '
        Me._Cases_4.BackColor = System.Drawing.Color.Blue
        Me._Cases_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_4.ForeColor = System.Drawing.Color.White
        Me._Cases_4.Location = New System.Drawing.Point(136, 152)
        Me._Cases_4.Name = "_Cases_4"
        Me._Cases_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_4.Size = New System.Drawing.Size(93, 20)
        Me._Cases_4.TabIndex = 21
        Me._Cases_4.Text = "Dative"
        Me._Cases_4.UseVisualStyleBackColor = False
        '
        '_Cases_5
        '
        Me._Cases_5.BackColor = System.Drawing.Color.Blue
        Me._Cases_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_5.ForeColor = System.Drawing.Color.White
        Me._Cases_5.Location = New System.Drawing.Point(136, 172)
        Me._Cases_5.Name = "_Cases_5"
        Me._Cases_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_5.Size = New System.Drawing.Size(93, 20)
        Me._Cases_5.TabIndex = 20
        Me._Cases_5.Text = "Ablative"
        Me._Cases_5.UseVisualStyleBackColor = False
        '
        '_Cases_7
        '
        Me._Cases_7.BackColor = System.Drawing.Color.Blue
        Me._Cases_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_7.ForeColor = System.Drawing.Color.White
        Me._Cases_7.Location = New System.Drawing.Point(264, 152)
        Me._Cases_7.Name = "_Cases_7"
        Me._Cases_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_7.Size = New System.Drawing.Size(117, 20)
        Me._Cases_7.TabIndex = 19
        Me._Cases_7.Text = "Vocative"
        Me._Cases_7.UseVisualStyleBackColor = False
        '
        '_Cases_8
        '
        Me._Cases_8.BackColor = System.Drawing.Color.Blue
        Me._Cases_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_8.ForeColor = System.Drawing.Color.White
        Me._Cases_8.Location = New System.Drawing.Point(264, 172)
        Me._Cases_8.Name = "_Cases_8"
        Me._Cases_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_8.Size = New System.Drawing.Size(117, 20)
        Me._Cases_8.TabIndex = 18
        Me._Cases_8.Text = "Accusative"
        Me._Cases_8.UseVisualStyleBackColor = False
        '
        '_Cases_9
        '
        Me._Cases_9.BackColor = System.Drawing.Color.Blue
        Me._Cases_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_9.ForeColor = System.Drawing.Color.White
        Me._Cases_9.Location = New System.Drawing.Point(388, 132)
        Me._Cases_9.Name = "_Cases_9"
        Me._Cases_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_9.Size = New System.Drawing.Size(93, 20)
        Me._Cases_9.TabIndex = 17
        Me._Cases_9.Text = "Genitive"
        Me._Cases_9.UseVisualStyleBackColor = False
        '
        '_Cases_10
        '
        Me._Cases_10.BackColor = System.Drawing.Color.Blue
        Me._Cases_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_10.ForeColor = System.Drawing.Color.White
        Me._Cases_10.Location = New System.Drawing.Point(388, 152)
        Me._Cases_10.Name = "_Cases_10"
        Me._Cases_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_10.Size = New System.Drawing.Size(93, 20)
        Me._Cases_10.TabIndex = 16
        Me._Cases_10.Text = "Dative"
        Me._Cases_10.UseVisualStyleBackColor = False
        '
        '_Cases_11
        '
        Me._Cases_11.BackColor = System.Drawing.Color.Blue
        Me._Cases_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_11.ForeColor = System.Drawing.Color.White
        Me._Cases_11.Location = New System.Drawing.Point(388, 172)
        Me._Cases_11.Name = "_Cases_11"
        Me._Cases_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_11.Size = New System.Drawing.Size(93, 20)
        Me._Cases_11.TabIndex = 15
        Me._Cases_11.Text = "Ablative"
        Me._Cases_11.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Blue
        Me.Frame3.Controls.Add(Me.Quit)
        Me.Frame3.Controls.Add(Me.Score1a)
        Me.Frame3.Controls.Add(Me.Percent)
        Me.Frame3.Controls.Add(Me.Score2a)
        Me.Frame3.Controls.Add(Me.Score2)
        Me.Frame3.Controls.Add(Me.Score1)
        Me.Frame3.Controls.Add(Me.LastScore)
        Me.Frame3.Controls.Add(Me.LastTotal)
        Me.Frame3.Controls.Add(Me.Total1)
        Me.Frame3.Controls.Add(Me.Total2)
        Me.Frame3.Controls.Add(Me.ShapeContainer4)
        Me.Frame3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 256)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(476, 97)
        Me.Frame3.TabIndex = 4
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Red
        Me.Quit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Quit.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.Location = New System.Drawing.Point(412, 8)
        Me.Quit.Name = "Quit"
        Me.Quit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Quit.Size = New System.Drawing.Size(59, 61)
        Me.Quit.TabIndex = 5
        Me.Quit.Text = "End"
        Me.Quit.UseVisualStyleBackColor = False
        '
        'Score1a
        '
        Me.Score1a.BackColor = System.Drawing.Color.Blue
        Me.Score1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score1a.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score1a.ForeColor = System.Drawing.Color.White
        Me.Score1a.Location = New System.Drawing.Point(154, 16)
        Me.Score1a.Name = "Score1a"
        Me.Score1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score1a.Size = New System.Drawing.Size(45, 17)
        Me.Score1a.TabIndex = 14
        Me.Score1a.Text = "out of"
        Me.Score1a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Percent
        '
        Me.Percent.BackColor = System.Drawing.Color.Transparent
        Me.Percent.Cursor = System.Windows.Forms.Cursors.Default
        Me.Percent.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percent.ForeColor = System.Drawing.Color.Black
        Me.Percent.Location = New System.Drawing.Point(290, 32)
        Me.Percent.Name = "Percent"
        Me.Percent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Percent.Size = New System.Drawing.Size(57, 21)
        Me.Percent.TabIndex = 13
        Me.Percent.Text = "100%"
        Me.Percent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Score2a
        '
        Me.Score2a.BackColor = System.Drawing.Color.Blue
        Me.Score2a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2a.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2a.ForeColor = System.Drawing.Color.Yellow
        Me.Score2a.Location = New System.Drawing.Point(200, 12)
        Me.Score2a.Name = "Score2a"
        Me.Score2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2a.Size = New System.Drawing.Size(61, 25)
        Me.Score2a.TabIndex = 12
        Me.Score2a.Text = "9999"
        Me.Score2a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Score2
        '
        Me.Score2.BackColor = System.Drawing.Color.Blue
        Me.Score2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2.ForeColor = System.Drawing.Color.Yellow
        Me.Score2.Location = New System.Drawing.Point(96, 12)
        Me.Score2.Name = "Score2"
        Me.Score2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2.Size = New System.Drawing.Size(53, 25)
        Me.Score2.TabIndex = 11
        Me.Score2.Text = "9999"
        '
        'Score1
        '
        Me.Score1.BackColor = System.Drawing.Color.Blue
        Me.Score1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score1.ForeColor = System.Drawing.Color.White
        Me.Score1.Location = New System.Drawing.Point(8, 12)
        Me.Score1.Name = "Score1"
        Me.Score1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score1.Size = New System.Drawing.Size(83, 25)
        Me.Score1.TabIndex = 10
        Me.Score1.Text = "Result  :"
        '
        'LastScore
        '
        Me.LastScore.BackColor = System.Drawing.Color.Blue
        Me.LastScore.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastScore.ForeColor = System.Drawing.Color.Cyan
        Me.LastScore.Location = New System.Drawing.Point(8, 62)
        Me.LastScore.Name = "LastScore"
        Me.LastScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastScore.Size = New System.Drawing.Size(257, 17)
        Me.LastScore.TabIndex = 9
        Me.LastScore.Text = "Last Result :  0 out of 0  (100%)"
        '
        'LastTotal
        '
        Me.LastTotal.BackColor = System.Drawing.Color.Blue
        Me.LastTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastTotal.ForeColor = System.Drawing.Color.Cyan
        Me.LastTotal.Location = New System.Drawing.Point(8, 80)
        Me.LastTotal.Name = "LastTotal"
        Me.LastTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastTotal.Size = New System.Drawing.Size(257, 17)
        Me.LastTotal.TabIndex = 8
        Me.LastTotal.Text = "Last Total :  1234567890"
        '
        'Total1
        '
        Me.Total1.BackColor = System.Drawing.Color.Blue
        Me.Total1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Total1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total1.ForeColor = System.Drawing.Color.White
        Me.Total1.Location = New System.Drawing.Point(8, 36)
        Me.Total1.Name = "Total1"
        Me.Total1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Total1.Size = New System.Drawing.Size(81, 25)
        Me.Total1.TabIndex = 7
        Me.Total1.Text = "Score  :"
        '
        'Total2
        '
        Me.Total2.BackColor = System.Drawing.Color.Blue
        Me.Total2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Total2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total2.ForeColor = System.Drawing.Color.Yellow
        Me.Total2.Location = New System.Drawing.Point(96, 36)
        Me.Total2.Name = "Total2"
        Me.Total2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Total2.Size = New System.Drawing.Size(165, 25)
        Me.Total2.TabIndex = 6
        Me.Total2.Text = "1234567890"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Rating})
        Me.ShapeContainer4.Size = New System.Drawing.Size(476, 97)
        Me.ShapeContainer4.TabIndex = 15
        Me.ShapeContainer4.TabStop = False
        '
        'Rating
        '
        Me.Rating.BackColor = System.Drawing.SystemColors.Window
        Me.Rating.BorderColor = System.Drawing.Color.Blue
        Me.Rating.BorderWidth = 2
        Me.Rating.FillColor = System.Drawing.Color.White
        Me.Rating.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rating.Location = New System.Drawing.Point(286, 9)
        Me.Rating.Name = "Rating"
        Me.Rating.Size = New System.Drawing.Size(65, 65)
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.Green
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK.Location = New System.Drawing.Point(12, 208)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(63, 49)
        Me.OK.TabIndex = 3
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        '_Cases_6
        '
        Me._Cases_6.BackColor = System.Drawing.Color.Blue
        Me._Cases_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Cases_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cases_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Cases_6.ForeColor = System.Drawing.Color.White
        Me._Cases_6.Location = New System.Drawing.Point(264, 132)
        Me._Cases_6.Name = "_Cases_6"
        Me._Cases_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cases_6.Size = New System.Drawing.Size(117, 20)
        Me._Cases_6.TabIndex = 2
        Me._Cases_6.Text = "Nominative"
        Me._Cases_6.UseVisualStyleBackColor = False
        '
        'Question
        '
        Me.Question.BackColor = System.Drawing.Color.Yellow
        Me.Question.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Question.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Question.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question.Location = New System.Drawing.Point(16, 56)
        Me.Question.Multiline = False
        Me.Question.Name = "Question"
        Me.Question.Size = New System.Drawing.Size(457, 33)
        Me.Question.TabIndex = 44
        Me.Question.Text = "Question"
        '
        'CaretHider
        '
        Me.CaretHider.AcceptsReturn = True
        Me.CaretHider.BackColor = System.Drawing.Color.White
        Me.CaretHider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CaretHider.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CaretHider.ForeColor = System.Drawing.Color.Red
        Me.CaretHider.Location = New System.Drawing.Point(392, 56)
        Me.CaretHider.MaxLength = 0
        Me.CaretHider.Name = "CaretHider"
        Me.CaretHider.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaretHider.Size = New System.Drawing.Size(73, 20)
        Me.CaretHider.TabIndex = 45
        Me.CaretHider.Text = "Caret hider"
        Me.CaretHider.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Singular
        '
        Me.Singular.BackColor = System.Drawing.Color.Blue
        Me.Singular.Cursor = System.Windows.Forms.Cursors.Default
        Me.Singular.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Singular.ForeColor = System.Drawing.Color.White
        Me.Singular.Location = New System.Drawing.Point(8, 104)
        Me.Singular.Name = "Singular"
        Me.Singular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Singular.Size = New System.Drawing.Size(85, 25)
        Me.Singular.TabIndex = 29
        Me.Singular.Text = "Singular"
        '
        'Plural
        '
        Me.Plural.BackColor = System.Drawing.Color.Blue
        Me.Plural.Cursor = System.Windows.Forms.Cursors.Default
        Me.Plural.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plural.ForeColor = System.Drawing.Color.White
        Me.Plural.Location = New System.Drawing.Point(264, 104)
        Me.Plural.Name = "Plural"
        Me.Plural.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Plural.Size = New System.Drawing.Size(97, 25)
        Me.Plural.TabIndex = 28
        Me.Plural.Text = "Plural"
        '
        'Instructions
        '
        Me.Instructions.BackColor = System.Drawing.Color.Blue
        Me.Instructions.Cursor = System.Windows.Forms.Cursors.Default
        Me.Instructions.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instructions.ForeColor = System.Drawing.Color.White
        Me.Instructions.Location = New System.Drawing.Point(8, 16)
        Me.Instructions.Name = "Instructions"
        Me.Instructions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Instructions.Size = New System.Drawing.Size(473, 25)
        Me.Instructions.TabIndex = 27
        Me.Instructions.Text = "Tick all cases which match the noun below; then click 'OK'."
        Me.Instructions.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Answer1
        '
        Me.Answer1.BackColor = System.Drawing.Color.White
        Me.Answer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Answer1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Answer1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Answer1.Location = New System.Drawing.Point(92, 220)
        Me.Answer1.Name = "Answer1"
        Me.Answer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Answer1.Size = New System.Drawing.Size(385, 25)
        Me.Answer1.TabIndex = 26
        Me.Answer1.Text = "Correct"
        Me.Answer1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Blue
        Me.Frame1.Controls.Add(Me.LangIconPanel1)
        Me.Frame1.Controls.Add(Me.TestInfo2)
        Me.Frame1.Controls.Add(Me.TestInfo1)
        Me.Frame1.Controls.Add(Me.TestInfo0)
        Me.Frame1.ForeColor = System.Drawing.Color.Cyan
        Me.Frame1.Location = New System.Drawing.Point(8, 452)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(489, 65)
        Me.Frame1.TabIndex = 37
        Me.Frame1.TabStop = False
        '
        'LangIconPanel1
        '
        Me.LangIconPanel1.BackColor = System.Drawing.Color.Transparent
        Me.LangIconPanel1.Controls.Add(Me.LangIconPanel2)
        Me.LangIconPanel1.Controls.Add(Me.ShapeContainer3)
        Me.LangIconPanel1.Location = New System.Drawing.Point(432, 11)
        Me.LangIconPanel1.Name = "LangIconPanel1"
        Me.LangIconPanel1.Size = New System.Drawing.Size(56, 48)
        Me.LangIconPanel1.TabIndex = 72
        '
        'LangIconPanel2
        '
        Me.LangIconPanel2.BackColor = System.Drawing.Color.Cyan
        Me.LangIconPanel2.Controls.Add(Me.LangIcon)
        Me.LangIconPanel2.Location = New System.Drawing.Point(12, 8)
        Me.LangIconPanel2.Name = "LangIconPanel2"
        Me.LangIconPanel2.Size = New System.Drawing.Size(32, 32)
        Me.LangIconPanel2.TabIndex = 42
        '
        'LangIcon
        '
        Me.LangIcon.BackColor = System.Drawing.Color.Transparent
        Me.LangIcon.BackgroundImage = My.Resources.Resources.imgLATIN
        Me.LangIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.LangIcon.Location = New System.Drawing.Point(0, 0)
        Me.LangIcon.Name = "LangIcon"
        Me.LangIcon.Size = New System.Drawing.Size(32, 32)
        Me.LangIcon.TabIndex = 69
        Me.LangIcon.TabStop = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(56, 48)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'Shape1
        '
        Me.Shape1.BorderColor = System.Drawing.Color.White
        Me.Shape1.CornerRadius = 5
        Me.Shape1.FillColor = System.Drawing.Color.Cyan
        Me.Shape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Shape1.Location = New System.Drawing.Point(8, 4)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(40, 40)
        '
        'TestInfo2
        '
        Me.TestInfo2.BackColor = System.Drawing.Color.Blue
        Me.TestInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestInfo2.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo2.Location = New System.Drawing.Point(8, 44)
        Me.TestInfo2.Name = "TestInfo2"
        Me.TestInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo2.Size = New System.Drawing.Size(417, 17)
        Me.TestInfo2.TabIndex = 40
        Me.TestInfo2.Text = "Noun Lists :"
        '
        'TestInfo1
        '
        Me.TestInfo1.BackColor = System.Drawing.Color.Blue
        Me.TestInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestInfo1.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo1.Location = New System.Drawing.Point(8, 28)
        Me.TestInfo1.Name = "TestInfo1"
        Me.TestInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo1.Size = New System.Drawing.Size(417, 17)
        Me.TestInfo1.TabIndex = 39
        Me.TestInfo1.Text = "Cases :"
        '
        'TestInfo0
        '
        Me.TestInfo0.BackColor = System.Drawing.Color.Blue
        Me.TestInfo0.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestInfo0.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo0.Location = New System.Drawing.Point(8, 12)
        Me.TestInfo0.Name = "TestInfo0"
        Me.TestInfo0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo0.Size = New System.Drawing.Size(417, 17)
        Me.TestInfo0.TabIndex = 38
        Me.TestInfo0.Text = "Declensions :"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.Blue
        Me.Frame4.Controls.Add(Me.QNum1)
        Me.Frame4.Controls.Add(Me.TimeLeft1)
        Me.Frame4.Controls.Add(Me.TimeLeft2)
        Me.Frame4.Controls.Add(Me.TimeLeft1a)
        Me.Frame4.Controls.Add(Me.QNum2)
        Me.Frame4.Controls.Add(Me.QNum1a)
        Me.Frame4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(16, 64)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(472, 33)
        Me.Frame4.TabIndex = 30
        '
        'QNum1
        '
        Me.QNum1.BackColor = System.Drawing.Color.Blue
        Me.QNum1.Cursor = System.Windows.Forms.Cursors.Default
        Me.QNum1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QNum1.ForeColor = System.Drawing.Color.White
        Me.QNum1.Location = New System.Drawing.Point(16, 4)
        Me.QNum1.Name = "QNum1"
        Me.QNum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QNum1.Size = New System.Drawing.Size(95, 25)
        Me.QNum1.TabIndex = 36
        Me.QNum1.Text = "Question"
        '
        'TimeLeft1
        '
        Me.TimeLeft1.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft1.ForeColor = System.Drawing.Color.White
        Me.TimeLeft1.Location = New System.Drawing.Point(256, 4)
        Me.TimeLeft1.Name = "TimeLeft1"
        Me.TimeLeft1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft1.Size = New System.Drawing.Size(97, 25)
        Me.TimeLeft1.TabIndex = 35
        Me.TimeLeft1.Text = "Time left :"
        '
        'TimeLeft2
        '
        Me.TimeLeft2.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft2.ForeColor = System.Drawing.Color.Yellow
        Me.TimeLeft2.Location = New System.Drawing.Point(360, 4)
        Me.TimeLeft2.Name = "TimeLeft2"
        Me.TimeLeft2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft2.Size = New System.Drawing.Size(45, 25)
        Me.TimeLeft2.TabIndex = 34
        Me.TimeLeft2.Text = "500"
        Me.TimeLeft2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimeLeft1a
        '
        Me.TimeLeft1a.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft1a.ForeColor = System.Drawing.Color.White
        Me.TimeLeft1a.Location = New System.Drawing.Point(416, 4)
        Me.TimeLeft1a.Name = "TimeLeft1a"
        Me.TimeLeft1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft1a.Size = New System.Drawing.Size(55, 25)
        Me.TimeLeft1a.TabIndex = 33
        Me.TimeLeft1a.Text = "secs"
        '
        'QNum2
        '
        Me.QNum2.BackColor = System.Drawing.Color.Blue
        Me.QNum2.Cursor = System.Windows.Forms.Cursors.Default
        Me.QNum2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QNum2.ForeColor = System.Drawing.Color.Yellow
        Me.QNum2.Location = New System.Drawing.Point(104, 4)
        Me.QNum2.Name = "QNum2"
        Me.QNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QNum2.Size = New System.Drawing.Size(49, 25)
        Me.QNum2.TabIndex = 32
        Me.QNum2.Text = "10"
        Me.QNum2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'QNum1a
        '
        Me.QNum1a.BackColor = System.Drawing.Color.Blue
        Me.QNum1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.QNum1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QNum1a.ForeColor = System.Drawing.Color.White
        Me.QNum1a.Location = New System.Drawing.Point(160, 4)
        Me.QNum1a.Name = "QNum1a"
        Me.QNum1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QNum1a.Size = New System.Drawing.Size(65, 25)
        Me.QNum1a.TabIndex = 31
        Me.QNum1a.Text = "of 20"
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.Yellow
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.Color.Blue
        Me.Header.Location = New System.Drawing.Point(16, 14)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(473, 37)
        Me.Header.TabIndex = 41
        Me.Header.Text = "Latin Noun Master"
        Me.Header.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.mnuSound, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(505, 24)
        Me.MenuStrip1.TabIndex = 44
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(93, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuSound
        '
        Me.mnuSound.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMidi, Me.mnuWave})
        Me.mnuSound.Name = "mnuSound"
        Me.mnuSound.Size = New System.Drawing.Size(53, 20)
        Me.mnuSound.Text = "Sound"
        '
        'mnuMidi
        '
        Me.mnuMidi.Name = "mnuMidi"
        Me.mnuMidi.Size = New System.Drawing.Size(187, 22)
        Me.mnuMidi.Text = "Music On/Off"
        '
        'mnuWave
        '
        Me.mnuWave.Name = "mnuWave"
        Me.mnuWave.Size = New System.Drawing.Size(187, 22)
        Me.mnuWave.Text = "Sound Effects On/Off"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearch})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem3.Text = "Help"
        '
        'mnuSearch
        '
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(186, 22)
        Me.mnuSearch.Text = "Search for Help On ..."
        '
        'TestAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(505, 547)
        Me.Controls.Add(Me.MainFrame)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "TestAll"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Latin Noun Ending Tester"
        Me.MainFrame.ResumeLayout(False)
        Me.CoverFrame.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.LangIconPanel1.ResumeLayout(False)
        Me.LangIconPanel2.ResumeLayout(False)
        CType(Me.LangIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents Rating As Microsoft.VisualBasic.PowerPacks.OvalShape
	Friend WithEvents LangIconPanel1 As System.Windows.Forms.Panel
	Friend WithEvents LangIconPanel2 As System.Windows.Forms.Panel
	Public WithEvents LangIcon As System.Windows.Forms.PictureBox
	Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSound As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMidi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
#End Region
End Class
