' Declares the designer-managed half of a point-of-sale form: the datasets, binding sources,
' grids, text boxes and btnF1 to btnF12 buttons it shows, plus the flags and device objects the
' rest of the class uses. Field initializers create the printer, display and item dialog as soon
' as the form object is built. The constructor then runs InitializeComponent to create the
' controls, and only afterwards attaches a key-press handler to WHNOComboBox. Dispose releases the
' designer component container before handing off to the base form.
Imports System.Windows.Forms.Keys
Imports JalsaLia.GALNODEXDevices
Imports JalsaLia.Barcode
Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs if disposing the component
        ' container throws, so window handles and child controls are released either way.
        Try
            ' The container is only disposed on an explicit Dispose call (disposing is True), and
            ' only if InitializeComponent created one. A form whose designer added no components
            ' leaves it Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These dataset fields are assigned by InitializeComponent, so they are Nothing until the
    ''' constructor has called it. Being WithEvents lets their events be handled with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents POSDBDataset As SyroVo.POSDBDataset
    Friend WithEvents GALNODEXMasterDataset As ZalnoTia.GALNODEXMasterDataset
    Friend WithEvents GALNODEXPromoDataset As ZalnoTia.GALNODEXPromoDataset
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents GarvoZaSummaryDataset As ZalnoTia.GarvoZaSummaryDataset
    Friend WithEvents GrpCommand As System.Windows.Forms.GroupBox
    Friend WithEvents btnF1 As System.Windows.Forms.Button
    Friend WithEvents btnF12 As System.Windows.Forms.Button
    Friend WithEvents btnF11 As System.Windows.Forms.Button
    Friend WithEvents btnF10 As System.Windows.Forms.Button
    Friend WithEvents btnF9 As System.Windows.Forms.Button
    Friend WithEvents btnF8 As System.Windows.Forms.Button
    Friend WithEvents btnF7 As System.Windows.Forms.Button
    Friend WithEvents btnF6 As System.Windows.Forms.Button
    Friend WithEvents btnF5 As System.Windows.Forms.Button
    Friend WithEvents btnF4 As System.Windows.Forms.Button
    Friend WithEvents btnF3 As System.Windows.Forms.Button
    Friend WithEvents btnF2 As System.Windows.Forms.Button
    Friend WithEvents btnSpace As System.Windows.Forms.Button
    Friend WithEvents txtPOSEdit As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each binding source sits between a dataset table and the controls bound to it. Position
    ''' changes on a source move every bound text box and grid together.
    ''' </summary>
    Friend WithEvents TRN_POSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PRICETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DISCOUNTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTALAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAXAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRN_POSPAYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_POSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAOTALPAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents POSNOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TRAN_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SUBTOTALTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DISCOUNTTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TOTALAMTTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents BARCODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents MST_CURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_POSDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_POSPAYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAYAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTALPAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEM_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKTRNPOSDTRNPOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKTRNPOSPAYTRNPOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FocusTimer As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' InitializeComponent must run before AddHandler. WHNOComboBox is Nothing until the designer
    ''' code creates it, so attaching the handler first would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler WHNOComboBox.KeyPress, AddressOf StdDBForm.ComboKey_KeyPress
    End Sub
#Region "   Global Variables"

    'GLOBAL VARIABLES AND OBJECTS FOR ALL DATABASE-ACCESSED FORMS
    Private SystemInfo As JalsaLia.CSSystemInfo
    Private MyProxy As JalsaLia.CSProxy
    Private ServerSystemManager As ZalnoTia.IZalnoTia
    ''' <summary>
    ''' Created empty with the form and filled only by code that runs later, so readers must allow
    ''' for it holding no entries.
    ''' </summary>
    Private FormsSecurityInfo As New ArrayList  'Holds User Access Rights for Each Menu Item
    Private LoginDate As DateTime
    Private OutletNo As Integer
    Private OverUserNo As Integer


    ''' <summary>
    ''' These flags all start False when the form is created and are read and changed by the sales
    ''' and payment handling in the rest of the class.
    ''' </summary>
    Dim EnterPOSSales As Boolean = False
    Dim PrintedHeader As Boolean = False
    Dim PriceTax As Boolean = False
    Dim RoundDown As Boolean = False
    ''' <summary>
    ''' Until it is assigned, this holds the default value of SalesStatus, and m_POSPaymentStatus
    ''' likewise holds the default of PaymentStatus.
    ''' </summary>
    Dim m_POSSalesStatus As SalesStatus
    Dim EnterPOSPayment As Boolean = False
    Dim m_POSPaymentStatus As PaymentStatus

    ''' <summary>
    ''' Created in a field initializer, like the display below, so the printer object exists before
    ''' InitializeComponent and lives as long as the form.
    ''' </summary>
    Dim POSPrinter As New GALNODEXPrinter
    ''' <summary>
    ''' Field initializers run before the constructor body, so this display is created and the
    ''' DISPLAY_PORT setting is read before InitializeComponent. Any exception from that lookup or
    ''' from the GALNODEXDisplay constructor stops the form from being constructed at all.
    ''' </summary>
    Dim POSDisplay As New GALNODEXDisplay(My.POSSettings.TerminalSettings.GetParam("DISPLAY_PORT"))
    ''' <summary>
    ''' A single dialog instance is built together with the form and kept in this field, so any
    ''' state left in it carries over between uses rather than starting fresh each time.
    ''' </summary>
    Dim FmItemDlg As New FmItemDlg

    ''' <summary>
    ''' Starts False and is never set in the declarations here, so code that reads it must not
    ''' assume a connection has been made.
    ''' </summary>
    Dim POSConnection As Boolean = False

#End Region

End Class
