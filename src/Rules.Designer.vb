<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rules
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rules))
        Me.LabelCity = New System.Windows.Forms.Label
        Me.LabelAir = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxOutDate = New System.Windows.Forms.TextBox
        Me.TextBoxReturnDate = New System.Windows.Forms.TextBox
        Me.TextBoxFareBasic = New System.Windows.Forms.TextBox
        Me.TextBoxClass = New System.Windows.Forms.TextBox
        Me.TextBoxRute = New System.Windows.Forms.TextBox
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBoxNote = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxMax = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxMin = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBoxSales = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TextBoxCHD = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TextBoxPen = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TextBoxSeason = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TextBoxTravel = New System.Windows.Forms.TextBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TextBoxStopover = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TextBoxTicket = New System.Windows.Forms.TextBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TextBoxComb = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelCity
        '
        Me.LabelCity.AutoSize = True
        Me.LabelCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCity.Location = New System.Drawing.Point(12, 9)
        Me.LabelCity.Name = "LabelCity"
        Me.LabelCity.Size = New System.Drawing.Size(45, 13)
        Me.LabelCity.TabIndex = 0
        Me.LabelCity.Text = "Label1"
        '
        'LabelAir
        '
        Me.LabelAir.AutoSize = True
        Me.LabelAir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAir.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelAir.Location = New System.Drawing.Point(12, 24)
        Me.LabelAir.Name = "LabelAir"
        Me.LabelAir.Size = New System.Drawing.Size(45, 13)
        Me.LabelAir.TabIndex = 1
        Me.LabelAir.Text = "Label1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox1.Location = New System.Drawing.Point(15, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(579, 2)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox2.Location = New System.Drawing.Point(15, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(580, 2)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Date:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(116, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Return:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(223, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Farebasic:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(559, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Class:"
        '
        'TextBoxOutDate
        '
        Me.TextBoxOutDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxOutDate.Enabled = False
        Me.TextBoxOutDate.Location = New System.Drawing.Point(15, 63)
        Me.TextBoxOutDate.Name = "TextBoxOutDate"
        Me.TextBoxOutDate.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxOutDate.TabIndex = 8
        '
        'TextBoxReturnDate
        '
        Me.TextBoxReturnDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxReturnDate.Enabled = False
        Me.TextBoxReturnDate.Location = New System.Drawing.Point(119, 63)
        Me.TextBoxReturnDate.Name = "TextBoxReturnDate"
        Me.TextBoxReturnDate.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxReturnDate.TabIndex = 9
        '
        'TextBoxFareBasic
        '
        Me.TextBoxFareBasic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFareBasic.Enabled = False
        Me.TextBoxFareBasic.Location = New System.Drawing.Point(226, 63)
        Me.TextBoxFareBasic.Name = "TextBoxFareBasic"
        Me.TextBoxFareBasic.Size = New System.Drawing.Size(316, 20)
        Me.TextBoxFareBasic.TabIndex = 10
        '
        'TextBoxClass
        '
        Me.TextBoxClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxClass.Enabled = False
        Me.TextBoxClass.Location = New System.Drawing.Point(563, 63)
        Me.TextBoxClass.Name = "TextBoxClass"
        Me.TextBoxClass.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxClass.TabIndex = 11
        '
        'TextBoxRute
        '
        Me.TextBoxRute.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxRute.Multiline = True
        Me.TextBoxRute.Name = "TextBoxRute"
        Me.TextBoxRute.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRute.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxRute.TabIndex = 13
        '
        'ButtonExit
        '
        Me.ButtonExit.BackgroundImage = CType(resources.GetObject("ButtonExit.BackgroundImage"), System.Drawing.Image)
        Me.ButtonExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonExit.Location = New System.Drawing.Point(565, 501)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(30, 23)
        Me.ButtonExit.TabIndex = 22
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Location = New System.Drawing.Point(15, 99)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(580, 393)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.TextBoxRute)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(572, 367)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Route"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.TextBoxNote)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(572, 367)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Rule"
        '
        'TextBoxNote
        '
        Me.TextBoxNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNote.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxNote.Multiline = True
        Me.TextBoxNote.Name = "TextBoxNote"
        Me.TextBoxNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNote.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxNote.TabIndex = 17
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.TextBoxMax)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.TextBoxMin)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(572, 367)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Min/Max"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Maximum stay:"
        '
        'TextBoxMax
        '
        Me.TextBoxMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMax.Location = New System.Drawing.Point(6, 198)
        Me.TextBoxMax.Multiline = True
        Me.TextBoxMax.Name = "TextBoxMax"
        Me.TextBoxMax.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMax.Size = New System.Drawing.Size(549, 142)
        Me.TextBoxMax.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Minimum stay:"
        '
        'TextBoxMin
        '
        Me.TextBoxMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMin.Location = New System.Drawing.Point(6, 28)
        Me.TextBoxMin.Multiline = True
        Me.TextBoxMin.Name = "TextBoxMin"
        Me.TextBoxMin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMin.Size = New System.Drawing.Size(549, 142)
        Me.TextBoxMin.TabIndex = 18
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.TextBoxSales)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(572, 367)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Sales"
        '
        'TextBoxSales
        '
        Me.TextBoxSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSales.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxSales.Multiline = True
        Me.TextBoxSales.Name = "TextBoxSales"
        Me.TextBoxSales.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSales.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxSales.TabIndex = 18
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.TextBoxCHD)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(572, 367)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Children"
        '
        'TextBoxCHD
        '
        Me.TextBoxCHD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCHD.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxCHD.Multiline = True
        Me.TextBoxCHD.Name = "TextBoxCHD"
        Me.TextBoxCHD.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCHD.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxCHD.TabIndex = 18
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.TextBoxPen)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(572, 367)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Penalties"
        '
        'TextBoxPen
        '
        Me.TextBoxPen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPen.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxPen.Multiline = True
        Me.TextBoxPen.Name = "TextBoxPen"
        Me.TextBoxPen.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxPen.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxPen.TabIndex = 18
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.TextBoxSeason)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(572, 367)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Seasons"
        '
        'TextBoxSeason
        '
        Me.TextBoxSeason.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSeason.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxSeason.Multiline = True
        Me.TextBoxSeason.Name = "TextBoxSeason"
        Me.TextBoxSeason.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSeason.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxSeason.TabIndex = 18
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.TextBoxTravel)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(572, 367)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Travel"
        '
        'TextBoxTravel
        '
        Me.TextBoxTravel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTravel.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxTravel.Multiline = True
        Me.TextBoxTravel.Name = "TextBoxTravel"
        Me.TextBoxTravel.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTravel.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxTravel.TabIndex = 18
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.TextBoxStopover)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(572, 367)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Stopover"
        '
        'TextBoxStopover
        '
        Me.TextBoxStopover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStopover.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxStopover.Multiline = True
        Me.TextBoxStopover.Name = "TextBoxStopover"
        Me.TextBoxStopover.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxStopover.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxStopover.TabIndex = 18
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.TextBoxTicket)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(572, 367)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Tickets"
        '
        'TextBoxTicket
        '
        Me.TextBoxTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTicket.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxTicket.Multiline = True
        Me.TextBoxTicket.Name = "TextBoxTicket"
        Me.TextBoxTicket.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTicket.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxTicket.TabIndex = 18
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage11.Controls.Add(Me.TextBoxComb)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(572, 367)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Combinations"
        '
        'TextBoxComb
        '
        Me.TextBoxComb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxComb.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxComb.Multiline = True
        Me.TextBoxComb.Name = "TextBoxComb"
        Me.TextBoxComb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxComb.Size = New System.Drawing.Size(552, 350)
        Me.TextBoxComb.TabIndex = 18
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(567, -2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(29, 37)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 54
        Me.PictureBox4.TabStop = False
        '
        'Rules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(608, 530)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.TextBoxClass)
        Me.Controls.Add(Me.TextBoxFareBasic)
        Me.Controls.Add(Me.TextBoxReturnDate)
        Me.Controls.Add(Me.TextBoxOutDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelAir)
        Me.Controls.Add(Me.LabelCity)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Rules"
        Me.Text = "Rules"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    Friend WithEvents LabelAir As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOutDate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReturnDate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFareBasic As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxClass As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRute As System.Windows.Forms.TextBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxNote As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxMin As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSales As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCHD As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSeason As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTravel As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxStopover As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxTicket As System.Windows.Forms.TextBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxComb As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMax As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
