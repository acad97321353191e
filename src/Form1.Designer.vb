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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnPop = New System.Windows.Forms.Button()
        Me.rbTextNOT = New System.Windows.Forms.RadioButton()
        Me.rbText = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtMSG = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.rbTitlebar = New System.Windows.Forms.RadioButton()
        Me.rbTitlebarNOT = New System.Windows.Forms.RadioButton()
        Me.txtShow = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbOk = New System.Windows.Forms.RadioButton()
        Me.rbRC = New System.Windows.Forms.RadioButton()
        Me.rbYN = New System.Windows.Forms.RadioButton()
        Me.rbYNC = New System.Windows.Forms.RadioButton()
        Me.rbOC = New System.Windows.Forms.RadioButton()
        Me.rbARI = New System.Windows.Forms.RadioButton()
        Me.rbDefault = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbStop = New System.Windows.Forms.RadioButton()
        Me.rbHand = New System.Windows.Forms.RadioButton()
        Me.rbNone = New System.Windows.Forms.RadioButton()
        Me.rbAsterisk = New System.Windows.Forms.RadioButton()
        Me.rbWarn = New System.Windows.Forms.RadioButton()
        Me.rbPic5 = New System.Windows.Forms.RadioButton()
        Me.rbPic4 = New System.Windows.Forms.RadioButton()
        Me.rbPic3 = New System.Windows.Forms.RadioButton()
        Me.rbPic2 = New System.Windows.Forms.RadioButton()
        Me.rbPic0 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rbBP1B = New System.Windows.Forms.RadioButton()
        Me.rbBP3 = New System.Windows.Forms.RadioButton()
        Me.rbBP2 = New System.Windows.Forms.RadioButton()
        Me.rbBP1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rbTrue = New System.Windows.Forms.RadioButton()
        Me.rbFalse = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtHead = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtReturned = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbOpt4 = New System.Windows.Forms.CheckBox()
        Me.cbOpt3 = New System.Windows.Forms.CheckBox()
        Me.cbOpt2 = New System.Windows.Forms.CheckBox()
        Me.cbOpt1 = New System.Windows.Forms.CheckBox()
        Me.cbOpt0 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rbReturn = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rbDontReturn = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPop
        '
        Me.btnPop.BackColor = System.Drawing.Color.LightCoral
        Me.btnPop.Location = New System.Drawing.Point(17, 23)
        Me.btnPop.Margin = New System.Windows.Forms.Padding(5)
        Me.btnPop.Name = "btnPop"
        Me.btnPop.Size = New System.Drawing.Size(109, 159)
        Me.btnPop.TabIndex = 46
        Me.btnPop.Tag = "Push Me!"
        Me.btnPop.Text = "PRESS HERE TO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEST COMMAND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See the pop up " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "window that the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will generate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnPop.UseVisualStyleBackColor = False
        '
        'rbTextNOT
        '
        Me.rbTextNOT.AutoSize = True
        Me.rbTextNOT.Checked = True
        Me.rbTextNOT.Location = New System.Drawing.Point(21, 20)
        Me.rbTextNOT.Name = "rbTextNOT"
        Me.rbTextNOT.Size = New System.Drawing.Size(51, 17)
        Me.rbTextNOT.TabIndex = 2
        Me.rbTextNOT.TabStop = True
        Me.rbTextNOT.Text = "None"
        Me.rbTextNOT.UseVisualStyleBackColor = True
        '
        'rbText
        '
        Me.rbText.AutoSize = True
        Me.rbText.Location = New System.Drawing.Point(21, 43)
        Me.rbText.Name = "rbText"
        Me.rbText.Size = New System.Drawing.Size(68, 17)
        Me.rbText.TabIndex = 3
        Me.rbText.Text = "Add Text"
        Me.rbText.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.txtMSG)
        Me.GroupBox1.Controls.Add(Me.rbText)
        Me.GroupBox1.Controls.Add(Me.rbTextNOT)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 258)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 193)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Text on Popup"
        '
        'txtMSG
        '
        Me.txtMSG.Location = New System.Drawing.Point(8, 63)
        Me.txtMSG.Multiline = True
        Me.txtMSG.Name = "txtMSG"
        Me.txtMSG.Size = New System.Drawing.Size(135, 90)
        Me.txtMSG.TabIndex = 4
        Me.txtMSG.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.txtTitle)
        Me.GroupBox2.Controls.Add(Me.rbTitlebar)
        Me.GroupBox2.Controls.Add(Me.rbTitlebarNOT)
        Me.GroupBox2.Location = New System.Drawing.Point(184, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(151, 193)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Text On Title Bar"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(7, 64)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(135, 91)
        Me.txtTitle.TabIndex = 8
        '
        'rbTitlebar
        '
        Me.rbTitlebar.AutoSize = True
        Me.rbTitlebar.Location = New System.Drawing.Point(21, 43)
        Me.rbTitlebar.Name = "rbTitlebar"
        Me.rbTitlebar.Size = New System.Drawing.Size(67, 17)
        Me.rbTitlebar.TabIndex = 7
        Me.rbTitlebar.TabStop = True
        Me.rbTitlebar.Text = "Add Title"
        Me.rbTitlebar.UseVisualStyleBackColor = True
        '
        'rbTitlebarNOT
        '
        Me.rbTitlebarNOT.AutoSize = True
        Me.rbTitlebarNOT.Checked = True
        Me.rbTitlebarNOT.Location = New System.Drawing.Point(21, 21)
        Me.rbTitlebarNOT.Name = "rbTitlebarNOT"
        Me.rbTitlebarNOT.Size = New System.Drawing.Size(51, 17)
        Me.rbTitlebarNOT.TabIndex = 6
        Me.rbTitlebarNOT.TabStop = True
        Me.rbTitlebarNOT.Text = "None"
        Me.rbTitlebarNOT.UseVisualStyleBackColor = True
        '
        'txtShow
        '
        Me.txtShow.BackColor = System.Drawing.Color.LightGray
        Me.txtShow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShow.Location = New System.Drawing.Point(23, 65)
        Me.txtShow.Multiline = True
        Me.txtShow.Name = "txtShow"
        Me.txtShow.ReadOnly = True
        Me.txtShow.Size = New System.Drawing.Size(915, 172)
        Me.txtShow.TabIndex = 50
        Me.txtShow.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.rbOk)
        Me.GroupBox3.Controls.Add(Me.rbRC)
        Me.GroupBox3.Controls.Add(Me.rbYN)
        Me.GroupBox3.Controls.Add(Me.rbYNC)
        Me.GroupBox3.Controls.Add(Me.rbOC)
        Me.GroupBox3.Controls.Add(Me.rbARI)
        Me.GroupBox3.Controls.Add(Me.rbDefault)
        Me.GroupBox3.Location = New System.Drawing.Point(354, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(149, 193)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Message Buttons"
        '
        'rbOk
        '
        Me.rbOk.AutoSize = True
        Me.rbOk.Location = New System.Drawing.Point(12, 43)
        Me.rbOk.Name = "rbOk"
        Me.rbOk.Size = New System.Drawing.Size(40, 17)
        Me.rbOk.TabIndex = 11
        Me.rbOk.Text = "OK"
        Me.rbOk.UseVisualStyleBackColor = True
        '
        'rbRC
        '
        Me.rbRC.AutoSize = True
        Me.rbRC.Location = New System.Drawing.Point(12, 158)
        Me.rbRC.Name = "rbRC"
        Me.rbRC.Size = New System.Drawing.Size(86, 17)
        Me.rbRC.TabIndex = 16
        Me.rbRC.Text = "Retry Cancel"
        Me.rbRC.UseVisualStyleBackColor = True
        '
        'rbYN
        '
        Me.rbYN.AutoSize = True
        Me.rbYN.Location = New System.Drawing.Point(12, 112)
        Me.rbYN.Name = "rbYN"
        Me.rbYN.Size = New System.Drawing.Size(60, 17)
        Me.rbYN.TabIndex = 14
        Me.rbYN.Text = "Yes No"
        Me.rbYN.UseVisualStyleBackColor = True
        '
        'rbYNC
        '
        Me.rbYNC.AutoSize = True
        Me.rbYNC.Location = New System.Drawing.Point(12, 135)
        Me.rbYNC.Name = "rbYNC"
        Me.rbYNC.Size = New System.Drawing.Size(96, 17)
        Me.rbYNC.TabIndex = 15
        Me.rbYNC.Text = "Yes No Cancel"
        Me.rbYNC.UseVisualStyleBackColor = True
        '
        'rbOC
        '
        Me.rbOC.AutoSize = True
        Me.rbOC.Location = New System.Drawing.Point(12, 66)
        Me.rbOC.Name = "rbOC"
        Me.rbOC.Size = New System.Drawing.Size(75, 17)
        Me.rbOC.TabIndex = 12
        Me.rbOC.Text = "Ok Cancel"
        Me.rbOC.UseVisualStyleBackColor = True
        '
        'rbARI
        '
        Me.rbARI.AutoSize = True
        Me.rbARI.Location = New System.Drawing.Point(12, 89)
        Me.rbARI.Name = "rbARI"
        Me.rbARI.Size = New System.Drawing.Size(111, 17)
        Me.rbARI.TabIndex = 13
        Me.rbARI.Text = "Abort Retry Ignore"
        Me.rbARI.UseVisualStyleBackColor = True
        '
        'rbDefault
        '
        Me.rbDefault.AutoSize = True
        Me.rbDefault.Checked = True
        Me.rbDefault.Location = New System.Drawing.Point(12, 19)
        Me.rbDefault.Name = "rbDefault"
        Me.rbDefault.Size = New System.Drawing.Size(101, 17)
        Me.rbDefault.TabIndex = 10
        Me.rbDefault.TabStop = True
        Me.rbDefault.Text = "Default (0 = OK)"
        Me.rbDefault.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.rbStop)
        Me.GroupBox4.Controls.Add(Me.rbHand)
        Me.GroupBox4.Controls.Add(Me.rbNone)
        Me.GroupBox4.Controls.Add(Me.rbAsterisk)
        Me.GroupBox4.Controls.Add(Me.rbWarn)
        Me.GroupBox4.Controls.Add(Me.rbPic5)
        Me.GroupBox4.Controls.Add(Me.rbPic4)
        Me.GroupBox4.Controls.Add(Me.rbPic3)
        Me.GroupBox4.Controls.Add(Me.rbPic2)
        Me.GroupBox4.Controls.Add(Me.rbPic0)
        Me.GroupBox4.Location = New System.Drawing.Point(519, 258)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(252, 192)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Icons"
        '
        'rbStop
        '
        Me.rbStop.AutoSize = True
        Me.rbStop.ForeColor = System.Drawing.Color.Red
        Me.rbStop.Location = New System.Drawing.Point(156, 65)
        Me.rbStop.Name = "rbStop"
        Me.rbStop.Size = New System.Drawing.Size(78, 17)
        Me.rbStop.TabIndex = 26
        Me.rbStop.TabStop = True
        Me.rbStop.Text = "Stop (Error)"
        Me.rbStop.UseVisualStyleBackColor = True
        '
        'rbHand
        '
        Me.rbHand.AutoSize = True
        Me.rbHand.ForeColor = System.Drawing.Color.Red
        Me.rbHand.Location = New System.Drawing.Point(156, 89)
        Me.rbHand.Name = "rbHand"
        Me.rbHand.Size = New System.Drawing.Size(82, 17)
        Me.rbHand.TabIndex = 27
        Me.rbHand.TabStop = True
        Me.rbHand.Text = "Hand (Error)"
        Me.rbHand.UseVisualStyleBackColor = True
        '
        'rbNone
        '
        Me.rbNone.AutoSize = True
        Me.rbNone.Location = New System.Drawing.Point(14, 42)
        Me.rbNone.Name = "rbNone"
        Me.rbNone.Size = New System.Drawing.Size(51, 17)
        Me.rbNone.TabIndex = 19
        Me.rbNone.TabStop = True
        Me.rbNone.Text = "None"
        Me.rbNone.UseVisualStyleBackColor = True
        '
        'rbAsterisk
        '
        Me.rbAsterisk.AutoSize = True
        Me.rbAsterisk.ForeColor = System.Drawing.Color.Blue
        Me.rbAsterisk.Location = New System.Drawing.Point(14, 87)
        Me.rbAsterisk.Name = "rbAsterisk"
        Me.rbAsterisk.Size = New System.Drawing.Size(123, 17)
        Me.rbAsterisk.TabIndex = 21
        Me.rbAsterisk.TabStop = True
        Me.rbAsterisk.Text = "Asterisk (Information)"
        Me.rbAsterisk.UseVisualStyleBackColor = True
        '
        'rbWarn
        '
        Me.rbWarn.AutoSize = True
        Me.rbWarn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rbWarn.Location = New System.Drawing.Point(14, 110)
        Me.rbWarn.Name = "rbWarn"
        Me.rbWarn.Size = New System.Drawing.Size(65, 17)
        Me.rbWarn.TabIndex = 22
        Me.rbWarn.TabStop = True
        Me.rbWarn.Text = "Warning"
        Me.rbWarn.UseVisualStyleBackColor = True
        '
        'rbPic5
        '
        Me.rbPic5.AutoSize = True
        Me.rbPic5.ForeColor = System.Drawing.Color.Red
        Me.rbPic5.Location = New System.Drawing.Point(156, 42)
        Me.rbPic5.Name = "rbPic5"
        Me.rbPic5.Size = New System.Drawing.Size(47, 17)
        Me.rbPic5.TabIndex = 25
        Me.rbPic5.TabStop = True
        Me.rbPic5.Text = "Error"
        Me.rbPic5.UseVisualStyleBackColor = True
        '
        'rbPic4
        '
        Me.rbPic4.AutoSize = True
        Me.rbPic4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rbPic4.Location = New System.Drawing.Point(14, 133)
        Me.rbPic4.Name = "rbPic4"
        Me.rbPic4.Size = New System.Drawing.Size(128, 17)
        Me.rbPic4.TabIndex = 23
        Me.rbPic4.TabStop = True
        Me.rbPic4.Text = "Exclamation (warning)"
        Me.rbPic4.UseVisualStyleBackColor = True
        '
        'rbPic3
        '
        Me.rbPic3.AutoSize = True
        Me.rbPic3.ForeColor = System.Drawing.Color.Green
        Me.rbPic3.Location = New System.Drawing.Point(14, 157)
        Me.rbPic3.Name = "rbPic3"
        Me.rbPic3.Size = New System.Drawing.Size(67, 17)
        Me.rbPic3.TabIndex = 24
        Me.rbPic3.TabStop = True
        Me.rbPic3.Text = "Question"
        Me.rbPic3.UseVisualStyleBackColor = True
        '
        'rbPic2
        '
        Me.rbPic2.AutoSize = True
        Me.rbPic2.ForeColor = System.Drawing.Color.Blue
        Me.rbPic2.Location = New System.Drawing.Point(14, 65)
        Me.rbPic2.Name = "rbPic2"
        Me.rbPic2.Size = New System.Drawing.Size(77, 17)
        Me.rbPic2.TabIndex = 20
        Me.rbPic2.TabStop = True
        Me.rbPic2.Text = "Information"
        Me.rbPic2.UseVisualStyleBackColor = True
        '
        'rbPic0
        '
        Me.rbPic0.AutoSize = True
        Me.rbPic0.Checked = True
        Me.rbPic0.Location = New System.Drawing.Point(14, 20)
        Me.rbPic0.Name = "rbPic0"
        Me.rbPic0.Size = New System.Drawing.Size(112, 17)
        Me.rbPic0.TabIndex = 18
        Me.rbPic0.TabStop = True
        Me.rbPic0.Text = "Default (0 = None)"
        Me.rbPic0.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.rbBP1B)
        Me.GroupBox5.Controls.Add(Me.rbBP3)
        Me.GroupBox5.Controls.Add(Me.rbBP2)
        Me.GroupBox5.Controls.Add(Me.rbBP1)
        Me.GroupBox5.Location = New System.Drawing.Point(787, 258)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(151, 193)
        Me.GroupBox5.TabIndex = 28
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Enter Key Pushes "
        '
        'rbBP1B
        '
        Me.rbBP1B.AutoSize = True
        Me.rbBP1B.Location = New System.Drawing.Point(6, 44)
        Me.rbBP1B.Name = "rbBP1B"
        Me.rbBP1B.Size = New System.Drawing.Size(78, 17)
        Me.rbBP1B.TabIndex = 30
        Me.rbBP1B.TabStop = True
        Me.rbBP1B.Text = "First Button"
        Me.rbBP1B.UseVisualStyleBackColor = True
        '
        'rbBP3
        '
        Me.rbBP3.AutoSize = True
        Me.rbBP3.Location = New System.Drawing.Point(7, 90)
        Me.rbBP3.Name = "rbBP3"
        Me.rbBP3.Size = New System.Drawing.Size(83, 17)
        Me.rbBP3.TabIndex = 32
        Me.rbBP3.TabStop = True
        Me.rbBP3.Text = "Third Button"
        Me.rbBP3.UseVisualStyleBackColor = True
        '
        'rbBP2
        '
        Me.rbBP2.AutoSize = True
        Me.rbBP2.Location = New System.Drawing.Point(7, 67)
        Me.rbBP2.Name = "rbBP2"
        Me.rbBP2.Size = New System.Drawing.Size(96, 17)
        Me.rbBP2.TabIndex = 31
        Me.rbBP2.TabStop = True
        Me.rbBP2.Text = "Second Button"
        Me.rbBP2.UseVisualStyleBackColor = True
        '
        'rbBP1
        '
        Me.rbBP1.AutoSize = True
        Me.rbBP1.Checked = True
        Me.rbBP1.Location = New System.Drawing.Point(7, 21)
        Me.rbBP1.Name = "rbBP1"
        Me.rbBP1.Size = New System.Drawing.Size(105, 17)
        Me.rbBP1.TabIndex = 29
        Me.rbBP1.TabStop = True
        Me.rbBP1.Text = "Default (0 = First)"
        Me.rbBP1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.rbTrue)
        Me.GroupBox6.Controls.Add(Me.rbFalse)
        Me.GroupBox6.Location = New System.Drawing.Point(184, 468)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(151, 193)
        Me.GroupBox6.TabIndex = 39
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Add a Help Button?"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(4, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(148, 91)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Some MessageBox Options" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are not compatable with th" &
    "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Help button. They have" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "been disabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PRESS THE HELP BUTTON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FOR MORE INSTRUCTIONS"
        '
        'rbTrue
        '
        Me.rbTrue.AutoSize = True
        Me.rbTrue.Location = New System.Drawing.Point(6, 51)
        Me.rbTrue.Name = "rbTrue"
        Me.rbTrue.Size = New System.Drawing.Size(137, 17)
        Me.rbTrue.TabIndex = 41
        Me.rbTrue.TabStop = True
        Me.rbTrue.Text = "Yes :Use a cusom Form"
        Me.rbTrue.UseVisualStyleBackColor = True
        '
        'rbFalse
        '
        Me.rbFalse.AutoSize = True
        Me.rbFalse.Checked = True
        Me.rbFalse.Location = New System.Drawing.Point(6, 23)
        Me.rbFalse.Name = "rbFalse"
        Me.rbFalse.Size = New System.Drawing.Size(79, 17)
        Me.rbFalse.TabIndex = 40
        Me.rbFalse.TabStop = True
        Me.rbFalse.Text = "No: Default"
        Me.rbFalse.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(201, 417)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(205, 82)
        Me.Button1.TabIndex = 100
        Me.Button1.TabStop = False
        Me.Button1.Text = "I agree to the terms," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " start the program."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(203, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "OK Button = 1"
        '
        'txtHead
        '
        Me.txtHead.BackColor = System.Drawing.Color.LightGray
        Me.txtHead.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHead.Location = New System.Drawing.Point(15, 12)
        Me.txtHead.Multiline = True
        Me.txtHead.Name = "txtHead"
        Me.txtHead.Size = New System.Drawing.Size(923, 36)
        Me.txtHead.TabIndex = 20
        Me.txtHead.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.Button3)
        Me.GroupBox8.Controls.Add(Me.btnPop)
        Me.GroupBox8.Location = New System.Drawing.Point(674, 468)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 193)
        Me.GroupBox8.TabIndex = 45
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Execute And Copy Buttons"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGreen
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(141, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 159)
        Me.Button3.TabIndex = 47
        Me.Button3.Text = "PRESS HERE TO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COPY COMMAND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copy the above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "command to the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clipboard. Use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Ctrl-v"" to paste" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "it in your code." &
    ""
        Me.Button3.UseVisualStyleBackColor = False
        '
        'txtReturned
        '
        Me.txtReturned.AutoSize = True
        Me.txtReturned.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReturned.ForeColor = System.Drawing.Color.Red
        Me.txtReturned.Location = New System.Drawing.Point(28, 106)
        Me.txtReturned.Name = "txtReturned"
        Me.txtReturned.Size = New System.Drawing.Size(14, 20)
        Me.txtReturned.TabIndex = 24
        Me.txtReturned.Text = " "
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.cbOpt4)
        Me.GroupBox9.Controls.Add(Me.cbOpt3)
        Me.GroupBox9.Controls.Add(Me.cbOpt2)
        Me.GroupBox9.Controls.Add(Me.cbOpt1)
        Me.GroupBox9.Controls.Add(Me.cbOpt0)
        Me.GroupBox9.Location = New System.Drawing.Point(15, 468)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(151, 193)
        Me.GroupBox9.TabIndex = 33
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "MessageBox Options "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Buttons in reverse order"
        '
        'cbOpt4
        '
        Me.cbOpt4.AutoSize = True
        Me.cbOpt4.Location = New System.Drawing.Point(13, 154)
        Me.cbOpt4.Name = "cbOpt4"
        Me.cbOpt4.Size = New System.Drawing.Size(133, 17)
        Me.cbOpt4.TabIndex = 38
        Me.cbOpt4.TabStop = False
        Me.cbOpt4.Text = "Put on Active Desktop"
        Me.cbOpt4.UseVisualStyleBackColor = True
        '
        'cbOpt3
        '
        Me.cbOpt3.AutoSize = True
        Me.cbOpt3.Location = New System.Drawing.Point(13, 80)
        Me.cbOpt3.Name = "cbOpt3"
        Me.cbOpt3.Size = New System.Drawing.Size(141, 17)
        Me.cbOpt3.TabIndex = 36
        Me.cbOpt3.TabStop = False
        Me.cbOpt3.Text = "Icon/Title Right Justified"
        Me.cbOpt3.UseVisualStyleBackColor = True
        '
        'cbOpt2
        '
        Me.cbOpt2.AutoSize = True
        Me.cbOpt2.Location = New System.Drawing.Point(13, 51)
        Me.cbOpt2.Name = "cbOpt2"
        Me.cbOpt2.Size = New System.Drawing.Size(116, 17)
        Me.cbOpt2.TabIndex = 35
        Me.cbOpt2.TabStop = False
        Me.cbOpt2.Text = "Text Right Justified"
        Me.cbOpt2.UseVisualStyleBackColor = True
        '
        'cbOpt1
        '
        Me.cbOpt1.AutoSize = True
        Me.cbOpt1.Location = New System.Drawing.Point(13, 123)
        Me.cbOpt1.Name = "cbOpt1"
        Me.cbOpt1.Size = New System.Drawing.Size(127, 17)
        Me.cbOpt1.TabIndex = 37
        Me.cbOpt1.TabStop = False
        Me.cbOpt1.Text = "Default Desktop Only"
        Me.cbOpt1.UseVisualStyleBackColor = True
        '
        'cbOpt0
        '
        Me.cbOpt0.AutoSize = True
        Me.cbOpt0.Checked = True
        Me.cbOpt0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbOpt0.Location = New System.Drawing.Point(13, 23)
        Me.cbOpt0.Name = "cbOpt0"
        Me.cbOpt0.Size = New System.Drawing.Size(75, 17)
        Me.cbOpt0.TabIndex = 34
        Me.cbOpt0.Text = "Default (0)"
        Me.cbOpt0.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.rbReturn)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Controls.Add(Me.rbDontReturn)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.txtReturned)
        Me.GroupBox10.Controls.Add(Me.Label4)
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Location = New System.Drawing.Point(354, 468)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(306, 193)
        Me.GroupBox10.TabIndex = 42
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Return The Key Press?"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(203, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "No Button = 7"
        '
        'rbReturn
        '
        Me.rbReturn.AutoSize = True
        Me.rbReturn.Location = New System.Drawing.Point(10, 51)
        Me.rbReturn.Name = "rbReturn"
        Me.rbReturn.Size = New System.Drawing.Size(126, 17)
        Me.rbReturn.TabIndex = 44
        Me.rbReturn.Text = "Return the key press."
        Me.rbReturn.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(203, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Yes Button = 6"
        '
        'rbDontReturn
        '
        Me.rbDontReturn.AutoSize = True
        Me.rbDontReturn.Checked = True
        Me.rbDontReturn.Location = New System.Drawing.Point(9, 23)
        Me.rbDontReturn.Name = "rbDontReturn"
        Me.rbDontReturn.Size = New System.Drawing.Size(154, 17)
        Me.rbDontReturn.TabIndex = 43
        Me.rbDontReturn.TabStop = True
        Me.rbDontReturn.Text = "DON'T return the key press"
        Me.rbDontReturn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(203, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Ignore Button = 5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(203, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Retry Button = 4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(203, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Cancel Button = 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(203, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Abort Button = 3"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(271, 675)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(356, 16)
        Me.LinkLabel1.TabIndex = 50
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Youtube Channel: https://www.videos.example/@SampleAuthor"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(563, 420)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(199, 75)
        Me.Button2.TabIndex = 2
        Me.Button2.TabStop = False
        Me.Button2.Text = "I do not agree to the terms," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   close the program"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.messagedisclaimer1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(-3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(959, 702)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(953, 704)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.txtHead)
        Me.Controls.Add(Me.txtShow)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "MessageBox.Show Wizard     Written by Sample Author (www.videos.example/@SampleAuthor)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnPop As Button
    Friend WithEvents rbTextNOT As RadioButton
    Friend WithEvents rbText As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents rbTitlebar As RadioButton
    Friend WithEvents rbTitlebarNOT As RadioButton
    Friend WithEvents txtShow As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents rbARI As RadioButton
    Friend WithEvents rbDefault As RadioButton
    Friend WithEvents rbOC As RadioButton
    Friend WithEvents rbRC As RadioButton
    Friend WithEvents rbYN As RadioButton
    Friend WithEvents rbYNC As RadioButton
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents rbPic0 As RadioButton
    Friend WithEvents rbPic5 As RadioButton
    Friend WithEvents rbPic4 As RadioButton
    Friend WithEvents rbPic3 As RadioButton
    Friend WithEvents rbPic2 As RadioButton
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents rbBP3 As RadioButton
    Friend WithEvents rbBP2 As RadioButton
    Friend WithEvents rbBP1 As RadioButton
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents rbTrue As RadioButton
    Friend WithEvents rbFalse As RadioButton
    Friend WithEvents txtMSG As TextBox
    Friend WithEvents txtTitle As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtHead As TextBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents txtReturned As Label
    Friend WithEvents rbWarn As RadioButton
    Friend WithEvents rbHand As RadioButton
    Friend WithEvents rbNone As RadioButton
    Friend WithEvents rbAsterisk As RadioButton
    Friend WithEvents rbStop As RadioButton
    Friend WithEvents rbOk As RadioButton
    Friend WithEvents rbBP1B As RadioButton
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents cbOpt4 As CheckBox
    Friend WithEvents cbOpt3 As CheckBox
    Friend WithEvents cbOpt2 As CheckBox
    Friend WithEvents cbOpt1 As CheckBox
    Friend WithEvents cbOpt0 As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label10 As Label
    Friend WithEvents rbReturn As RadioButton
    Friend WithEvents rbDontReturn As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class
