<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fares
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are Friend WithEvents, any Handles clause that names one stays tied to
    ''' the field, not to a single control. Assigning a new control to the field moves those
    ''' handlers to it, and assigning Nothing detaches them. Friend also lets other code in the same
    ''' assembly read and change these controls directly.
    ''' </summary>
    Friend WithEvents TextBoxSellName As System.Windows.Forms.TextBox
    Friend WithEvents LabelPW As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TERSP As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TIATA As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Tfax As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Tphone As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Tcountry As System.Windows.Forms.TextBox
    Friend WithEvents TBCity As System.Windows.Forms.Label
    Friend WithEvents Tcity As System.Windows.Forms.TextBox
    Friend WithEvents TBAdress2 As System.Windows.Forms.Label
    Friend WithEvents Tadress2 As System.Windows.Forms.TextBox
    Friend WithEvents TBAddress1 As System.Windows.Forms.Label
    Friend WithEvents TAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TTravelAgency As System.Windows.Forms.TextBox
    Friend WithEvents TOfficeInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelMacAddress As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it showed before. Code that
    ''' keeps swapping images in this or the other picture boxes has to dispose the old ones itself.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' Images are fetched from an ImageList by index or by key. An index outside 0 to Images.Count
    ''' - 1 throws ArgumentOutOfRangeException, but an unknown key returns Nothing instead of
    ''' throwing.
    ''' </summary>
    Friend WithEvents IL1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' An image cell whose value is Nothing shows the column's null-value image in place of a real
    ''' one, so an unset cell in this or another image column still shows a placeholder.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TextBoxZIP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text here is a String, never Nothing. When the box is empty, Text is an empty string, which
    ''' CDec and Decimal.Parse reject. Both also read the decimal separator from the current
    ''' culture, so a number written under one culture can fail or change value when parsed under
    ''' another.
    ''' </summary>
    Friend WithEvents TextBoxTotBal As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRemCredit As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ButtonUpd As System.Windows.Forms.Button
    ''' <summary>
    ''' If the box's ThreeState option is on, the Indeterminate state also reports Checked as True.
    ''' Code that must tell the three states apart should read CheckState instead.
    ''' </summary>
    Friend WithEvents CheckBoxEticket As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' While nothing is selected, SelectedIndex is -1 and SelectedItem is Nothing. Code that reads
    ''' this combo box, or any other ComboBox field here, must test for that before using the
    ''' selection.
    ''' </summary>
    Friend WithEvents ComboBoxType As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxSaveTQT As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLowestPrice As System.Windows.Forms.CheckBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTQTNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVC As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxGetFromIssueOffice As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSegments As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPNRTKT As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBackOffice As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGenPayment As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    ''' <summary>
    ''' While AllowUserToAddRows is True, Rows.Count includes the blank new-row placeholder at the
    ''' end, and its cells hold Nothing. Loops that total or copy rows should skip rows whose
    ''' IsNewRow is True.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' The new-row placeholder rule noted for the other grid applies here as well. In addition,
    ''' Rows.Clear throws while the grid has a DataSource set.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ButtonTransfer As System.Windows.Forms.Button
    ''' <summary>
    ''' A column field keeps its Index at -1 until the column is added to a grid. Until then, cells
    ''' cannot be reached through it, by either its Index or its Name.
    ''' </summary>
    Friend WithEvents Hname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CRSCode As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox4Card As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents LabelCCres As System.Windows.Forms.Label
    Friend WithEvents PictureBoxCC As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxInvType As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite its TextBox prefix this is a NumericUpDown. Read the count from Value, a Decimal
    ''' kept within Minimum..Maximum, rather than parsing Text.
    ''' </summary>
    Friend WithEvents TextBoxNoOfPax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Valid As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents AirLine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents From As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToC As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Cell values in text box columns are typed Object and may be Nothing or DBNull. Unless the
    ''' column's ValueType says otherwise, a value a user types in is stored as a String, so amounts
    ''' read from this column or the price columns must be converted, and empty cells handled,
    ''' before any arithmetic.
    ''' </summary>
    Friend WithEvents Adult As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Infant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Curr As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Inside this class the bare names Min and Max refer to this column and the next one, so the
    ''' Math functions with those names must be written with the Math qualifier.
    ''' </summary>
    Friend WithEvents Min As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Max As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClasBook As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidFrom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidTo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ftotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Info As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Im2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MoreInfo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookStr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' An empty box gives an empty string rather than Nothing, so any parse of this value must
    ''' decide what an empty period means before converting.
    ''' </summary>
    Friend WithEvents TextBoxPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents DateC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PNRNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalC As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on image cells reach the grid's CellClick and CellContentClick handlers. A click on a
    ''' column header raises CellClick with a RowIndex of -1, so a handler for this column must
    ''' reject that index before it uses Rows(e.RowIndex).
    ''' </summary>
    Friend WithEvents PrintInv As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Eticket As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' An unbound check box cell holds Nothing until it is first set. Code reading ParM, or the
    ''' other check box columns, as Boolean must allow for Nothing.
    ''' </summary>
    Friend WithEvents ParM As System.Windows.Forms.DataGridViewCheckBoxColumn

    ''' <summary>
    ''' These are private fields without WithEvents, so no Handles clause in the form can bind to
    ''' events raised by these objects; whoever needs those events must wire them with AddHandler.
    ''' </summary>
    Dim Amad As New Amadeus.AirTax
    ''' <summary>
    ''' Field initializers with New run each time the form is constructed, after the base Form
    ''' constructor and before the rest of the constructor body. If this constructor, or the one
    ''' above it, throws, creating the form fails, so opening the form can fail for reasons that
    ''' have nothing to do with its controls.
    ''' </summary>
    Dim AHotel As New AmaHotel.TelmeLioHotel
    ''' <summary>
    ''' With no initializer, this field starts as Nothing if FareHeader is a class, or with every
    ''' member at its default if FareHeader is a structure. Either way, it has to be assigned before
    ''' its contents mean anything.
    ''' </summary>
    Dim FareStr As Amadeus.FareHeader
    ''' <summary>
    ''' One Recordset serves the whole form instance, so a query that reuses it has to Close the
    ''' previous result first, because ADO refuses to Open a Recordset that is already open. It is
    ''' Nothing until code assigns it.
    ''' </summary>
    Dim Rs As ADODB.Recordset
    ''' <summary>
    ''' As a String field it is Nothing until assigned, so calling a member such as Length on it
    ''' before then throws.
    ''' </summary>
    Dim macAddress As String
End Class
