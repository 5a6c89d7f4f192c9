Imports System.Security.Cryptography
Imports System.Drawing.Printing

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public constants are copied into the calling code when it is compiled, so code in other
    ''' assemblies that uses these three keeps the old values after a change here until it is
    ''' rebuilt.
    ''' </summary>
    Public Const MIKROFON_ERZEKENYSEG As Integer = 8
    Public Const HANGSZORO_HANGERO As Integer = 9
    Public Const BESZELGETES_IDO As Integer = 3
    ''' <summary>
    ''' This public String is Nothing until code assigns it. VB's Len returns 0 for Nothing, but
    ''' calling .Length on it throws NullReferenceException.
    ''' </summary>
    Public sim900_firmware As String
    Public Segítség_Bekapcsolva As Boolean
    Private oldalszam As Integer
    Private sorszám As Integer
    Private listaindex As Integer
    ''' <summary>
    ''' A ListViewItem can sit in only one ListView at a time. Adding this same instance again while
    ''' it is still in a list throws ArgumentException, so a fresh item is needed for each row.
    ''' </summary>
    Private objListview As ListViewItem
    ''' <summary>
    ''' A Byte holds only 0 to 255. Storing a value outside that range, for example 255 + 1, throws
    ''' OverflowException unless integer overflow checks are switched off for the project.
    ''' </summary>
    Private Epointer As Byte
    Private Páros As Boolean
    Private Eseménynaplótörlés As Boolean
    Private Leírás As String
    ''' <summary>
    ''' An unassigned Color field is Color.Empty, which is not Color.Black: its IsEmpty is True and
    ''' a brush or control reading it may fall back to a default colour.
    ''' </summary>
    Private szín As System.Drawing.Color
    Private Eseménysztring As String
    Private Beallitas_string As String
    Private ReleUzemmod As Byte
    Private Alkalmazás As Byte
    Private FormLoad_lezajlott As Boolean
    Private Utolsó_Jelszó As String
#Region " Windows Form Designer generated code "

    'Windows Form Designer szükséges
    Private components As System.ComponentModel.IContainer

    'JEGYZET: A következő eljárásra szükség van a Windows Form Designer számára
    'Módosítható a Windows Form Designerrel. 
    'Ne módosítsa a kódszerkesztőben.
    Friend WithEvents radBemenet_0 As System.Windows.Forms.RadioButton
    Friend WithEvents radBemenet_1 As System.Windows.Forms.RadioButton
    Friend WithEvents radBemenet_2 As System.Windows.Forms.RadioButton
    Friend WithEvents radBemenet_3 As System.Windows.Forms.RadioButton
    Friend WithEvents grbÉletjel As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents radReléRiasztó As System.Windows.Forms.RadioButton
    Friend WithEvents radReléBeKi As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents SIMtörlés As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txbFeszültség As System.Windows.Forms.TextBox
    Friend WithEvents txbTérerő As System.Windows.Forms.TextBox
    Friend WithEvents labFeszültség As System.Windows.Forms.Label
    Friend WithEvents labTérerő As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbpEgyéb As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With an editable drop-down, Text can hold a value that matches no item. SelectedIndex is
    ''' then -1, as it is when nothing is chosen.
    ''' </summary>
    Friend WithEvents cmbContactId As System.Windows.Forms.ComboBox
    Friend WithEvents txbUzenetkod As System.Windows.Forms.TextBox
    Friend WithEvents radStatus As System.Windows.Forms.RadioButton
    Friend WithEvents radVisszaall As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butBejegyzesTorlese As System.Windows.Forms.Button
    Friend WithEvents butUjBejegyzes As System.Windows.Forms.Button
    Friend WithEvents butRogzites As System.Windows.Forms.Button
    Friend WithEvents butMegse As System.Windows.Forms.Button
    Friend WithEvents txbContactId As System.Windows.Forms.TextBox
    Friend WithEvents radReléPreferált As System.Windows.Forms.RadioButton
    Friend WithEvents grpPreferalt As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' SelectedIndex is -1 when no row is selected, so reading Items(SelectedIndex) without
    ''' checking first throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents lstPreferalt As System.Windows.Forms.ListBox
    Friend WithEvents txbPreferalt As System.Windows.Forms.TextBox
    Friend WithEvents butTelKeres As System.Windows.Forms.Button
    Friend WithEvents butTelTorol As System.Windows.Forms.Button
    Friend WithEvents grpIdozites As System.Windows.Forms.GroupBox
    Friend WithEvents txbReleidozites As System.Windows.Forms.TextBox
    Friend WithEvents butPrefMegse As System.Windows.Forms.Button
    Friend WithEvents butPrefRogzites As System.Windows.Forms.Button
    Friend WithEvents butTelBeir As System.Windows.Forms.Button
    Friend WithEvents butKeres As System.Windows.Forms.Button
    Friend WithEvents radEsemeny As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms, and FileName keeps the last
    ''' chosen path between calls.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' DataReceived is raised on a thread-pool thread, not the UI thread, so controls must be
    ''' updated through Invoke or BeginInvoke. ReadTimeout defaults to infinite, so a blocking read
    ''' with no incoming data stalls the caller.
    ''' </summary>
    Friend WithEvents sptSorosPort As System.IO.Ports.SerialPort
    ''' <summary>
    ''' This is the Windows Forms timer, so Tick runs on the UI thread. It is held back while that
    ''' thread is busy, for example while code blocks waiting on the serial port.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButAlapbeállítás As System.Windows.Forms.Button
    ''' <summary>
    ''' PrintPage is raised once per page, and printing goes on only while the handler sets
    ''' HasMorePages to True. Any position that must carry over to the next page has to be kept in a
    ''' field.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The preview runs the same PrintPage loop as a real print, so any page counters must be reset
    ''' before each run or the second run starts where the preview ended.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' PageSetupDialog.ShowDialog throws ArgumentException unless Document, PageSettings or
    ''' PrinterSettings has been set first.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ButNomtatás As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents lstContactId As System.Windows.Forms.ListBox
    Friend WithEvents tabEsemény As System.Windows.Forms.TabPage
    Friend WithEvents chkHíváskorlátozás_Bx As System.Windows.Forms.CheckBox
    Friend WithEvents txbSajatszamx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txbSajatszam As System.Windows.Forms.TextBox
    Friend WithEvents grbJelszó As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' PasswordChar and UseSystemPasswordChar only mask what is displayed. Text still returns the
    ''' typed characters in full.
    ''' </summary>
    Friend WithEvents txbJelszó As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as when the user clicks, so handlers
    ''' also run while settings are being loaded into the boxes.
    ''' </summary>
    Friend WithEvents chkHíváskorlátozás_E As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHíváskorlátozás_T As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHíváskorlátozás_B As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These five boxes are separate fields numbered 0 to 4, not an array, so code that loops over
    ''' them has to list each one itself.
    ''' </summary>
    Friend WithEvents txbSmsÜzenetszám_4 As System.Windows.Forms.TextBox
    Friend WithEvents txbSmsÜzenetszám_3 As System.Windows.Forms.TextBox
    Friend WithEvents txbSmsÜzenetszám_2 As System.Windows.Forms.TextBox
    Friend WithEvents txbSmsÜzenetszám_1 As System.Windows.Forms.TextBox
    Friend WithEvents txbSmsÜzenetszám_0 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHíváskorlátozás_S As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' In Details view, SubItems(0) is the item's own Text. With four column headers, SubItems 1 to
    ''' 3 fill the remaining columns, and any further sub-items are not shown.
    ''' </summary>
    Friend WithEvents lsvEseménynapló As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Parsing this text with Integer.Parse throws FormatException on an empty box or on letters,
    ''' while Integer.TryParse returns False and leaves the result at 0.
    ''' </summary>
    Friend WithEvents txbCiklusidő As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GrbHangszoro As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept within Minimum and Maximum. Setting it outside that
    ''' range from code throws ArgumentOutOfRangeException rather than clamping.
    ''' </summary>
    Friend WithEvents NumHangszoro As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GrbMikrofon As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ValueChanged fires when code assigns Value too, but only if the new value differs from the
    ''' current one.
    ''' </summary>
    Friend WithEvents NumMikrofon As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GrbOtelszam As System.Windows.Forms.GroupBox
    Friend WithEvents txbOtszam_4 As System.Windows.Forms.TextBox
    Friend WithEvents txbOtszam_3 As System.Windows.Forms.TextBox
    Friend WithEvents txbOtszam_2 As System.Windows.Forms.TextBox
    Friend WithEvents txbOtszam_1 As System.Windows.Forms.TextBox
    Friend WithEvents txbOtszam_0 As System.Windows.Forms.TextBox
    Friend WithEvents GrbQuit As System.Windows.Forms.GroupBox
    Friend WithEvents NumQuit As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrbOm As System.Windows.Forms.GroupBox
    Friend WithEvents txbOm As System.Windows.Forms.TextBox
    Friend WithEvents butTérerőMérés As System.Windows.Forms.Button
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Value is a Decimal. CInt rounds halves to the even neighbour, so CInt(2.5D) gives 2 and
    ''' CInt(3.5D) gives 4.
    ''' </summary>
    Friend WithEvents numBeszélgetés As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents grbNyelv As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' SelectedIndexChanged also fires when code sets SelectedIndex or SelectedItem, including
    ''' while the form is being filled at start-up.
    ''' </summary>
    Friend WithEvents cmbNyelv As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NumSzövegIsmétlésszám As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GrbÁlca As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GrbFix As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A CheckBox with ThreeState set can also be Indeterminate. Checked is True for both Checked
    ''' and Indeterminate, so only CheckState tells them apart.
    ''' </summary>
    Friend WithEvents ChkFix As System.Windows.Forms.CheckBox
    Friend WithEvents chkTeszthívásKétCsengetéssel As System.Windows.Forms.CheckBox

#End Region
End Class
