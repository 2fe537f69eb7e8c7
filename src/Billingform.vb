' Declares the controls and per-instance state of a Windows Forms window for customer vouchers. It
' has header text boxes for customer, mobile, GSTIN, places, consignee, LR and article value. It
' has grid columns for product, rate, quantity, taxes, gross and net amount, and voucher number,
' date, amount, receipt and balance columns with Print, Status and Save buttons. A Crystal Reports
' viewer is also declared. The SqlClient import lets the adapter field hold a SQL Server data
' adapter, and the running totals and sorted list live on the instance so every event handler of
' the form sees the same values.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Billingform
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' access lets other code in the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMS_EditExpenses As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditExpensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_Show As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' TCustomer is declared with the Tamiltxt type, as is ConSignee, so code reading it is limited
    ''' to the members that type exposes.
    ''' </summary>
    Friend WithEvents TCustomer As Tamiltxt
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TType As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LDate As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LVNo As System.Windows.Forms.Label
    ''' <summary>
    ''' Delete, Save and New are Labels rather than Buttons, so they act only through their Click
    ''' events; a Label does not implement IButtonControl and cannot be made the form's AcceptButton
    ''' or CancelButton.
    ''' </summary>
    Friend WithEvents BTN_Delete As System.Windows.Forms.Label
    Friend WithEvents BTN_Save As System.Windows.Forms.Label
    Friend WithEvents BTN_New As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' DGV is typed as MyDataGridView, so its behaviour depends on that class and not only on the
    ''' standard DataGridView.
    ''' </summary>
    Friend WithEvents DGV As MyDataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents FDate As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TDate As System.Windows.Forms.Label
    Friend WithEvents LCustomer As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn3 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents C_Grid As System.Windows.Forms.DataGridView
    Friend WithEvents L_V_No As System.Windows.Forms.Label
    Friend WithEvents M_BNo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToPlace As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FromPlace As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ConSignee As Tamiltxt
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LRC As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ArticleValue As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CAmount As System.Windows.Forms.Label
    ''' <summary>
    ''' Inside this form the ProductName field shadows the inherited Control.ProductName property,
    ''' so the name refers to this grid column and not to the application's product name.
    ''' </summary>
    Friend WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Details As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' CrystalReportViewer1 is the Crystal Reports viewer control in which reports from this form
    ''' can be displayed.
    ''' </summary>
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents TGSTIN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CreditPending As System.Windows.Forms.Label
    Friend WithEvents BTNRefresh As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicks on DataGridViewButtonColumn cells such as Print, Status and Save are raised through
    ''' the owning grid's CellClick and CellContentClick events, with the column index telling them
    ''' apart.
    ''' </summary>
    Friend WithEvents Print As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents VNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDate As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A field named Type hides System.Type within this class, so any use of the framework type
    ''' here must be written fully qualified.
    ''' </summary>
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DFromPlace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DToPlace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Customer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobileNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GSTIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Save As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DD As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

    Dim pf As String = "" 'Login prefix of the voucher numbers
    ''' <summary>
    ''' Da and DT start as Nothing, so each must be assigned before any member is called on it or a
    ''' NullReferenceException follows.
    ''' </summary>
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    ''' <summary>
    ''' SortedList keeps its entries ordered by key and rejects Nothing keys. Adding a key that
    ''' already exists throws an ArgumentException, so repeated inserts must check ContainsKey or
    ''' use the indexer.
    ''' </summary>
    Dim DCList As New SortedList
    ''' <summary>
    ''' The 0.0 literal is a Double converted to Decimal, which is still exactly zero. Because these
    ''' totals are fields, they keep their values between calls, so any recomputation has to zero
    ''' them first or old sums carry over.
    ''' </summary>
    Dim TGross As Decimal = 0.0
    Dim TTax As Decimal = 0
    Dim tqty As Decimal = 0.0

    ''' <summary>
    ''' The constructor calls InitializeComponent so the controls declared above exist before the
    ''' form is shown. Code that touches any control must run after this call, not in a field
    ''' initializer.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class release the window handle and child controls even if
        ' disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects such
            ' as the container must not be touched. components is Nothing when the form owns no
            ' container-managed components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' MyBase.Dispose must always run last, so the form's own resources are freed after its
            ' components.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
