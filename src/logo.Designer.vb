<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logo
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RegNoKey As System.Windows.Forms.RichTextBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TC As System.Windows.Forms.RichTextBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(logo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.RegNoKey = New System.Windows.Forms.RichTextBox
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button38 = New System.Windows.Forms.Button
        Me.TC = New System.Windows.Forms.RichTextBox
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Mangal", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Sienna
        Me.Label1.Location = New System.Drawing.Point(0, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(584, 60)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "वर्धा हिंदी शब्दकोश"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Mangal", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Orange
        Me.Label2.Location = New System.Drawing.Point(0, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(584, 24)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "ॐ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Khaki
        Me.Line2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Line2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line2.Location = New System.Drawing.Point(0, 125)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(584, 1)
        Me.Line2.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Mangal", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.IndianRed
        Me.Label3.Location = New System.Drawing.Point(0, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(584, 24)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "सॉफ़्टवेयर संस्करण"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Mangal", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 720)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(546, 17)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "दूरभाषः- (00000) 000000 मोबाइलः- 09000000002 "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(0, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 22)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Postal Address :-"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Mangal", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 752)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(546, 23)
        Me.LinkLabel1.TabIndex = 26
        Me.LinkLabel1.TabStop = False
        Me.LinkLabel1.Text = "arun.verma@mail.example एवं arun.verma@post.example"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Location = New System.Drawing.Point(0, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 22)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Name of User ::-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 398)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(571, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK {ठीक}"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label11.Location = New System.Drawing.Point(0, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(584, 1)
        Me.Label11.TabIndex = 31
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Red
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Olive
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 470)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(584, 23)
        Me.LinkLabel2.TabIndex = 2
        Me.LinkLabel2.TabStop = False
        Me.LinkLabel2.Text = "© (विकासक:- अरुण वर्मा - नमूना संस्थान) द्वारा सर्वाधिकार सुरक्षित"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label9.Location = New System.Drawing.Point(0, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(584, 32)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "(यूनिकोड हिंदी देवनागरी आधारित शब्दकोश)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox1.Location = New System.Drawing.Point(208, 170)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(336, 25)
        Me.TextBox1.TabIndex = 34
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Mr. Rohan Mehta"
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox2.Location = New System.Drawing.Point(208, 208)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(336, 69)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "SAMPLE INSTITUTE"
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox3.Location = New System.Drawing.Point(208, 288)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(336, 25)
        Me.TextBox3.TabIndex = 37
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "09000000001"
        Me.TextBox3.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label10.Location = New System.Drawing.Point(0, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 22)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Phone, Cell No.:-"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox4.Location = New System.Drawing.Point(208, 324)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(336, 25)
        Me.TextBox4.TabIndex = 39
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "rohan.mehta@mail.example"
        Me.TextBox4.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(0, 324)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 22)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "E-mail Address :-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label14.Location = New System.Drawing.Point(0, 365)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 32)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Reg. No. :-"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Visible = False
        '
        'RegNoKey
        '
        Me.RegNoKey.BackColor = System.Drawing.Color.White
        Me.RegNoKey.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RegNoKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RegNoKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegNoKey.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.RegNoKey.Location = New System.Drawing.Point(119, 365)
        Me.RegNoKey.MaxLength = 24
        Me.RegNoKey.Multiline = False
        Me.RegNoKey.Name = "RegNoKey"
        Me.RegNoKey.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RegNoKey.Size = New System.Drawing.Size(201, 32)
        Me.RegNoKey.TabIndex = 1
        Me.RegNoKey.Text = ""
        Me.RegNoKey.Visible = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.HotPink
        Me.LinkLabel3.Location = New System.Drawing.Point(24, 103)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(544, 56)
        Me.LinkLabel3.TabIndex = 42
        Me.LinkLabel3.TabStop = False
        Me.LinkLabel3.Text = "SINGLE-USER LICENSE :-FIRST OF ALL THANK YOU FOR USING THIS SOFTWARE. AS PER THE " & _
            "TERMS AND CONDITIONS FOR USING THIS SOFTWARE, THE LICENSE IS GIVEN TO :-"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel3.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 9000000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.DarkSalmon
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button38.Font = New System.Drawing.Font("Mangal", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(552, 570)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(22, 22)
        Me.Button38.TabIndex = 309
        Me.Button38.Text = "×"
        Me.ToolTip1.SetToolTip(Me.Button38, "बंद (Close)")
        Me.Button38.UseVisualStyleBackColor = False
        '
        'TC
        '
        Me.TC.Location = New System.Drawing.Point(592, 272)
        Me.TC.Name = "TC"
        Me.TC.Size = New System.Drawing.Size(512, 8)
        Me.TC.TabIndex = 306
        Me.TC.Text = ""
        Me.TC.Visible = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel4.LinkColor = System.Drawing.Color.HotPink
        Me.LinkLabel4.Location = New System.Drawing.Point(24, 505)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(544, 39)
        Me.LinkLabel4.TabIndex = 307
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Khaki
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Location = New System.Drawing.Point(0, 392)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(584, 1)
        Me.Label4.TabIndex = 308
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.LinkLabel5.LinkColor = System.Drawing.Color.DarkGreen
        Me.LinkLabel5.Location = New System.Drawing.Point(24, 459)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(544, 39)
        Me.LinkLabel5.TabIndex = 310
        Me.LinkLabel5.TabStop = False
        Me.LinkLabel5.Text = "User Information Form (सॉफ़्टवेयर उपभोक्ता के बारे में जानकारी हेतु फ़ार्म)"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel5.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(67, 65)
        Me.PictureBox1.TabIndex = 311
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(0, 103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 312
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Khaki
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Location = New System.Drawing.Point(0, 435)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(584, 1)
        Me.Label5.TabIndex = 313
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(115, 260)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(363, 50)
        Me.PictureBox2.TabIndex = 314
        Me.PictureBox2.TabStop = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.IndianRed
        Me.Label13.Location = New System.Drawing.Point(0, 191)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(584, 24)
        Me.Label13.TabIndex = 315
        Me.Label13.Text = "अरुण वर्मा"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(26, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox3.TabIndex = 316
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Purple
        Me.Label15.Location = New System.Drawing.Point(0, 441)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(584, 20)
        Me.Label15.TabIndex = 317
        Me.Label15.Text = "वितरक:- नमूना संस्थान"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Mangal", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label16.Location = New System.Drawing.Point(146, 322)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(292, 17)
        Me.Label16.TabIndex = 320
        Me.Label16.Text = "मोबाइलः- 09000000003, 09000000002 "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Font = New System.Drawing.Font("Mangal", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Olive
        Me.LinkLabel7.Location = New System.Drawing.Point(146, 351)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(292, 23)
        Me.LinkLabel7.TabIndex = 319
        Me.LinkLabel7.TabStop = False
        Me.LinkLabel7.Text = "arun.verma@mail.example एवं arun.verma@post.example"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(0, 158)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(584, 24)
        Me.Label17.TabIndex = 321
        Me.Label17.Text = "विकासकर्ता"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(101, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 322
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.IndianRed
        Me.Label18.Location = New System.Drawing.Point(0, 223)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(584, 24)
        Me.Label18.TabIndex = 323
        Me.Label18.Text = "एसोसिएट प्रोफ़ेसर, भाषा विद्यापीठ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'logo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(584, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.RegNoKey)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "logo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zenbero Hindi ShabdaKosh (वर्धा हिंदी शब्दकोश)"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
