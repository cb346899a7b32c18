<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculator))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.btnDecimal = New System.Windows.Forms.Button
        Me.btnPlus = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btnE = New System.Windows.Forms.Button
        Me.btnW = New System.Windows.Forms.Button
        Me.btnQ = New System.Windows.Forms.Button
        Me.btnY = New System.Windows.Forms.Button
        Me.btnT = New System.Windows.Forms.Button
        Me.btnR = New System.Windows.Forms.Button
        Me.btnO = New System.Windows.Forms.Button
        Me.btnI = New System.Windows.Forms.Button
        Me.btnU = New System.Windows.Forms.Button
        Me.btnP = New System.Windows.Forms.Button
        Me.btnSemi = New System.Windows.Forms.Button
        Me.btnL = New System.Windows.Forms.Button
        Me.btnK = New System.Windows.Forms.Button
        Me.btnJ = New System.Windows.Forms.Button
        Me.btnH = New System.Windows.Forms.Button
        Me.btnG = New System.Windows.Forms.Button
        Me.btnF = New System.Windows.Forms.Button
        Me.btnD = New System.Windows.Forms.Button
        Me.btnS = New System.Windows.Forms.Button
        Me.btnA = New System.Windows.Forms.Button
        Me.btnSlash = New System.Windows.Forms.Button
        Me.btnPeriod = New System.Windows.Forms.Button
        Me.btnComma = New System.Windows.Forms.Button
        Me.btnM = New System.Windows.Forms.Button
        Me.btnN = New System.Windows.Forms.Button
        Me.btnB = New System.Windows.Forms.Button
        Me.btnV = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.btnX = New System.Windows.Forms.Button
        Me.btnZ = New System.Windows.Forms.Button
        Me.btnSpace = New System.Windows.Forms.Button
        Me.btnShift1 = New System.Windows.Forms.Button
        Me.btnShift2 = New System.Windows.Forms.Button
        Me.btn00 = New System.Windows.Forms.Button
        Me.btn99 = New System.Windows.Forms.Button
        Me.btn88 = New System.Windows.Forms.Button
        Me.btn77 = New System.Windows.Forms.Button
        Me.btn66 = New System.Windows.Forms.Button
        Me.btn55 = New System.Windows.Forms.Button
        Me.btn44 = New System.Windows.Forms.Button
        Me.btn33 = New System.Windows.Forms.Button
        Me.btn22 = New System.Windows.Forms.Button
        Me.btn11 = New System.Windows.Forms.Button
        Me.txtFloating = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnPrint = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.optNews = New System.Windows.Forms.RadioButton
        Me.optPortal = New System.Windows.Forms.RadioButton
        Me.optAffiliate = New System.Windows.Forms.RadioButton
        Me.optHobby = New System.Windows.Forms.RadioButton
        Me.optPersonal = New System.Windows.Forms.RadioButton
        Me.optGeneral = New System.Windows.Forms.RadioButton
        Me.optSports = New System.Windows.Forms.RadioButton
        Me.optTravel = New System.Windows.Forms.RadioButton
        Me.optScience = New System.Windows.Forms.RadioButton
        Me.optEntertainment = New System.Windows.Forms.RadioButton
        Me.optAdult = New System.Windows.Forms.RadioButton
        Me.optBusiness = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.NumericSpelling = New System.Windows.Forms.NumericUpDown
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioHyphenations = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.NumericApplicability = New System.Windows.Forms.NumericUpDown
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.NumericWordCount = New System.Windows.Forms.NumericUpDown
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.NumericPopulation = New System.Windows.Forms.NumericUpDown
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioAbbreviations = New System.Windows.Forms.RadioButton
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblDVI = New System.Windows.Forms.Label
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.txtCharacterCount = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.txtWordCount = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.txtIndustryScore = New System.Windows.Forms.TextBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.txtApplicabilityScore = New System.Windows.Forms.TextBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.txtPopulationScore = New System.Windows.Forms.TextBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.txtSpellingScore = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.txtAbbreviationScore = New System.Windows.Forms.TextBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.txtHyphenationScore = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Button44 = New System.Windows.Forms.Button
        Me.lblIntro = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.txtUrl = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.txtDVI = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.btnExport2 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.btnSave2 = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.btnPrint2 = New System.Windows.Forms.Button
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericSpelling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NumericApplicability, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.NumericWordCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.NumericPopulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripSeparator3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(592, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(132, 22)
        Me.ToolStripButton1.Text = "Step 1: Basic Information"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripButton2.Text = "Step 2: Domain Details"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripButton3.Text = "Step 3: Calculated Value"
        Me.ToolStripButton3.ToolTipText = "Step 3: Calculated Value"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripButton4.Text = "Step 4: Print and Save Results"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 418)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(592, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(102, 17)
        Me.ToolStripStatusLabel1.Text = "Appraisal Number: -"
        '
        'btnExport
        '
        Me.btnExport.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnExport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnExport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExport.Location = New System.Drawing.Point(526, 341)
        Me.btnExport.Margin = New System.Windows.Forms.Padding(1)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(46, 32)
        Me.btnExport.TabIndex = 96
        Me.btnExport.TabStop = False
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.Location = New System.Drawing.Point(526, 375)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(1)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(46, 32)
        Me.btnExit.TabIndex = 100
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnLoad
        '
        Me.btnLoad.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnLoad.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLoad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnLoad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoad.Location = New System.Drawing.Point(526, 274)
        Me.btnLoad.Margin = New System.Windows.Forms.Padding(1)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(46, 32)
        Me.btnLoad.TabIndex = 92
        Me.btnLoad.TabStop = False
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(526, 240)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(46, 32)
        Me.btnSave.TabIndex = 88
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCalculate.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnCalculate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCalculate.Location = New System.Drawing.Point(412, 239)
        Me.btnCalculate.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(112, 32)
        Me.btnCalculate.TabIndex = 82
        Me.btnCalculate.TabStop = False
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnDecimal
        '
        Me.btnDecimal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnDecimal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDecimal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnDecimal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDecimal.Location = New System.Drawing.Point(488, 375)
        Me.btnDecimal.Margin = New System.Windows.Forms.Padding(1)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(36, 32)
        Me.btnDecimal.TabIndex = 99
        Me.btnDecimal.TabStop = False
        Me.btnDecimal.Text = "."
        Me.btnDecimal.UseVisualStyleBackColor = True
        '
        'btnPlus
        '
        Me.btnPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPlus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPlus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPlus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPlus.Location = New System.Drawing.Point(450, 375)
        Me.btnPlus.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(36, 32)
        Me.btnPlus.TabIndex = 98
        Me.btnPlus.TabStop = False
        Me.btnPlus.Text = "-"
        Me.btnPlus.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn0.Location = New System.Drawing.Point(412, 375)
        Me.btn0.Margin = New System.Windows.Forms.Padding(1)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(36, 32)
        Me.btn0.TabIndex = 97
        Me.btn0.TabStop = False
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn3.Location = New System.Drawing.Point(488, 341)
        Me.btn3.Margin = New System.Windows.Forms.Padding(1)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(36, 32)
        Me.btn3.TabIndex = 95
        Me.btn3.TabStop = False
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2.Location = New System.Drawing.Point(450, 341)
        Me.btn2.Margin = New System.Windows.Forms.Padding(1)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(36, 32)
        Me.btn2.TabIndex = 94
        Me.btn2.TabStop = False
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.Location = New System.Drawing.Point(412, 341)
        Me.btn1.Margin = New System.Windows.Forms.Padding(1)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(36, 32)
        Me.btn1.TabIndex = 93
        Me.btn1.TabStop = False
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn6.Location = New System.Drawing.Point(488, 307)
        Me.btn6.Margin = New System.Windows.Forms.Padding(1)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(36, 32)
        Me.btn6.TabIndex = 91
        Me.btn6.TabStop = False
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn5.Location = New System.Drawing.Point(450, 307)
        Me.btn5.Margin = New System.Windows.Forms.Padding(1)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(36, 32)
        Me.btn5.TabIndex = 90
        Me.btn5.TabStop = False
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn4.Location = New System.Drawing.Point(412, 307)
        Me.btn4.Margin = New System.Windows.Forms.Padding(1)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(36, 32)
        Me.btn4.TabIndex = 89
        Me.btn4.TabStop = False
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn9.Location = New System.Drawing.Point(488, 273)
        Me.btn9.Margin = New System.Windows.Forms.Padding(1)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(36, 32)
        Me.btn9.TabIndex = 87
        Me.btn9.TabStop = False
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn8.Location = New System.Drawing.Point(450, 273)
        Me.btn8.Margin = New System.Windows.Forms.Padding(1)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(36, 32)
        Me.btn8.TabIndex = 86
        Me.btn8.TabStop = False
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn7.Location = New System.Drawing.Point(412, 273)
        Me.btn7.Margin = New System.Windows.Forms.Padding(1)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(36, 32)
        Me.btn7.TabIndex = 85
        Me.btn7.TabStop = False
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btnE
        '
        Me.btnE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnE.Location = New System.Drawing.Point(93, 273)
        Me.btnE.Margin = New System.Windows.Forms.Padding(1)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(36, 32)
        Me.btnE.TabIndex = 103
        Me.btnE.TabStop = False
        Me.btnE.Text = "E"
        Me.btnE.UseVisualStyleBackColor = True
        '
        'btnW
        '
        Me.btnW.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnW.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnW.Location = New System.Drawing.Point(55, 273)
        Me.btnW.Margin = New System.Windows.Forms.Padding(1)
        Me.btnW.Name = "btnW"
        Me.btnW.Size = New System.Drawing.Size(36, 32)
        Me.btnW.TabIndex = 102
        Me.btnW.TabStop = False
        Me.btnW.Text = "W"
        Me.btnW.UseVisualStyleBackColor = True
        '
        'btnQ
        '
        Me.btnQ.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnQ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnQ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnQ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQ.Location = New System.Drawing.Point(17, 273)
        Me.btnQ.Margin = New System.Windows.Forms.Padding(1)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(36, 32)
        Me.btnQ.TabIndex = 101
        Me.btnQ.TabStop = False
        Me.btnQ.Text = "Q"
        Me.btnQ.UseVisualStyleBackColor = True
        '
        'btnY
        '
        Me.btnY.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnY.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnY.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnY.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnY.Location = New System.Drawing.Point(207, 273)
        Me.btnY.Margin = New System.Windows.Forms.Padding(1)
        Me.btnY.Name = "btnY"
        Me.btnY.Size = New System.Drawing.Size(36, 32)
        Me.btnY.TabIndex = 106
        Me.btnY.TabStop = False
        Me.btnY.Text = "Y"
        Me.btnY.UseVisualStyleBackColor = True
        '
        'btnT
        '
        Me.btnT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnT.Location = New System.Drawing.Point(169, 273)
        Me.btnT.Margin = New System.Windows.Forms.Padding(1)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(36, 32)
        Me.btnT.TabIndex = 105
        Me.btnT.TabStop = False
        Me.btnT.Text = "T"
        Me.btnT.UseVisualStyleBackColor = True
        '
        'btnR
        '
        Me.btnR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnR.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnR.Location = New System.Drawing.Point(131, 273)
        Me.btnR.Margin = New System.Windows.Forms.Padding(1)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(36, 32)
        Me.btnR.TabIndex = 104
        Me.btnR.TabStop = False
        Me.btnR.Text = "R"
        Me.btnR.UseVisualStyleBackColor = True
        '
        'btnO
        '
        Me.btnO.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnO.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnO.Location = New System.Drawing.Point(321, 273)
        Me.btnO.Margin = New System.Windows.Forms.Padding(1)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(36, 32)
        Me.btnO.TabIndex = 109
        Me.btnO.TabStop = False
        Me.btnO.Text = "O"
        Me.btnO.UseVisualStyleBackColor = True
        '
        'btnI
        '
        Me.btnI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnI.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnI.Location = New System.Drawing.Point(283, 273)
        Me.btnI.Margin = New System.Windows.Forms.Padding(1)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(36, 32)
        Me.btnI.TabIndex = 108
        Me.btnI.TabStop = False
        Me.btnI.Text = "I"
        Me.btnI.UseVisualStyleBackColor = True
        '
        'btnU
        '
        Me.btnU.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnU.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnU.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnU.Location = New System.Drawing.Point(245, 273)
        Me.btnU.Margin = New System.Windows.Forms.Padding(1)
        Me.btnU.Name = "btnU"
        Me.btnU.Size = New System.Drawing.Size(36, 32)
        Me.btnU.TabIndex = 107
        Me.btnU.TabStop = False
        Me.btnU.Text = "U"
        Me.btnU.UseVisualStyleBackColor = True
        '
        'btnP
        '
        Me.btnP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnP.Location = New System.Drawing.Point(359, 273)
        Me.btnP.Margin = New System.Windows.Forms.Padding(1)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(36, 32)
        Me.btnP.TabIndex = 110
        Me.btnP.TabStop = False
        Me.btnP.Text = "P"
        Me.btnP.UseVisualStyleBackColor = True
        '
        'btnSemi
        '
        Me.btnSemi.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSemi.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSemi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnSemi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSemi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSemi.Location = New System.Drawing.Point(359, 307)
        Me.btnSemi.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSemi.Name = "btnSemi"
        Me.btnSemi.Size = New System.Drawing.Size(36, 32)
        Me.btnSemi.TabIndex = 120
        Me.btnSemi.TabStop = False
        Me.btnSemi.Text = ";"
        Me.btnSemi.UseVisualStyleBackColor = True
        '
        'btnL
        '
        Me.btnL.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnL.Location = New System.Drawing.Point(321, 307)
        Me.btnL.Margin = New System.Windows.Forms.Padding(1)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(36, 32)
        Me.btnL.TabIndex = 119
        Me.btnL.TabStop = False
        Me.btnL.Text = "L"
        Me.btnL.UseVisualStyleBackColor = True
        '
        'btnK
        '
        Me.btnK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnK.Location = New System.Drawing.Point(283, 307)
        Me.btnK.Margin = New System.Windows.Forms.Padding(1)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(36, 32)
        Me.btnK.TabIndex = 118
        Me.btnK.TabStop = False
        Me.btnK.Text = "K"
        Me.btnK.UseVisualStyleBackColor = True
        '
        'btnJ
        '
        Me.btnJ.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnJ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnJ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnJ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJ.Location = New System.Drawing.Point(245, 307)
        Me.btnJ.Margin = New System.Windows.Forms.Padding(1)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(36, 32)
        Me.btnJ.TabIndex = 117
        Me.btnJ.TabStop = False
        Me.btnJ.Text = "J"
        Me.btnJ.UseVisualStyleBackColor = True
        '
        'btnH
        '
        Me.btnH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnH.Location = New System.Drawing.Point(207, 307)
        Me.btnH.Margin = New System.Windows.Forms.Padding(1)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(36, 32)
        Me.btnH.TabIndex = 116
        Me.btnH.TabStop = False
        Me.btnH.Text = "H"
        Me.btnH.UseVisualStyleBackColor = True
        '
        'btnG
        '
        Me.btnG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnG.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnG.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnG.Location = New System.Drawing.Point(169, 307)
        Me.btnG.Margin = New System.Windows.Forms.Padding(1)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(36, 32)
        Me.btnG.TabIndex = 115
        Me.btnG.TabStop = False
        Me.btnG.Text = "G"
        Me.btnG.UseVisualStyleBackColor = True
        '
        'btnF
        '
        Me.btnF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnF.Location = New System.Drawing.Point(131, 307)
        Me.btnF.Margin = New System.Windows.Forms.Padding(1)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(36, 32)
        Me.btnF.TabIndex = 114
        Me.btnF.TabStop = False
        Me.btnF.Text = "F"
        Me.btnF.UseVisualStyleBackColor = True
        '
        'btnD
        '
        Me.btnD.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnD.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnD.Location = New System.Drawing.Point(93, 307)
        Me.btnD.Margin = New System.Windows.Forms.Padding(1)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(36, 32)
        Me.btnD.TabIndex = 113
        Me.btnD.TabStop = False
        Me.btnD.Text = "D"
        Me.btnD.UseVisualStyleBackColor = True
        '
        'btnS
        '
        Me.btnS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnS.Location = New System.Drawing.Point(55, 307)
        Me.btnS.Margin = New System.Windows.Forms.Padding(1)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(36, 32)
        Me.btnS.TabIndex = 112
        Me.btnS.TabStop = False
        Me.btnS.Text = "S"
        Me.btnS.UseVisualStyleBackColor = True
        '
        'btnA
        '
        Me.btnA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnA.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnA.Location = New System.Drawing.Point(17, 307)
        Me.btnA.Margin = New System.Windows.Forms.Padding(1)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(36, 32)
        Me.btnA.TabIndex = 111
        Me.btnA.TabStop = False
        Me.btnA.Text = "A"
        Me.btnA.UseVisualStyleBackColor = True
        '
        'btnSlash
        '
        Me.btnSlash.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSlash.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSlash.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnSlash.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSlash.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSlash.Location = New System.Drawing.Point(359, 341)
        Me.btnSlash.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSlash.Name = "btnSlash"
        Me.btnSlash.Size = New System.Drawing.Size(36, 32)
        Me.btnSlash.TabIndex = 130
        Me.btnSlash.TabStop = False
        Me.btnSlash.Text = "/"
        Me.btnSlash.UseVisualStyleBackColor = True
        '
        'btnPeriod
        '
        Me.btnPeriod.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPeriod.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPeriod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPeriod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPeriod.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPeriod.Location = New System.Drawing.Point(321, 341)
        Me.btnPeriod.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPeriod.Name = "btnPeriod"
        Me.btnPeriod.Size = New System.Drawing.Size(36, 32)
        Me.btnPeriod.TabIndex = 129
        Me.btnPeriod.TabStop = False
        Me.btnPeriod.Text = "."
        Me.btnPeriod.UseVisualStyleBackColor = True
        '
        'btnComma
        '
        Me.btnComma.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnComma.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnComma.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnComma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnComma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComma.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnComma.Location = New System.Drawing.Point(283, 341)
        Me.btnComma.Margin = New System.Windows.Forms.Padding(1)
        Me.btnComma.Name = "btnComma"
        Me.btnComma.Size = New System.Drawing.Size(36, 32)
        Me.btnComma.TabIndex = 128
        Me.btnComma.TabStop = False
        Me.btnComma.Text = ","
        Me.btnComma.UseVisualStyleBackColor = True
        '
        'btnM
        '
        Me.btnM.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnM.Location = New System.Drawing.Point(245, 341)
        Me.btnM.Margin = New System.Windows.Forms.Padding(1)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(36, 32)
        Me.btnM.TabIndex = 127
        Me.btnM.TabStop = False
        Me.btnM.Text = "M"
        Me.btnM.UseVisualStyleBackColor = True
        '
        'btnN
        '
        Me.btnN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnN.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnN.Location = New System.Drawing.Point(207, 341)
        Me.btnN.Margin = New System.Windows.Forms.Padding(1)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(36, 32)
        Me.btnN.TabIndex = 126
        Me.btnN.TabStop = False
        Me.btnN.Text = "N"
        Me.btnN.UseVisualStyleBackColor = True
        '
        'btnB
        '
        Me.btnB.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnB.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnB.Location = New System.Drawing.Point(169, 341)
        Me.btnB.Margin = New System.Windows.Forms.Padding(1)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(36, 32)
        Me.btnB.TabIndex = 125
        Me.btnB.TabStop = False
        Me.btnB.Text = "B"
        Me.btnB.UseVisualStyleBackColor = True
        '
        'btnV
        '
        Me.btnV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnV.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnV.Location = New System.Drawing.Point(131, 341)
        Me.btnV.Margin = New System.Windows.Forms.Padding(1)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(36, 32)
        Me.btnV.TabIndex = 124
        Me.btnV.TabStop = False
        Me.btnV.Text = "V"
        Me.btnV.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnC.Location = New System.Drawing.Point(93, 341)
        Me.btnC.Margin = New System.Windows.Forms.Padding(1)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(36, 32)
        Me.btnC.TabIndex = 123
        Me.btnC.TabStop = False
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'btnX
        '
        Me.btnX.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnX.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnX.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnX.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnX.Location = New System.Drawing.Point(55, 341)
        Me.btnX.Margin = New System.Windows.Forms.Padding(1)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(36, 32)
        Me.btnX.TabIndex = 122
        Me.btnX.TabStop = False
        Me.btnX.Text = "X"
        Me.btnX.UseVisualStyleBackColor = True
        '
        'btnZ
        '
        Me.btnZ.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnZ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnZ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnZ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZ.Location = New System.Drawing.Point(17, 341)
        Me.btnZ.Margin = New System.Windows.Forms.Padding(1)
        Me.btnZ.Name = "btnZ"
        Me.btnZ.Size = New System.Drawing.Size(36, 32)
        Me.btnZ.TabIndex = 121
        Me.btnZ.TabStop = False
        Me.btnZ.Text = "Z"
        Me.btnZ.UseVisualStyleBackColor = True
        '
        'btnSpace
        '
        Me.btnSpace.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSpace.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSpace.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnSpace.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpace.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpace.Location = New System.Drawing.Point(93, 374)
        Me.btnSpace.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSpace.Name = "btnSpace"
        Me.btnSpace.Size = New System.Drawing.Size(226, 32)
        Me.btnSpace.TabIndex = 131
        Me.btnSpace.TabStop = False
        Me.btnSpace.Text = "Space"
        Me.btnSpace.UseVisualStyleBackColor = True
        '
        'btnShift1
        '
        Me.btnShift1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnShift1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShift1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnShift1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnShift1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShift1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnShift1.Location = New System.Drawing.Point(17, 374)
        Me.btnShift1.Margin = New System.Windows.Forms.Padding(1)
        Me.btnShift1.Name = "btnShift1"
        Me.btnShift1.Size = New System.Drawing.Size(74, 32)
        Me.btnShift1.TabIndex = 132
        Me.btnShift1.TabStop = False
        Me.btnShift1.Text = "Shift"
        Me.btnShift1.UseVisualStyleBackColor = True
        '
        'btnShift2
        '
        Me.btnShift2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnShift2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShift2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnShift2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnShift2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShift2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnShift2.Location = New System.Drawing.Point(321, 375)
        Me.btnShift2.Margin = New System.Windows.Forms.Padding(1)
        Me.btnShift2.Name = "btnShift2"
        Me.btnShift2.Size = New System.Drawing.Size(74, 32)
        Me.btnShift2.TabIndex = 133
        Me.btnShift2.TabStop = False
        Me.btnShift2.Text = "Shift"
        Me.btnShift2.UseVisualStyleBackColor = True
        '
        'btn00
        '
        Me.btn00.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn00.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn00.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn00.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn00.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn00.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn00.Location = New System.Drawing.Point(359, 239)
        Me.btn00.Margin = New System.Windows.Forms.Padding(1)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(36, 32)
        Me.btn00.TabIndex = 143
        Me.btn00.TabStop = False
        Me.btn00.Text = "0"
        Me.btn00.UseVisualStyleBackColor = True
        '
        'btn99
        '
        Me.btn99.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn99.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn99.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn99.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn99.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn99.Location = New System.Drawing.Point(321, 239)
        Me.btn99.Margin = New System.Windows.Forms.Padding(1)
        Me.btn99.Name = "btn99"
        Me.btn99.Size = New System.Drawing.Size(36, 32)
        Me.btn99.TabIndex = 142
        Me.btn99.TabStop = False
        Me.btn99.Text = "9"
        Me.btn99.UseVisualStyleBackColor = True
        '
        'btn88
        '
        Me.btn88.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn88.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn88.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn88.Location = New System.Drawing.Point(283, 239)
        Me.btn88.Margin = New System.Windows.Forms.Padding(1)
        Me.btn88.Name = "btn88"
        Me.btn88.Size = New System.Drawing.Size(36, 32)
        Me.btn88.TabIndex = 141
        Me.btn88.TabStop = False
        Me.btn88.Text = "8"
        Me.btn88.UseVisualStyleBackColor = True
        '
        'btn77
        '
        Me.btn77.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn77.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn77.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn77.Location = New System.Drawing.Point(245, 239)
        Me.btn77.Margin = New System.Windows.Forms.Padding(1)
        Me.btn77.Name = "btn77"
        Me.btn77.Size = New System.Drawing.Size(36, 32)
        Me.btn77.TabIndex = 140
        Me.btn77.TabStop = False
        Me.btn77.Text = "7"
        Me.btn77.UseVisualStyleBackColor = True
        '
        'btn66
        '
        Me.btn66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn66.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn66.Location = New System.Drawing.Point(207, 239)
        Me.btn66.Margin = New System.Windows.Forms.Padding(1)
        Me.btn66.Name = "btn66"
        Me.btn66.Size = New System.Drawing.Size(36, 32)
        Me.btn66.TabIndex = 139
        Me.btn66.TabStop = False
        Me.btn66.Text = "6"
        Me.btn66.UseVisualStyleBackColor = True
        '
        'btn55
        '
        Me.btn55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn55.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn55.Location = New System.Drawing.Point(169, 239)
        Me.btn55.Margin = New System.Windows.Forms.Padding(1)
        Me.btn55.Name = "btn55"
        Me.btn55.Size = New System.Drawing.Size(36, 32)
        Me.btn55.TabIndex = 138
        Me.btn55.TabStop = False
        Me.btn55.Text = "5"
        Me.btn55.UseVisualStyleBackColor = True
        '
        'btn44
        '
        Me.btn44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn44.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn44.Location = New System.Drawing.Point(131, 239)
        Me.btn44.Margin = New System.Windows.Forms.Padding(1)
        Me.btn44.Name = "btn44"
        Me.btn44.Size = New System.Drawing.Size(36, 32)
        Me.btn44.TabIndex = 137
        Me.btn44.TabStop = False
        Me.btn44.Text = "4"
        Me.btn44.UseVisualStyleBackColor = True
        '
        'btn33
        '
        Me.btn33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn33.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn33.Location = New System.Drawing.Point(93, 239)
        Me.btn33.Margin = New System.Windows.Forms.Padding(1)
        Me.btn33.Name = "btn33"
        Me.btn33.Size = New System.Drawing.Size(36, 32)
        Me.btn33.TabIndex = 136
        Me.btn33.TabStop = False
        Me.btn33.Text = "3"
        Me.btn33.UseVisualStyleBackColor = True
        '
        'btn22
        '
        Me.btn22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn22.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn22.Location = New System.Drawing.Point(55, 239)
        Me.btn22.Margin = New System.Windows.Forms.Padding(1)
        Me.btn22.Name = "btn22"
        Me.btn22.Size = New System.Drawing.Size(36, 32)
        Me.btn22.TabIndex = 135
        Me.btn22.TabStop = False
        Me.btn22.Text = "2"
        Me.btn22.UseVisualStyleBackColor = True
        '
        'btn11
        '
        Me.btn11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn11.Location = New System.Drawing.Point(17, 239)
        Me.btn11.Margin = New System.Windows.Forms.Padding(1)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(36, 32)
        Me.btn11.TabIndex = 134
        Me.btn11.TabStop = False
        Me.btn11.Text = "1"
        Me.btn11.UseVisualStyleBackColor = True
        '
        'txtFloating
        '
        Me.txtFloating.BackColor = System.Drawing.Color.Black
        Me.txtFloating.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFloating.ForeColor = System.Drawing.Color.Lavender
        Me.txtFloating.Location = New System.Drawing.Point(354, 343)
        Me.txtFloating.Multiline = True
        Me.txtFloating.Name = "txtFloating"
        Me.txtFloating.Size = New System.Drawing.Size(92, 62)
        Me.txtFloating.TabIndex = 145
        Me.txtFloating.Text = "11"
        Me.txtFloating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFloating.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnPrint
        '
        Me.btnPrint.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPrint.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(526, 307)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(46, 32)
        Me.btnPrint.TabIndex = 146
        Me.btnPrint.TabStop = False
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackgroundImage = My.Resources.Resources.Calculator_Display_Tall
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Location = New System.Drawing.Point(-3, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(598, 218)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Location = New System.Drawing.Point(45, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 158)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Industry Focus"
        Me.GroupBox1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.optNews)
        Me.Panel2.Controls.Add(Me.optPortal)
        Me.Panel2.Controls.Add(Me.optAffiliate)
        Me.Panel2.Controls.Add(Me.optHobby)
        Me.Panel2.Controls.Add(Me.optPersonal)
        Me.Panel2.Controls.Add(Me.optGeneral)
        Me.Panel2.Controls.Add(Me.optSports)
        Me.Panel2.Controls.Add(Me.optTravel)
        Me.Panel2.Controls.Add(Me.optScience)
        Me.Panel2.Controls.Add(Me.optEntertainment)
        Me.Panel2.Controls.Add(Me.optAdult)
        Me.Panel2.Controls.Add(Me.optBusiness)
        Me.Panel2.Location = New System.Drawing.Point(6, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(222, 141)
        Me.Panel2.TabIndex = 90
        '
        'optNews
        '
        Me.optNews.AutoSize = True
        Me.optNews.BackColor = System.Drawing.Color.Transparent
        Me.optNews.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNews.ForeColor = System.Drawing.Color.Lavender
        Me.optNews.Location = New System.Drawing.Point(8, 117)
        Me.optNews.Margin = New System.Windows.Forms.Padding(0)
        Me.optNews.Name = "optNews"
        Me.optNews.Size = New System.Drawing.Size(60, 20)
        Me.optNews.TabIndex = 5
        Me.optNews.TabStop = True
        Me.optNews.Text = "News"
        Me.optNews.UseVisualStyleBackColor = False
        '
        'optPortal
        '
        Me.optPortal.AutoSize = True
        Me.optPortal.BackColor = System.Drawing.Color.Transparent
        Me.optPortal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPortal.ForeColor = System.Drawing.Color.Lavender
        Me.optPortal.Location = New System.Drawing.Point(101, 117)
        Me.optPortal.Margin = New System.Windows.Forms.Padding(0)
        Me.optPortal.Name = "optPortal"
        Me.optPortal.Size = New System.Drawing.Size(64, 20)
        Me.optPortal.TabIndex = 11
        Me.optPortal.TabStop = True
        Me.optPortal.Text = "Portal"
        Me.optPortal.UseVisualStyleBackColor = False
        '
        'optAffiliate
        '
        Me.optAffiliate.AutoSize = True
        Me.optAffiliate.BackColor = System.Drawing.Color.Transparent
        Me.optAffiliate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAffiliate.ForeColor = System.Drawing.Color.Lavender
        Me.optAffiliate.Location = New System.Drawing.Point(101, 96)
        Me.optAffiliate.Margin = New System.Windows.Forms.Padding(0)
        Me.optAffiliate.Name = "optAffiliate"
        Me.optAffiliate.Size = New System.Drawing.Size(75, 20)
        Me.optAffiliate.TabIndex = 10
        Me.optAffiliate.TabStop = True
        Me.optAffiliate.Text = "Affiliate"
        Me.optAffiliate.UseVisualStyleBackColor = False
        '
        'optHobby
        '
        Me.optHobby.AutoSize = True
        Me.optHobby.BackColor = System.Drawing.Color.Transparent
        Me.optHobby.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optHobby.ForeColor = System.Drawing.Color.Lavender
        Me.optHobby.Location = New System.Drawing.Point(8, 96)
        Me.optHobby.Margin = New System.Windows.Forms.Padding(0)
        Me.optHobby.Name = "optHobby"
        Me.optHobby.Size = New System.Drawing.Size(66, 20)
        Me.optHobby.TabIndex = 4
        Me.optHobby.TabStop = True
        Me.optHobby.Text = "Hobby"
        Me.optHobby.UseVisualStyleBackColor = False
        '
        'optPersonal
        '
        Me.optPersonal.AutoSize = True
        Me.optPersonal.BackColor = System.Drawing.Color.Transparent
        Me.optPersonal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPersonal.ForeColor = System.Drawing.Color.Lavender
        Me.optPersonal.Location = New System.Drawing.Point(8, 75)
        Me.optPersonal.Margin = New System.Windows.Forms.Padding(0)
        Me.optPersonal.Name = "optPersonal"
        Me.optPersonal.Size = New System.Drawing.Size(82, 20)
        Me.optPersonal.TabIndex = 3
        Me.optPersonal.TabStop = True
        Me.optPersonal.Text = "Personal"
        Me.optPersonal.UseVisualStyleBackColor = False
        '
        'optGeneral
        '
        Me.optGeneral.AutoSize = True
        Me.optGeneral.BackColor = System.Drawing.Color.Transparent
        Me.optGeneral.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGeneral.ForeColor = System.Drawing.Color.Lavender
        Me.optGeneral.Location = New System.Drawing.Point(8, 33)
        Me.optGeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.optGeneral.Name = "optGeneral"
        Me.optGeneral.Size = New System.Drawing.Size(77, 20)
        Me.optGeneral.TabIndex = 1
        Me.optGeneral.TabStop = True
        Me.optGeneral.Text = "General"
        Me.optGeneral.UseVisualStyleBackColor = False
        '
        'optSports
        '
        Me.optSports.AutoSize = True
        Me.optSports.BackColor = System.Drawing.Color.Transparent
        Me.optSports.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSports.ForeColor = System.Drawing.Color.Lavender
        Me.optSports.Location = New System.Drawing.Point(101, 75)
        Me.optSports.Margin = New System.Windows.Forms.Padding(0)
        Me.optSports.Name = "optSports"
        Me.optSports.Size = New System.Drawing.Size(66, 20)
        Me.optSports.TabIndex = 9
        Me.optSports.TabStop = True
        Me.optSports.Text = "Sports"
        Me.optSports.UseVisualStyleBackColor = False
        '
        'optTravel
        '
        Me.optTravel.AutoSize = True
        Me.optTravel.BackColor = System.Drawing.Color.Transparent
        Me.optTravel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTravel.ForeColor = System.Drawing.Color.Lavender
        Me.optTravel.Location = New System.Drawing.Point(101, 54)
        Me.optTravel.Margin = New System.Windows.Forms.Padding(0)
        Me.optTravel.Name = "optTravel"
        Me.optTravel.Size = New System.Drawing.Size(66, 20)
        Me.optTravel.TabIndex = 8
        Me.optTravel.TabStop = True
        Me.optTravel.Text = "Travel"
        Me.optTravel.UseVisualStyleBackColor = False
        '
        'optScience
        '
        Me.optScience.AutoSize = True
        Me.optScience.BackColor = System.Drawing.Color.Transparent
        Me.optScience.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optScience.ForeColor = System.Drawing.Color.Lavender
        Me.optScience.Location = New System.Drawing.Point(101, 33)
        Me.optScience.Margin = New System.Windows.Forms.Padding(0)
        Me.optScience.Name = "optScience"
        Me.optScience.Size = New System.Drawing.Size(77, 20)
        Me.optScience.TabIndex = 7
        Me.optScience.TabStop = True
        Me.optScience.Text = "Science"
        Me.optScience.UseVisualStyleBackColor = False
        '
        'optEntertainment
        '
        Me.optEntertainment.AutoSize = True
        Me.optEntertainment.BackColor = System.Drawing.Color.Transparent
        Me.optEntertainment.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEntertainment.ForeColor = System.Drawing.Color.Lavender
        Me.optEntertainment.Location = New System.Drawing.Point(101, 12)
        Me.optEntertainment.Margin = New System.Windows.Forms.Padding(0)
        Me.optEntertainment.Name = "optEntertainment"
        Me.optEntertainment.Size = New System.Drawing.Size(115, 20)
        Me.optEntertainment.TabIndex = 6
        Me.optEntertainment.TabStop = True
        Me.optEntertainment.Text = "Entertainment"
        Me.optEntertainment.UseVisualStyleBackColor = False
        '
        'optAdult
        '
        Me.optAdult.AutoSize = True
        Me.optAdult.BackColor = System.Drawing.Color.Transparent
        Me.optAdult.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAdult.ForeColor = System.Drawing.Color.Lavender
        Me.optAdult.Location = New System.Drawing.Point(8, 54)
        Me.optAdult.Margin = New System.Windows.Forms.Padding(0)
        Me.optAdult.Name = "optAdult"
        Me.optAdult.Size = New System.Drawing.Size(59, 20)
        Me.optAdult.TabIndex = 2
        Me.optAdult.TabStop = True
        Me.optAdult.Text = "Adult"
        Me.optAdult.UseVisualStyleBackColor = False
        '
        'optBusiness
        '
        Me.optBusiness.AutoSize = True
        Me.optBusiness.BackColor = System.Drawing.Color.Transparent
        Me.optBusiness.Checked = True
        Me.optBusiness.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBusiness.ForeColor = System.Drawing.Color.Lavender
        Me.optBusiness.Location = New System.Drawing.Point(8, 12)
        Me.optBusiness.Margin = New System.Windows.Forms.Padding(0)
        Me.optBusiness.Name = "optBusiness"
        Me.optBusiness.Size = New System.Drawing.Size(81, 20)
        Me.optBusiness.TabIndex = 0
        Me.optBusiness.TabStop = True
        Me.optBusiness.Text = "Business"
        Me.optBusiness.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel7, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel25, 3, 5)
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(312, 27)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(12)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(223, 195)
        Me.TableLayoutPanel2.TabIndex = 14
        Me.TableLayoutPanel2.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Lavender
        Me.Label4.Location = New System.Drawing.Point(11, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 16)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Applicability"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Lavender
        Me.Label5.Location = New System.Drawing.Point(15, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 16)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Word Count"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lavender
        Me.Label6.Location = New System.Drawing.Point(21, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Population"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.NumericSpelling)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(109, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(218, 24)
        Me.Panel3.TabIndex = 89
        '
        'NumericSpelling
        '
        Me.NumericSpelling.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NumericSpelling.BackColor = System.Drawing.Color.MidnightBlue
        Me.NumericSpelling.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericSpelling.ForeColor = System.Drawing.Color.Lavender
        Me.NumericSpelling.Location = New System.Drawing.Point(0, 2)
        Me.NumericSpelling.Name = "NumericSpelling"
        Me.NumericSpelling.Size = New System.Drawing.Size(59, 22)
        Me.NumericSpelling.TabIndex = 12
        Me.NumericSpelling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericSpelling.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox1.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox1.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Lavender
        Me.Label1.Location = New System.Drawing.Point(37, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Spelling"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Lavender
        Me.Label10.Location = New System.Drawing.Point(10, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Hyphenation"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Controls.Add(Me.RadioHyphenations)
        Me.Panel4.Location = New System.Drawing.Point(109, 151)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(102, 22)
        Me.Panel4.TabIndex = 94
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Lavender
        Me.RadioButton1.Location = New System.Drawing.Point(54, 2)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(43, 20)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "No"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioHyphenations
        '
        Me.RadioHyphenations.AutoSize = True
        Me.RadioHyphenations.BackColor = System.Drawing.Color.Transparent
        Me.RadioHyphenations.Checked = True
        Me.RadioHyphenations.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioHyphenations.ForeColor = System.Drawing.Color.Lavender
        Me.RadioHyphenations.Location = New System.Drawing.Point(2, 2)
        Me.RadioHyphenations.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioHyphenations.Name = "RadioHyphenations"
        Me.RadioHyphenations.Size = New System.Drawing.Size(48, 20)
        Me.RadioHyphenations.TabIndex = 18
        Me.RadioHyphenations.TabStop = True
        Me.RadioHyphenations.Text = "Yes"
        Me.RadioHyphenations.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.NumericApplicability)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Location = New System.Drawing.Point(109, 33)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(102, 24)
        Me.Panel5.TabIndex = 98
        '
        'NumericApplicability
        '
        Me.NumericApplicability.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NumericApplicability.BackColor = System.Drawing.Color.MidnightBlue
        Me.NumericApplicability.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericApplicability.ForeColor = System.Drawing.Color.Lavender
        Me.NumericApplicability.Location = New System.Drawing.Point(0, 2)
        Me.NumericApplicability.Name = "NumericApplicability"
        Me.NumericApplicability.Size = New System.Drawing.Size(59, 22)
        Me.NumericApplicability.TabIndex = 13
        Me.NumericApplicability.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericApplicability.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox2.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox2.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.NumericWordCount)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Location = New System.Drawing.Point(109, 63)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(102, 24)
        Me.Panel6.TabIndex = 99
        '
        'NumericWordCount
        '
        Me.NumericWordCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NumericWordCount.BackColor = System.Drawing.Color.MidnightBlue
        Me.NumericWordCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericWordCount.ForeColor = System.Drawing.Color.Lavender
        Me.NumericWordCount.Location = New System.Drawing.Point(0, 2)
        Me.NumericWordCount.Name = "NumericWordCount"
        Me.NumericWordCount.Size = New System.Drawing.Size(59, 22)
        Me.NumericWordCount.TabIndex = 14
        Me.NumericWordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericWordCount.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox3.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox3.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 40
        Me.PictureBox3.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.NumericPopulation)
        Me.Panel7.Controls.Add(Me.PictureBox4)
        Me.Panel7.Location = New System.Drawing.Point(109, 93)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(102, 24)
        Me.Panel7.TabIndex = 100
        '
        'NumericPopulation
        '
        Me.NumericPopulation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NumericPopulation.BackColor = System.Drawing.Color.MidnightBlue
        Me.NumericPopulation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericPopulation.ForeColor = System.Drawing.Color.Lavender
        Me.NumericPopulation.Location = New System.Drawing.Point(0, 2)
        Me.NumericPopulation.Name = "NumericPopulation"
        Me.NumericPopulation.Size = New System.Drawing.Size(59, 22)
        Me.NumericPopulation.TabIndex = 15
        Me.NumericPopulation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericPopulation.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox4.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox4.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 40
        Me.PictureBox4.TabStop = False
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Lavender
        Me.Label26.Location = New System.Drawing.Point(3, 126)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 16)
        Me.Label26.TabIndex = 101
        Me.Label26.Text = "Abbreviations"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Controls.Add(Me.RadioButton13)
        Me.Panel25.Controls.Add(Me.RadioAbbreviations)
        Me.Panel25.Location = New System.Drawing.Point(109, 123)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(102, 22)
        Me.Panel25.TabIndex = 102
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.Color.Lavender
        Me.RadioButton13.Location = New System.Drawing.Point(54, 2)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(43, 20)
        Me.RadioButton13.TabIndex = 17
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "No"
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioAbbreviations
        '
        Me.RadioAbbreviations.AutoSize = True
        Me.RadioAbbreviations.BackColor = System.Drawing.Color.Transparent
        Me.RadioAbbreviations.Checked = True
        Me.RadioAbbreviations.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioAbbreviations.ForeColor = System.Drawing.Color.Lavender
        Me.RadioAbbreviations.Location = New System.Drawing.Point(2, 2)
        Me.RadioAbbreviations.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioAbbreviations.Name = "RadioAbbreviations"
        Me.RadioAbbreviations.Size = New System.Drawing.Size(48, 20)
        Me.RadioAbbreviations.TabIndex = 16
        Me.RadioAbbreviations.TabStop = True
        Me.RadioAbbreviations.Text = "Yes"
        Me.RadioAbbreviations.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.lblValue)
        Me.Panel8.Controls.Add(Me.lblDVI)
        Me.Panel8.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel8.Location = New System.Drawing.Point(27, 34)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(555, 164)
        Me.Panel8.TabIndex = 16
        Me.Panel8.Visible = False
        '
        'lblValue
        '
        Me.lblValue.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblValue.AutoSize = True
        Me.lblValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.ForeColor = System.Drawing.Color.Lavender
        Me.lblValue.Location = New System.Drawing.Point(334, 139)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(147, 16)
        Me.lblValue.TabIndex = 40
        Me.lblValue.Text = "Estimated Value $0.00"
        Me.lblValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDVI
        '
        Me.lblDVI.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblDVI.AutoSize = True
        Me.lblDVI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDVI.ForeColor = System.Drawing.Color.Lavender
        Me.lblDVI.Location = New System.Drawing.Point(12, 139)
        Me.lblDVI.Name = "lblDVI"
        Me.lblDVI.Size = New System.Drawing.Size(261, 16)
        Me.lblDVI.TabIndex = 39
        Me.lblDVI.Text = "Total Score DVI (Domain Value Index) ="
        Me.lblDVI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel9, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel11, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel12, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel13, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel14, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel10, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel15, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel16, 6, 4)
        Me.TableLayoutPanel3.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(52, 4)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(12)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(440, 126)
        Me.TableLayoutPanel3.TabIndex = 32
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Lavender
        Me.Label15.Location = New System.Drawing.Point(250, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 16)
        Me.Label15.TabIndex = 101
        Me.Label15.Text = "Population Score"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Lavender
        Me.Label11.Location = New System.Drawing.Point(31, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 16)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Word Count Score"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Lavender
        Me.Label12.Location = New System.Drawing.Point(56, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Industry Score"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Lavender
        Me.Label13.Location = New System.Drawing.Point(27, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 16)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Applicability Score"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.txtCharacterCount)
        Me.Panel9.Location = New System.Drawing.Point(166, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(58, 24)
        Me.Panel9.TabIndex = 89
        '
        'txtCharacterCount
        '
        Me.txtCharacterCount.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtCharacterCount.Enabled = False
        Me.txtCharacterCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharacterCount.ForeColor = System.Drawing.Color.Lavender
        Me.txtCharacterCount.Location = New System.Drawing.Point(0, 0)
        Me.txtCharacterCount.Name = "txtCharacterCount"
        Me.txtCharacterCount.Size = New System.Drawing.Size(49, 20)
        Me.txtCharacterCount.TabIndex = 98
        Me.txtCharacterCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Lavender
        Me.Label14.Location = New System.Drawing.Point(3, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 16)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Character Count Score"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.txtWordCount)
        Me.Panel11.Location = New System.Drawing.Point(166, 33)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(58, 24)
        Me.Panel11.TabIndex = 98
        '
        'txtWordCount
        '
        Me.txtWordCount.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtWordCount.Enabled = False
        Me.txtWordCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWordCount.ForeColor = System.Drawing.Color.Lavender
        Me.txtWordCount.Location = New System.Drawing.Point(0, 2)
        Me.txtWordCount.Name = "txtWordCount"
        Me.txtWordCount.Size = New System.Drawing.Size(49, 20)
        Me.txtWordCount.TabIndex = 99
        Me.txtWordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.txtIndustryScore)
        Me.Panel12.Location = New System.Drawing.Point(166, 63)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(58, 24)
        Me.Panel12.TabIndex = 99
        '
        'txtIndustryScore
        '
        Me.txtIndustryScore.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtIndustryScore.Enabled = False
        Me.txtIndustryScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndustryScore.ForeColor = System.Drawing.Color.Lavender
        Me.txtIndustryScore.Location = New System.Drawing.Point(0, 2)
        Me.txtIndustryScore.Name = "txtIndustryScore"
        Me.txtIndustryScore.Size = New System.Drawing.Size(49, 20)
        Me.txtIndustryScore.TabIndex = 99
        Me.txtIndustryScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.txtApplicabilityScore)
        Me.Panel13.Location = New System.Drawing.Point(166, 93)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(58, 24)
        Me.Panel13.TabIndex = 100
        '
        'txtApplicabilityScore
        '
        Me.txtApplicabilityScore.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtApplicabilityScore.Enabled = False
        Me.txtApplicabilityScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApplicabilityScore.ForeColor = System.Drawing.Color.Lavender
        Me.txtApplicabilityScore.Location = New System.Drawing.Point(0, 2)
        Me.txtApplicabilityScore.Name = "txtApplicabilityScore"
        Me.txtApplicabilityScore.Size = New System.Drawing.Size(49, 20)
        Me.txtApplicabilityScore.TabIndex = 99
        Me.txtApplicabilityScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.txtPopulationScore)
        Me.Panel14.Location = New System.Drawing.Point(374, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(58, 22)
        Me.Panel14.TabIndex = 102
        '
        'txtPopulationScore
        '
        Me.txtPopulationScore.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtPopulationScore.Enabled = False
        Me.txtPopulationScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPopulationScore.ForeColor = System.Drawing.Color.Lavender
        Me.txtPopulationScore.Location = New System.Drawing.Point(0, 0)
        Me.txtPopulationScore.Name = "txtPopulationScore"
        Me.txtPopulationScore.Size = New System.Drawing.Size(49, 20)
        Me.txtPopulationScore.TabIndex = 99
        Me.txtPopulationScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.txtSpellingScore)
        Me.Panel10.Location = New System.Drawing.Point(374, 33)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(58, 22)
        Me.Panel10.TabIndex = 94
        '
        'txtSpellingScore
        '
        Me.txtSpellingScore.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtSpellingScore.Enabled = False
        Me.txtSpellingScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpellingScore.ForeColor = System.Drawing.Color.Lavender
        Me.txtSpellingScore.Location = New System.Drawing.Point(0, 2)
        Me.txtSpellingScore.Name = "txtSpellingScore"
        Me.txtSpellingScore.Size = New System.Drawing.Size(49, 20)
        Me.txtSpellingScore.TabIndex = 99
        Me.txtSpellingScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Lavender
        Me.Label3.Location = New System.Drawing.Point(266, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 16)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "Spelling Score"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Lavender
        Me.Label16.Location = New System.Drawing.Point(238, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 16)
        Me.Label16.TabIndex = 104
        Me.Label16.Text = "Abbreviation Score"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lavender
        Me.Label17.Location = New System.Drawing.Point(239, 97)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(129, 16)
        Me.Label17.TabIndex = 105
        Me.Label17.Text = "Hyphenation Score"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.txtAbbreviationScore)
        Me.Panel15.Location = New System.Drawing.Point(374, 63)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(58, 22)
        Me.Panel15.TabIndex = 106
        '
        'txtAbbreviationScore
        '
        Me.txtAbbreviationScore.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtAbbreviationScore.Enabled = False
        Me.txtAbbreviationScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbbreviationScore.ForeColor = System.Drawing.Color.Lavender
        Me.txtAbbreviationScore.Location = New System.Drawing.Point(0, 2)
        Me.txtAbbreviationScore.Name = "txtAbbreviationScore"
        Me.txtAbbreviationScore.Size = New System.Drawing.Size(49, 20)
        Me.txtAbbreviationScore.TabIndex = 99
        Me.txtAbbreviationScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.txtHyphenationScore)
        Me.Panel16.Location = New System.Drawing.Point(374, 93)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(58, 22)
        Me.Panel16.TabIndex = 107
        '
        'txtHyphenationScore
        '
        Me.txtHyphenationScore.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtHyphenationScore.Enabled = False
        Me.txtHyphenationScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHyphenationScore.ForeColor = System.Drawing.Color.Lavender
        Me.txtHyphenationScore.Location = New System.Drawing.Point(0, 2)
        Me.txtHyphenationScore.Name = "txtHyphenationScore"
        Me.txtHyphenationScore.Size = New System.Drawing.Size(49, 20)
        Me.txtHyphenationScore.TabIndex = 99
        Me.txtHyphenationScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Controls.Add(Me.Button44)
        Me.Panel17.Controls.Add(Me.lblIntro)
        Me.Panel17.Location = New System.Drawing.Point(16, 32)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(567, 175)
        Me.Panel17.TabIndex = 144
        '
        'Button44
        '
        Me.Button44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button44.Location = New System.Drawing.Point(222, 140)
        Me.Button44.Margin = New System.Windows.Forms.Padding(1)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(112, 24)
        Me.Button44.TabIndex = 92
        Me.Button44.TabStop = False
        Me.Button44.Text = "Click to Continue"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'lblIntro
        '
        Me.lblIntro.BackColor = System.Drawing.Color.Black
        Me.lblIntro.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntro.ForeColor = System.Drawing.Color.Lavender
        Me.lblIntro.Location = New System.Drawing.Point(2, -3)
        Me.lblIntro.Name = "lblIntro"
        Me.lblIntro.Size = New System.Drawing.Size(563, 139)
        Me.lblIntro.TabIndex = 91
        Me.lblIntro.Text = resources.GetString("lblIntro.Text")
        Me.lblIntro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel19.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel19.Location = New System.Drawing.Point(15, 29)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(565, 169)
        Me.Panel19.TabIndex = 144
        Me.Panel19.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 367.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtComments, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNumber, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtName, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 7, 2)
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(27, 4)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(505, 174)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'txtComments
        '
        Me.txtComments.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtComments.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.ForeColor = System.Drawing.Color.Lavender
        Me.txtComments.Location = New System.Drawing.Point(141, 89)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(342, 74)
        Me.txtComments.TabIndex = 4
        Me.txtComments.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Lavender
        Me.Label7.Location = New System.Drawing.Point(13, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 16)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Appraisal Number"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lavender
        Me.Label8.Location = New System.Drawing.Point(16, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Appraiser's Name"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Lavender
        Me.Label9.Location = New System.Drawing.Point(37, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 16)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Domain Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNumber
        '
        Me.txtNumber.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumber.ForeColor = System.Drawing.Color.Lavender
        Me.txtNumber.Location = New System.Drawing.Point(141, 3)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(342, 22)
        Me.txtNumber.TabIndex = 0
        Me.txtNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.Color.Lavender
        Me.txtName.Location = New System.Drawing.Point(141, 31)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(342, 22)
        Me.txtName.TabIndex = 1
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lavender
        Me.Label2.Location = New System.Drawing.Point(60, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Comments"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.ComboBox1)
        Me.Panel18.Controls.Add(Me.txtUrl)
        Me.Panel18.Controls.Add(Me.Label20)
        Me.Panel18.Location = New System.Drawing.Point(141, 59)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(342, 24)
        Me.Panel18.TabIndex = 35
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.MidnightBlue
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Lavender
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"com", "net", "info", "biz", "org", "name", "mobi"})
        Me.ComboBox1.Location = New System.Drawing.Point(281, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(61, 23)
        Me.ComboBox1.TabIndex = 3
        '
        'txtUrl
        '
        Me.txtUrl.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtUrl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUrl.ForeColor = System.Drawing.Color.Lavender
        Me.txtUrl.Location = New System.Drawing.Point(47, 1)
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.Size = New System.Drawing.Size(226, 22)
        Me.txtUrl.TabIndex = 2
        Me.txtUrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lavender
        Me.Label20.Location = New System.Drawing.Point(1, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 16)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "www."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label22, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label23, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel20, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label24, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label25, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel21, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel22, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel23, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel24, 3, 4)
        Me.TableLayoutPanel4.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(46, 5)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(12)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 8
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(474, 164)
        Me.TableLayoutPanel4.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Lavender
        Me.Label21.Location = New System.Drawing.Point(120, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 16)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Estimated Value ($)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Lavender
        Me.Label22.Location = New System.Drawing.Point(161, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 16)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Save Results"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Lavender
        Me.Label23.Location = New System.Drawing.Point(163, 97)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 16)
        Me.Label23.TabIndex = 38
        Me.Label23.Text = "Print Results"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.txtDVI)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Location = New System.Drawing.Point(261, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(218, 24)
        Me.Panel20.TabIndex = 89
        '
        'txtDVI
        '
        Me.txtDVI.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtDVI.Enabled = False
        Me.txtDVI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDVI.ForeColor = System.Drawing.Color.Lavender
        Me.txtDVI.Location = New System.Drawing.Point(0, 2)
        Me.txtDVI.Name = "txtDVI"
        Me.txtDVI.Size = New System.Drawing.Size(49, 20)
        Me.txtDVI.TabIndex = 99
        Me.txtDVI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox5.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox5.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 40
        Me.PictureBox5.TabStop = False
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Lavender
        Me.Label24.Location = New System.Drawing.Point(78, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(172, 16)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "DVI (Domain Value Index)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Lavender
        Me.Label25.Location = New System.Drawing.Point(3, 126)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(247, 16)
        Me.Label25.TabIndex = 92
        Me.Label25.Text = "Export to Clipboard (for Ebay Auction)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.PictureBox9)
        Me.Panel21.Controls.Add(Me.btnExport2)
        Me.Panel21.Location = New System.Drawing.Point(261, 123)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(102, 22)
        Me.Panel21.TabIndex = 94
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox9.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox9.Location = New System.Drawing.Point(68, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 146
        Me.PictureBox9.TabStop = False
        '
        'btnExport2
        '
        Me.btnExport2.Location = New System.Drawing.Point(0, 0)
        Me.btnExport2.Name = "btnExport2"
        Me.btnExport2.Size = New System.Drawing.Size(49, 22)
        Me.btnExport2.TabIndex = 145
        Me.btnExport2.Text = "Export"
        Me.btnExport2.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.txtValue)
        Me.Panel22.Controls.Add(Me.PictureBox6)
        Me.Panel22.Location = New System.Drawing.Point(261, 33)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(102, 24)
        Me.Panel22.TabIndex = 98
        '
        'txtValue
        '
        Me.txtValue.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtValue.Enabled = False
        Me.txtValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.ForeColor = System.Drawing.Color.Lavender
        Me.txtValue.Location = New System.Drawing.Point(0, 1)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(49, 20)
        Me.txtValue.TabIndex = 100
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox6.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox6.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 40
        Me.PictureBox6.TabStop = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.btnSave2)
        Me.Panel23.Controls.Add(Me.PictureBox7)
        Me.Panel23.Location = New System.Drawing.Point(261, 63)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(102, 24)
        Me.Panel23.TabIndex = 99
        '
        'btnSave2
        '
        Me.btnSave2.Location = New System.Drawing.Point(0, 1)
        Me.btnSave2.Name = "btnSave2"
        Me.btnSave2.Size = New System.Drawing.Size(49, 22)
        Me.btnSave2.TabIndex = 144
        Me.btnSave2.Text = "Save"
        Me.btnSave2.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox7.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox7.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 40
        Me.PictureBox7.TabStop = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Controls.Add(Me.btnPrint2)
        Me.Panel24.Controls.Add(Me.PictureBox8)
        Me.Panel24.Location = New System.Drawing.Point(261, 93)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(102, 24)
        Me.Panel24.TabIndex = 100
        '
        'btnPrint2
        '
        Me.btnPrint2.Location = New System.Drawing.Point(0, 1)
        Me.btnPrint2.Name = "btnPrint2"
        Me.btnPrint2.Size = New System.Drawing.Size(49, 22)
        Me.btnPrint2.TabIndex = 145
        Me.btnPrint2.Text = "Print"
        Me.btnPrint2.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox8.Image = My.Resources.Resources.Question_Icon_Black
        Me.PictureBox8.Location = New System.Drawing.Point(68, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 40
        Me.PictureBox8.TabStop = False
        '
        'frmCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(592, 440)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.txtFloating)
        Me.Controls.Add(Me.btn00)
        Me.Controls.Add(Me.btn99)
        Me.Controls.Add(Me.btn88)
        Me.Controls.Add(Me.btn77)
        Me.Controls.Add(Me.btn66)
        Me.Controls.Add(Me.btn55)
        Me.Controls.Add(Me.btn44)
        Me.Controls.Add(Me.btn33)
        Me.Controls.Add(Me.btn22)
        Me.Controls.Add(Me.btn11)
        Me.Controls.Add(Me.btnShift2)
        Me.Controls.Add(Me.btnShift1)
        Me.Controls.Add(Me.btnSpace)
        Me.Controls.Add(Me.btnSlash)
        Me.Controls.Add(Me.btnPeriod)
        Me.Controls.Add(Me.btnComma)
        Me.Controls.Add(Me.btnM)
        Me.Controls.Add(Me.btnN)
        Me.Controls.Add(Me.btnB)
        Me.Controls.Add(Me.btnV)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.btnZ)
        Me.Controls.Add(Me.btnSemi)
        Me.Controls.Add(Me.btnL)
        Me.Controls.Add(Me.btnK)
        Me.Controls.Add(Me.btnJ)
        Me.Controls.Add(Me.btnH)
        Me.Controls.Add(Me.btnG)
        Me.Controls.Add(Me.btnF)
        Me.Controls.Add(Me.btnD)
        Me.Controls.Add(Me.btnS)
        Me.Controls.Add(Me.btnA)
        Me.Controls.Add(Me.btnP)
        Me.Controls.Add(Me.btnO)
        Me.Controls.Add(Me.btnI)
        Me.Controls.Add(Me.btnU)
        Me.Controls.Add(Me.btnY)
        Me.Controls.Add(Me.btnT)
        Me.Controls.Add(Me.btnR)
        Me.Controls.Add(Me.btnE)
        Me.Controls.Add(Me.btnW)
        Me.Controls.Add(Me.btnQ)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 474)
        Me.MinimumSize = New System.Drawing.Size(600, 474)
        Me.Name = "frmCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.NumericSpelling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.NumericApplicability, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.NumericWordCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.NumericPopulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnDecimal As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents btnB As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnD As System.Windows.Forms.Button
    Friend WithEvents btnE As System.Windows.Forms.Button
    Friend WithEvents btnF As System.Windows.Forms.Button
    Friend WithEvents btnG As System.Windows.Forms.Button
    Friend WithEvents btnH As System.Windows.Forms.Button
    Friend WithEvents btnI As System.Windows.Forms.Button
    Friend WithEvents btnJ As System.Windows.Forms.Button
    Friend WithEvents btnK As System.Windows.Forms.Button
    Friend WithEvents btnL As System.Windows.Forms.Button
    Friend WithEvents btnM As System.Windows.Forms.Button
    Friend WithEvents btnN As System.Windows.Forms.Button
    Friend WithEvents btnO As System.Windows.Forms.Button
    Friend WithEvents btnP As System.Windows.Forms.Button
    Friend WithEvents btnQ As System.Windows.Forms.Button
    Friend WithEvents btnR As System.Windows.Forms.Button
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents btnT As System.Windows.Forms.Button
    Friend WithEvents btnU As System.Windows.Forms.Button
    Friend WithEvents btnV As System.Windows.Forms.Button
    Friend WithEvents btnW As System.Windows.Forms.Button
    Friend WithEvents btnX As System.Windows.Forms.Button
    Friend WithEvents btnY As System.Windows.Forms.Button
    Friend WithEvents btnZ As System.Windows.Forms.Button
    Friend WithEvents btnSemi As System.Windows.Forms.Button
    Friend WithEvents btnComma As System.Windows.Forms.Button
    Friend WithEvents btnPeriod As System.Windows.Forms.Button
    Friend WithEvents btnSlash As System.Windows.Forms.Button
    Friend WithEvents btnSpace As System.Windows.Forms.Button
    Friend WithEvents btnShift1 As System.Windows.Forms.Button
    Friend WithEvents btnShift2 As System.Windows.Forms.Button
    Friend WithEvents btn00 As System.Windows.Forms.Button
    Friend WithEvents btn99 As System.Windows.Forms.Button
    Friend WithEvents btn88 As System.Windows.Forms.Button
    Friend WithEvents btn77 As System.Windows.Forms.Button
    Friend WithEvents btn66 As System.Windows.Forms.Button
    Friend WithEvents btn55 As System.Windows.Forms.Button
    Friend WithEvents btn44 As System.Windows.Forms.Button
    Friend WithEvents btn33 As System.Windows.Forms.Button
    Friend WithEvents btn22 As System.Windows.Forms.Button
    Friend WithEvents btn11 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericSpelling As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHyphenations As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents NumericWordCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents NumericApplicability As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents NumericPopulation As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents optAffiliate As System.Windows.Forms.RadioButton
    Friend WithEvents optHobby As System.Windows.Forms.RadioButton
    Friend WithEvents optPersonal As System.Windows.Forms.RadioButton
    Friend WithEvents optGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents optSports As System.Windows.Forms.RadioButton
    Friend WithEvents optTravel As System.Windows.Forms.RadioButton
    Friend WithEvents optScience As System.Windows.Forms.RadioButton
    Friend WithEvents optEntertainment As System.Windows.Forms.RadioButton
    Friend WithEvents optAdult As System.Windows.Forms.RadioButton
    Friend WithEvents optBusiness As System.Windows.Forms.RadioButton
    Friend WithEvents optPortal As System.Windows.Forms.RadioButton
    Friend WithEvents optNews As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txtCharacterCount As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents txtWordCount As System.Windows.Forms.TextBox
    Friend WithEvents txtIndustryScore As System.Windows.Forms.TextBox
    Friend WithEvents txtApplicabilityScore As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents txtPopulationScore As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtSpellingScore As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents txtAbbreviationScore As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents txtHyphenationScore As System.Windows.Forms.TextBox
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblDVI As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents lblIntro As System.Windows.Forms.Label
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents txtDVI As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents btnExport2 As System.Windows.Forms.Button
    Friend WithEvents btnSave2 As System.Windows.Forms.Button
    Friend WithEvents btnPrint2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtFloating As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioAbbreviations As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
End Class
