' Partial designer half of an inventory-totals form built on the shared database form base. It
' declares three parallel groups of grid text columns, each group one unnumbered column plus
' twelve numbered 01 to 12. It also declares a slot for a history form. The constructor wires the
' layout, and Dispose releases the designer container before handing off to the base form.
Imports ZalnoTia
Imports JalsaLia
Imports JalsaLia.Utilities


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FmInvTotal
    Inherits ZalnoTia.StdDBForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' First column group: the unnumbered quantity column, followed by its twelve numbered
    ''' variants. Keep the 01 to 12 suffixes in step with the other two groups, so that a given
    ''' number refers to the same position across all three.
    ''' </summary>
    Friend WithEvents RIQTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY01DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY02DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY03DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY04DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY05DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY06DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY07DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY08DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY09DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RIQTY12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Second column group, with the same shape as the first: one unnumbered column plus 01 to 12.
    ''' </summary>
    Friend WithEvents ROQTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY01DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY02DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY03DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY04DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY05DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY06DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY07DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY08DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY09DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROQTY12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Third group: TOTAL_YEAR stands in the place the unnumbered column holds in the other groups,
    ''' followed by TOTAL_01 to TOTAL_12. Adding or removing a numbered column here without matching
    ''' changes in the other groups breaks the parallel layout.
    ''' </summary>
    Friend WithEvents TOTAL_YEAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_12 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Holds a history form reference for this form; it is Nothing until something assigns it.
    ''' </summary>
    Private HisForm As FmInvHistory

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents column field stays Nothing
    ''' until it is assigned, and event handlers attach only at that assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when some designer component needs a container, so it can be
        ' Nothing. When disposing is False the call comes from the finalizer, and managed objects
        ' must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so that StdDBForm and the underlying Form always release their own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
