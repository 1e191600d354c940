Partial Class Fares
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fares))
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBoxNoOfPax = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.NumDayBefore = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxNoAva = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.ButtonValue = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CheckBoxWeek = New System.Windows.Forms.CheckBox()
        Me.MonthCalendarReturn = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendarDep = New System.Windows.Forms.MonthCalendar()
        Me.CheckBoxTax = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.CheckBoxPublich = New System.Windows.Forms.CheckBox()
        Me.AirlineName = New System.Windows.Forms.TextBox()
        Me.ToCityName = New System.Windows.Forms.TextBox()
        Me.FromCityName = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBoxBussines = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOW = New System.Windows.Forms.CheckBox()
        Me.DataGridViewFare = New System.Windows.Forms.DataGridView()
        Me.Valid = New System.Windows.Forms.DataGridViewImageColumn()
        Me.AirLine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.From = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Infant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Curr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Min = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Max = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClasBook = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValidFrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValidTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ftotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Info = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Im2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.MoreInfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BookStr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBoxReturnDate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxDepDate = New System.Windows.Forms.TextBox()
        Me.AirLineTxt = New System.Windows.Forms.TextBox()
        Me.ToCity = New System.Windows.Forms.TextBox()
        Me.FromCity = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxAv = New System.Windows.Forms.CheckBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxHotelType = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.HcityName = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBoxHdep = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBoxHarr = New System.Windows.Forms.TextBox()
        Me.HCity = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DataGridViewHotel = New System.Windows.Forms.DataGridView()
        Me.Hname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRSCode = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxCC = New System.Windows.Forms.PictureBox()
        Me.LabelCCres = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox4Card = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBoxSegments = New System.Windows.Forms.TextBox()
        Me.CheckBoxGetFromIssueOffice = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBoxTQTNo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxVC = New System.Windows.Forms.TextBox()
        Me.CheckBoxSaveTQT = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLowestPrice = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEticket = New System.Windows.Forms.CheckBox()
        Me.ComboBoxSelectTQT = New System.Windows.Forms.ComboBox()
        Me.ButtonIssue = New System.Windows.Forms.Button()
        Me.TextBoxTktTotal = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.DataGridViewTicket = New System.Windows.Forms.DataGridView()
        Me.TQTNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaxNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaxName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fare = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Extra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssueThisTqT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxPNRTKT = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBoxInfo = New System.Windows.Forms.TextBox()
        Me.Natio = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Transi = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Resi = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Desti = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBoxPeriod = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBoxInvType = New System.Windows.Forms.ComboBox()
        Me.ButtonTransfer = New System.Windows.Forms.Button()
        Me.ComboBoxBackOffice = New System.Windows.Forms.ComboBox()
        Me.ButtonGenPayment = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ButtonUpd = New System.Windows.Forms.Button()
        Me.TextBoxRemCredit = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBoxTotBal = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AccCust = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CreditMaxT = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.DataGridBalance = New System.Windows.Forms.DataGridView()
        Me.DateC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PNRNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintInv = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Eticket = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParM = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TextBoxCityMap = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.WebB = New System.Windows.Forms.WebBrowser()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Calen = New System.Windows.Forms.MonthCalendar()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ComboBoxType = New System.Windows.Forms.ComboBox()
        Me.TextBoxZIP = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxSellName = New System.Windows.Forms.TextBox()
        Me.LabelPW = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TERSP = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TIATA = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TEmail = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Tfax = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tphone = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tcountry = New System.Windows.Forms.TextBox()
        Me.TBCity = New System.Windows.Forms.Label()
        Me.Tcity = New System.Windows.Forms.TextBox()
        Me.TBAdress2 = New System.Windows.Forms.Label()
        Me.Tadress2 = New System.Windows.Forms.TextBox()
        Me.TBAddress1 = New System.Windows.Forms.Label()
        Me.TAddress1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TTravelAgency = New System.Windows.Forms.TextBox()
        Me.TOfficeInput = New System.Windows.Forms.TextBox()
        Me.LabelMacAddress = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.IL1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewImageColumn6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TextBoxNoOfPax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumDayBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewHotel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridViewTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(2, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(777, 539)
        Me.TabControl1.TabIndex = 100
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.TextBoxNoOfPax)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.NumDayBefore)
        Me.TabPage1.Controls.Add(Me.ComboBoxNoAva)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Splitter1)
        Me.TabPage1.Controls.Add(Me.ButtonValue)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.CheckBoxWeek)
        Me.TabPage1.Controls.Add(Me.MonthCalendarReturn)
        Me.TabPage1.Controls.Add(Me.MonthCalendarDep)
        Me.TabPage1.Controls.Add(Me.CheckBoxTax)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.CheckBoxPublich)
        Me.TabPage1.Controls.Add(Me.AirlineName)
        Me.TabPage1.Controls.Add(Me.ToCityName)
        Me.TabPage1.Controls.Add(Me.FromCityName)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.CheckBoxBussines)
        Me.TabPage1.Controls.Add(Me.CheckBoxOW)
        Me.TabPage1.Controls.Add(Me.DataGridViewFare)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.TextBoxReturnDate)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBoxDepDate)
        Me.TabPage1.Controls.Add(Me.AirLineTxt)
        Me.TabPage1.Controls.Add(Me.ToCity)
        Me.TabPage1.Controls.Add(Me.FromCity)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CheckBoxAv)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(769, 513)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Airfares"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBoxNoOfPax
        '
        Me.TextBoxNoOfPax.Location = New System.Drawing.Point(720, 11)
        Me.TextBoxNoOfPax.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TextBoxNoOfPax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBoxNoOfPax.Name = "TextBoxNoOfPax"
        Me.TextBoxNoOfPax.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxNoOfPax.TabIndex = 71
        Me.TextBoxNoOfPax.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(718, 92)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 12)
        Me.Label42.TabIndex = 70
        Me.Label42.Text = "Days:"
        '
        'NumDayBefore
        '
        Me.NumDayBefore.Enabled = False
        Me.NumDayBefore.Location = New System.Drawing.Point(720, 106)
        Me.NumDayBefore.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumDayBefore.Name = "NumDayBefore"
        Me.NumDayBefore.Size = New System.Drawing.Size(38, 20)
        Me.NumDayBefore.TabIndex = 69
        Me.NumDayBefore.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ComboBoxNoAva
        '
        Me.ComboBoxNoAva.Enabled = False
        Me.ComboBoxNoAva.FormattingEnabled = True
        Me.ComboBoxNoAva.Items.AddRange(New Object() {"14", "20", "30", "40", "50", "60", "70", "80", "90", "100"})
        Me.ComboBoxNoAva.Location = New System.Drawing.Point(670, 106)
        Me.ComboBoxNoAva.Name = "ComboBoxNoAva"
        Me.ComboBoxNoAva.Size = New System.Drawing.Size(52, 21)
        Me.ComboBoxNoAva.TabIndex = 62
        Me.ComboBoxNoAva.Text = "14"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(667, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 20)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "No of lines:"
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(3, 3)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 507)
        Me.Splitter1.TabIndex = 68
        Me.Splitter1.TabStop = False
        '
        'ButtonValue
        '
        Me.ButtonValue.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonValue.ForeColor = System.Drawing.Color.White
        Me.ButtonValue.Location = New System.Drawing.Point(455, 104)
        Me.ButtonValue.Name = "ButtonValue"
        Me.ButtonValue.Size = New System.Drawing.Size(104, 23)
        Me.ButtonValue.TabIndex = 67
        Me.ButtonValue.Text = "Amadeus FXC"
        Me.ButtonValue.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Green
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(613, 115)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 12)
        Me.Label38.TabIndex = 66
        Me.Label38.Text = "  FREE  "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Red
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(571, 115)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 12)
        Me.Label37.TabIndex = 65
        Me.Label37.Text = "  SOLD  "
        '
        'CheckBoxWeek
        '
        Me.CheckBoxWeek.AutoSize = True
        Me.CheckBoxWeek.Location = New System.Drawing.Point(670, 69)
        Me.CheckBoxWeek.Name = "CheckBoxWeek"
        Me.CheckBoxWeek.Size = New System.Drawing.Size(52, 17)
        Me.CheckBoxWeek.TabIndex = 63
        Me.CheckBoxWeek.Text = "7 day"
        Me.CheckBoxWeek.UseVisualStyleBackColor = True
        '
        'MonthCalendarReturn
        '
        Me.MonthCalendarReturn.Location = New System.Drawing.Point(426, 148)
        Me.MonthCalendarReturn.Name = "MonthCalendarReturn"
        Me.MonthCalendarReturn.TabIndex = 46
        Me.MonthCalendarReturn.TitleBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MonthCalendarReturn.Visible = False
        '
        'MonthCalendarDep
        '
        Me.MonthCalendarDep.Location = New System.Drawing.Point(426, 148)
        Me.MonthCalendarDep.Name = "MonthCalendarDep"
        Me.MonthCalendarDep.TabIndex = 45
        Me.MonthCalendarDep.TitleBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MonthCalendarDep.Visible = False
        '
        'CheckBoxTax
        '
        Me.CheckBoxTax.AutoSize = True
        Me.CheckBoxTax.Checked = True
        Me.CheckBoxTax.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxTax.Location = New System.Drawing.Point(515, 86)
        Me.CheckBoxTax.Name = "CheckBoxTax"
        Me.CheckBoxTax.Size = New System.Drawing.Size(44, 17)
        Me.CheckBoxTax.TabIndex = 60
        Me.CheckBoxTax.Text = "Tax"
        Me.CheckBoxTax.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(252, 86)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 13)
        Me.Label34.TabIndex = 59
        Me.Label34.Text = "Package"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(217, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Youth"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox5.Location = New System.Drawing.Point(662, 11)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(2, 116)
        Me.PictureBox5.TabIndex = 54
        Me.PictureBox5.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SlateGray
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(358, 104)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(91, 23)
        Me.Button7.TabIndex = 49
        Me.Button7.Text = "All Airlines"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'CheckBoxPublich
        '
        Me.CheckBoxPublich.AutoSize = True
        Me.CheckBoxPublich.Location = New System.Drawing.Point(426, 86)
        Me.CheckBoxPublich.Name = "CheckBoxPublich"
        Me.CheckBoxPublich.Size = New System.Drawing.Size(84, 17)
        Me.CheckBoxPublich.TabIndex = 9
        Me.CheckBoxPublich.Text = "Only Publish"
        Me.CheckBoxPublich.UseVisualStyleBackColor = True
        '
        'AirlineName
        '
        Me.AirlineName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AirlineName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AirlineName.Enabled = False
        Me.AirlineName.ForeColor = System.Drawing.Color.Black
        Me.AirlineName.Location = New System.Drawing.Point(217, 58)
        Me.AirlineName.Name = "AirlineName"
        Me.AirlineName.Size = New System.Drawing.Size(343, 20)
        Me.AirlineName.TabIndex = 44
        '
        'ToCityName
        '
        Me.ToCityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToCityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToCityName.Enabled = False
        Me.ToCityName.ForeColor = System.Drawing.Color.Black
        Me.ToCityName.Location = New System.Drawing.Point(217, 35)
        Me.ToCityName.Name = "ToCityName"
        Me.ToCityName.Size = New System.Drawing.Size(343, 20)
        Me.ToCityName.TabIndex = 43
        '
        'FromCityName
        '
        Me.FromCityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FromCityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FromCityName.Enabled = False
        Me.FromCityName.ForeColor = System.Drawing.Color.Black
        Me.FromCityName.Location = New System.Drawing.Point(217, 11)
        Me.FromCityName.Name = "FromCityName"
        Me.FromCityName.Size = New System.Drawing.Size(343, 20)
        Me.FromCityName.TabIndex = 39
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox1.Location = New System.Drawing.Point(566, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(2, 116)
        Me.PictureBox1.TabIndex = 52
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(667, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "No pax:"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSlateGray
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(217, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 23)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Search Prices (F9)"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CheckBoxBussines
        '
        Me.CheckBoxBussines.AutoSize = True
        Me.CheckBoxBussines.ForeColor = System.Drawing.Color.Navy
        Me.CheckBoxBussines.Location = New System.Drawing.Point(355, 85)
        Me.CheckBoxBussines.Name = "CheckBoxBussines"
        Me.CheckBoxBussines.Size = New System.Drawing.Size(68, 17)
        Me.CheckBoxBussines.TabIndex = 8
        Me.CheckBoxBussines.Text = "Business"
        Me.CheckBoxBussines.UseVisualStyleBackColor = True
        '
        'CheckBoxOW
        '
        Me.CheckBoxOW.AutoSize = True
        Me.CheckBoxOW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxOW.Location = New System.Drawing.Point(307, 85)
        Me.CheckBoxOW.Name = "CheckBoxOW"
        Me.CheckBoxOW.Size = New System.Drawing.Size(45, 17)
        Me.CheckBoxOW.TabIndex = 7
        Me.CheckBoxOW.Text = "OW"
        Me.CheckBoxOW.UseVisualStyleBackColor = True
        '
        'DataGridViewFare
        '
        Me.DataGridViewFare.AllowUserToAddRows = False
        Me.DataGridViewFare.AllowUserToDeleteRows = False
        Me.DataGridViewFare.AllowUserToOrderColumns = True
        Me.DataGridViewFare.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewFare.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewFare.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFare.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Valid, Me.AirLine, Me.From, Me.ToC, Me.Adult, Me.Tax, Me.Infant, Me.Curr, Me.Min, Me.Max, Me.ClasBook, Me.ValidFrom, Me.ValidTo, Me.Ftotal, Me.Info, Me.Im2, Me.MoreInfo, Me.BookStr})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewFare.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewFare.Location = New System.Drawing.Point(11, 148)
        Me.DataGridViewFare.Name = "DataGridViewFare"
        Me.DataGridViewFare.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewFare.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewFare.Size = New System.Drawing.Size(747, 351)
        Me.DataGridViewFare.TabIndex = 47
        '
        'Valid
        '
        Me.Valid.FillWeight = 10.0!
        Me.Valid.HeaderText = "V"
        Me.Valid.Image = CType(resources.GetObject("Valid.Image"), System.Drawing.Image)
        Me.Valid.Name = "Valid"
        Me.Valid.ReadOnly = True
        Me.Valid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Valid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Valid.ToolTipText = "Show only this Airline!"
        Me.Valid.Width = 25
        '
        'AirLine
        '
        Me.AirLine.FillWeight = 20.0!
        Me.AirLine.HeaderText = "Air"
        Me.AirLine.Name = "AirLine"
        Me.AirLine.ReadOnly = True
        Me.AirLine.Width = 27
        '
        'From
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.From.DefaultCellStyle = DataGridViewCellStyle66
        Me.From.FillWeight = 30.0!
        Me.From.HeaderText = "From"
        Me.From.Name = "From"
        Me.From.ReadOnly = True
        Me.From.Width = 38
        '
        'ToC
        '
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ToC.DefaultCellStyle = DataGridViewCellStyle67
        Me.ToC.FillWeight = 30.0!
        Me.ToC.HeaderText = "To"
        Me.ToC.Name = "ToC"
        Me.ToC.ReadOnly = True
        Me.ToC.Width = 38
        '
        'Adult
        '
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle68.Format = "N2"
        DataGridViewCellStyle68.NullValue = Nothing
        Me.Adult.DefaultCellStyle = DataGridViewCellStyle68
        Me.Adult.HeaderText = "Adult"
        Me.Adult.Name = "Adult"
        Me.Adult.ReadOnly = True
        Me.Adult.Width = 76
        '
        'Tax
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.Format = "N0"
        DataGridViewCellStyle69.NullValue = "??"
        Me.Tax.DefaultCellStyle = DataGridViewCellStyle69
        Me.Tax.HeaderText = "Tax"
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        Me.Tax.Width = 49
        '
        'Infant
        '
        Me.Infant.HeaderText = "Fare"
        Me.Infant.Name = "Infant"
        Me.Infant.ReadOnly = True
        Me.Infant.Width = 75
        '
        'Curr
        '
        Me.Curr.HeaderText = "Curr"
        Me.Curr.Name = "Curr"
        Me.Curr.ReadOnly = True
        Me.Curr.Width = 35
        '
        'Min
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Min.DefaultCellStyle = DataGridViewCellStyle70
        Me.Min.HeaderText = "Min"
        Me.Min.Name = "Min"
        Me.Min.ReadOnly = True
        Me.Min.Width = 35
        '
        'Max
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Max.DefaultCellStyle = DataGridViewCellStyle71
        Me.Max.HeaderText = "Max"
        Me.Max.Name = "Max"
        Me.Max.ReadOnly = True
        Me.Max.Width = 35
        '
        'ClasBook
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasBook.DefaultCellStyle = DataGridViewCellStyle72
        Me.ClasBook.HeaderText = "C"
        Me.ClasBook.Name = "ClasBook"
        Me.ClasBook.ReadOnly = True
        Me.ClasBook.Width = 20
        '
        'ValidFrom
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ValidFrom.DefaultCellStyle = DataGridViewCellStyle73
        Me.ValidFrom.HeaderText = "From"
        Me.ValidFrom.Name = "ValidFrom"
        Me.ValidFrom.ReadOnly = True
        Me.ValidFrom.Width = 47
        '
        'ValidTo
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ValidTo.DefaultCellStyle = DataGridViewCellStyle74
        Me.ValidTo.HeaderText = "To"
        Me.ValidTo.Name = "ValidTo"
        Me.ValidTo.ReadOnly = True
        Me.ValidTo.Width = 47
        '
        'Ftotal
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle75.Format = "N2"
        DataGridViewCellStyle75.NullValue = "??"
        Me.Ftotal.DefaultCellStyle = DataGridViewCellStyle75
        Me.Ftotal.HeaderText = "Total"
        Me.Ftotal.Name = "Ftotal"
        Me.Ftotal.ReadOnly = True
        Me.Ftotal.Width = 80
        '
        'Info
        '
        Me.Info.HeaderText = ""
        Me.Info.Image = CType(resources.GetObject("Info.Image"), System.Drawing.Image)
        Me.Info.Name = "Info"
        Me.Info.ReadOnly = True
        Me.Info.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Info.ToolTipText = "Clic here to open rute & notes!"
        Me.Info.Width = 25
        '
        'Im2
        '
        Me.Im2.HeaderText = ""
        Me.Im2.Image = CType(resources.GetObject("Im2.Image"), System.Drawing.Image)
        Me.Im2.Name = "Im2"
        Me.Im2.ReadOnly = True
        Me.Im2.Width = 25
        '
        'MoreInfo
        '
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.Yellow
        Me.MoreInfo.DefaultCellStyle = DataGridViewCellStyle76
        Me.MoreInfo.HeaderText = ""
        Me.MoreInfo.Name = "MoreInfo"
        Me.MoreInfo.ReadOnly = True
        Me.MoreInfo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MoreInfo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MoreInfo.ToolTipText = "Click here to copy string to Amadeus!"
        Me.MoreInfo.Width = 5
        '
        'BookStr
        '
        Me.BookStr.HeaderText = "Column1"
        Me.BookStr.Name = "BookStr"
        Me.BookStr.ReadOnly = True
        Me.BookStr.Visible = False
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.RightArrowHS
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Location = New System.Drawing.Point(178, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(21, 20)
        Me.Button5.TabIndex = 14
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBoxReturnDate
        '
        Me.TextBoxReturnDate.Location = New System.Drawing.Point(74, 104)
        Me.TextBoxReturnDate.MaxLength = 10
        Me.TextBoxReturnDate.Name = "TextBoxReturnDate"
        Me.TextBoxReturnDate.Size = New System.Drawing.Size(101, 20)
        Me.TextBoxReturnDate.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Return:"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.RightArrowHS
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Location = New System.Drawing.Point(178, 80)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(21, 20)
        Me.Button4.TabIndex = 13
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.RightArrowHS
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Location = New System.Drawing.Point(178, 57)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 20)
        Me.Button3.TabIndex = 12
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.RightArrowHS
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Location = New System.Drawing.Point(178, 34)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(21, 20)
        Me.Button2.TabIndex = 11
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.RightArrowHS
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(178, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 20)
        Me.Button1.TabIndex = 10
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxDepDate
        '
        Me.TextBoxDepDate.Location = New System.Drawing.Point(74, 80)
        Me.TextBoxDepDate.MaxLength = 10
        Me.TextBoxDepDate.Name = "TextBoxDepDate"
        Me.TextBoxDepDate.Size = New System.Drawing.Size(101, 20)
        Me.TextBoxDepDate.TabIndex = 3
        '
        'AirLineTxt
        '
        Me.AirLineTxt.Location = New System.Drawing.Point(74, 57)
        Me.AirLineTxt.MaxLength = 2
        Me.AirLineTxt.Name = "AirLineTxt"
        Me.AirLineTxt.Size = New System.Drawing.Size(101, 20)
        Me.AirLineTxt.TabIndex = 2
        '
        'ToCity
        '
        Me.ToCity.Location = New System.Drawing.Point(74, 34)
        Me.ToCity.MaxLength = 3
        Me.ToCity.Name = "ToCity"
        Me.ToCity.Size = New System.Drawing.Size(101, 20)
        Me.ToCity.TabIndex = 1
        '
        'FromCity
        '
        Me.FromCity.Location = New System.Drawing.Point(74, 10)
        Me.FromCity.MaxLength = 3
        Me.FromCity.Name = "FromCity"
        Me.FromCity.Size = New System.Drawing.Size(101, 20)
        Me.FromCity.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Departure:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Airline:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "To:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "From:"
        '
        'CheckBoxAv
        '
        Me.CheckBoxAv.AutoSize = True
        Me.CheckBoxAv.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxAv.Location = New System.Drawing.Point(670, 54)
        Me.CheckBoxAv.Name = "CheckBoxAv"
        Me.CheckBoxAv.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxAv.TabIndex = 61
        Me.CheckBoxAv.Text = "Availability"
        Me.CheckBoxAv.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(575, -11)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(76, 123)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 53
        Me.PictureBox4.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.PictureBox10)
        Me.TabPage5.Controls.Add(Me.ComboBox2)
        Me.TabPage5.Controls.Add(Me.ComboBoxHotelType)
        Me.TabPage5.Controls.Add(Me.TextBox2)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.MonthCalendar1)
        Me.TabPage5.Controls.Add(Me.MonthCalendar2)
        Me.TabPage5.Controls.Add(Me.HcityName)
        Me.TabPage5.Controls.Add(Me.Button14)
        Me.TabPage5.Controls.Add(Me.TextBoxHdep)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.TextBoxHarr)
        Me.TabPage5.Controls.Add(Me.HCity)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.DataGridViewHotel)
        Me.TabPage5.Controls.Add(Me.PictureBox8)
        Me.TabPage5.Controls.Add(Me.PictureBox9)
        Me.TabPage5.Controls.Add(Me.Button15)
        Me.TabPage5.Controls.Add(Me.Button16)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(769, 513)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Hotels"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(590, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(59, 94)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 99
        Me.PictureBox10.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"ALL", "CENTER", "AIRPORT", "N", "S", "E", "W", "RESORT"})
        Me.ComboBox2.Location = New System.Drawing.Point(672, 39)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(82, 21)
        Me.ComboBox2.TabIndex = 97
        Me.ComboBox2.Text = "ALL"
        '
        'ComboBoxHotelType
        '
        Me.ComboBoxHotelType.FormattingEnabled = True
        Me.ComboBoxHotelType.Items.AddRange(New Object() {"SGL", "DBL", "TBL"})
        Me.ComboBoxHotelType.Location = New System.Drawing.Point(672, 15)
        Me.ComboBoxHotelType.Name = "ComboBoxHotelType"
        Me.ComboBoxHotelType.Size = New System.Drawing.Size(82, 21)
        Me.ComboBoxHotelType.TabIndex = 96
        Me.ComboBoxHotelType.Text = "DBL"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(728, 64)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(26, 20)
        Me.TextBox2.TabIndex = 95
        Me.TextBox2.Text = "1"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(672, 71)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(43, 13)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "Rooms:"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(219, 61)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 84
        Me.MonthCalendar1.TitleBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MonthCalendar1.Visible = False
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(219, 37)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 83
        Me.MonthCalendar2.TitleBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MonthCalendar2.Visible = False
        '
        'HcityName
        '
        Me.HcityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HcityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HcityName.Enabled = False
        Me.HcityName.ForeColor = System.Drawing.Color.Black
        Me.HcityName.Location = New System.Drawing.Point(219, 15)
        Me.HcityName.Name = "HcityName"
        Me.HcityName.Size = New System.Drawing.Size(343, 20)
        Me.HcityName.TabIndex = 79
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.SlateGray
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(219, 61)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(343, 23)
        Me.Button14.TabIndex = 74
        Me.Button14.Text = "Search Hotels"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TextBoxHdep
        '
        Me.TextBoxHdep.Location = New System.Drawing.Point(76, 61)
        Me.TextBoxHdep.MaxLength = 10
        Me.TextBoxHdep.Name = "TextBoxHdep"
        Me.TextBoxHdep.Size = New System.Drawing.Size(101, 20)
        Me.TextBoxHdep.TabIndex = 65
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 61)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 13)
        Me.Label39.TabIndex = 80
        Me.Label39.Text = "Departure:"
        '
        'TextBoxHarr
        '
        Me.TextBoxHarr.Location = New System.Drawing.Point(76, 37)
        Me.TextBoxHarr.MaxLength = 10
        Me.TextBoxHarr.Name = "TextBoxHarr"
        Me.TextBoxHarr.Size = New System.Drawing.Size(101, 20)
        Me.TextBoxHarr.TabIndex = 64
        '
        'HCity
        '
        Me.HCity.Location = New System.Drawing.Point(76, 14)
        Me.HCity.MaxLength = 3
        Me.HCity.Name = "HCity"
        Me.HCity.Size = New System.Drawing.Size(101, 20)
        Me.HCity.TabIndex = 61
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 37)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 13)
        Me.Label40.TabIndex = 78
        Me.Label40.Text = "Arrival:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 14)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(27, 13)
        Me.Label43.TabIndex = 75
        Me.Label43.Text = "City:"
        '
        'DataGridViewHotel
        '
        Me.DataGridViewHotel.AllowUserToAddRows = False
        Me.DataGridViewHotel.AllowUserToDeleteRows = False
        Me.DataGridViewHotel.AllowUserToOrderColumns = True
        Me.DataGridViewHotel.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewHotel.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewHotel.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewHotel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewHotel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hname, Me.Hcode, Me.Hprice, Me.CRSCode})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewHotel.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewHotel.Location = New System.Drawing.Point(13, 100)
        Me.DataGridViewHotel.Name = "DataGridViewHotel"
        Me.DataGridViewHotel.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewHotel.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewHotel.Size = New System.Drawing.Size(741, 394)
        Me.DataGridViewHotel.TabIndex = 98
        '
        'Hname
        '
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hname.DefaultCellStyle = DataGridViewCellStyle25
        Me.Hname.HeaderText = "Name"
        Me.Hname.Name = "Hname"
        Me.Hname.ReadOnly = True
        Me.Hname.Width = 400
        '
        'Hcode
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Hcode.DefaultCellStyle = DataGridViewCellStyle26
        Me.Hcode.HeaderText = "Code"
        Me.Hcode.Name = "Hcode"
        Me.Hcode.ReadOnly = True
        '
        'Hprice
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hprice.DefaultCellStyle = DataGridViewCellStyle27
        Me.Hprice.HeaderText = "Price"
        Me.Hprice.Name = "Hprice"
        Me.Hprice.ReadOnly = True
        Me.Hprice.Width = 150
        '
        'CRSCode
        '
        Me.CRSCode.HeaderText = ""
        Me.CRSCode.Image = CType(resources.GetObject("CRSCode.Image"), System.Drawing.Image)
        Me.CRSCode.Name = "CRSCode"
        Me.CRSCode.ReadOnly = True
        Me.CRSCode.Width = 25
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox8.Location = New System.Drawing.Point(664, 15)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(2, 70)
        Me.PictureBox8.TabIndex = 90
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox9.Location = New System.Drawing.Point(568, 15)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(2, 70)
        Me.PictureBox9.TabIndex = 88
        Me.PictureBox9.TabStop = False
        '
        'Button15
        '
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.Location = New System.Drawing.Point(180, 61)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(21, 20)
        Me.Button15.TabIndex = 73
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button16.Location = New System.Drawing.Point(180, 37)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(21, 20)
        Me.Button16.TabIndex = 72
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"), System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button19.Location = New System.Drawing.Point(180, 14)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(21, 20)
        Me.Button19.TabIndex = 69
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.PictureBox2)
        Me.TabPage7.Controls.Add(Me.PictureBoxCC)
        Me.TabPage7.Controls.Add(Me.LabelCCres)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.Label15)
        Me.TabPage7.Controls.Add(Me.TextBox4Card)
        Me.TabPage7.Controls.Add(Me.Label12)
        Me.TabPage7.Controls.Add(Me.Button24)
        Me.TabPage7.Controls.Add(Me.PictureBox6)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(769, 513)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "E-Payment"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox2.Location = New System.Drawing.Point(20, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(728, 2)
        Me.PictureBox2.TabIndex = 96
        Me.PictureBox2.TabStop = False
        '
        'PictureBoxCC
        '
        Me.PictureBoxCC.Location = New System.Drawing.Point(649, 19)
        Me.PictureBoxCC.Name = "PictureBoxCC"
        Me.PictureBoxCC.Size = New System.Drawing.Size(100, 50)
        Me.PictureBoxCC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxCC.TabIndex = 65
        Me.PictureBoxCC.TabStop = False
        '
        'LabelCCres
        '
        Me.LabelCCres.AutoSize = True
        Me.LabelCCres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCCres.ForeColor = System.Drawing.Color.Red
        Me.LabelCCres.Location = New System.Drawing.Point(302, 32)
        Me.LabelCCres.Name = "LabelCCres"
        Me.LabelCCres.Size = New System.Drawing.Size(0, 13)
        Me.LabelCCres.TabIndex = 64
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(17, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 13)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "Credit Card:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(137, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "-XXXX-XXXX-XXXX"
        '
        'TextBox4Card
        '
        Me.TextBox4Card.Location = New System.Drawing.Point(90, 29)
        Me.TextBox4Card.MaxLength = 4
        Me.TextBox4Card.Name = "TextBox4Card"
        Me.TextBox4Card.Size = New System.Drawing.Size(41, 20)
        Me.TextBox4Card.TabIndex = 60
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(278, 347)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(192, 13)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "E-Payment is under development"
        '
        'Button24
        '
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.Location = New System.Drawing.Point(258, 24)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(25, 25)
        Me.Button24.TabIndex = 63
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(316, 196)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(124, 137)
        Me.PictureBox6.TabIndex = 59
        Me.PictureBox6.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.TextBoxSegments)
        Me.TabPage2.Controls.Add(Me.CheckBoxGetFromIssueOffice)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.ComboBoxTQTNo)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.TextBoxVC)
        Me.TabPage2.Controls.Add(Me.CheckBoxSaveTQT)
        Me.TabPage2.Controls.Add(Me.CheckBoxLowestPrice)
        Me.TabPage2.Controls.Add(Me.CheckBoxEticket)
        Me.TabPage2.Controls.Add(Me.ComboBoxSelectTQT)
        Me.TabPage2.Controls.Add(Me.ButtonIssue)
        Me.TabPage2.Controls.Add(Me.TextBoxTktTotal)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.DataGridViewTicket)
        Me.TabPage2.Controls.Add(Me.TextBoxPNRTKT)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.PictureBox12)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(769, 513)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Tickets"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(87, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 13)
        Me.Label47.TabIndex = 75
        Me.Label47.Text = "Segments::"
        '
        'TextBoxSegments
        '
        Me.TextBoxSegments.Location = New System.Drawing.Point(153, 74)
        Me.TextBoxSegments.MaxLength = 30
        Me.TextBoxSegments.Name = "TextBoxSegments"
        Me.TextBoxSegments.Size = New System.Drawing.Size(246, 20)
        Me.TextBoxSegments.TabIndex = 74
        '
        'CheckBoxGetFromIssueOffice
        '
        Me.CheckBoxGetFromIssueOffice.AutoSize = True
        Me.CheckBoxGetFromIssueOffice.Enabled = False
        Me.CheckBoxGetFromIssueOffice.Location = New System.Drawing.Point(515, 72)
        Me.CheckBoxGetFromIssueOffice.Name = "CheckBoxGetFromIssueOffice"
        Me.CheckBoxGetFromIssueOffice.Size = New System.Drawing.Size(102, 17)
        Me.CheckBoxGetFromIssueOffice.TabIndex = 73
        Me.CheckBoxGetFromIssueOffice.Text = "Price from Dane"
        Me.CheckBoxGetFromIssueOffice.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(87, 47)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(32, 13)
        Me.Label46.TabIndex = 72
        Me.Label46.Text = "TQT:"
        '
        'ComboBoxTQTNo
        '
        Me.ComboBoxTQTNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBoxTQTNo.Enabled = False
        Me.ComboBoxTQTNo.FormattingEnabled = True
        Me.ComboBoxTQTNo.Location = New System.Drawing.Point(153, 47)
        Me.ComboBoxTQTNo.Name = "ComboBoxTQTNo"
        Me.ComboBoxTQTNo.Size = New System.Drawing.Size(113, 21)
        Me.ComboBoxTQTNo.TabIndex = 71
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(271, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 13)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Validating Carrier:"
        '
        'TextBoxVC
        '
        Me.TextBoxVC.Enabled = False
        Me.TextBoxVC.Location = New System.Drawing.Point(367, 46)
        Me.TextBoxVC.MaxLength = 2
        Me.TextBoxVC.Name = "TextBoxVC"
        Me.TextBoxVC.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxVC.TabIndex = 69
        '
        'CheckBoxSaveTQT
        '
        Me.CheckBoxSaveTQT.AutoSize = True
        Me.CheckBoxSaveTQT.Enabled = False
        Me.CheckBoxSaveTQT.Location = New System.Drawing.Point(639, 72)
        Me.CheckBoxSaveTQT.Name = "CheckBoxSaveTQT"
        Me.CheckBoxSaveTQT.Size = New System.Drawing.Size(108, 17)
        Me.CheckBoxSaveTQT.TabIndex = 68
        Me.CheckBoxSaveTQT.Text = "Store and rebook"
        Me.CheckBoxSaveTQT.UseVisualStyleBackColor = True
        '
        'CheckBoxLowestPrice
        '
        Me.CheckBoxLowestPrice.AutoSize = True
        Me.CheckBoxLowestPrice.Enabled = False
        Me.CheckBoxLowestPrice.Location = New System.Drawing.Point(639, 49)
        Me.CheckBoxLowestPrice.Name = "CheckBoxLowestPrice"
        Me.CheckBoxLowestPrice.Size = New System.Drawing.Size(111, 17)
        Me.CheckBoxLowestPrice.TabIndex = 67
        Me.CheckBoxLowestPrice.Text = "Get cheapest fare"
        Me.CheckBoxLowestPrice.UseVisualStyleBackColor = True
        '
        'CheckBoxEticket
        '
        Me.CheckBoxEticket.AutoSize = True
        Me.CheckBoxEticket.Location = New System.Drawing.Point(395, 480)
        Me.CheckBoxEticket.Name = "CheckBoxEticket"
        Me.CheckBoxEticket.Size = New System.Drawing.Size(120, 17)
        Me.CheckBoxEticket.TabIndex = 65
        Me.CheckBoxEticket.Text = "Issue only if E-ticket"
        Me.CheckBoxEticket.UseVisualStyleBackColor = True
        '
        'ComboBoxSelectTQT
        '
        Me.ComboBoxSelectTQT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBoxSelectTQT.FormattingEnabled = True
        Me.ComboBoxSelectTQT.Location = New System.Drawing.Point(19, 476)
        Me.ComboBoxSelectTQT.Name = "ComboBoxSelectTQT"
        Me.ComboBoxSelectTQT.Size = New System.Drawing.Size(170, 21)
        Me.ComboBoxSelectTQT.TabIndex = 64
        '
        'ButtonIssue
        '
        Me.ButtonIssue.Enabled = False
        Me.ButtonIssue.Location = New System.Drawing.Point(206, 476)
        Me.ButtonIssue.Name = "ButtonIssue"
        Me.ButtonIssue.Size = New System.Drawing.Size(154, 20)
        Me.ButtonIssue.TabIndex = 63
        Me.ButtonIssue.Text = "Issue marked ticket!"
        Me.ButtonIssue.UseVisualStyleBackColor = True
        '
        'TextBoxTktTotal
        '
        Me.TextBoxTktTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTktTotal.Location = New System.Drawing.Point(614, 477)
        Me.TextBoxTktTotal.MaxLength = 6
        Me.TextBoxTktTotal.Name = "TextBoxTktTotal"
        Me.TextBoxTktTotal.Size = New System.Drawing.Size(119, 20)
        Me.TextBoxTktTotal.TabIndex = 62
        Me.TextBoxTktTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(563, 484)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "Total:"
        '
        'DataGridViewTicket
        '
        Me.DataGridViewTicket.AllowUserToAddRows = False
        Me.DataGridViewTicket.AllowUserToDeleteRows = False
        Me.DataGridViewTicket.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTicket.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTicket.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTicket.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TQTNo, Me.PaxNo, Me.PaxName, Me.CUR, Me.Fare, Me.Extra, Me.Total, Me.IssueThisTqT, Me.VC})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTicket.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTicket.Location = New System.Drawing.Point(19, 105)
        Me.DataGridViewTicket.Name = "DataGridViewTicket"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTicket.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTicket.Size = New System.Drawing.Size(728, 366)
        Me.DataGridViewTicket.TabIndex = 60
        '
        'TQTNo
        '
        Me.TQTNo.HeaderText = "T:"
        Me.TQTNo.Name = "TQTNo"
        Me.TQTNo.Width = 20
        '
        'PaxNo
        '
        Me.PaxNo.HeaderText = "P:"
        Me.PaxNo.Name = "PaxNo"
        Me.PaxNo.Width = 20
        '
        'PaxName
        '
        Me.PaxName.HeaderText = "Pax name:"
        Me.PaxName.Name = "PaxName"
        Me.PaxName.Width = 240
        '
        'CUR
        '
        Me.CUR.HeaderText = "CUR"
        Me.CUR.Name = "CUR"
        Me.CUR.Width = 35
        '
        'Fare
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Fare.DefaultCellStyle = DataGridViewCellStyle3
        Me.Fare.HeaderText = "Fare:"
        Me.Fare.Name = "Fare"
        Me.Fare.Width = 70
        '
        'Extra
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Extra.DefaultCellStyle = DataGridViewCellStyle5
        Me.Extra.HeaderText = "Extra:"
        Me.Extra.Name = "Extra"
        Me.Extra.Width = 40
        '
        'Total
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.DefaultCellStyle = DataGridViewCellStyle6
        Me.Total.HeaderText = "Total:"
        Me.Total.Name = "Total"
        Me.Total.Width = 70
        '
        'IssueThisTqT
        '
        Me.IssueThisTqT.HeaderText = "Segments:"
        Me.IssueThisTqT.Name = "IssueThisTqT"
        Me.IssueThisTqT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IssueThisTqT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IssueThisTqT.Width = 70
        '
        'VC
        '
        Me.VC.HeaderText = "VC:"
        Me.VC.Name = "VC"
        Me.VC.Width = 35
        '
        'TextBoxPNRTKT
        '
        Me.TextBoxPNRTKT.Location = New System.Drawing.Point(635, 15)
        Me.TextBoxPNRTKT.MaxLength = 6
        Me.TextBoxPNRTKT.Name = "TextBoxPNRTKT"
        Me.TextBoxPNRTKT.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxPNRTKT.TabIndex = 57
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(512, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(95, 13)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Amadeus PNR no:"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(19, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(62, 99)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 66
        Me.PictureBox12.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox7.Location = New System.Drawing.Point(89, 41)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(658, 2)
        Me.PictureBox7.TabIndex = 59
        Me.PictureBox7.TabStop = False
        '
        'Button11
        '
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(722, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 25)
        Me.Button11.TabIndex = 58
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.PictureBox11)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.TextBoxInfo)
        Me.TabPage3.Controls.Add(Me.Natio)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Transi)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Resi)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Desti)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.ButtonSave)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(769, 513)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Visa"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(462, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(28, 45)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 57
        Me.PictureBox11.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(318, 33)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(138, 13)
        Me.Label57.TabIndex = 41
        Me.Label57.Text = "(City code or Country code!)"
        '
        'TextBoxInfo
        '
        Me.TextBoxInfo.Location = New System.Drawing.Point(15, 52)
        Me.TextBoxInfo.Multiline = True
        Me.TextBoxInfo.Name = "TextBoxInfo"
        Me.TextBoxInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxInfo.Size = New System.Drawing.Size(737, 442)
        Me.TextBoxInfo.TabIndex = 39
        '
        'Natio
        '
        Me.Natio.BackColor = System.Drawing.Color.White
        Me.Natio.Location = New System.Drawing.Point(15, 26)
        Me.Natio.MaxLength = 5
        Me.Natio.Name = "Natio"
        Me.Natio.Size = New System.Drawing.Size(72, 20)
        Me.Natio.TabIndex = 37
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(12, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Nationality:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Transi
        '
        Me.Transi.BackColor = System.Drawing.Color.White
        Me.Transi.Location = New System.Drawing.Point(166, 26)
        Me.Transi.MaxLength = 5
        Me.Transi.Name = "Transi"
        Me.Transi.Size = New System.Drawing.Size(72, 20)
        Me.Transi.TabIndex = 35
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(163, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 13)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = "Transit:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Resi
        '
        Me.Resi.BackColor = System.Drawing.Color.White
        Me.Resi.Location = New System.Drawing.Point(89, 26)
        Me.Resi.MaxLength = 5
        Me.Resi.Name = "Resi"
        Me.Resi.Size = New System.Drawing.Size(75, 20)
        Me.Resi.TabIndex = 33
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(89, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 13)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "Residence:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Desti
        '
        Me.Desti.BackColor = System.Drawing.Color.White
        Me.Desti.Location = New System.Drawing.Point(240, 26)
        Me.Desti.MaxLength = 5
        Me.Desti.Name = "Desti"
        Me.Desti.Size = New System.Drawing.Size(72, 20)
        Me.Desti.TabIndex = 31
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(237, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 13)
        Me.Label31.TabIndex = 32
        Me.Label31.Text = "Destination:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSave.ForeColor = System.Drawing.Color.White
        Me.ButtonSave.Image = CType(resources.GetObject("ButtonSave.Image"), System.Drawing.Image)
        Me.ButtonSave.Location = New System.Drawing.Point(727, 21)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(25, 25)
        Me.ButtonSave.TabIndex = 40
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.TextBoxPeriod)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.ComboBoxInvType)
        Me.TabPage4.Controls.Add(Me.ButtonTransfer)
        Me.TabPage4.Controls.Add(Me.ComboBoxBackOffice)
        Me.TabPage4.Controls.Add(Me.ButtonGenPayment)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.ButtonUpd)
        Me.TabPage4.Controls.Add(Me.TextBoxRemCredit)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.TextBoxTotBal)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.AccCust)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.CreditMaxT)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.DataGridBalance)
        Me.TabPage4.Controls.Add(Me.PictureBox13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(769, 513)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Account"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(593, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 13)
        Me.Label25.TabIndex = 68
        Me.Label25.Text = "Period:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxPeriod
        '
        Me.TextBoxPeriod.BackColor = System.Drawing.Color.White
        Me.TextBoxPeriod.Enabled = False
        Me.TextBoxPeriod.Location = New System.Drawing.Point(596, 23)
        Me.TextBoxPeriod.MaxLength = 5
        Me.TextBoxPeriod.Name = "TextBoxPeriod"
        Me.TextBoxPeriod.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxPeriod.TabIndex = 67
        Me.TextBoxPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.PrintHS
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.Location = New System.Drawing.Point(706, 22)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(22, 22)
        Me.Button9.TabIndex = 66
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(18, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "View:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxInvType
        '
        Me.ComboBoxInvType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBoxInvType.FormattingEnabled = True
        Me.ComboBoxInvType.Items.AddRange(New Object() {"All open invoices", "This month", "Last month", "Last 3 months", "Last 6 months", "This year", "Last year", "All"})
        Me.ComboBoxInvType.Location = New System.Drawing.Point(21, 23)
        Me.ComboBoxInvType.Name = "ComboBoxInvType"
        Me.ComboBoxInvType.Size = New System.Drawing.Size(132, 21)
        Me.ComboBoxInvType.TabIndex = 64
        Me.ComboBoxInvType.Text = "All open invoices"
        '
        'ButtonTransfer
        '
        Me.ButtonTransfer.Location = New System.Drawing.Point(457, 482)
        Me.ButtonTransfer.Name = "ButtonTransfer"
        Me.ButtonTransfer.Size = New System.Drawing.Size(154, 25)
        Me.ButtonTransfer.TabIndex = 59
        Me.ButtonTransfer.Text = "Sendt to "
        Me.ButtonTransfer.UseVisualStyleBackColor = True
        Me.ButtonTransfer.Visible = False
        '
        'ComboBoxBackOffice
        '
        Me.ComboBoxBackOffice.FormattingEnabled = True
        Me.ComboBoxBackOffice.Items.AddRange(New Object() {"SoftSuitCase", "Transfer"})
        Me.ComboBoxBackOffice.Location = New System.Drawing.Point(298, 482)
        Me.ComboBoxBackOffice.Name = "ComboBoxBackOffice"
        Me.ComboBoxBackOffice.Size = New System.Drawing.Size(153, 21)
        Me.ComboBoxBackOffice.TabIndex = 58
        Me.ComboBoxBackOffice.Text = "Select backoffice"
        '
        'ButtonGenPayment
        '
        Me.ButtonGenPayment.Location = New System.Drawing.Point(173, 481)
        Me.ButtonGenPayment.Name = "ButtonGenPayment"
        Me.ButtonGenPayment.Size = New System.Drawing.Size(116, 25)
        Me.ButtonGenPayment.TabIndex = 57
        Me.ButtonGenPayment.Text = "Generate Payment"
        Me.ButtonGenPayment.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(78, 481)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(89, 25)
        Me.Button21.TabIndex = 56
        Me.Button21.Text = "Select all"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(19, 478)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(75, 13)
        Me.Label56.TabIndex = 55
        Me.Label56.Text = "Payment:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonUpd
        '
        Me.ButtonUpd.BackgroundImage = My.Resources.Resources.RefreshDocViewHS
        Me.ButtonUpd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonUpd.Location = New System.Drawing.Point(726, 22)
        Me.ButtonUpd.Name = "ButtonUpd"
        Me.ButtonUpd.Size = New System.Drawing.Size(22, 22)
        Me.ButtonUpd.TabIndex = 47
        Me.ButtonUpd.UseVisualStyleBackColor = True
        '
        'TextBoxRemCredit
        '
        Me.TextBoxRemCredit.BackColor = System.Drawing.Color.White
        Me.TextBoxRemCredit.Enabled = False
        Me.TextBoxRemCredit.Location = New System.Drawing.Point(488, 24)
        Me.TextBoxRemCredit.MaxLength = 5
        Me.TextBoxRemCredit.Name = "TextBoxRemCredit"
        Me.TextBoxRemCredit.Size = New System.Drawing.Size(106, 20)
        Me.TextBoxRemCredit.TabIndex = 45
        Me.TextBoxRemCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(485, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(101, 13)
        Me.Label44.TabIndex = 46
        Me.Label44.Text = "Remaining credit:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxTotBal
        '
        Me.TextBoxTotBal.BackColor = System.Drawing.Color.White
        Me.TextBoxTotBal.Enabled = False
        Me.TextBoxTotBal.Location = New System.Drawing.Point(389, 24)
        Me.TextBoxTotBal.MaxLength = 5
        Me.TextBoxTotBal.Name = "TextBoxTotBal"
        Me.TextBoxTotBal.Size = New System.Drawing.Size(98, 20)
        Me.TextBoxTotBal.TabIndex = 43
        Me.TextBoxTotBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(386, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "Total Balance:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccCust
        '
        Me.AccCust.BackColor = System.Drawing.Color.White
        Me.AccCust.Enabled = False
        Me.AccCust.Location = New System.Drawing.Point(155, 24)
        Me.AccCust.MaxLength = 5
        Me.AccCust.Name = "AccCust"
        Me.AccCust.Size = New System.Drawing.Size(88, 20)
        Me.AccCust.TabIndex = 41
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(152, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Customer ID:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CreditMaxT
        '
        Me.CreditMaxT.BackColor = System.Drawing.Color.White
        Me.CreditMaxT.Enabled = False
        Me.CreditMaxT.Location = New System.Drawing.Point(245, 24)
        Me.CreditMaxT.MaxLength = 5
        Me.CreditMaxT.Name = "CreditMaxT"
        Me.CreditMaxT.Size = New System.Drawing.Size(104, 20)
        Me.CreditMaxT.TabIndex = 39
        Me.CreditMaxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(242, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 13)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "CreditMax:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridBalance
        '
        Me.DataGridBalance.AllowUserToAddRows = False
        Me.DataGridBalance.AllowUserToDeleteRows = False
        Me.DataGridBalance.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridBalance.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridBalance.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridBalance.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateC, Me.InvoiceNo, Me.PNRNo, Me.OrderNo, Me.TypeC, Me.PayDay, Me.AmountC, Me.TotalC, Me.PrintInv, Me.Eticket, Me.ParM})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridBalance.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridBalance.Location = New System.Drawing.Point(21, 50)
        Me.DataGridBalance.Name = "DataGridBalance"
        Me.DataGridBalance.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridBalance.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridBalance.Size = New System.Drawing.Size(727, 425)
        Me.DataGridBalance.TabIndex = 0
        '
        'DateC
        '
        DataGridViewCellStyle15.Format = "d"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DateC.DefaultCellStyle = DataGridViewCellStyle15
        Me.DateC.Frozen = True
        Me.DateC.HeaderText = "Date"
        Me.DateC.Name = "DateC"
        Me.DateC.ReadOnly = True
        Me.DateC.Width = 70
        '
        'InvoiceNo
        '
        DataGridViewCellStyle16.NullValue = Nothing
        Me.InvoiceNo.DefaultCellStyle = DataGridViewCellStyle16
        Me.InvoiceNo.Frozen = True
        Me.InvoiceNo.HeaderText = "Invoice No."
        Me.InvoiceNo.Name = "InvoiceNo"
        Me.InvoiceNo.ReadOnly = True
        Me.InvoiceNo.Width = 55
        '
        'PNRNo
        '
        Me.PNRNo.HeaderText = "PNR"
        Me.PNRNo.Name = "PNRNo"
        Me.PNRNo.ReadOnly = True
        Me.PNRNo.Width = 55
        '
        'OrderNo
        '
        Me.OrderNo.HeaderText = "Order"
        Me.OrderNo.Name = "OrderNo"
        Me.OrderNo.ReadOnly = True
        Me.OrderNo.Width = 55
        '
        'TypeC
        '
        Me.TypeC.HeaderText = "Type:"
        Me.TypeC.Name = "TypeC"
        Me.TypeC.ReadOnly = True
        Me.TypeC.Width = 90
        '
        'PayDay
        '
        DataGridViewCellStyle17.Format = "d"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.PayDay.DefaultCellStyle = DataGridViewCellStyle17
        Me.PayDay.HeaderText = "Due Date:"
        Me.PayDay.Name = "PayDay"
        Me.PayDay.ReadOnly = True
        Me.PayDay.Width = 80
        '
        'AmountC
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N2"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.AmountC.DefaultCellStyle = DataGridViewCellStyle33
        Me.AmountC.HeaderText = "Amount:"
        Me.AmountC.Name = "AmountC"
        Me.AmountC.ReadOnly = True
        Me.AmountC.Width = 70
        '
        'TotalC
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.Format = "N2"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.TotalC.DefaultCellStyle = DataGridViewCellStyle34
        Me.TotalC.HeaderText = "Total:"
        Me.TotalC.Name = "TotalC"
        Me.TotalC.ReadOnly = True
        Me.TotalC.Width = 85
        '
        'PrintInv
        '
        Me.PrintInv.HeaderText = "Print"
        Me.PrintInv.Image = CType(resources.GetObject("PrintInv.Image"), System.Drawing.Image)
        Me.PrintInv.Name = "PrintInv"
        Me.PrintInv.ReadOnly = True
        Me.PrintInv.Width = 35
        '
        'Eticket
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eticket.DefaultCellStyle = DataGridViewCellStyle35
        Me.Eticket.HeaderText = "T"
        Me.Eticket.Name = "Eticket"
        Me.Eticket.ReadOnly = True
        Me.Eticket.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Eticket.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Eticket.Width = 25
        '
        'ParM
        '
        Me.ParM.HeaderText = "P"
        Me.ParM.Name = "ParM"
        Me.ParM.ReadOnly = True
        Me.ParM.Width = 25
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(350, -6)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(38, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 54
        Me.PictureBox13.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.PictureBox14)
        Me.TabPage6.Controls.Add(Me.Label45)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(769, 513)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Tour Programs"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(336, 174)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(76, 123)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 56
        Me.PictureBox14.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(281, 309)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(188, 13)
        Me.Label45.TabIndex = 55
        Me.Label45.Text = "Tour Programs are under development"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TextBoxCityMap)
        Me.TabPage8.Controls.Add(Me.Button17)
        Me.TabPage8.Controls.Add(Me.Button13)
        Me.TabPage8.Controls.Add(Me.WebB)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(769, 513)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Map"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TextBoxCityMap
        '
        Me.TextBoxCityMap.Location = New System.Drawing.Point(342, 473)
        Me.TextBoxCityMap.Name = "TextBoxCityMap"
        Me.TextBoxCityMap.Size = New System.Drawing.Size(310, 20)
        Me.TextBoxCityMap.TabIndex = 3
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.SlateGray
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(658, 473)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 19)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "Show"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.SlateGray
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(17, 457)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 35)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "Default"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'WebB
        '
        Me.WebB.Location = New System.Drawing.Point(7, 6)
        Me.WebB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebB.Name = "WebB"
        Me.WebB.ScrollBarsEnabled = False
        Me.WebB.Size = New System.Drawing.Size(754, 499)
        Me.WebB.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.Button18)
        Me.TabPage9.Controls.Add(Me.Calen)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(769, 513)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Calendar"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.SlateGray
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(729, 464)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 40)
        Me.Button18.TabIndex = 48
        Me.Button18.Text = "Set date"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Calen
        '
        Me.Calen.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Calen.CalendarDimensions = New System.Drawing.Size(4, 3)
        Me.Calen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calen.Location = New System.Drawing.Point(0, 9)
        Me.Calen.MaxSelectionCount = 365
        Me.Calen.Name = "Calen"
        Me.Calen.ShowWeekNumbers = True
        Me.Calen.TabIndex = 47
        Me.Calen.TitleBackColor = System.Drawing.SystemColors.ControlDarkDark
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.Button8)
        Me.TabPage10.Controls.Add(Me.ComboBoxType)
        Me.TabPage10.Controls.Add(Me.TextBoxZIP)
        Me.TabPage10.Controls.Add(Me.Label24)
        Me.TabPage10.Controls.Add(Me.TextBoxSellName)
        Me.TabPage10.Controls.Add(Me.LabelPW)
        Me.TabPage10.Controls.Add(Me.Label14)
        Me.TabPage10.Controls.Add(Me.Label22)
        Me.TabPage10.Controls.Add(Me.TERSP)
        Me.TabPage10.Controls.Add(Me.Label21)
        Me.TabPage10.Controls.Add(Me.TIATA)
        Me.TabPage10.Controls.Add(Me.Label20)
        Me.TabPage10.Controls.Add(Me.TEmail)
        Me.TabPage10.Controls.Add(Me.Label19)
        Me.TabPage10.Controls.Add(Me.Tfax)
        Me.TabPage10.Controls.Add(Me.Label18)
        Me.TabPage10.Controls.Add(Me.Tphone)
        Me.TabPage10.Controls.Add(Me.Label17)
        Me.TabPage10.Controls.Add(Me.Tcountry)
        Me.TabPage10.Controls.Add(Me.TBCity)
        Me.TabPage10.Controls.Add(Me.Tcity)
        Me.TabPage10.Controls.Add(Me.TBAdress2)
        Me.TabPage10.Controls.Add(Me.Tadress2)
        Me.TabPage10.Controls.Add(Me.TBAddress1)
        Me.TabPage10.Controls.Add(Me.TAddress1)
        Me.TabPage10.Controls.Add(Me.Label11)
        Me.TabPage10.Controls.Add(Me.TTravelAgency)
        Me.TabPage10.Controls.Add(Me.TOfficeInput)
        Me.TabPage10.Controls.Add(Me.LabelMacAddress)
        Me.TabPage10.Controls.Add(Me.PictureBox15)
        Me.TabPage10.Controls.Add(Me.Button10)
        Me.TabPage10.Controls.Add(Me.PictureBox3)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(769, 513)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Register!"
        '
        'Button8
        '
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(724, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(25, 25)
        Me.Button8.TabIndex = 124
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ComboBoxType
        '
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Items.AddRange(New Object() {"Amadeus OfficeID:", "Worldspan OfficeID:", "Other (Your phone no.):"})
        Me.ComboBoxType.Location = New System.Drawing.Point(435, 23)
        Me.ComboBoxType.Name = "ComboBoxType"
        Me.ComboBoxType.Size = New System.Drawing.Size(144, 21)
        Me.ComboBoxType.TabIndex = 123
        Me.ComboBoxType.Text = "Amadeus OfficeID:"
        '
        'TextBoxZIP
        '
        Me.TextBoxZIP.Location = New System.Drawing.Point(271, 146)
        Me.TextBoxZIP.MaxLength = 50
        Me.TextBoxZIP.Name = "TextBoxZIP"
        Me.TextBoxZIP.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxZIP.TabIndex = 121
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(18, 331)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 13)
        Me.Label24.TabIndex = 119
        Me.Label24.Text = "Your name:"
        '
        'TextBoxSellName
        '
        Me.TextBoxSellName.Location = New System.Drawing.Point(271, 328)
        Me.TextBoxSellName.MaxLength = 50
        Me.TextBoxSellName.Name = "TextBoxSellName"
        Me.TextBoxSellName.Size = New System.Drawing.Size(477, 20)
        Me.TextBoxSellName.TabIndex = 118
        '
        'LabelPW
        '
        Me.LabelPW.AutoSize = True
        Me.LabelPW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPW.ForeColor = System.Drawing.Color.Red
        Me.LabelPW.Location = New System.Drawing.Point(269, 358)
        Me.LabelPW.Name = "LabelPW"
        Me.LabelPW.Size = New System.Drawing.Size(117, 13)
        Me.LabelPW.TabIndex = 117
        Me.LabelPW.Text = "NOT REGISTERED"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 358)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 13)
        Me.Label14.TabIndex = 116
        Me.Label14.Text = "Your MAC address is:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 309)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 13)
        Me.Label22.TabIndex = 115
        Me.Label22.Text = "ERSP No:"
        '
        'TERSP
        '
        Me.TERSP.Enabled = False
        Me.TERSP.Location = New System.Drawing.Point(271, 302)
        Me.TERSP.MaxLength = 50
        Me.TERSP.Name = "TERSP"
        Me.TERSP.Size = New System.Drawing.Size(477, 20)
        Me.TERSP.TabIndex = 114
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(17, 283)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 113
        Me.Label21.Text = "IATA No:"
        '
        'TIATA
        '
        Me.TIATA.Enabled = False
        Me.TIATA.Location = New System.Drawing.Point(271, 276)
        Me.TIATA.MaxLength = 50
        Me.TIATA.Name = "TIATA"
        Me.TIATA.Size = New System.Drawing.Size(477, 20)
        Me.TIATA.TabIndex = 112
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(18, 257)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 13)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "Email:"
        '
        'TEmail
        '
        Me.TEmail.Location = New System.Drawing.Point(271, 250)
        Me.TEmail.MaxLength = 50
        Me.TEmail.Name = "TEmail"
        Me.TEmail.Size = New System.Drawing.Size(477, 20)
        Me.TEmail.TabIndex = 110
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 231)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 13)
        Me.Label19.TabIndex = 109
        Me.Label19.Text = "Fax:"
        '
        'Tfax
        '
        Me.Tfax.Location = New System.Drawing.Point(271, 224)
        Me.Tfax.MaxLength = 50
        Me.Tfax.Name = "Tfax"
        Me.Tfax.Size = New System.Drawing.Size(477, 20)
        Me.Tfax.TabIndex = 108
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 205)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 107
        Me.Label18.Text = "Phone:"
        '
        'Tphone
        '
        Me.Tphone.Location = New System.Drawing.Point(271, 198)
        Me.Tphone.MaxLength = 50
        Me.Tphone.Name = "Tphone"
        Me.Tphone.Size = New System.Drawing.Size(477, 20)
        Me.Tphone.TabIndex = 106
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(18, 179)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 105
        Me.Label17.Text = "Country:"
        '
        'Tcountry
        '
        Me.Tcountry.Enabled = False
        Me.Tcountry.Location = New System.Drawing.Point(271, 172)
        Me.Tcountry.MaxLength = 50
        Me.Tcountry.Name = "Tcountry"
        Me.Tcountry.Size = New System.Drawing.Size(477, 20)
        Me.Tcountry.TabIndex = 104
        '
        'TBCity
        '
        Me.TBCity.AutoSize = True
        Me.TBCity.Location = New System.Drawing.Point(17, 153)
        Me.TBCity.Name = "TBCity"
        Me.TBCity.Size = New System.Drawing.Size(47, 13)
        Me.TBCity.TabIndex = 103
        Me.TBCity.Text = "Zip/City:"
        '
        'Tcity
        '
        Me.Tcity.Location = New System.Drawing.Point(357, 146)
        Me.Tcity.MaxLength = 50
        Me.Tcity.Name = "Tcity"
        Me.Tcity.Size = New System.Drawing.Size(391, 20)
        Me.Tcity.TabIndex = 102
        '
        'TBAdress2
        '
        Me.TBAdress2.AutoSize = True
        Me.TBAdress2.Location = New System.Drawing.Point(17, 127)
        Me.TBAdress2.Name = "TBAdress2"
        Me.TBAdress2.Size = New System.Drawing.Size(51, 13)
        Me.TBAdress2.TabIndex = 101
        Me.TBAdress2.Text = "Address2"
        '
        'Tadress2
        '
        Me.Tadress2.Enabled = False
        Me.Tadress2.Location = New System.Drawing.Point(271, 120)
        Me.Tadress2.MaxLength = 50
        Me.Tadress2.Name = "Tadress2"
        Me.Tadress2.Size = New System.Drawing.Size(477, 20)
        Me.Tadress2.TabIndex = 100
        '
        'TBAddress1
        '
        Me.TBAddress1.AutoSize = True
        Me.TBAddress1.Location = New System.Drawing.Point(17, 101)
        Me.TBAddress1.Name = "TBAddress1"
        Me.TBAddress1.Size = New System.Drawing.Size(54, 13)
        Me.TBAddress1.TabIndex = 99
        Me.TBAddress1.Text = "Address1:"
        '
        'TAddress1
        '
        Me.TAddress1.Enabled = False
        Me.TAddress1.Location = New System.Drawing.Point(271, 94)
        Me.TAddress1.MaxLength = 50
        Me.TAddress1.Name = "TAddress1"
        Me.TAddress1.Size = New System.Drawing.Size(477, 20)
        Me.TAddress1.TabIndex = 98
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(17, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 97
        Me.Label11.Text = "Travel Agency:"
        '
        'TTravelAgency
        '
        Me.TTravelAgency.Enabled = False
        Me.TTravelAgency.Location = New System.Drawing.Point(271, 68)
        Me.TTravelAgency.MaxLength = 50
        Me.TTravelAgency.Name = "TTravelAgency"
        Me.TTravelAgency.Size = New System.Drawing.Size(477, 20)
        Me.TTravelAgency.TabIndex = 96
        '
        'TOfficeInput
        '
        Me.TOfficeInput.Location = New System.Drawing.Point(595, 25)
        Me.TOfficeInput.MaxLength = 10
        Me.TOfficeInput.Name = "TOfficeInput"
        Me.TOfficeInput.Size = New System.Drawing.Size(118, 20)
        Me.TOfficeInput.TabIndex = 94
        '
        'LabelMacAddress
        '
        Me.LabelMacAddress.AutoSize = True
        Me.LabelMacAddress.Location = New System.Drawing.Point(17, 10)
        Me.LabelMacAddress.Name = "LabelMacAddress"
        Me.LabelMacAddress.Size = New System.Drawing.Size(0, 13)
        Me.LabelMacAddress.TabIndex = 92
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(17, 383)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(76, 123)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 122
        Me.PictureBox15.TabStop = False
        '
        'Button10
        '
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button10.Location = New System.Drawing.Point(723, 354)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(25, 25)
        Me.Button10.TabIndex = 120
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox3.Location = New System.Drawing.Point(20, 51)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(728, 2)
        Me.PictureBox3.TabIndex = 95
        Me.PictureBox3.TabStop = False
        '
        'IL1
        '
        Me.IL1.ImageStream = CType(resources.GetObject("IL1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IL1.TransparentColor = System.Drawing.Color.Transparent
        Me.IL1.Images.SetKeyName(0, "visa-s.gif")
        Me.IL1.Images.SetKeyName(1, "AmExpress-s.gif")
        Me.IL1.Images.SetKeyName(2, "dan-s.gif")
        Me.IL1.Images.SetKeyName(3, "elec-s.gif")
        Me.IL1.Images.SetKeyName(4, "internet-m.gif")
        Me.IL1.Images.SetKeyName(5, "jcb-s.gif")
        Me.IL1.Images.SetKeyName(6, "jsecure_s.gif")
        Me.IL1.Images.SetKeyName(7, "maestro-s.gif")
        Me.IL1.Images.SetKeyName(8, "mc_sc_s.gif")
        Me.IL1.Images.SetKeyName(9, "mc-s.gif")
        Me.IL1.Images.SetKeyName(10, "ver_visa_s.gif")
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(693, 24)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(54, 20)
        Me.Button12.TabIndex = 47
        Me.Button12.Text = "Update"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(563, 24)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 45
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(560, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(101, 13)
        Me.Label48.TabIndex = 46
        Me.Label48.Text = "Remaining credit:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(436, 24)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 20)
        Me.TextBox3.TabIndex = 43
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(433, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(101, 13)
        Me.Label49.TabIndex = 44
        Me.Label49.Text = "Total Balance:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(21, 24)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(101, 20)
        Me.TextBox4.TabIndex = 41
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(18, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 42
        Me.Label50.Text = "Customer ID:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(128, 24)
        Me.TextBox5.MaxLength = 5
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(120, 20)
        Me.TextBox5.TabIndex = 39
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(125, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 13)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "CreditMax:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewImageColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn1})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView1.Location = New System.Drawing.Point(21, 50)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridView1.Size = New System.Drawing.Size(727, 425)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle49.Format = "d"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle50.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Invoice No."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "PNR"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 55
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Order"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type:"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle51.Format = "d"
        DataGridViewCellStyle51.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn6.HeaderText = "Due Date:"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "N2"
        DataGridViewCellStyle52.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn7.HeaderText = "Amount:"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.Format = "N2"
        DataGridViewCellStyle53.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn8.HeaderText = "Total:"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewImageColumn5
        '
        Me.DataGridViewImageColumn5.HeaderText = "Print"
        Me.DataGridViewImageColumn5.Image = CType(resources.GetObject("DataGridViewImageColumn5.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        Me.DataGridViewImageColumn5.ReadOnly = True
        Me.DataGridViewImageColumn5.Width = 35
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewTextBoxColumn9.HeaderText = "T"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 35
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "P"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 25
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(693, 24)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(54, 20)
        Me.Button20.TabIndex = 47
        Me.Button20.Text = "Update"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(563, 24)
        Me.TextBox6.MaxLength = 5
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 20)
        Me.TextBox6.TabIndex = 45
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(560, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(101, 13)
        Me.Label52.TabIndex = 46
        Me.Label52.Text = "Remaining credit:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(436, 24)
        Me.TextBox7.MaxLength = 5
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(120, 20)
        Me.TextBox7.TabIndex = 43
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(433, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(101, 13)
        Me.Label53.TabIndex = 44
        Me.Label53.Text = "Total Balance:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(21, 24)
        Me.TextBox8.MaxLength = 5
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(101, 20)
        Me.TextBox8.TabIndex = 41
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(18, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(75, 13)
        Me.Label54.TabIndex = 42
        Me.Label54.Text = "Customer ID:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(128, 24)
        Me.TextBox9.MaxLength = 5
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(120, 20)
        Me.TextBox9.TabIndex = 39
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(125, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(75, 13)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "CreditMax:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewImageColumn6})
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView2.Location = New System.Drawing.Point(21, 50)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView2.Size = New System.Drawing.Size(727, 425)
        Me.DataGridView2.TabIndex = 0
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle44.Format = "d"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn10.Frozen = True
        Me.DataGridViewTextBoxColumn10.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 70
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle45.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn11.Frozen = True
        Me.DataGridViewTextBoxColumn11.HeaderText = "Invoice No."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 55
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "PNR"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 55
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Order"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 55
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Type:"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 90
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle46.Format = "d"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn15.HeaderText = "Due Date:"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "N2"
        DataGridViewCellStyle47.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn16.HeaderText = "Amount:"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.Format = "N2"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn17.HeaderText = "Total:"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewTextBoxColumn18.HeaderText = "T"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 35
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = "P"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 25
        '
        'DataGridViewImageColumn6
        '
        Me.DataGridViewImageColumn6.HeaderText = "Print"
        Me.DataGridViewImageColumn6.Image = CType(resources.GetObject("DataGridViewImageColumn6.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn6.Name = "DataGridViewImageColumn6"
        Me.DataGridViewImageColumn6.ReadOnly = True
        Me.DataGridViewImageColumn6.Width = 35
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.FillWeight = 10.0!
        Me.DataGridViewImageColumn1.HeaderText = "V"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.ToolTipText = "Show only this Airline!"
        Me.DataGridViewImageColumn1.Width = 25
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.ToolTipText = "Clic here to open rute & notes!"
        Me.DataGridViewImageColumn2.Width = 25
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = ""
        Me.DataGridViewImageColumn3.Image = CType(resources.GetObject("DataGridViewImageColumn3.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.Width = 25
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.HeaderText = ""
        Me.DataGridViewImageColumn4.Image = CType(resources.GetObject("DataGridViewImageColumn4.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.Width = 80
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(392, -6)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(38, 50)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 54
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(392, -6)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(38, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 54
        Me.PictureBox17.TabStop = False
        '
        'Fares
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(778, 541)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Fares"
        Me.Text = "Fares"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TextBoxNoOfPax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumDayBefore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewHotel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridViewTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
