' A Windows Forms dialog that declares its controls and three separate OleDb connection, command
' and adapter sets, plus form-level state fields for later handlers. The designer-built layout is
' created in the constructor, then the Load handler points every connection at the same server
' string. Load also stamps the current user and the server's date and time into the entry fields,
' and sets both combo boxes to their first item. Dispose releases the designer's component
' container, and the Close button shuts the form, which leads back into Dispose.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTransaction
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents v11DataSet As System.Data.DataSet
    ''' <summary>
    ''' The v11, my and underscore-prefixed groups are distinct objects that all get the same
    ''' connection string in Load, so they reach the same data source but can be opened, queried and
    ''' closed independently of each other.
    ''' </summary>
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents myConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents myCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents myDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents _Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents _Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents _DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents txtAccountID As System.Windows.Forms.TextBox
    Friend WithEvents cmbBaseAccount As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmdLp As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents cmbAccountWeight As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents dateCreated As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents timeCreated As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblBaseAccountID As System.Windows.Forms.Label
    Friend WithEvents lblWeight As System.Windows.Forms.Label
    Friend WithEvents cmdCreate As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdPaying As System.Windows.Forms.RadioButton
    Friend WithEvents rdReceiving As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents panel_Transact As System.Windows.Forms.Panel
    Friend WithEvents lblAmtReceivingPaying As System.Windows.Forms.Label
    Friend WithEvents txtTAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTDesc As System.Windows.Forms.TextBox
    Friend WithEvents cmdManageAccount As System.Windows.Forms.Button
    Friend WithEvents chkEditable As System.Windows.Forms.CheckBox
    Friend WithEvents chkStudent As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSelectStudent As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txten_studNo As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txten_termcode As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCurFeesPaid As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNetFeesPaid As System.Windows.Forms.TextBox
    Friend WithEvents panel_student As System.Windows.Forms.Panel
    Friend WithEvents lblStudentNom As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPaidBy As System.Windows.Forms.TextBox
    Friend WithEvents panel_transaction As System.Windows.Forms.Panel
    Friend WithEvents cmdTxnNo As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTxnNo As System.Windows.Forms.TextBox
    Friend WithEvents picRecordTransactions As System.Windows.Forms.PictureBox
    Friend WithEvents chkInvolvesStudents As System.Windows.Forms.CheckBox
    Friend WithEvents picStudent As System.Windows.Forms.PictureBox
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    Friend WithEvents lblNoStatus As System.Windows.Forms.Label
    Friend WithEvents ToolTipTra As System.Windows.Forms.ToolTip
    Friend WithEvents dgviewer As System.Windows.Forms.DataGrid
    Friend WithEvents cmdVerify As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTotalDue As System.Windows.Forms.TextBox
    Friend WithEvents cmdLpTC As System.Windows.Forms.Button
    Friend WithEvents cmdSchoolFees As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblNewAll As System.Windows.Forms.Label
    Friend WithEvents lblFees As System.Windows.Forms.Label
    Friend WithEvents txtTotalFees As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCurFeesDue As System.Windows.Forms.TextBox
    Friend WithEvents chkBus As System.Windows.Forms.CheckBox
    Friend WithEvents chkFeeding As System.Windows.Forms.CheckBox
    Friend WithEvents lblSuburbAmt As System.Windows.Forms.Label
    Friend WithEvents lblExempted As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields start at fixed values (-1 and 0 for the counters, empty strings, zero amounts,
    ''' False flags), so code reading them before any handler assigns them sees these defaults
    ''' rather than Nothing.
    ''' </summary>
    Dim _n_checker As Integer = -1, noSelected As Integer = 0
    Dim myX As Integer = 0, myY As Integer = 0, myX_ As Integer = 0, myY_ As Integer = 0
    Dim myBus As String = "", myFeeding As String = "", mySuburb As String = ""
    Dim mySuburb_fare As Double = 0
    Dim noFeeRec As Integer = 0, noFeeRec_remains As Integer = 0
    Dim noFeeTotalPay As Double = 0
    Dim makeEntries As Boolean = False
    ''' <summary>
    ''' Both arrays are declared without a size, so they stay Nothing until a ReDim gives them
    ''' bounds; indexing either one before that throws a NullReferenceException.
    ''' </summary>
    Dim stu_fee() As String
    Dim stu_feepay() As Double
    Dim goDisplay As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control and connection field is
    ''' Nothing until it is created there, and the Load handler writes to several of them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so managed components are
        ' left alone; components can also be Nothing if the designer never needed a container,
        ' hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's window handle and child controls are
        ' released even when components was Nothing.
        MyBase.Dispose(disposing)
    End Sub

    Private Sub frmTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three connection strings must be set here, before any Open call on these
        ' connections, since an OleDbConnection with no connection string cannot be opened.
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        _Connection.ConnectionString = appServer
        txtUserID.Text = fappuserid
        ' The date and time pickers each take the Value of a separate GetCurrentServerDateTime
        ' call, so the two stamps come from two readings of the server clock rather than one
        ' shared reading.
        dateCreated.Value = GetCurrentServerDateTime().Value
        timeCreated.Value = GetCurrentServerDateTime().Value
        ' Setting SelectedIndex to 0 needs at least one item already in the list; with an empty
        ' list the item count is 0, index 0 is not below it, and an ArgumentOutOfRangeException is
        ' thrown, so both combo boxes must be filled before Load runs.
        cmbBaseAccount.SelectedIndex = 0
        cmbAccountWeight.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Close raises the FormClosing and FormClosed events; for a form shown without ShowDialog it
    ''' also disposes the form, which runs the Dispose override above.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
