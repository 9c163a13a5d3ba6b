<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Calculate = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Results = New System.Windows.Forms.ListBox()
        Me.History = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Number = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.thirty2Red = New System.Windows.Forms.PictureBox()
        Me.Gala = New System.Windows.Forms.PictureBox()
        Me.Virgin = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Bottom2to1 = New System.Windows.Forms.PictureBox()
        Me.Middle2to1 = New System.Windows.Forms.PictureBox()
        Me.Top2to1 = New System.Windows.Forms.PictureBox()
        Me.Third12 = New System.Windows.Forms.PictureBox()
        Me.Second12 = New System.Windows.Forms.PictureBox()
        Me.First12 = New System.Windows.Forms.PictureBox()
        Me.oneto18 = New System.Windows.Forms.PictureBox()
        Me.nineteento36 = New System.Windows.Forms.PictureBox()
        Me.odd = New System.Windows.Forms.PictureBox()
        Me.even = New System.Windows.Forms.PictureBox()
        Me.red = New System.Windows.Forms.PictureBox()
        Me.black = New System.Windows.Forms.PictureBox()
        Me.No00 = New System.Windows.Forms.RadioButton()
        Me.No0 = New System.Windows.Forms.RadioButton()
        Me.No9 = New System.Windows.Forms.RadioButton()
        Me.No8 = New System.Windows.Forms.RadioButton()
        Me.No7 = New System.Windows.Forms.RadioButton()
        Me.No12 = New System.Windows.Forms.RadioButton()
        Me.No11 = New System.Windows.Forms.RadioButton()
        Me.No10 = New System.Windows.Forms.RadioButton()
        Me.No3 = New System.Windows.Forms.RadioButton()
        Me.No2 = New System.Windows.Forms.RadioButton()
        Me.No1 = New System.Windows.Forms.RadioButton()
        Me.No6 = New System.Windows.Forms.RadioButton()
        Me.No5 = New System.Windows.Forms.RadioButton()
        Me.No4 = New System.Windows.Forms.RadioButton()
        Me.No21 = New System.Windows.Forms.RadioButton()
        Me.No20 = New System.Windows.Forms.RadioButton()
        Me.No19 = New System.Windows.Forms.RadioButton()
        Me.No24 = New System.Windows.Forms.RadioButton()
        Me.No23 = New System.Windows.Forms.RadioButton()
        Me.No22 = New System.Windows.Forms.RadioButton()
        Me.No15 = New System.Windows.Forms.RadioButton()
        Me.No14 = New System.Windows.Forms.RadioButton()
        Me.No13 = New System.Windows.Forms.RadioButton()
        Me.No18 = New System.Windows.Forms.RadioButton()
        Me.No17 = New System.Windows.Forms.RadioButton()
        Me.No16 = New System.Windows.Forms.RadioButton()
        Me.No33 = New System.Windows.Forms.RadioButton()
        Me.No32 = New System.Windows.Forms.RadioButton()
        Me.No31 = New System.Windows.Forms.RadioButton()
        Me.No36 = New System.Windows.Forms.RadioButton()
        Me.No35 = New System.Windows.Forms.RadioButton()
        Me.No34 = New System.Windows.Forms.RadioButton()
        Me.No27 = New System.Windows.Forms.RadioButton()
        Me.No26 = New System.Windows.Forms.RadioButton()
        Me.No25 = New System.Windows.Forms.RadioButton()
        Me.No30 = New System.Windows.Forms.RadioButton()
        Me.No29 = New System.Windows.Forms.RadioButton()
        Me.No28 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.thirty2Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Virgin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.Bottom2to1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Middle2to1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top2to1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Third12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Second12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.First12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oneto18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nineteento36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.odd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.even, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.black, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Calculate
        '
        Me.Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculate.Location = New System.Drawing.Point(39, 127)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(180, 26)
        Me.Calculate.TabIndex = 2
        Me.Calculate.Text = "Calculate Next Bet"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(15, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Select the last number spun"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(237, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "History"
        '
        'Reset
        '
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(39, 159)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(180, 23)
        Me.Reset.TabIndex = 6
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(62, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "What to bet on next will display here..."
        '
        'Results
        '
        Me.Results.BackColor = System.Drawing.Color.White
        Me.Results.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Results.FormattingEnabled = True
        Me.Results.ItemHeight = 16
        Me.Results.Location = New System.Drawing.Point(6, 12)
        Me.Results.Name = "Results"
        Me.Results.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.Results.Size = New System.Drawing.Size(91, 84)
        Me.Results.TabIndex = 8
        '
        'History
        '
        Me.History.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.History.FormattingEnabled = True
        Me.History.ItemHeight = 15
        Me.History.Location = New System.Drawing.Point(240, 22)
        Me.History.Name = "History"
        Me.History.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.History.Size = New System.Drawing.Size(41, 154)
        Me.History.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(401, 31)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Ultimate Roulette Bet Calculator"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(91, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(243, 22)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Now you have the advantage"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(18, 70)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(156, 17)
        Me.RadioButton1.TabIndex = 11
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "European table (single zero)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(18, 95)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(210, 17)
        Me.RadioButton2.TabIndex = 12
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "American table (single and double zero)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Number)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Calculate)
        Me.Panel2.Controls.Add(Me.History)
        Me.Panel2.Controls.Add(Me.Reset)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(21, 92)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(299, 193)
        Me.Panel2.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(15, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Select the version of table:"
        '
        'Number
        '
        Me.Number.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Number.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36"})
        Me.Number.Location = New System.Drawing.Point(167, 17)
        Me.Number.Name = "Number"
        Me.Number.Size = New System.Drawing.Size(51, 23)
        Me.Number.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(15, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 15)
        Me.Label8.TabIndex = 13
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Location = New System.Drawing.Point(21, 291)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(299, 124)
        Me.Panel3.TabIndex = 18
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Results)
        Me.GroupBox1.Location = New System.Drawing.Point(101, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(102, 101)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(77, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(422, 65)
        Me.Panel4.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(20, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Click on a link below to signup:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(11, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "This software has been developed"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(11, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "for use with the following websites."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.thirty2Red)
        Me.Panel1.Controls.Add(Me.Gala)
        Me.Panel1.Controls.Add(Me.Virgin)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(326, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(192, 323)
        Me.Panel1.TabIndex = 12
        '
        'thirty2Red
        '
        Me.thirty2Red.BackgroundImage = CType(resources.GetObject("thirty2Red.BackgroundImage"), System.Drawing.Image)
        Me.thirty2Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.thirty2Red.Cursor = System.Windows.Forms.Cursors.Hand
        Me.thirty2Red.Location = New System.Drawing.Point(28, 84)
        Me.thirty2Red.Name = "thirty2Red"
        Me.thirty2Red.Size = New System.Drawing.Size(134, 50)
        Me.thirty2Red.TabIndex = 16
        Me.thirty2Red.TabStop = False
        '
        'Gala
        '
        Me.Gala.BackgroundImage = CType(resources.GetObject("Gala.BackgroundImage"), System.Drawing.Image)
        Me.Gala.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gala.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gala.Location = New System.Drawing.Point(28, 236)
        Me.Gala.Name = "Gala"
        Me.Gala.Size = New System.Drawing.Size(134, 50)
        Me.Gala.TabIndex = 15
        Me.Gala.TabStop = False
        '
        'Virgin
        '
        Me.Virgin.BackgroundImage = CType(resources.GetObject("Virgin.BackgroundImage"), System.Drawing.Image)
        Me.Virgin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Virgin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Virgin.Location = New System.Drawing.Point(28, 159)
        Me.Virgin.Name = "Virgin"
        Me.Virgin.Size = New System.Drawing.Size(134, 50)
        Me.Virgin.TabIndex = 14
        Me.Virgin.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.Bottom2to1)
        Me.Panel5.Controls.Add(Me.Middle2to1)
        Me.Panel5.Controls.Add(Me.Top2to1)
        Me.Panel5.Controls.Add(Me.Third12)
        Me.Panel5.Controls.Add(Me.Second12)
        Me.Panel5.Controls.Add(Me.First12)
        Me.Panel5.Controls.Add(Me.oneto18)
        Me.Panel5.Controls.Add(Me.nineteento36)
        Me.Panel5.Controls.Add(Me.odd)
        Me.Panel5.Controls.Add(Me.even)
        Me.Panel5.Controls.Add(Me.red)
        Me.Panel5.Controls.Add(Me.black)
        Me.Panel5.Controls.Add(Me.No00)
        Me.Panel5.Controls.Add(Me.No0)
        Me.Panel5.Controls.Add(Me.No9)
        Me.Panel5.Controls.Add(Me.No8)
        Me.Panel5.Controls.Add(Me.No7)
        Me.Panel5.Controls.Add(Me.No12)
        Me.Panel5.Controls.Add(Me.No11)
        Me.Panel5.Controls.Add(Me.No10)
        Me.Panel5.Controls.Add(Me.No3)
        Me.Panel5.Controls.Add(Me.No2)
        Me.Panel5.Controls.Add(Me.No1)
        Me.Panel5.Controls.Add(Me.No6)
        Me.Panel5.Controls.Add(Me.No5)
        Me.Panel5.Controls.Add(Me.No4)
        Me.Panel5.Controls.Add(Me.No21)
        Me.Panel5.Controls.Add(Me.No20)
        Me.Panel5.Controls.Add(Me.No19)
        Me.Panel5.Controls.Add(Me.No24)
        Me.Panel5.Controls.Add(Me.No23)
        Me.Panel5.Controls.Add(Me.No22)
        Me.Panel5.Controls.Add(Me.No15)
        Me.Panel5.Controls.Add(Me.No14)
        Me.Panel5.Controls.Add(Me.No13)
        Me.Panel5.Controls.Add(Me.No18)
        Me.Panel5.Controls.Add(Me.No17)
        Me.Panel5.Controls.Add(Me.No16)
        Me.Panel5.Controls.Add(Me.No33)
        Me.Panel5.Controls.Add(Me.No32)
        Me.Panel5.Controls.Add(Me.No31)
        Me.Panel5.Controls.Add(Me.No36)
        Me.Panel5.Controls.Add(Me.No35)
        Me.Panel5.Controls.Add(Me.No34)
        Me.Panel5.Controls.Add(Me.No27)
        Me.Panel5.Controls.Add(Me.No26)
        Me.Panel5.Controls.Add(Me.No25)
        Me.Panel5.Controls.Add(Me.No30)
        Me.Panel5.Controls.Add(Me.No29)
        Me.Panel5.Controls.Add(Me.No28)
        Me.Panel5.Location = New System.Drawing.Point(21, 432)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(497, 231)
        Me.Panel5.TabIndex = 20
        '
        'Bottom2to1
        '
        Me.Bottom2to1.BackColor = System.Drawing.Color.Transparent
        Me.Bottom2to1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Bottom2to1.Image = My.Resources.twoto1
        Me.Bottom2to1.Location = New System.Drawing.Point(458, 112)
        Me.Bottom2to1.Name = "Bottom2to1"
        Me.Bottom2to1.Size = New System.Drawing.Size(34, 57)
        Me.Bottom2to1.TabIndex = 62
        Me.Bottom2to1.TabStop = False
        Me.Bottom2to1.Visible = False
        '
        'Middle2to1
        '
        Me.Middle2to1.BackColor = System.Drawing.Color.Transparent
        Me.Middle2to1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Middle2to1.Image = My.Resources.twoto1
        Me.Middle2to1.Location = New System.Drawing.Point(458, 57)
        Me.Middle2to1.Name = "Middle2to1"
        Me.Middle2to1.Size = New System.Drawing.Size(34, 57)
        Me.Middle2to1.TabIndex = 61
        Me.Middle2to1.TabStop = False
        Me.Middle2to1.Visible = False
        '
        'Top2to1
        '
        Me.Top2to1.BackColor = System.Drawing.Color.Transparent
        Me.Top2to1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Top2to1.Image = My.Resources.twoto1
        Me.Top2to1.Location = New System.Drawing.Point(458, 2)
        Me.Top2to1.Name = "Top2to1"
        Me.Top2to1.Size = New System.Drawing.Size(34, 57)
        Me.Top2to1.TabIndex = 60
        Me.Top2to1.TabStop = False
        Me.Top2to1.Visible = False
        '
        'Third12
        '
        Me.Third12.BackColor = System.Drawing.Color.Transparent
        Me.Third12.BackgroundImage = My.Resources.Third12
        Me.Third12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Third12.Image = My.Resources.Third12
        Me.Third12.Location = New System.Drawing.Point(318, 167)
        Me.Third12.Name = "Third12"
        Me.Third12.Size = New System.Drawing.Size(139, 29)
        Me.Third12.TabIndex = 57
        Me.Third12.TabStop = False
        Me.Third12.Visible = False
        '
        'Second12
        '
        Me.Second12.BackColor = System.Drawing.Color.Transparent
        Me.Second12.BackgroundImage = My.Resources.Second12
        Me.Second12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Second12.Image = My.Resources.Second12
        Me.Second12.Location = New System.Drawing.Point(177, 167)
        Me.Second12.Name = "Second12"
        Me.Second12.Size = New System.Drawing.Size(147, 29)
        Me.Second12.TabIndex = 56
        Me.Second12.TabStop = False
        Me.Second12.Visible = False
        '
        'First12
        '
        Me.First12.BackColor = System.Drawing.Color.Transparent
        Me.First12.BackgroundImage = My.Resources.First12
        Me.First12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.First12.Image = My.Resources.First12
        Me.First12.Location = New System.Drawing.Point(39, 167)
        Me.First12.Name = "First12"
        Me.First12.Size = New System.Drawing.Size(140, 29)
        Me.First12.TabIndex = 55
        Me.First12.TabStop = False
        Me.First12.Visible = False
        '
        'oneto18
        '
        Me.oneto18.BackColor = System.Drawing.Color.Transparent
        Me.oneto18.BackgroundImage = My.Resources.oneto18
        Me.oneto18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.oneto18.Image = My.Resources.oneto18
        Me.oneto18.Location = New System.Drawing.Point(40, 196)
        Me.oneto18.Name = "oneto18"
        Me.oneto18.Size = New System.Drawing.Size(68, 28)
        Me.oneto18.TabIndex = 54
        Me.oneto18.TabStop = False
        Me.oneto18.Visible = False
        '
        'nineteento36
        '
        Me.nineteento36.BackColor = System.Drawing.Color.Transparent
        Me.nineteento36.BackgroundImage = My.Resources.nineteento36
        Me.nineteento36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.nineteento36.Image = My.Resources.nineteento36
        Me.nineteento36.Location = New System.Drawing.Point(389, 196)
        Me.nineteento36.Name = "nineteento36"
        Me.nineteento36.Size = New System.Drawing.Size(71, 28)
        Me.nineteento36.TabIndex = 53
        Me.nineteento36.TabStop = False
        Me.nineteento36.Visible = False
        '
        'odd
        '
        Me.odd.BackColor = System.Drawing.Color.Transparent
        Me.odd.BackgroundImage = My.Resources.odd
        Me.odd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.odd.Image = My.Resources.odd
        Me.odd.Location = New System.Drawing.Point(317, 196)
        Me.odd.Name = "odd"
        Me.odd.Size = New System.Drawing.Size(71, 28)
        Me.odd.TabIndex = 52
        Me.odd.TabStop = False
        Me.odd.Visible = False
        '
        'even
        '
        Me.even.BackColor = System.Drawing.Color.Transparent
        Me.even.BackgroundImage = My.Resources.even
        Me.even.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.even.Image = My.Resources.even
        Me.even.Location = New System.Drawing.Point(106, 195)
        Me.even.Name = "even"
        Me.even.Size = New System.Drawing.Size(71, 28)
        Me.even.TabIndex = 51
        Me.even.TabStop = False
        Me.even.Visible = False
        '
        'red
        '
        Me.red.BackColor = System.Drawing.Color.Transparent
        Me.red.BackgroundImage = My.Resources.red
        Me.red.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.red.Image = My.Resources.red
        Me.red.Location = New System.Drawing.Point(248, 196)
        Me.red.Name = "red"
        Me.red.Size = New System.Drawing.Size(71, 28)
        Me.red.TabIndex = 50
        Me.red.TabStop = False
        Me.red.Visible = False
        '
        'black
        '
        Me.black.BackColor = System.Drawing.Color.Transparent
        Me.black.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.black.Image = My.Resources.black
        Me.black.Location = New System.Drawing.Point(178, 196)
        Me.black.Name = "black"
        Me.black.Size = New System.Drawing.Size(71, 28)
        Me.black.TabIndex = 0
        Me.black.TabStop = False
        Me.black.Visible = False
        '
        'No00
        '
        Me.No00.AutoSize = True
        Me.No00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.No00.Location = New System.Drawing.Point(14, 69)
        Me.No00.Name = "No00"
        Me.No00.Size = New System.Drawing.Size(14, 13)
        Me.No00.TabIndex = 49
        Me.No00.TabStop = True
        Me.No00.UseVisualStyleBackColor = False
        Me.No00.Visible = False
        '
        'No0
        '
        Me.No0.AutoSize = True
        Me.No0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.No0.Location = New System.Drawing.Point(14, 151)
        Me.No0.Name = "No0"
        Me.No0.Size = New System.Drawing.Size(14, 13)
        Me.No0.TabIndex = 48
        Me.No0.TabStop = True
        Me.No0.UseVisualStyleBackColor = False
        '
        'No9
        '
        Me.No9.AutoSize = True
        Me.No9.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No9.Location = New System.Drawing.Point(120, 42)
        Me.No9.Name = "No9"
        Me.No9.Size = New System.Drawing.Size(14, 13)
        Me.No9.TabIndex = 47
        Me.No9.TabStop = True
        Me.No9.UseVisualStyleBackColor = False
        '
        'No8
        '
        Me.No8.AutoSize = True
        Me.No8.Location = New System.Drawing.Point(121, 96)
        Me.No8.Name = "No8"
        Me.No8.Size = New System.Drawing.Size(14, 13)
        Me.No8.TabIndex = 46
        Me.No8.TabStop = True
        Me.No8.UseVisualStyleBackColor = True
        '
        'No7
        '
        Me.No7.AutoSize = True
        Me.No7.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No7.Location = New System.Drawing.Point(120, 151)
        Me.No7.Name = "No7"
        Me.No7.Size = New System.Drawing.Size(14, 13)
        Me.No7.TabIndex = 45
        Me.No7.TabStop = True
        Me.No7.UseVisualStyleBackColor = False
        '
        'No12
        '
        Me.No12.AutoSize = True
        Me.No12.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No12.Location = New System.Drawing.Point(154, 42)
        Me.No12.Name = "No12"
        Me.No12.Size = New System.Drawing.Size(14, 13)
        Me.No12.TabIndex = 44
        Me.No12.TabStop = True
        Me.No12.UseVisualStyleBackColor = False
        '
        'No11
        '
        Me.No11.AutoSize = True
        Me.No11.Location = New System.Drawing.Point(155, 96)
        Me.No11.Name = "No11"
        Me.No11.Size = New System.Drawing.Size(14, 13)
        Me.No11.TabIndex = 43
        Me.No11.TabStop = True
        Me.No11.UseVisualStyleBackColor = True
        '
        'No10
        '
        Me.No10.AutoSize = True
        Me.No10.Location = New System.Drawing.Point(154, 151)
        Me.No10.Name = "No10"
        Me.No10.Size = New System.Drawing.Size(14, 13)
        Me.No10.TabIndex = 42
        Me.No10.TabStop = True
        Me.No10.UseVisualStyleBackColor = True
        '
        'No3
        '
        Me.No3.AutoSize = True
        Me.No3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No3.Location = New System.Drawing.Point(50, 42)
        Me.No3.Name = "No3"
        Me.No3.Size = New System.Drawing.Size(14, 13)
        Me.No3.TabIndex = 41
        Me.No3.TabStop = True
        Me.No3.UseVisualStyleBackColor = False
        '
        'No2
        '
        Me.No2.AutoSize = True
        Me.No2.Location = New System.Drawing.Point(51, 96)
        Me.No2.Name = "No2"
        Me.No2.Size = New System.Drawing.Size(14, 13)
        Me.No2.TabIndex = 40
        Me.No2.TabStop = True
        Me.No2.UseVisualStyleBackColor = True
        '
        'No1
        '
        Me.No1.AutoSize = True
        Me.No1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No1.Location = New System.Drawing.Point(51, 151)
        Me.No1.Name = "No1"
        Me.No1.Size = New System.Drawing.Size(14, 13)
        Me.No1.TabIndex = 39
        Me.No1.TabStop = True
        Me.No1.UseVisualStyleBackColor = False
        '
        'No6
        '
        Me.No6.AutoSize = True
        Me.No6.Location = New System.Drawing.Point(85, 42)
        Me.No6.Name = "No6"
        Me.No6.Size = New System.Drawing.Size(14, 13)
        Me.No6.TabIndex = 38
        Me.No6.TabStop = True
        Me.No6.UseVisualStyleBackColor = True
        '
        'No5
        '
        Me.No5.AutoSize = True
        Me.No5.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No5.Location = New System.Drawing.Point(86, 96)
        Me.No5.Name = "No5"
        Me.No5.Size = New System.Drawing.Size(14, 13)
        Me.No5.TabIndex = 37
        Me.No5.TabStop = True
        Me.No5.UseVisualStyleBackColor = False
        '
        'No4
        '
        Me.No4.AutoSize = True
        Me.No4.Location = New System.Drawing.Point(85, 151)
        Me.No4.Name = "No4"
        Me.No4.Size = New System.Drawing.Size(14, 13)
        Me.No4.TabIndex = 36
        Me.No4.TabStop = True
        Me.No4.UseVisualStyleBackColor = True
        '
        'No21
        '
        Me.No21.AutoSize = True
        Me.No21.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No21.Location = New System.Drawing.Point(260, 43)
        Me.No21.Name = "No21"
        Me.No21.Size = New System.Drawing.Size(14, 13)
        Me.No21.TabIndex = 35
        Me.No21.TabStop = True
        Me.No21.UseVisualStyleBackColor = False
        '
        'No20
        '
        Me.No20.AutoSize = True
        Me.No20.Location = New System.Drawing.Point(261, 97)
        Me.No20.Name = "No20"
        Me.No20.Size = New System.Drawing.Size(14, 13)
        Me.No20.TabIndex = 34
        Me.No20.TabStop = True
        Me.No20.UseVisualStyleBackColor = True
        '
        'No19
        '
        Me.No19.AutoSize = True
        Me.No19.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No19.Location = New System.Drawing.Point(260, 152)
        Me.No19.Name = "No19"
        Me.No19.Size = New System.Drawing.Size(14, 13)
        Me.No19.TabIndex = 33
        Me.No19.TabStop = True
        Me.No19.UseVisualStyleBackColor = False
        '
        'No24
        '
        Me.No24.AutoSize = True
        Me.No24.Location = New System.Drawing.Point(294, 43)
        Me.No24.Name = "No24"
        Me.No24.Size = New System.Drawing.Size(14, 13)
        Me.No24.TabIndex = 32
        Me.No24.TabStop = True
        Me.No24.UseVisualStyleBackColor = True
        '
        'No23
        '
        Me.No23.AutoSize = True
        Me.No23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No23.Location = New System.Drawing.Point(295, 97)
        Me.No23.Name = "No23"
        Me.No23.Size = New System.Drawing.Size(14, 13)
        Me.No23.TabIndex = 31
        Me.No23.TabStop = True
        Me.No23.UseVisualStyleBackColor = False
        '
        'No22
        '
        Me.No22.AutoSize = True
        Me.No22.Location = New System.Drawing.Point(294, 152)
        Me.No22.Name = "No22"
        Me.No22.Size = New System.Drawing.Size(14, 13)
        Me.No22.TabIndex = 30
        Me.No22.TabStop = True
        Me.No22.UseVisualStyleBackColor = True
        '
        'No15
        '
        Me.No15.AutoSize = True
        Me.No15.Location = New System.Drawing.Point(190, 43)
        Me.No15.Name = "No15"
        Me.No15.Size = New System.Drawing.Size(14, 13)
        Me.No15.TabIndex = 29
        Me.No15.TabStop = True
        Me.No15.UseVisualStyleBackColor = True
        '
        'No14
        '
        Me.No14.AutoSize = True
        Me.No14.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No14.Location = New System.Drawing.Point(188, 97)
        Me.No14.Name = "No14"
        Me.No14.Size = New System.Drawing.Size(14, 13)
        Me.No14.TabIndex = 28
        Me.No14.TabStop = True
        Me.No14.UseVisualStyleBackColor = False
        '
        'No13
        '
        Me.No13.AutoSize = True
        Me.No13.Location = New System.Drawing.Point(190, 152)
        Me.No13.Name = "No13"
        Me.No13.Size = New System.Drawing.Size(14, 13)
        Me.No13.TabIndex = 27
        Me.No13.TabStop = True
        Me.No13.UseVisualStyleBackColor = True
        '
        'No18
        '
        Me.No18.AutoSize = True
        Me.No18.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No18.Location = New System.Drawing.Point(225, 43)
        Me.No18.Name = "No18"
        Me.No18.Size = New System.Drawing.Size(14, 13)
        Me.No18.TabIndex = 26
        Me.No18.TabStop = True
        Me.No18.UseVisualStyleBackColor = False
        '
        'No17
        '
        Me.No17.AutoSize = True
        Me.No17.Location = New System.Drawing.Point(226, 97)
        Me.No17.Name = "No17"
        Me.No17.Size = New System.Drawing.Size(14, 13)
        Me.No17.TabIndex = 25
        Me.No17.TabStop = True
        Me.No17.UseVisualStyleBackColor = True
        '
        'No16
        '
        Me.No16.AutoSize = True
        Me.No16.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No16.Location = New System.Drawing.Point(225, 152)
        Me.No16.Name = "No16"
        Me.No16.Size = New System.Drawing.Size(14, 13)
        Me.No16.TabIndex = 24
        Me.No16.TabStop = True
        Me.No16.UseVisualStyleBackColor = False
        '
        'No33
        '
        Me.No33.AutoSize = True
        Me.No33.Location = New System.Drawing.Point(398, 43)
        Me.No33.Name = "No33"
        Me.No33.Size = New System.Drawing.Size(14, 13)
        Me.No33.TabIndex = 23
        Me.No33.TabStop = True
        Me.No33.UseVisualStyleBackColor = True
        '
        'No32
        '
        Me.No32.AutoSize = True
        Me.No32.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No32.Location = New System.Drawing.Point(399, 97)
        Me.No32.Name = "No32"
        Me.No32.Size = New System.Drawing.Size(14, 13)
        Me.No32.TabIndex = 22
        Me.No32.TabStop = True
        Me.No32.UseVisualStyleBackColor = False
        '
        'No31
        '
        Me.No31.AutoSize = True
        Me.No31.Location = New System.Drawing.Point(399, 152)
        Me.No31.Name = "No31"
        Me.No31.Size = New System.Drawing.Size(14, 13)
        Me.No31.TabIndex = 21
        Me.No31.TabStop = True
        Me.No31.UseVisualStyleBackColor = True
        '
        'No36
        '
        Me.No36.AutoSize = True
        Me.No36.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No36.Location = New System.Drawing.Point(432, 43)
        Me.No36.Name = "No36"
        Me.No36.Size = New System.Drawing.Size(14, 13)
        Me.No36.TabIndex = 20
        Me.No36.TabStop = True
        Me.No36.UseVisualStyleBackColor = False
        '
        'No35
        '
        Me.No35.AutoSize = True
        Me.No35.Location = New System.Drawing.Point(433, 97)
        Me.No35.Name = "No35"
        Me.No35.Size = New System.Drawing.Size(14, 13)
        Me.No35.TabIndex = 19
        Me.No35.TabStop = True
        Me.No35.UseVisualStyleBackColor = True
        '
        'No34
        '
        Me.No34.AutoSize = True
        Me.No34.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No34.Location = New System.Drawing.Point(433, 152)
        Me.No34.Name = "No34"
        Me.No34.Size = New System.Drawing.Size(14, 13)
        Me.No34.TabIndex = 18
        Me.No34.TabStop = True
        Me.No34.UseVisualStyleBackColor = False
        '
        'No27
        '
        Me.No27.AutoSize = True
        Me.No27.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No27.Location = New System.Drawing.Point(330, 43)
        Me.No27.Name = "No27"
        Me.No27.Size = New System.Drawing.Size(14, 13)
        Me.No27.TabIndex = 17
        Me.No27.TabStop = True
        Me.No27.UseVisualStyleBackColor = False
        '
        'No26
        '
        Me.No26.AutoSize = True
        Me.No26.Location = New System.Drawing.Point(331, 97)
        Me.No26.Name = "No26"
        Me.No26.Size = New System.Drawing.Size(14, 13)
        Me.No26.TabIndex = 16
        Me.No26.TabStop = True
        Me.No26.UseVisualStyleBackColor = True
        '
        'No25
        '
        Me.No25.AutoSize = True
        Me.No25.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No25.Location = New System.Drawing.Point(330, 152)
        Me.No25.Name = "No25"
        Me.No25.Size = New System.Drawing.Size(14, 13)
        Me.No25.TabIndex = 15
        Me.No25.TabStop = True
        Me.No25.UseVisualStyleBackColor = False
        '
        'No30
        '
        Me.No30.AutoSize = True
        Me.No30.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.No30.Location = New System.Drawing.Point(364, 43)
        Me.No30.Name = "No30"
        Me.No30.Size = New System.Drawing.Size(14, 13)
        Me.No30.TabIndex = 14
        Me.No30.TabStop = True
        Me.No30.UseVisualStyleBackColor = False
        '
        'No29
        '
        Me.No29.AutoSize = True
        Me.No29.Location = New System.Drawing.Point(365, 97)
        Me.No29.Name = "No29"
        Me.No29.Size = New System.Drawing.Size(14, 13)
        Me.No29.TabIndex = 13
        Me.No29.TabStop = True
        Me.No29.UseVisualStyleBackColor = True
        '
        'No28
        '
        Me.No28.AutoSize = True
        Me.No28.Location = New System.Drawing.Point(365, 152)
        Me.No28.Name = "No28"
        Me.No28.Size = New System.Drawing.Size(14, 13)
        Me.No28.TabIndex = 12
        Me.No28.TabStop = True
        Me.No28.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(-5, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(596, 440)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(540, 662)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Ultimate Roulette Bet Calculator"
        Me.TransparencyKey = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.thirty2Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Virgin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.Bottom2to1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Middle2to1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top2to1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Third12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Second12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.First12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oneto18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nineteento36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.odd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.even, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.black, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Results As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents History As System.Windows.Forms.ListBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Number As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents thirty2Red As System.Windows.Forms.PictureBox
    Friend WithEvents Gala As System.Windows.Forms.PictureBox
    Friend WithEvents Virgin As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents No28 As System.Windows.Forms.RadioButton
    Friend WithEvents No9 As System.Windows.Forms.RadioButton
    Friend WithEvents No8 As System.Windows.Forms.RadioButton
    Friend WithEvents No7 As System.Windows.Forms.RadioButton
    Friend WithEvents No12 As System.Windows.Forms.RadioButton
    Friend WithEvents No11 As System.Windows.Forms.RadioButton
    Friend WithEvents No10 As System.Windows.Forms.RadioButton
    Friend WithEvents No3 As System.Windows.Forms.RadioButton
    Friend WithEvents No2 As System.Windows.Forms.RadioButton
    Friend WithEvents No1 As System.Windows.Forms.RadioButton
    Friend WithEvents No6 As System.Windows.Forms.RadioButton
    Friend WithEvents No5 As System.Windows.Forms.RadioButton
    Friend WithEvents No4 As System.Windows.Forms.RadioButton
    Friend WithEvents No21 As System.Windows.Forms.RadioButton
    Friend WithEvents No20 As System.Windows.Forms.RadioButton
    Friend WithEvents No19 As System.Windows.Forms.RadioButton
    Friend WithEvents No24 As System.Windows.Forms.RadioButton
    Friend WithEvents No23 As System.Windows.Forms.RadioButton
    Friend WithEvents No22 As System.Windows.Forms.RadioButton
    Friend WithEvents No15 As System.Windows.Forms.RadioButton
    Friend WithEvents No14 As System.Windows.Forms.RadioButton
    Friend WithEvents No13 As System.Windows.Forms.RadioButton
    Friend WithEvents No18 As System.Windows.Forms.RadioButton
    Friend WithEvents No17 As System.Windows.Forms.RadioButton
    Friend WithEvents No16 As System.Windows.Forms.RadioButton
    Friend WithEvents No33 As System.Windows.Forms.RadioButton
    Friend WithEvents No32 As System.Windows.Forms.RadioButton
    Friend WithEvents No31 As System.Windows.Forms.RadioButton
    Friend WithEvents No36 As System.Windows.Forms.RadioButton
    Friend WithEvents No35 As System.Windows.Forms.RadioButton
    Friend WithEvents No34 As System.Windows.Forms.RadioButton
    Friend WithEvents No27 As System.Windows.Forms.RadioButton
    Friend WithEvents No26 As System.Windows.Forms.RadioButton
    Friend WithEvents No25 As System.Windows.Forms.RadioButton
    Friend WithEvents No30 As System.Windows.Forms.RadioButton
    Friend WithEvents No29 As System.Windows.Forms.RadioButton
    Friend WithEvents No00 As System.Windows.Forms.RadioButton
    Friend WithEvents No0 As System.Windows.Forms.RadioButton
    Friend WithEvents black As System.Windows.Forms.PictureBox
    Friend WithEvents even As System.Windows.Forms.PictureBox
    Friend WithEvents red As System.Windows.Forms.PictureBox
    Friend WithEvents odd As System.Windows.Forms.PictureBox
    Friend WithEvents nineteento36 As System.Windows.Forms.PictureBox
    Friend WithEvents Third12 As System.Windows.Forms.PictureBox
    Friend WithEvents Second12 As System.Windows.Forms.PictureBox
    Friend WithEvents First12 As System.Windows.Forms.PictureBox
    Friend WithEvents oneto18 As System.Windows.Forms.PictureBox
    Friend WithEvents Top2to1 As System.Windows.Forms.PictureBox
    Friend WithEvents Middle2to1 As System.Windows.Forms.PictureBox
    Friend WithEvents Bottom2to1 As System.Windows.Forms.PictureBox

End Class
